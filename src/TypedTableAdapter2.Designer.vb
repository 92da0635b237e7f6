'''<summary>
'''Represents the connection and commands used to retrieve and save data.
'''</summary>
<Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
    ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
 Global.System.ComponentModel.DataObjectAttribute(true)>  _
Public NotInheritable Class TypedTableAdapter2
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
    
    Protected Friend Function EnsureAdapter() As Global.System.Data.SqlClient.SqlDataAdapter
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
        Do While (i < Me.GetCommands.Length)
            If (Not (Me.GetCommands()(i)) Is Nothing) Then
                Me.GetCommands()(i).Connection = value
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
            Me.GetCommands()(i).Transaction = Me._transaction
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
        tableMapping.DataSetTable = "ComponentLanguages"
        tableMapping.ColumnMappings.Add("TCL_ID", "TCL_ID")
        tableMapping.ColumnMappings.Add("TCL_LANGUAGECODE", "TCL_LANGUAGECODE")
        tableMapping.ColumnMappings.Add("TCL_COMPONENTID", "TCL_COMPONENTID")
        tableMapping.ColumnMappings.Add("TCL_LANGUAGEID", "TCL_LANGUAGEID")
        tableMapping.ColumnMappings.Add("TCL_CREATEDDATE", "TCL_CREATEDDATE")
        tableMapping.ColumnMappings.Add("TCL_CREATEDBY", "TCL_CREATEDBY")
        Me._adapter.TableMappings.Add(tableMapping)
        Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand
        Me._adapter.DeleteCommand.Connection = Me.GetConnection
        Me._adapter.DeleteCommand.CommandText = "DELETE FROM [tblNorleviaComponentLanguages] WHERE ([TCL_ID] = @Origin"& _ 
            "al_TCL_ID) AND ((@IsNull_TCL_LANGUAGECODE = 1 AND [TCL_LANGUAGECODE] IS NULL) O"& _ 
            "R ([TCL_LANGUAGECODE] = @Original_TCL_LANGUAGECODE)) AND ((@IsNull_TCL_COMPONENT"& _ 
            "ID = 1 AND [TCL_COMPONENTID] IS NULL) OR ([TCL_COMPONENTID] = @Original_TCL_COMP"& _ 
            "ONENTID)) AND ((@IsNull_TCL_LANGUAGEID = 1 AND [TCL_LANGUAGEID] IS NULL) OR ([TC"& _ 
            "L_LANGUAGEID] = @Original_TCL_LANGUAGEID)) AND ((@IsNull_TCL_CREATEDDATE = 1 AND"& _ 
            " [TCL_CREATEDDATE] IS NULL) OR ([TCL_CREATEDDATE] = @Original_TCL_CREATEDDATE)) "& _ 
            "AND ((@IsNull_TCL_CREATEDBY = 1 AND [TCL_CREATEDBY] IS NULL) OR ([TCL_CREATEDBY"& _ 
            "] = @Original_TCL_CREATEDBY))"
        Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TCL_ID", Global.System.Data.SqlDbType.BigInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TCL_ID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TCL_LANGUAGECODE", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TCL_LANGUAGECODE", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TCL_LANGUAGECODE", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TCL_LANGUAGECODE", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TCL_COMPONENTID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TCL_COMPONENTID", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TCL_COMPONENTID", Global.System.Data.SqlDbType.BigInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TCL_COMPONENTID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TCL_LANGUAGEID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TCL_LANGUAGEID", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TCL_LANGUAGEID", Global.System.Data.SqlDbType.BigInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TCL_LANGUAGEID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TCL_CREATEDDATE", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TCL_CREATEDDATE", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TCL_CREATEDDATE", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TCL_CREATEDDATE", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TCL_CREATEDBY", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TCL_CREATEDBY", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TCL_CREATEDBY", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TCL_CREATEDBY", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand
        Me._adapter.InsertCommand.Connection = Me.GetConnection
        Me._adapter.InsertCommand.CommandText = "INSERT INTO [tblNorleviaComponentLanguages] ([TCL_LANGUAGECODE], [TCL_COMPONENTID]"& _ 
            ", [TCL_LANGUAGEID], [TCL_CREATEDDATE], [TCL_CREATEDBY]) VALUES (@TCL_LANGUAGECOD"& _ 
            "E, @TCL_COMPONENTID, @TCL_LANGUAGEID, @TCL_CREATEDDATE, @TCL_CREATEDBY)"
        Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TCL_LANGUAGECODE", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TCL_LANGUAGECODE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TCL_COMPONENTID", Global.System.Data.SqlDbType.BigInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TCL_COMPONENTID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TCL_LANGUAGEID", Global.System.Data.SqlDbType.BigInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TCL_LANGUAGEID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TCL_CREATEDDATE", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TCL_CREATEDDATE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TCL_CREATEDBY", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TCL_CREATEDBY", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand
        Me._adapter.UpdateCommand.Connection = Me.GetConnection
        Me._adapter.UpdateCommand.CommandText = "UPDATE [tblNorleviaComponentLanguages] SET [TCL_LANGUAGECODE] = @TCL_LANGUAGECODE,"& _ 
            " [TCL_COMPONENTID] = @TCL_COMPONENTID, [TCL_LANGUAGEID] = @TCL_LANGUAGEID, [TCL_"& _ 
            "CREATEDDATE] = @TCL_CREATEDDATE, [TCL_CREATEDBY] = @TCL_CREATEDBY WHERE"& _ 
            " ([TCL_ID] = @Original_TCL_ID) AND ((@IsNull_TCL_LANGUAGECODE = 1 AND [TCL_LANGUAGECO"& _ 
            "DE] IS NULL) OR ([TCL_LANGUAGECODE] = @Original_TCL_LANGUAGECODE)) AND ((@IsNull"& _ 
            "_TCL_COMPONENTID = 1 AND [TCL_COMPONENTID] IS NULL) OR ([TCL_COMPONENTID] = @Ori"& _ 
            "ginal_TCL_COMPONENTID)) AND ((@IsNull_TCL_LANGUAGEID = 1 AND [TCL_LANGUAGEID] IS"& _ 
            " NULL) OR ([TCL_LANGUAGEID] = @Original_TCL_LANGUAGEID)) AND ((@IsNull_TCL_CREATE"& _ 
            "DDATE = 1 AND [TCL_CREATEDDATE] IS NULL) OR ([TCL_CREATEDDATE] = @Original_TCL_C"& _ 
            "REATEDDATE)) AND ((@IsNull_TCL_CREATEDBY = 1 AND [TCL_CREATEDBY] IS NULL) OR ([T"& _ 
            "CL_CREATEDBY] = @Original_TCL_CREATEDBY))"
        Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TCL_LANGUAGECODE", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TCL_LANGUAGECODE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TCL_COMPONENTID", Global.System.Data.SqlDbType.BigInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TCL_COMPONENTID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TCL_LANGUAGEID", Global.System.Data.SqlDbType.BigInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TCL_LANGUAGEID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TCL_CREATEDDATE", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TCL_CREATEDDATE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TCL_CREATEDBY", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TCL_CREATEDBY", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TCL_ID", Global.System.Data.SqlDbType.BigInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TCL_ID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TCL_LANGUAGECODE", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TCL_LANGUAGECODE", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TCL_LANGUAGECODE", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TCL_LANGUAGECODE", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TCL_COMPONENTID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TCL_COMPONENTID", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TCL_COMPONENTID", Global.System.Data.SqlDbType.BigInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TCL_COMPONENTID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TCL_LANGUAGEID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TCL_LANGUAGEID", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TCL_LANGUAGEID", Global.System.Data.SqlDbType.BigInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TCL_LANGUAGEID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TCL_CREATEDDATE", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TCL_CREATEDDATE", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TCL_CREATEDDATE", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TCL_CREATEDDATE", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TCL_CREATEDBY", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TCL_CREATEDBY", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TCL_CREATEDBY", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TCL_CREATEDBY", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TCL_ID", Global.System.Data.SqlDbType.BigInt, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "TCL_ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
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
        Me._commandCollection(0).Connection = Me.GetConnection
        Me._commandCollection(0).CommandText = "SELECT DISTINCT TCL_LANGUAGECODE, TCL_ID, TCL_COMPONENTID, TCL_LANGUAGEID, TCL_CR"& _ 
            "EATEDDATE, TCL_CREATEDBY FROM tblNorleviaComponentLanguages"
        Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
    Public Function FillDataTable(ByVal dataTable As Global.NorlaZo.dsAdapters.ResultDataTable3) As Integer
        Me.EnsureAdapter.SelectCommand = Me.GetCommands()(0)
        If (Me.GetClearBeforeFill = true) Then
            dataTable.Clear
        End If
        Dim returnValue As Integer = Me.EnsureAdapter.Fill(dataTable)
        Return returnValue
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
    Public Function GetData() As Global.NorlaZo.dsAdapters.ResultDataTable3
        Me.EnsureAdapter.SelectCommand = Me.GetCommands()(0)
        Dim dataTable As Global.NorlaZo.dsAdapters.ResultDataTable3 = New Global.NorlaZo.dsAdapters.ResultDataTable3
        Me.EnsureAdapter.Fill(dataTable)
        Return dataTable
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Function UpdateDataTable(ByVal dataTable As Global.NorlaZo.dsAdapters.ResultDataTable3) As Integer
        Return Me.EnsureAdapter.Update(dataTable)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Function UpdateDataSet(ByVal dataSet As Global.NorlaZo.dsAdapters) As Integer
        Return Me.EnsureAdapter.Update(dataSet, "ComponentLanguages")
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Function UpdateDataRow(ByVal dataRow As Global.System.Data.DataRow) As Integer
        Return Me.EnsureAdapter.Update(New Global.System.Data.DataRow() {dataRow})
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Function UpdateDataRows(ByVal dataRows() As Global.System.Data.DataRow) As Integer
        Return Me.EnsureAdapter.Update(dataRows)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
    Public Function DeleteRecord(ByVal Original_TCL_ID As Long, ByVal Original_TCL_LANGUAGECODE As String, ByVal Original_TCL_COMPONENTID As Global.System.Nullable(Of Long), ByVal Original_TCL_LANGUAGEID As Global.System.Nullable(Of Long), ByVal Original_TCL_CREATEDDATE As Global.System.Nullable(Of Date), ByVal Original_TCL_CREATEDBY As String) As Integer
        Me.EnsureAdapter.DeleteCommand.Parameters(0).Value = CType(Original_TCL_ID,Long)
        If (Original_TCL_LANGUAGECODE Is Nothing) Then
            Me.EnsureAdapter.DeleteCommand.Parameters(1).Value = CType(1,Object)
            Me.EnsureAdapter.DeleteCommand.Parameters(2).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.DeleteCommand.Parameters(1).Value = CType(0,Object)
            Me.EnsureAdapter.DeleteCommand.Parameters(2).Value = CType(Original_TCL_LANGUAGECODE,String)
        End If
        If (Original_TCL_COMPONENTID.HasValue = true) Then
            Me.EnsureAdapter.DeleteCommand.Parameters(3).Value = CType(0,Object)
            Me.EnsureAdapter.DeleteCommand.Parameters(4).Value = CType(Original_TCL_COMPONENTID.Value,Long)
        Else
            Me.EnsureAdapter.DeleteCommand.Parameters(3).Value = CType(1,Object)
            Me.EnsureAdapter.DeleteCommand.Parameters(4).Value = Global.System.DBNull.Value
        End If
        If (Original_TCL_LANGUAGEID.HasValue = true) Then
            Me.EnsureAdapter.DeleteCommand.Parameters(5).Value = CType(0,Object)
            Me.EnsureAdapter.DeleteCommand.Parameters(6).Value = CType(Original_TCL_LANGUAGEID.Value,Long)
        Else
            Me.EnsureAdapter.DeleteCommand.Parameters(5).Value = CType(1,Object)
            Me.EnsureAdapter.DeleteCommand.Parameters(6).Value = Global.System.DBNull.Value
        End If
        If (Original_TCL_CREATEDDATE.HasValue = true) Then
            Me.EnsureAdapter.DeleteCommand.Parameters(7).Value = CType(0,Object)
            Me.EnsureAdapter.DeleteCommand.Parameters(8).Value = CType(Original_TCL_CREATEDDATE.Value,Date)
        Else
            Me.EnsureAdapter.DeleteCommand.Parameters(7).Value = CType(1,Object)
            Me.EnsureAdapter.DeleteCommand.Parameters(8).Value = Global.System.DBNull.Value
        End If
        If (Original_TCL_CREATEDBY Is Nothing) Then
            Me.EnsureAdapter.DeleteCommand.Parameters(9).Value = CType(1,Object)
            Me.EnsureAdapter.DeleteCommand.Parameters(10).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.DeleteCommand.Parameters(9).Value = CType(0,Object)
            Me.EnsureAdapter.DeleteCommand.Parameters(10).Value = CType(Original_TCL_CREATEDBY,String)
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
    Public Function InsertRecord(ByVal TCL_LANGUAGECODE As String, ByVal TCL_COMPONENTID As Global.System.Nullable(Of Long), ByVal TCL_LANGUAGEID As Global.System.Nullable(Of Long), ByVal TCL_CREATEDDATE As Global.System.Nullable(Of Date), ByVal TCL_CREATEDBY As String) As Integer
        If (TCL_LANGUAGECODE Is Nothing) Then
            Me.EnsureAdapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.InsertCommand.Parameters(0).Value = CType(TCL_LANGUAGECODE,String)
        End If
        If (TCL_COMPONENTID.HasValue = true) Then
            Me.EnsureAdapter.InsertCommand.Parameters(1).Value = CType(TCL_COMPONENTID.Value,Long)
        Else
            Me.EnsureAdapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
        End If
        If (TCL_LANGUAGEID.HasValue = true) Then
            Me.EnsureAdapter.InsertCommand.Parameters(2).Value = CType(TCL_LANGUAGEID.Value,Long)
        Else
            Me.EnsureAdapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
        End If
        If (TCL_CREATEDDATE.HasValue = true) Then
            Me.EnsureAdapter.InsertCommand.Parameters(3).Value = CType(TCL_CREATEDDATE.Value,Date)
        Else
            Me.EnsureAdapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
        End If
        If (TCL_CREATEDBY Is Nothing) Then
            Me.EnsureAdapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.InsertCommand.Parameters(4).Value = CType(TCL_CREATEDBY,String)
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
    Public Function UpdateRecord(ByVal TCL_LANGUAGECODE As String, ByVal TCL_COMPONENTID As Global.System.Nullable(Of Long), ByVal TCL_LANGUAGEID As Global.System.Nullable(Of Long), ByVal TCL_CREATEDDATE As Global.System.Nullable(Of Date), ByVal TCL_CREATEDBY As String, ByVal Original_TCL_ID As Long, ByVal Original_TCL_LANGUAGECODE As String, ByVal Original_TCL_COMPONENTID As Global.System.Nullable(Of Long), ByVal Original_TCL_LANGUAGEID As Global.System.Nullable(Of Long), ByVal Original_TCL_CREATEDDATE As Global.System.Nullable(Of Date), ByVal Original_TCL_CREATEDBY As String, ByVal TCL_ID As Long) As Integer
        If (TCL_LANGUAGECODE Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(0).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(0).Value = CType(TCL_LANGUAGECODE,String)
        End If
        If (TCL_COMPONENTID.HasValue = true) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(1).Value = CType(TCL_COMPONENTID.Value,Long)
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
        End If
        If (TCL_LANGUAGEID.HasValue = true) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(2).Value = CType(TCL_LANGUAGEID.Value,Long)
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
        End If
        If (TCL_CREATEDDATE.HasValue = true) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(3).Value = CType(TCL_CREATEDDATE.Value,Date)
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
        End If
        If (TCL_CREATEDBY Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(4).Value = CType(TCL_CREATEDBY,String)
        End If
        Me.EnsureAdapter.UpdateCommand.Parameters(5).Value = CType(Original_TCL_ID,Long)
        If (Original_TCL_LANGUAGECODE Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(6).Value = CType(1,Object)
            Me.EnsureAdapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(6).Value = CType(0,Object)
            Me.EnsureAdapter.UpdateCommand.Parameters(7).Value = CType(Original_TCL_LANGUAGECODE,String)
        End If
        If (Original_TCL_COMPONENTID.HasValue = true) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(8).Value = CType(0,Object)
            Me.EnsureAdapter.UpdateCommand.Parameters(9).Value = CType(Original_TCL_COMPONENTID.Value,Long)
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(8).Value = CType(1,Object)
            Me.EnsureAdapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
        End If
        If (Original_TCL_LANGUAGEID.HasValue = true) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(10).Value = CType(0,Object)
            Me.EnsureAdapter.UpdateCommand.Parameters(11).Value = CType(Original_TCL_LANGUAGEID.Value,Long)
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(10).Value = CType(1,Object)
            Me.EnsureAdapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
        End If
        If (Original_TCL_CREATEDDATE.HasValue = true) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(12).Value = CType(0,Object)
            Me.EnsureAdapter.UpdateCommand.Parameters(13).Value = CType(Original_TCL_CREATEDDATE.Value,Date)
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(12).Value = CType(1,Object)
            Me.EnsureAdapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
        End If
        If (Original_TCL_CREATEDBY Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(14).Value = CType(1,Object)
            Me.EnsureAdapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(14).Value = CType(0,Object)
            Me.EnsureAdapter.UpdateCommand.Parameters(15).Value = CType(Original_TCL_CREATEDBY,String)
        End If
        Me.EnsureAdapter.UpdateCommand.Parameters(16).Value = CType(TCL_ID,Long)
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
    Public Function UpdateRecordSimple(ByVal TCL_LANGUAGECODE As String, ByVal TCL_COMPONENTID As Global.System.Nullable(Of Long), ByVal TCL_LANGUAGEID As Global.System.Nullable(Of Long), ByVal TCL_CREATEDDATE As Global.System.Nullable(Of Date), ByVal TCL_CREATEDBY As String, ByVal Original_TCL_ID As Long, ByVal Original_TCL_LANGUAGECODE As String, ByVal Original_TCL_COMPONENTID As Global.System.Nullable(Of Long), ByVal Original_TCL_LANGUAGEID As Global.System.Nullable(Of Long), ByVal Original_TCL_CREATEDDATE As Global.System.Nullable(Of Date), ByVal Original_TCL_CREATEDBY As String) As Integer
        Return Me.UpdateRecord(TCL_LANGUAGECODE, TCL_COMPONENTID, TCL_LANGUAGEID, TCL_CREATEDDATE, TCL_CREATEDBY, Original_TCL_ID, Original_TCL_LANGUAGECODE, Original_TCL_COMPONENTID, Original_TCL_LANGUAGEID, Original_TCL_CREATEDDATE, Original_TCL_CREATEDBY, Original_TCL_ID)
    End Function
End Class
