Option Strict Off
Option Explicit On

'''<summary>
'''Represents the connection and commands used to retrieve and save data.
'''</summary>
<Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.ComponentModel.DataObjectAttribute(true),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
Public NotInheritable Class ItemTableAdapter3
    Inherits Global.System.ComponentModel.Component
    
    Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
    
    Private _connection As Global.System.Data.SqlClient.SqlConnection
    
    Private _transaction As Global.System.Data.SqlClient.SqlTransaction
    
    Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
    
    Private _clearBeforeFill As Boolean
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.SetClearBeforeFill(true)
    End Sub
    
    Protected Friend ReadOnly Property DataAdapter() As Global.System.Data.SqlClient.SqlDataAdapter
        Get
            If (Me._adapter Is Nothing) Then
                Me.InitAdapter
            End If
            Return Me._adapter
        End Get
    End Property
    
    Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
        Get
            If (Me._connection Is Nothing) Then
                Me.InitConnection
            End If
            Return Me._connection
        End Get
        Set
            Me._connection = value
            If (Not (Me.DataAdapter.InsertCommand) Is Nothing) Then
                Me.DataAdapter.InsertCommand.Connection = value
            End If
            If (Not (Me.DataAdapter.DeleteCommand) Is Nothing) Then
                Me.DataAdapter.DeleteCommand.Connection = value
            End If
            If (Not (Me.DataAdapter.UpdateCommand) Is Nothing) Then
                Me.DataAdapter.UpdateCommand.Connection = value
            End If
            Dim i As Integer = 0
            Do While (i < Me.Commands.Length)
                If (Not (Me.Commands(i)) Is Nothing) Then
                    CType(Me.Commands(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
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
            If ((Not (Me.DataAdapter) Is Nothing)  _
                        AndAlso (Not (Me.DataAdapter.DeleteCommand) Is Nothing)) Then
                Me.DataAdapter.DeleteCommand.Transaction = Me._transaction
            End If
            If ((Not (Me.DataAdapter) Is Nothing)  _
                        AndAlso (Not (Me.DataAdapter.InsertCommand) Is Nothing)) Then
                Me.DataAdapter.InsertCommand.Transaction = Me._transaction
            End If
            If ((Not (Me.DataAdapter) Is Nothing)  _
                        AndAlso (Not (Me.DataAdapter.UpdateCommand) Is Nothing)) Then
                Me.DataAdapter.UpdateCommand.Transaction = Me._transaction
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
    
    Public Function IsClearBeforeFill() As Boolean
        Return Me._clearBeforeFill
    End Function
    
    Public Sub SetClearBeforeFill(ByVal value As Boolean)
        Me._clearBeforeFill = value
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitAdapter()
        Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
        Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
        tableMapping.SourceTable = ResourceStrings.GetString(639731039)
        tableMapping.DataSetTable = ResourceStrings.GetString(639704295)
        tableMapping.ColumnMappings.Add(ResourceStrings.GetString(639704832), ResourceStrings.GetString(639704832))
        tableMapping.ColumnMappings.Add(ResourceStrings.GetString(639704884), ResourceStrings.GetString(639704884))
        tableMapping.ColumnMappings.Add(ResourceStrings.GetString(639704869), ResourceStrings.GetString(639704869))
        tableMapping.ColumnMappings.Add(ResourceStrings.GetString(639704923), ResourceStrings.GetString(639704923))
        tableMapping.ColumnMappings.Add(ResourceStrings.GetString(639704905), ResourceStrings.GetString(639704905))
        tableMapping.ColumnMappings.Add(ResourceStrings.GetString(639704952), ResourceStrings.GetString(639704952))
        tableMapping.ColumnMappings.Add(ResourceStrings.GetString(639704941), ResourceStrings.GetString(639704941))
        Me._adapter.TableMappings.Add(tableMapping)
        Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
        Me._adapter.DeleteCommand.Connection = Me.Connection
        Me._adapter.DeleteCommand.CommandText = ResourceStrings.GetString(639885578)
        Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639885398), Global.System.Data.SqlDbType.BigInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639704832), Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639885436), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639704884), Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639885413), Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639704884), Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639885448), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639704869), Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639885494), Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639704869), Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639885534), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639704923), Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639885508), Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639704923), Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639885548), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639704905), Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639886107), Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639704905), Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639886140), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639704952), Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639886121), Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639704952), Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639886160), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639704941), Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639886202), Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639704941), Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
        Me._adapter.InsertCommand.Connection = Me.Connection
        Me._adapter.InsertCommand.CommandText = ResourceStrings.GetString(639886238)
        Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639885972), Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639704884), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639885958), Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639704869), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639886005), Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639704923), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639885988), Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639704905), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639886036), Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639704952), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639886026), Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639704941), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
        Me._adapter.UpdateCommand.Connection = Me.Connection
        Me._adapter.UpdateCommand.CommandText = ResourceStrings.GetString(639886069)
        Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639885972), Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639704884), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639885958), Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639704869), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639886005), Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639704923), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639885988), Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639704905), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639886036), Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639704952), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639886026), Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639704941), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639885398), Global.System.Data.SqlDbType.BigInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639704832), Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639885436), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639704884), Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639885413), Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639704884), Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639885448), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639704869), Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639885494), Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639704869), Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639885534), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639704923), Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639885508), Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639704923), Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639885548), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639704905), Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639886107), Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639704905), Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639886140), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639704952), Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639886121), Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639704952), Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639886160), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639704941), Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639886202), Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639704941), Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639886480), Global.System.Data.SqlDbType.BigInt, 8, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639704832), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitConnection()
        Me._connection = New Global.System.Data.SqlClient.SqlConnection()
        Me._connection.ConnectionString = Global.NorlaZo.My.MySettings.Default.norleviaSQLConnectionString1
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitCommandCollection()
        Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
        Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
        Me._commandCollection(0).Connection = Me.Connection
        Me._commandCollection(0).CommandText = ResourceStrings.GetString(639886469)
        Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
    Public Overloads Function Fill18(ByVal dataTable As NorlaZo.dsAdapters.ItemDataTable) As Integer
        Me.DataAdapter.SelectCommand = Me.Commands(0)
        If (Me.IsClearBeforeFill = true) Then
            dataTable.Clear
        End If
        Dim returnValue As Integer = Me.DataAdapter.Fill(dataTable)
        Return returnValue
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
    Public Overloads Function GetData() As NorlaZo.dsAdapters.ItemDataTable
        Me.DataAdapter.SelectCommand = Me.Commands(0)
        Dim dataTable As NorlaZo.dsAdapters.ItemDataTable = New NorlaZo.dsAdapters.ItemDataTable()
        Me.DataAdapter.Fill(dataTable)
        Return dataTable
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Overloads Function UpdateTable(ByVal dataTable As NorlaZo.dsAdapters.ItemDataTable) As Integer
        Return Me.DataAdapter.Update(dataTable)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Overloads Function UpdateDataSet(ByVal dataSet As NorlaZo.dsAdapters) As Integer
        Return Me.DataAdapter.Update(dataSet, ResourceStrings.GetString(639704295))
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Overloads Function UpdateRow(ByVal dataRow As Global.System.Data.DataRow) As Integer
        Return Me.DataAdapter.Update(New Global.System.Data.DataRow() {dataRow})
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Overloads Function UpdateRows(ByVal dataRows() As Global.System.Data.DataRow) As Integer
        Return Me.DataAdapter.Update(dataRows)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
    Public Overloads Function DeleteItem(ByVal Original_LANG_ID As Long, ByVal Original_FIELD_INDEX As String, ByVal Original_FIELD_DATE_C As Global.System.Nullable(Of Date), ByVal Original_FIELD_USER_C As Global.System.Nullable(Of Short), ByVal Original_FIELD_DATE_U As Global.System.Nullable(Of Byte), ByVal Original_FIELD_USER_U As Global.System.Nullable(Of Byte), ByVal Original_LANG_STATUS As Global.System.Nullable(Of Short)) As Integer
        Me.DataAdapter.DeleteCommand.Parameters(0).Value = CType(Original_LANG_ID,Long)
        If (Original_FIELD_INDEX Is Nothing) Then
            Me.DataAdapter.DeleteCommand.Parameters(1).Value = CType(1,Object)
            Me.DataAdapter.DeleteCommand.Parameters(2).Value = Global.System.DBNull.Value
        Else
            Me.DataAdapter.DeleteCommand.Parameters(1).Value = CType(0,Object)
            Me.DataAdapter.DeleteCommand.Parameters(2).Value = CType(Original_FIELD_INDEX,String)
        End If
        If (Original_FIELD_DATE_C.HasValue = true) Then
            Me.DataAdapter.DeleteCommand.Parameters(3).Value = CType(0,Object)
            Me.DataAdapter.DeleteCommand.Parameters(4).Value = CType(Original_FIELD_DATE_C.Value,Date)
        Else
            Me.DataAdapter.DeleteCommand.Parameters(3).Value = CType(1,Object)
            Me.DataAdapter.DeleteCommand.Parameters(4).Value = Global.System.DBNull.Value
        End If
        If (Original_FIELD_USER_C.HasValue = true) Then
            Me.DataAdapter.DeleteCommand.Parameters(5).Value = CType(0,Object)
            Me.DataAdapter.DeleteCommand.Parameters(6).Value = CType(Original_FIELD_USER_C.Value,Short)
        Else
            Me.DataAdapter.DeleteCommand.Parameters(5).Value = CType(1,Object)
            Me.DataAdapter.DeleteCommand.Parameters(6).Value = Global.System.DBNull.Value
        End If
        If (Original_FIELD_DATE_U.HasValue = true) Then
            Me.DataAdapter.DeleteCommand.Parameters(7).Value = CType(0,Object)
            Me.DataAdapter.DeleteCommand.Parameters(8).Value = CType(Original_FIELD_DATE_U.Value,Byte)
        Else
            Me.DataAdapter.DeleteCommand.Parameters(7).Value = CType(1,Object)
            Me.DataAdapter.DeleteCommand.Parameters(8).Value = Global.System.DBNull.Value
        End If
        If (Original_FIELD_USER_U.HasValue = true) Then
            Me.DataAdapter.DeleteCommand.Parameters(9).Value = CType(0,Object)
            Me.DataAdapter.DeleteCommand.Parameters(10).Value = CType(Original_FIELD_USER_U.Value,Byte)
        Else
            Me.DataAdapter.DeleteCommand.Parameters(9).Value = CType(1,Object)
            Me.DataAdapter.DeleteCommand.Parameters(10).Value = Global.System.DBNull.Value
        End If
        If (Original_LANG_STATUS.HasValue = true) Then
            Me.DataAdapter.DeleteCommand.Parameters(11).Value = CType(0,Object)
            Me.DataAdapter.DeleteCommand.Parameters(12).Value = CType(Original_LANG_STATUS.Value,Short)
        Else
            Me.DataAdapter.DeleteCommand.Parameters(11).Value = CType(1,Object)
            Me.DataAdapter.DeleteCommand.Parameters(12).Value = Global.System.DBNull.Value
        End If
        Dim previousConnectionState As Global.System.Data.ConnectionState = Me.DataAdapter.DeleteCommand.Connection.State
        If ((Me.DataAdapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                    <> Global.System.Data.ConnectionState.Open) Then
            Me.DataAdapter.DeleteCommand.Connection.Open
        End If
        Try 
            Dim returnValue As Integer = Me.DataAdapter.DeleteCommand.ExecuteNonQuery
            DeleteItem = CType(returnValue,Integer)
        Finally
            If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                Me.DataAdapter.DeleteCommand.Connection.Close
            End If
        End Try
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
    Public Overloads Function InsertItem(ByVal FIELD_INDEX As String, ByVal FIELD_DATE_C As Global.System.Nullable(Of Date), ByVal FIELD_USER_C As Global.System.Nullable(Of Short), ByVal FIELD_DATE_U As Global.System.Nullable(Of Byte), ByVal FIELD_USER_U As Global.System.Nullable(Of Byte), ByVal LANG_STATUS As Global.System.Nullable(Of Short)) As Integer
        If (FIELD_INDEX Is Nothing) Then
            Me.DataAdapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
        Else
            Me.DataAdapter.InsertCommand.Parameters(0).Value = CType(FIELD_INDEX,String)
        End If
        If (FIELD_DATE_C.HasValue = true) Then
            Me.DataAdapter.InsertCommand.Parameters(1).Value = CType(FIELD_DATE_C.Value,Date)
        Else
            Me.DataAdapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
        End If
        If (FIELD_USER_C.HasValue = true) Then
            Me.DataAdapter.InsertCommand.Parameters(2).Value = CType(FIELD_USER_C.Value,Short)
        Else
            Me.DataAdapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
        End If
        If (FIELD_DATE_U.HasValue = true) Then
            Me.DataAdapter.InsertCommand.Parameters(3).Value = CType(FIELD_DATE_U.Value,Byte)
        Else
            Me.DataAdapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
        End If
        If (FIELD_USER_U.HasValue = true) Then
            Me.DataAdapter.InsertCommand.Parameters(4).Value = CType(FIELD_USER_U.Value,Byte)
        Else
            Me.DataAdapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
        End If
        If (LANG_STATUS.HasValue = true) Then
            Me.DataAdapter.InsertCommand.Parameters(5).Value = CType(LANG_STATUS.Value,Short)
        Else
            Me.DataAdapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
        End If
        Dim previousConnectionState As Global.System.Data.ConnectionState = Me.DataAdapter.InsertCommand.Connection.State
        If ((Me.DataAdapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                    <> Global.System.Data.ConnectionState.Open) Then
            Me.DataAdapter.InsertCommand.Connection.Open
        End If
        Try 
            Dim returnValue As Integer = Me.DataAdapter.InsertCommand.ExecuteNonQuery
            InsertItem = CType(returnValue,Integer)
        Finally
            If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                Me.DataAdapter.InsertCommand.Connection.Close
            End If
        End Try
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
    Public Overloads Function UpdateItem(ByVal FIELD_INDEX As String, ByVal FIELD_DATE_C As Global.System.Nullable(Of Date), ByVal FIELD_USER_C As Global.System.Nullable(Of Short), ByVal FIELD_DATE_U As Global.System.Nullable(Of Byte), ByVal FIELD_USER_U As Global.System.Nullable(Of Byte), ByVal LANG_STATUS As Global.System.Nullable(Of Short), ByVal Original_LANG_ID As Long, ByVal Original_FIELD_INDEX As String, ByVal Original_FIELD_DATE_C As Global.System.Nullable(Of Date), ByVal Original_FIELD_USER_C As Global.System.Nullable(Of Short), ByVal Original_FIELD_DATE_U As Global.System.Nullable(Of Byte), ByVal Original_FIELD_USER_U As Global.System.Nullable(Of Byte), ByVal Original_LANG_STATUS As Global.System.Nullable(Of Short), ByVal LANG_ID As Long) As Integer
        If (FIELD_INDEX Is Nothing) Then
            Me.DataAdapter.UpdateCommand.Parameters(0).Value = Global.System.DBNull.Value
        Else
            Me.DataAdapter.UpdateCommand.Parameters(0).Value = CType(FIELD_INDEX,String)
        End If
        If (FIELD_DATE_C.HasValue = true) Then
            Me.DataAdapter.UpdateCommand.Parameters(1).Value = CType(FIELD_DATE_C.Value,Date)
        Else
            Me.DataAdapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
        End If
        If (FIELD_USER_C.HasValue = true) Then
            Me.DataAdapter.UpdateCommand.Parameters(2).Value = CType(FIELD_USER_C.Value,Short)
        Else
            Me.DataAdapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
        End If
        If (FIELD_DATE_U.HasValue = true) Then
            Me.DataAdapter.UpdateCommand.Parameters(3).Value = CType(FIELD_DATE_U.Value,Byte)
        Else
            Me.DataAdapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
        End If
        If (FIELD_USER_U.HasValue = true) Then
            Me.DataAdapter.UpdateCommand.Parameters(4).Value = CType(FIELD_USER_U.Value,Byte)
        Else
            Me.DataAdapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
        End If
        If (LANG_STATUS.HasValue = true) Then
            Me.DataAdapter.UpdateCommand.Parameters(5).Value = CType(LANG_STATUS.Value,Short)
        Else
            Me.DataAdapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
        End If
        Me.DataAdapter.UpdateCommand.Parameters(6).Value = CType(Original_LANG_ID,Long)
        If (Original_FIELD_INDEX Is Nothing) Then
            Me.DataAdapter.UpdateCommand.Parameters(7).Value = CType(1,Object)
            Me.DataAdapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
        Else
            Me.DataAdapter.UpdateCommand.Parameters(7).Value = CType(0,Object)
            Me.DataAdapter.UpdateCommand.Parameters(8).Value = CType(Original_FIELD_INDEX,String)
        End If
        If (Original_FIELD_DATE_C.HasValue = true) Then
            Me.DataAdapter.UpdateCommand.Parameters(9).Value = CType(0,Object)
            Me.DataAdapter.UpdateCommand.Parameters(10).Value = CType(Original_FIELD_DATE_C.Value,Date)
        Else
            Me.DataAdapter.UpdateCommand.Parameters(9).Value = CType(1,Object)
            Me.DataAdapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
        End If
        If (Original_FIELD_USER_C.HasValue = true) Then
            Me.DataAdapter.UpdateCommand.Parameters(11).Value = CType(0,Object)
            Me.DataAdapter.UpdateCommand.Parameters(12).Value = CType(Original_FIELD_USER_C.Value,Short)
        Else
            Me.DataAdapter.UpdateCommand.Parameters(11).Value = CType(1,Object)
            Me.DataAdapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
        End If
        If (Original_FIELD_DATE_U.HasValue = true) Then
            Me.DataAdapter.UpdateCommand.Parameters(13).Value = CType(0,Object)
            Me.DataAdapter.UpdateCommand.Parameters(14).Value = CType(Original_FIELD_DATE_U.Value,Byte)
        Else
            Me.DataAdapter.UpdateCommand.Parameters(13).Value = CType(1,Object)
            Me.DataAdapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
        End If
        If (Original_FIELD_USER_U.HasValue = true) Then
            Me.DataAdapter.UpdateCommand.Parameters(15).Value = CType(0,Object)
            Me.DataAdapter.UpdateCommand.Parameters(16).Value = CType(Original_FIELD_USER_U.Value,Byte)
        Else
            Me.DataAdapter.UpdateCommand.Parameters(15).Value = CType(1,Object)
            Me.DataAdapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
        End If
        If (Original_LANG_STATUS.HasValue = true) Then
            Me.DataAdapter.UpdateCommand.Parameters(17).Value = CType(0,Object)
            Me.DataAdapter.UpdateCommand.Parameters(18).Value = CType(Original_LANG_STATUS.Value,Short)
        Else
            Me.DataAdapter.UpdateCommand.Parameters(17).Value = CType(1,Object)
            Me.DataAdapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
        End If
        Me.DataAdapter.UpdateCommand.Parameters(19).Value = CType(LANG_ID,Long)
        Dim previousConnectionState As Global.System.Data.ConnectionState = Me.DataAdapter.UpdateCommand.Connection.State
        If ((Me.DataAdapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                    <> Global.System.Data.ConnectionState.Open) Then
            Me.DataAdapter.UpdateCommand.Connection.Open
        End If
        Try 
            Dim returnValue As Integer = Me.DataAdapter.UpdateCommand.ExecuteNonQuery
            UpdateItem = CType(returnValue,Integer)
        Finally
            If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                Me.DataAdapter.UpdateCommand.Connection.Close
            End If
        End Try
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
    Public Overloads Function UpdateItemKeyed(ByVal FIELD_INDEX As String, ByVal FIELD_DATE_C As Global.System.Nullable(Of Date), ByVal FIELD_USER_C As Global.System.Nullable(Of Short), ByVal FIELD_DATE_U As Global.System.Nullable(Of Byte), ByVal FIELD_USER_U As Global.System.Nullable(Of Byte), ByVal LANG_STATUS As Global.System.Nullable(Of Short), ByVal Original_LANG_ID As Long, ByVal Original_FIELD_INDEX As String, ByVal Original_FIELD_DATE_C As Global.System.Nullable(Of Date), ByVal Original_FIELD_USER_C As Global.System.Nullable(Of Short), ByVal Original_FIELD_DATE_U As Global.System.Nullable(Of Byte), ByVal Original_FIELD_USER_U As Global.System.Nullable(Of Byte), ByVal Original_LANG_STATUS As Global.System.Nullable(Of Short)) As Integer
        Return Me.UpdateItem(FIELD_INDEX, FIELD_DATE_C, FIELD_USER_C, FIELD_DATE_U, FIELD_USER_U, LANG_STATUS, Original_LANG_ID, Original_FIELD_INDEX, Original_FIELD_DATE_C, Original_FIELD_USER_C, Original_FIELD_DATE_U, Original_FIELD_USER_U, Original_LANG_STATUS, Original_LANG_ID)
    End Function
End Class
