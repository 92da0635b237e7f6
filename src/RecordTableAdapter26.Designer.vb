Option Strict Off
Option Explicit On

'''<summary>
'''Represents the connection and commands used to retrieve and save data.
'''</summary>
<Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.ComponentModel.DataObjectAttribute(true),  _
 Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
    ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Public NotInheritable Class RecordTableAdapter26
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
    
    Protected Friend Function GetAdapter() As Global.System.Data.SqlClient.SqlDataAdapter
        If (Me._adapter Is Nothing) Then
            Me.InitAdapter
        End If
        Return Me._adapter
    End Function
    
    Friend Function GetConnection() As Global.System.Data.SqlClient.SqlConnection
        If (Me._connection Is Nothing) Then
            Me.InitConnection
        End If
        Return Me._connection
    End Function
    
    Friend Sub SetConnection(ByVal value As Global.System.Data.SqlClient.SqlConnection)
        Me._connection = value
        If (Not (Me.GetAdapter.InsertCommand) Is Nothing) Then
            Me.GetAdapter.InsertCommand.Connection = value
        End If
        If (Not (Me.GetAdapter.DeleteCommand) Is Nothing) Then
            Me.GetAdapter.DeleteCommand.Connection = value
        End If
        If (Not (Me.GetAdapter.UpdateCommand) Is Nothing) Then
            Me.GetAdapter.UpdateCommand.Connection = value
        End If
        Dim i As Integer = 0
        Do While (i < Me.GetCommands.Length)
            If (Not (Me.GetCommands(i)) Is Nothing) Then
                CType(Me.GetCommands(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
            End If
            i = (i + 1)
        Loop
    End Sub
    
    Friend Function GetTransaction() As Global.System.Data.SqlClient.SqlTransaction
        Return Me._transaction
    End Function
    
    Friend Sub SetTransaction(ByVal value As Global.System.Data.SqlClient.SqlTransaction)
        Me._transaction = value
        Dim i As Integer = 0
        Do While (i < Me.GetCommands.Length)
            Me.GetCommands(i).Transaction = Me._transaction
            i = (i + 1)
        Loop
        If ((Not (Me.GetAdapter) Is Nothing)  _
                    AndAlso (Not (Me.GetAdapter.DeleteCommand) Is Nothing)) Then
            Me.GetAdapter.DeleteCommand.Transaction = Me._transaction
        End If
        If ((Not (Me.GetAdapter) Is Nothing)  _
                    AndAlso (Not (Me.GetAdapter.InsertCommand) Is Nothing)) Then
            Me.GetAdapter.InsertCommand.Transaction = Me._transaction
        End If
        If ((Not (Me.GetAdapter) Is Nothing)  _
                    AndAlso (Not (Me.GetAdapter.UpdateCommand) Is Nothing)) Then
            Me.GetAdapter.UpdateCommand.Transaction = Me._transaction
        End If
    End Sub
    
    Protected Function GetCommands() As Global.System.Data.SqlClient.SqlCommand()
        If (Me._commandCollection Is Nothing) Then
            Me.InitCommandCollection
        End If
        Return Me._commandCollection
    End Function
    
    Public Function GetClearBeforeFill() As Boolean
        Return Me._clearBeforeFill
    End Function
    
    Public Sub SetClearBeforeFill(ByVal value As Boolean)
        Me._clearBeforeFill = value
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitAdapter()
        Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter
        Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping
        tableMapping.SourceTable = "Table"
        tableMapping.DataSetTable = "mv_tblNorleviaLanguages_Admin"
        tableMapping.ColumnMappings.Add("lngID", "lngID")
        tableMapping.ColumnMappings.Add("lngName", "lngName")
        tableMapping.ColumnMappings.Add("strLanguageDisplay", "strLanguageDisplay")
        tableMapping.ColumnMappings.Add("fldStatusID", "fldStatusID")
        Me._adapter.TableMappings.Add(tableMapping)
        Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand
        Me._adapter.DeleteCommand.Connection = Me.GetConnection
        Me._adapter.DeleteCommand.CommandText = "DELETE FROM [mv_tblNorleviaLanguages_Admin] WHERE (([lngID] = @Original_lngID) AN"& _ 
            "D ([lngName] = @Original_lngName OR @Original_lngName IS NULL AND [lngName] IS N"& _ 
            "ULL) AND ([strLanguageDisplay] = @Original_strLanguageDisplay) AND ([fldStatusI"& _ 
            "D] = @Original_fldStatusID OR @Original_fldStatusID IS NULL AND [fldStatusID] IS"& _ 
            " NULL))"
        Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_lngID", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lngID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_lngName", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lngName", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_lngName", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lngName", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_strLanguageDisplay", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "strLanguageDisplay", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_fldStatusID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fldStatusID", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_fldStatusID", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fldStatusID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand
        Me._adapter.InsertCommand.Connection = Me.GetConnection
        Me._adapter.InsertCommand.CommandText = "INSERT INTO [mv_tblNorleviaLanguages_Admin] ([lngName], [strLanguageDisplay], [fl"& _ 
            "dStatusID]) VALUES (@lngName, @strLanguageDisplay, @fldStatusID)"
        Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@lngName", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lngName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@strLanguageDisplay", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "strLanguageDisplay", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@fldStatusID", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fldStatusID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand
        Me._adapter.UpdateCommand.Connection = Me.GetConnection
        Me._adapter.UpdateCommand.CommandText = "UPDATE [mv_tblNorleviaLanguages_Admin] SET [lngName] = @lngName, [strLanguageDispl"& _ 
            "ay] = @strLanguageDisplay, [fldStatusID] = @fldStatusID WHERE (([lngID] = @Origi"& _ 
            "nal_lngID) AND ([lngName] = @Original_lngName OR @Original_lngName IS NULL AND "& _ 
            "[lngName] IS NULL) AND ([strLanguageDisplay] = @Original_strLanguageDisplay) AND"& _ 
            " ([fldStatusID] = @Original_fldStatusID OR @Original_fldStatusID IS NULL AND [fl"& _ 
            "dStatusID] IS NULL)); SELECT lngID, lngName, strLanguageDisplay, fldStatusID FRO"& _ 
            "M mv_tblNorleviaLanguages_Admin WHERE (lngID = @Select_lngID)"
        Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@lngName", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lngName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@strLanguageDisplay", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "strLanguageDisplay", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@fldStatusID", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fldStatusID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_lngID", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lngID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_lngName", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lngName", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_lngName", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lngName", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_strLanguageDisplay", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "strLanguageDisplay", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_fldStatusID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fldStatusID", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_fldStatusID", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fldStatusID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Select_lngID", Global.System.Data.SqlDbType.SmallInt, 2, Global.System.Data.ParameterDirection.Input, 0, 0, "lngID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitConnection()
        Me._connection = New Global.System.Data.SqlClient.SqlConnection
        Me._connection.ConnectionString = My.MySettings.Default.norleviaSQLConnectionString
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitCommandCollection()
        Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
        Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand
        Me._commandCollection(0).Connection = Me.GetConnection
        Me._commandCollection(0).CommandText = "SELECT lngID, lngName, strLanguageDisplay, fldStatusID FROM mv_tblNorleviaLanguage"& _ 
            "s_Admin"
        Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
    Public Function Fill(ByVal dataTable As Global.NorlaZo.dsAdapters.mv_tblNorleviaLanguages_AdminDataTable) As Integer
        Me.GetAdapter.SelectCommand = Me.GetCommands(0)
        If (Me.GetClearBeforeFill = true) Then
            dataTable.Clear
        End If
        Dim returnValue As Integer = Me.GetAdapter.Fill(dataTable)
        Return returnValue
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
    Public Function GetData() As Global.NorlaZo.dsAdapters.mv_tblNorleviaLanguages_AdminDataTable
        Me.GetAdapter.SelectCommand = Me.GetCommands(0)
        Dim dataTable As Global.NorlaZo.dsAdapters.mv_tblNorleviaLanguages_AdminDataTable = New Global.NorlaZo.dsAdapters.mv_tblNorleviaLanguages_AdminDataTable
        Me.GetAdapter.Fill(dataTable)
        Return dataTable
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Function UpdateTable(ByVal dataTable As Global.NorlaZo.dsAdapters.mv_tblNorleviaLanguages_AdminDataTable) As Integer
        Return Me.GetAdapter.Update(dataTable)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Function UpdateDataSet(ByVal dataSet As Global.NorlaZo.dsAdapters) As Integer
        Return Me.GetAdapter.Update(dataSet, "mv_tblNorleviaLanguages_Admin")
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Function UpdateRow(ByVal dataRow As Global.System.Data.DataRow) As Integer
        Return Me.GetAdapter.Update(New Global.System.Data.DataRow() {dataRow})
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Function UpdateRows(ByVal dataRows() As Global.System.Data.DataRow) As Integer
        Return Me.GetAdapter.Update(dataRows)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
    Public Function DeleteRecord(ByVal Original_lngID As Short, ByVal Original_lngName As String, ByVal Original_strLanguageDisplay As String, ByVal Original_fldStatusID As Global.System.Nullable(Of Byte)) As Integer
        Me.GetAdapter.DeleteCommand.Parameters(0).Value = CType(Original_lngID,Short)
        If (Original_lngName Is Nothing) Then
            Me.GetAdapter.DeleteCommand.Parameters(1).Value = CType(1,Object)
            Me.GetAdapter.DeleteCommand.Parameters(2).Value = CType(Global.System.DBNull.Value,Object)
        Else
            Me.GetAdapter.DeleteCommand.Parameters(1).Value = CType(0,Object)
            Me.GetAdapter.DeleteCommand.Parameters(2).Value = CType(Original_lngName,String)
        End If
        If (Original_strLanguageDisplay Is Nothing) Then
            Throw New Global.System.ArgumentNullException("Original_strLanguageDisplay")
        Else
            Me.GetAdapter.DeleteCommand.Parameters(3).Value = CType(Original_strLanguageDisplay,String)
        End If
        If (Original_fldStatusID.HasValue = true) Then
            Me.GetAdapter.DeleteCommand.Parameters(4).Value = CType(0,Object)
            Me.GetAdapter.DeleteCommand.Parameters(5).Value = CType(Original_fldStatusID.Value,Byte)
        Else
            Me.GetAdapter.DeleteCommand.Parameters(4).Value = CType(1,Object)
            Me.GetAdapter.DeleteCommand.Parameters(5).Value = CType(Global.System.DBNull.Value,Object)
        End If
        Dim previousConnectionState As Global.System.Data.ConnectionState = Me.GetAdapter.DeleteCommand.Connection.State
        If ((Me.GetAdapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                    <> Global.System.Data.ConnectionState.Open) Then
            Me.GetAdapter.DeleteCommand.Connection.Open
        End If
        Try 
            Dim returnValue As Integer = Me.GetAdapter.DeleteCommand.ExecuteNonQuery
            Return returnValue
        Finally
            If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                Me.GetAdapter.DeleteCommand.Connection.Close
            End If
        End Try
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
    Public Function InsertRecord(ByVal lngName As String, ByVal strLanguageDisplay As String, ByVal fldStatusID As Global.System.Nullable(Of Byte)) As Integer
        If (lngName Is Nothing) Then
            Me.GetAdapter.InsertCommand.Parameters(0).Value = CType(Global.System.DBNull.Value,Object)
        Else
            Me.GetAdapter.InsertCommand.Parameters(0).Value = CType(lngName,String)
        End If
        If (strLanguageDisplay Is Nothing) Then
            Throw New Global.System.ArgumentNullException("strLanguageDisplay")
        Else
            Me.GetAdapter.InsertCommand.Parameters(1).Value = CType(strLanguageDisplay,String)
        End If
        If (fldStatusID.HasValue = true) Then
            Me.GetAdapter.InsertCommand.Parameters(2).Value = CType(fldStatusID.Value,Byte)
        Else
            Me.GetAdapter.InsertCommand.Parameters(2).Value = CType(Global.System.DBNull.Value,Object)
        End If
        Dim previousConnectionState As Global.System.Data.ConnectionState = Me.GetAdapter.InsertCommand.Connection.State
        If ((Me.GetAdapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                    <> Global.System.Data.ConnectionState.Open) Then
            Me.GetAdapter.InsertCommand.Connection.Open
        End If
        Try 
            Dim returnValue As Integer = Me.GetAdapter.InsertCommand.ExecuteNonQuery
            Return returnValue
        Finally
            If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                Me.GetAdapter.InsertCommand.Connection.Close
            End If
        End Try
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
    Public Function UpdateRecord(ByVal lngName As String, ByVal strLanguageDisplay As String, ByVal fldStatusID As Global.System.Nullable(Of Byte), ByVal Original_lngID As Short, ByVal Original_lngName As String, ByVal Original_strLanguageDisplay As String, ByVal Original_fldStatusID As Global.System.Nullable(Of Byte), ByVal Select_lngID As Short) As Integer
        If (lngName Is Nothing) Then
            Me.GetAdapter.UpdateCommand.Parameters(0).Value = CType(Global.System.DBNull.Value,Object)
        Else
            Me.GetAdapter.UpdateCommand.Parameters(0).Value = CType(lngName,String)
        End If
        If (strLanguageDisplay Is Nothing) Then
            Throw New Global.System.ArgumentNullException("strLanguageDisplay")
        Else
            Me.GetAdapter.UpdateCommand.Parameters(1).Value = CType(strLanguageDisplay,String)
        End If
        If (fldStatusID.HasValue = true) Then
            Me.GetAdapter.UpdateCommand.Parameters(2).Value = CType(fldStatusID.Value,Byte)
        Else
            Me.GetAdapter.UpdateCommand.Parameters(2).Value = CType(Global.System.DBNull.Value,Object)
        End If
        Me.GetAdapter.UpdateCommand.Parameters(3).Value = CType(Original_lngID,Short)
        If (Original_lngName Is Nothing) Then
            Me.GetAdapter.UpdateCommand.Parameters(4).Value = CType(1,Object)
            Me.GetAdapter.UpdateCommand.Parameters(5).Value = CType(Global.System.DBNull.Value,Object)
        Else
            Me.GetAdapter.UpdateCommand.Parameters(4).Value = CType(0,Object)
            Me.GetAdapter.UpdateCommand.Parameters(5).Value = CType(Original_lngName,String)
        End If
        If (Original_strLanguageDisplay Is Nothing) Then
            Throw New Global.System.ArgumentNullException("Original_strLanguageDisplay")
        Else
            Me.GetAdapter.UpdateCommand.Parameters(6).Value = CType(Original_strLanguageDisplay,String)
        End If
        If (Original_fldStatusID.HasValue = true) Then
            Me.GetAdapter.UpdateCommand.Parameters(7).Value = CType(0,Object)
            Me.GetAdapter.UpdateCommand.Parameters(8).Value = CType(Original_fldStatusID.Value,Byte)
        Else
            Me.GetAdapter.UpdateCommand.Parameters(7).Value = CType(1,Object)
            Me.GetAdapter.UpdateCommand.Parameters(8).Value = CType(Global.System.DBNull.Value,Object)
        End If
        Me.GetAdapter.UpdateCommand.Parameters(9).Value = CType(Select_lngID,Short)
        Dim previousConnectionState As Global.System.Data.ConnectionState = Me.GetAdapter.UpdateCommand.Connection.State
        If ((Me.GetAdapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                    <> Global.System.Data.ConnectionState.Open) Then
            Me.GetAdapter.UpdateCommand.Connection.Open
        End If
        Try 
            Dim returnValue As Integer = Me.GetAdapter.UpdateCommand.ExecuteNonQuery
            Return returnValue
        Finally
            If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                Me.GetAdapter.UpdateCommand.Connection.Close
            End If
        End Try
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
    Public Function UpdateRecord(ByVal lngName As String, ByVal strLanguageDisplay As String, ByVal fldStatusID As Global.System.Nullable(Of Byte), ByVal Original_lngID As Short, ByVal Original_lngName As String, ByVal Original_strLanguageDisplay As String, ByVal Original_fldStatusID As Global.System.Nullable(Of Byte)) As Integer
        Return Me.UpdateRecord(lngName, strLanguageDisplay, fldStatusID, Original_lngID, Original_lngName, Original_strLanguageDisplay, Original_fldStatusID, Original_lngID)
    End Function
End Class
