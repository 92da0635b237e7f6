'''<summary>
'''Represents the connection and commands used to retrieve and save data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.ComponentModel.DataObjectAttribute(true),  _
 Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
    ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
Public NotInheritable Class RecordTableAdapter13
    Inherits Global.System.ComponentModel.Component
    
    Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
    
    Private _connection As Global.System.Data.SqlClient.SqlConnection
    
    Private _transaction As Global.System.Data.SqlClient.SqlTransaction
    
    Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
    
    Private _clearBeforeFill As Boolean
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.ClearBeforeFill = true
    End Sub
    
    Protected Friend Function EnsureAdapter() As Global.System.Data.SqlClient.SqlDataAdapter
        If (Me._adapter Is Nothing) Then
            Me.InitAdapter
        End If
        Return Me._adapter
    End Function
    
    Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
        Get
            If (Me._connection Is Nothing) Then
                Me.InitConnection
            End If
            Return Me._connection
        End Get
        Set
            Me._connection = value
            If (Not (Me.EnsureAdapter.InsertCommand) Is Nothing) Then
                Me.EnsureAdapter.InsertCommand.Connection = value
            End If
            If (Not (Me.EnsureAdapter.DeleteCommand) Is Nothing) Then
                Me.EnsureAdapter.DeleteCommand.Connection = value
            End If
            If (Not (Me.EnsureAdapter.UpdateCommand) Is Nothing) Then
                Me.EnsureAdapter.UpdateCommand.Connection = value
            End If
            Dim i As Integer = 0
            Do While (i < Me.Commands.Length)
                If (Not (Me.Commands(i)) Is Nothing) Then
                    Me.Commands(i).Connection = value
                End If
                i = (i + 1)
            Loop
        End Set
    End Property
    
    Friend Property Transaction() As Global.System.Data.SqlClient.SqlTransaction
        Get
            Return Me._transaction
        End Get
        Set
            Me._transaction = value
            Dim i As Integer = 0
            Do While (i < Me.Commands.Length)
                Me.Commands(i).Transaction = Me._transaction
                i = (i + 1)
            Loop
            If ((Not (Me.EnsureAdapter) Is Nothing)  _
                        AndAlso (Not (Me.EnsureAdapter.DeleteCommand) Is Nothing)) Then
                Me.EnsureAdapter.DeleteCommand.Transaction = Me._transaction
            End If
            If ((Not (Me.EnsureAdapter) Is Nothing)  _
                        AndAlso (Not (Me.EnsureAdapter.InsertCommand) Is Nothing)) Then
                Me.EnsureAdapter.InsertCommand.Transaction = Me._transaction
            End If
            If ((Not (Me.EnsureAdapter) Is Nothing)  _
                        AndAlso (Not (Me.EnsureAdapter.UpdateCommand) Is Nothing)) Then
                Me.EnsureAdapter.UpdateCommand.Transaction = Me._transaction
            End If
        End Set
    End Property
    
    Protected ReadOnly Property Commands() As Global.System.Data.SqlClient.SqlCommand()
        Get
            If (Me._commandCollection Is Nothing) Then
                Me.InitCommandCollection
            End If
            Return Me._commandCollection
        End Get
    End Property
    
    Public Property ClearBeforeFill() As Boolean
        Get
            Return Me._clearBeforeFill
        End Get
        Set
            Me._clearBeforeFill = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitAdapter()
        Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter
        Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping
        tableMapping.SourceTable = "Table"
        tableMapping.DataSetTable = "ServerErrorLogs"
        tableMapping.ColumnMappings.Add("ErrorID", "ErrorID")
        tableMapping.ColumnMappings.Add("ErrorMessage", "ErrorMessage")
        tableMapping.ColumnMappings.Add("ErrorDate", "ErrorDate")
        tableMapping.ColumnMappings.Add("IPAddress", "IPAddress")
        tableMapping.ColumnMappings.Add("Browser", "Browser")
        tableMapping.ColumnMappings.Add("CustomerID", "CustomerID")
        tableMapping.ColumnMappings.Add("LanguageID", "LanguageID")
        Me._adapter.TableMappings.Add(tableMapping)
        Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand
        Me._adapter.DeleteCommand.Connection = Me.Connection
        Me._adapter.DeleteCommand.CommandText = ResourceStrings.ars(639887571)
        Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ErrorID", Global.System.Data.SqlDbType.BigInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ErrorID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639887872), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ErrorMessage", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ErrorMessage", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ErrorMessage", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639887950), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ErrorDate", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ErrorDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ErrorDate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639888010), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IPAddress", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IPAddress", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IPAddress", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639888064), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomerID", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CustomerID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomerID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639888698), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LanguageID", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LanguageID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LanguageID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand
        Me._adapter.InsertCommand.Connection = Me.Connection
        Me._adapter.InsertCommand.CommandText = "INSERT INTO [tblNorleviaServerErrorLog] ([ErrorMessage], [ErrorDate], [IPAddress]"& _ 
            ", [Browser], [CustomerID], [LanguageID]) VALUES (@ErrorMessage, @ErrorDate, @IPA"& _ 
            "ddress, @Browser, @CustomerID, @LanguageID)"
        Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ErrorMessage", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ErrorMessage", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ErrorDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ErrorDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IPAddress", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IPAddress", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Browser", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Browser", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomerID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomerID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LanguageID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LanguageID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand
        Me._adapter.UpdateCommand.Connection = Me.Connection
        Me._adapter.UpdateCommand.CommandText = ResourceStrings.ars(639889202)
        Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ErrorMessage", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ErrorMessage", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ErrorDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ErrorDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IPAddress", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IPAddress", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Browser", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Browser", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomerID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomerID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LanguageID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LanguageID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ErrorID", Global.System.Data.SqlDbType.BigInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ErrorID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639887872), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ErrorMessage", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ErrorMessage", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ErrorMessage", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639887950), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ErrorDate", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ErrorDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ErrorDate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639888010), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IPAddress", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IPAddress", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IPAddress", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639888064), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomerID", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CustomerID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomerID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639888698), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LanguageID", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LanguageID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LanguageID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Select_ErrorID", Global.System.Data.SqlDbType.BigInt, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "ErrorID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitConnection()
        Me._connection = New Global.System.Data.SqlClient.SqlConnection
        Me._connection.ConnectionString = Global.NorlaZo.My.MySettings.Default.norleviaSQLConnectionString
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitCommandCollection()
        Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
        Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand
        Me._commandCollection(0).Connection = Me.Connection
        Me._commandCollection(0).CommandText = "SELECT ErrorID, ErrorMessage, ErrorDate, IPAddress, Browser, CustomerID, Language"& _ 
            "ID FROM tblNorleviaServerErrorLog"
        Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
    Public Function Fill16(ByVal dataTable As Global.NorlaZo.dsAdapters.RecordDataTable6) As Integer
        Me.EnsureAdapter.SelectCommand = Me.Commands(0)
        If (Me.ClearBeforeFill = true) Then
            dataTable.Clear
        End If
        Dim returnValue As Integer = Me.EnsureAdapter.Fill(dataTable)
        Return returnValue
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
    Public Function GetData() As Global.NorlaZo.dsAdapters.RecordDataTable6
        Me.EnsureAdapter.SelectCommand = Me.Commands(0)
        Dim dataTable As Global.NorlaZo.dsAdapters.RecordDataTable6 = New Global.NorlaZo.dsAdapters.RecordDataTable6
        Me.EnsureAdapter.Fill(dataTable)
        Return dataTable
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Function Update(ByVal dataTable As Global.NorlaZo.dsAdapters.RecordDataTable6) As Integer
        Return Me.EnsureAdapter.Update(dataTable)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Function Update23(ByVal dataSet As Global.NorlaZo.dsAdapters) As Integer
        Return Me.EnsureAdapter.Update(dataSet, "ServerErrorLogs")
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Function Update25(ByVal dataRow As Global.System.Data.DataRow) As Integer
        Return Me.EnsureAdapter.Update(New Global.System.Data.DataRow() {dataRow})
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Function Update26(ByVal dataRows() As Global.System.Data.DataRow) As Integer
        Return Me.EnsureAdapter.Update(dataRows)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
    Public Function Delete(ByVal Original_ErrorID As Long, ByVal Original_ErrorMessage As String, ByVal Original_ErrorDate As Global.System.Nullable(Of Date), ByVal Original_IPAddress As Global.System.Nullable(Of Date), ByVal Original_CustomerID As Global.System.Nullable(Of Integer), ByVal Original_LanguageID As Global.System.Nullable(Of Integer)) As Integer
        Me.EnsureAdapter.DeleteCommand.Parameters(0).Value = CType(Original_ErrorID,Long)
        If (Original_ErrorMessage Is Nothing) Then
            Me.EnsureAdapter.DeleteCommand.Parameters(1).Value = CType(1,Object)
            Me.EnsureAdapter.DeleteCommand.Parameters(2).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.DeleteCommand.Parameters(1).Value = CType(0,Object)
            Me.EnsureAdapter.DeleteCommand.Parameters(2).Value = CType(Original_ErrorMessage,String)
        End If
        If (Original_ErrorDate.HasValue = true) Then
            Me.EnsureAdapter.DeleteCommand.Parameters(3).Value = CType(0,Object)
            Me.EnsureAdapter.DeleteCommand.Parameters(4).Value = CType(Original_ErrorDate.Value,Date)
        Else
            Me.EnsureAdapter.DeleteCommand.Parameters(3).Value = CType(1,Object)
            Me.EnsureAdapter.DeleteCommand.Parameters(4).Value = Global.System.DBNull.Value
        End If
        If (Original_IPAddress.HasValue = true) Then
            Me.EnsureAdapter.DeleteCommand.Parameters(5).Value = CType(0,Object)
            Me.EnsureAdapter.DeleteCommand.Parameters(6).Value = CType(Original_IPAddress.Value,Date)
        Else
            Me.EnsureAdapter.DeleteCommand.Parameters(5).Value = CType(1,Object)
            Me.EnsureAdapter.DeleteCommand.Parameters(6).Value = Global.System.DBNull.Value
        End If
        If (Original_CustomerID.HasValue = true) Then
            Me.EnsureAdapter.DeleteCommand.Parameters(7).Value = CType(0,Object)
            Me.EnsureAdapter.DeleteCommand.Parameters(8).Value = CType(Original_CustomerID.Value,Integer)
        Else
            Me.EnsureAdapter.DeleteCommand.Parameters(7).Value = CType(1,Object)
            Me.EnsureAdapter.DeleteCommand.Parameters(8).Value = Global.System.DBNull.Value
        End If
        If (Original_LanguageID.HasValue = true) Then
            Me.EnsureAdapter.DeleteCommand.Parameters(9).Value = CType(0,Object)
            Me.EnsureAdapter.DeleteCommand.Parameters(10).Value = CType(Original_LanguageID.Value,Integer)
        Else
            Me.EnsureAdapter.DeleteCommand.Parameters(9).Value = CType(1,Object)
            Me.EnsureAdapter.DeleteCommand.Parameters(10).Value = Global.System.DBNull.Value
        End If
        Dim previousConnectionState As Global.System.Data.ConnectionState = Me.EnsureAdapter.DeleteCommand.Connection.State
        If ((Me.EnsureAdapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                    <> Global.System.Data.ConnectionState.Open) Then
            Me.EnsureAdapter.DeleteCommand.Connection.Open
        End If
        Try 
            Dim returnValue As Integer = Me.EnsureAdapter.DeleteCommand.ExecuteNonQuery
            Return returnValue
        Finally
            If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                Me.EnsureAdapter.DeleteCommand.Connection.Close
            End If
        End Try
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
    Public Function Insert(ByVal ErrorMessage As String, ByVal ErrorDate As Global.System.Nullable(Of Date), ByVal IPAddress As Global.System.Nullable(Of Date), ByVal Browser As String, ByVal CustomerID As Global.System.Nullable(Of Integer), ByVal LanguageID As Global.System.Nullable(Of Integer)) As Integer
        If (ErrorMessage Is Nothing) Then
            Me.EnsureAdapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.InsertCommand.Parameters(0).Value = CType(ErrorMessage,String)
        End If
        If (ErrorDate.HasValue = true) Then
            Me.EnsureAdapter.InsertCommand.Parameters(1).Value = CType(ErrorDate.Value,Date)
        Else
            Me.EnsureAdapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
        End If
        If (IPAddress.HasValue = true) Then
            Me.EnsureAdapter.InsertCommand.Parameters(2).Value = CType(IPAddress.Value,Date)
        Else
            Me.EnsureAdapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
        End If
        If (Browser Is Nothing) Then
            Me.EnsureAdapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.InsertCommand.Parameters(3).Value = CType(Browser,String)
        End If
        If (CustomerID.HasValue = true) Then
            Me.EnsureAdapter.InsertCommand.Parameters(4).Value = CType(CustomerID.Value,Integer)
        Else
            Me.EnsureAdapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
        End If
        If (LanguageID.HasValue = true) Then
            Me.EnsureAdapter.InsertCommand.Parameters(5).Value = CType(LanguageID.Value,Integer)
        Else
            Me.EnsureAdapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
        End If
        Dim previousConnectionState As Global.System.Data.ConnectionState = Me.EnsureAdapter.InsertCommand.Connection.State
        If ((Me.EnsureAdapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                    <> Global.System.Data.ConnectionState.Open) Then
            Me.EnsureAdapter.InsertCommand.Connection.Open
        End If
        Try 
            Dim returnValue As Integer = Me.EnsureAdapter.InsertCommand.ExecuteNonQuery
            Return returnValue
        Finally
            If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                Me.EnsureAdapter.InsertCommand.Connection.Close
            End If
        End Try
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
    Public Function Update27(ByVal ErrorMessage As String, ByVal ErrorDate As Global.System.Nullable(Of Date), ByVal IPAddress As Global.System.Nullable(Of Date), ByVal Browser As String, ByVal CustomerID As Global.System.Nullable(Of Integer), ByVal LanguageID As Global.System.Nullable(Of Integer), ByVal Original_ErrorID As Long, ByVal Original_ErrorMessage As String, ByVal Original_ErrorDate As Global.System.Nullable(Of Date), ByVal Original_IPAddress As Global.System.Nullable(Of Date), ByVal Original_CustomerID As Global.System.Nullable(Of Integer), ByVal Original_LanguageID As Global.System.Nullable(Of Integer), ByVal Select_ErrorID As Long) As Integer
        If (ErrorMessage Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(0).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(0).Value = CType(ErrorMessage,String)
        End If
        If (ErrorDate.HasValue = true) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(1).Value = CType(ErrorDate.Value,Date)
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
        End If
        If (IPAddress.HasValue = true) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(2).Value = CType(IPAddress.Value,Date)
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
        End If
        If (Browser Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(3).Value = CType(Browser,String)
        End If
        If (CustomerID.HasValue = true) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(4).Value = CType(CustomerID.Value,Integer)
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
        End If
        If (LanguageID.HasValue = true) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(5).Value = CType(LanguageID.Value,Integer)
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
        End If
        Me.EnsureAdapter.UpdateCommand.Parameters(6).Value = CType(Original_ErrorID,Long)
        If (Original_ErrorMessage Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(7).Value = CType(1,Object)
            Me.EnsureAdapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(7).Value = CType(0,Object)
            Me.EnsureAdapter.UpdateCommand.Parameters(8).Value = CType(Original_ErrorMessage,String)
        End If
        If (Original_ErrorDate.HasValue = true) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(9).Value = CType(0,Object)
            Me.EnsureAdapter.UpdateCommand.Parameters(10).Value = CType(Original_ErrorDate.Value,Date)
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(9).Value = CType(1,Object)
            Me.EnsureAdapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
        End If
        If (Original_IPAddress.HasValue = true) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(11).Value = CType(0,Object)
            Me.EnsureAdapter.UpdateCommand.Parameters(12).Value = CType(Original_IPAddress.Value,Date)
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(11).Value = CType(1,Object)
            Me.EnsureAdapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
        End If
        If (Original_CustomerID.HasValue = true) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(13).Value = CType(0,Object)
            Me.EnsureAdapter.UpdateCommand.Parameters(14).Value = CType(Original_CustomerID.Value,Integer)
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(13).Value = CType(1,Object)
            Me.EnsureAdapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
        End If
        If (Original_LanguageID.HasValue = true) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(15).Value = CType(0,Object)
            Me.EnsureAdapter.UpdateCommand.Parameters(16).Value = CType(Original_LanguageID.Value,Integer)
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(15).Value = CType(1,Object)
            Me.EnsureAdapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
        End If
        Me.EnsureAdapter.UpdateCommand.Parameters(17).Value = CType(Select_ErrorID,Long)
        Dim previousConnectionState As Global.System.Data.ConnectionState = Me.EnsureAdapter.UpdateCommand.Connection.State
        If ((Me.EnsureAdapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                    <> Global.System.Data.ConnectionState.Open) Then
            Me.EnsureAdapter.UpdateCommand.Connection.Open
        End If
        Try 
            Dim returnValue As Integer = Me.EnsureAdapter.UpdateCommand.ExecuteNonQuery
            Return returnValue
        Finally
            If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                Me.EnsureAdapter.UpdateCommand.Connection.Close
            End If
        End Try
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
    Public Function Update24(ByVal ErrorMessage As String, ByVal ErrorDate As Global.System.Nullable(Of Date), ByVal IPAddress As Global.System.Nullable(Of Date), ByVal Browser As String, ByVal CustomerID As Global.System.Nullable(Of Integer), ByVal LanguageID As Global.System.Nullable(Of Integer), ByVal Original_ErrorID As Long, ByVal Original_ErrorMessage As String, ByVal Original_ErrorDate As Global.System.Nullable(Of Date), ByVal Original_IPAddress As Global.System.Nullable(Of Date), ByVal Original_CustomerID As Global.System.Nullable(Of Integer), ByVal Original_LanguageID As Global.System.Nullable(Of Integer)) As Integer
        Return Me.Update27(ErrorMessage, ErrorDate, IPAddress, Browser, CustomerID, LanguageID, Original_ErrorID, Original_ErrorMessage, Original_ErrorDate, Original_IPAddress, Original_CustomerID, Original_LanguageID, Original_ErrorID)
    End Function
End Class
