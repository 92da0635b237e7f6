<System.ComponentModel.ToolboxItem(true),  _
 System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSD"& _ 
    "esigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
 System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 System.ComponentModel.DataObjectAttribute(true)>  _
Public NotInheritable Class RecordTableAdapter10
    Inherits System.ComponentModel.Component
    
    Private WithEvents _adapter As System.Data.SqlClient.SqlDataAdapter
    
    Private _connection As System.Data.SqlClient.SqlConnection
    
    Private _transaction As System.Data.SqlClient.SqlTransaction
    
    Private _commandCollection() As System.Data.SqlClient.SqlCommand
    
    Private _clearBeforeFill As Boolean
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.SetClearBeforeFill(true)
    End Sub
    
    Protected Friend Function GetAdapter() As System.Data.SqlClient.SqlDataAdapter
        If (Me._adapter Is Nothing) Then
            Me.InitAdapter
        End If
        Return Me._adapter
    End Function
    
    Friend Function GetConnection() As System.Data.SqlClient.SqlConnection
        If (Me._connection Is Nothing) Then
            Me.InitConnection
        End If
        Return Me._connection
    End Function
    
    Friend Sub SetConnection(ByVal value As System.Data.SqlClient.SqlConnection)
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
        Do While (i < Me.GetCommands().Length)
            If (Not (Me.GetCommands()(i)) Is Nothing) Then
                Me.GetCommands()(i).Connection = value
            End If
            i = (i + 1)
        Loop
    End Sub
    
    Friend Function GetTransaction() As System.Data.SqlClient.SqlTransaction
        Return Me._transaction
    End Function
    
    Friend Sub SetTransaction(ByVal value As System.Data.SqlClient.SqlTransaction)
        Me._transaction = value
        Dim i As Integer = 0
        Do While (i < Me.GetCommands().Length)
            Me.GetCommands()(i).Transaction = Me._transaction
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
    
    Protected Function GetCommands() As System.Data.SqlClient.SqlCommand()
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
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitAdapter()
        Me._adapter = New System.Data.SqlClient.SqlDataAdapter
        Dim tableMapping As System.Data.Common.DataTableMapping = New System.Data.Common.DataTableMapping
        tableMapping.SourceTable = "Table"
        tableMapping.DataSetTable = "dm"
        tableMapping.ColumnMappings.Add("dmID", "dmID")
        tableMapping.ColumnMappings.Add("dmDescription", "dmDescription")
        tableMapping.ColumnMappings.Add("dmLive", "dmLive")
        Me._adapter.TableMappings.Add(tableMapping)
        Me._adapter.DeleteCommand = New System.Data.SqlClient.SqlCommand
        Me._adapter.DeleteCommand.Connection = Me.GetConnection
        Me._adapter.DeleteCommand.CommandText = "DELETE FROM [tblNorleviaDataManager] WHERE (([dmID] = @Original_dmID) AND ([dmDes"& _ 
            "cription] = @Original_dmDescription) AND ((@IsNull_dmLive = 1 AND [dmLive] IS N"& _ 
            "ULL) OR ([dmLive] = @Original_dmLive)))"
        Me._adapter.DeleteCommand.CommandType = System.Data.CommandType.Text
        Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_dmID", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "dmID", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_dmDescription", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "dmDescription", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_dmLive", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "dmLive", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_dmLive", System.Data.SqlDbType.SmallInt, 0, System.Data.ParameterDirection.Input, 0, 0, "dmLive", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand = New System.Data.SqlClient.SqlCommand
        Me._adapter.InsertCommand.Connection = Me.GetConnection
        Me._adapter.InsertCommand.CommandText = "INSERT INTO [tblNorleviaDataManager] ([dmID], [dmDescription], [dmLive]) VALUES (@"& _ 
            "dmID, @dmDescription, @dmLive)"
        Me._adapter.InsertCommand.CommandType = System.Data.CommandType.Text
        Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@dmID", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "dmID", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@dmDescription", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "dmDescription", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@dmLive", System.Data.SqlDbType.SmallInt, 0, System.Data.ParameterDirection.Input, 0, 0, "dmLive", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand = New System.Data.SqlClient.SqlCommand
        Me._adapter.UpdateCommand.Connection = Me.GetConnection
        Me._adapter.UpdateCommand.CommandText = "UPDATE [tblNorleviaDataManager] SET [dmID] = @dmID, [dmDescription] = @dmDescripti"& _ 
            "on, [dmLive] = @dmLive WHERE (([dmID] = @Original_dmID) AND ([dmDescription] = @"& _ 
            "Original_dmDescription) AND ((@IsNull_dmLive = 1 AND [dmLive] IS NULL) OR ([dmLi"& _ 
            "ve] = @Original_dmLive)))"
        Me._adapter.UpdateCommand.CommandType = System.Data.CommandType.Text
        Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@dmID", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "dmID", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@dmDescription", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "dmDescription", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@dmLive", System.Data.SqlDbType.SmallInt, 0, System.Data.ParameterDirection.Input, 0, 0, "dmLive", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_dmID", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "dmID", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_dmDescription", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "dmDescription", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_dmLive", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "dmLive", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_dmLive", System.Data.SqlDbType.SmallInt, 0, System.Data.ParameterDirection.Input, 0, 0, "dmLive", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitConnection()
        Me._connection = New System.Data.SqlClient.SqlConnection
        Me._connection.ConnectionString = My.MySettings.Default.norleviaSQLConnectionString
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitCommandCollection()
        Me._commandCollection = New System.Data.SqlClient.SqlCommand(0) {}
        Me._commandCollection(0) = New System.Data.SqlClient.SqlCommand
        Me._commandCollection(0).Connection = Me.GetConnection
        Me._commandCollection(0).CommandText = "SELECT dmID, dmDescription, dmLive FROM dbo.tblNorleviaDataManager"
        Me._commandCollection(0).CommandType = System.Data.CommandType.Text
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Fill, true)>  _
    Public Function Fill10(ByVal dataTable As NorlaZo.dsAdapters.RecordDataTable3) As Integer
        Me.GetAdapter.SelectCommand = Me.GetCommands()(0)
        If (Me.GetClearBeforeFill = true) Then
            dataTable.Clear
        End If
        Dim returnValue As Integer = Me.GetAdapter.Fill(dataTable)
        Return returnValue
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.[Select], true)>  _
    Public Function GetData() As NorlaZo.dsAdapters.RecordDataTable3
        Me.GetAdapter.SelectCommand = Me.GetCommands()(0)
        Dim dataTable As NorlaZo.dsAdapters.RecordDataTable3 = New NorlaZo.dsAdapters.RecordDataTable3
        Me.GetAdapter.Fill(dataTable)
        Return dataTable
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Function Update12(ByVal dataTable As NorlaZo.dsAdapters.RecordDataTable3) As Integer
        Return Me.GetAdapter.Update(dataTable)
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Function UpdateDataSet(ByVal dataSet As NorlaZo.dsAdapters) As Integer
        Return Me.GetAdapter.Update(dataSet, "dm")
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Function UpdateRow(ByVal dataRow As System.Data.DataRow) As Integer
        Return Me.GetAdapter.Update(New System.Data.DataRow() {dataRow})
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Function Update10(ByVal dataRows() As System.Data.DataRow) As Integer
        Return Me.GetAdapter.Update(dataRows)
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Delete, true)>  _
    Public Function Delete(ByVal Original_dmID As Integer, ByVal Original_dmDescription As Integer, ByVal Original_dmLive As Global.System.Nullable(Of Short)) As Integer
        Me.GetAdapter.DeleteCommand.Parameters(0).Value = CType(Original_dmID,Integer)
        Me.GetAdapter.DeleteCommand.Parameters(1).Value = CType(Original_dmDescription,Integer)
        If (Original_dmLive.HasValue = true) Then
            Me.GetAdapter.DeleteCommand.Parameters(2).Value = CType(0,Object)
            Me.GetAdapter.DeleteCommand.Parameters(3).Value = CType(Original_dmLive.Value,Short)
        Else
            Me.GetAdapter.DeleteCommand.Parameters(2).Value = CType(1,Object)
            Me.GetAdapter.DeleteCommand.Parameters(3).Value = System.DBNull.Value
        End If
        Dim previousConnectionState As System.Data.ConnectionState = Me.GetAdapter.DeleteCommand.Connection.State
        If ((Me.GetAdapter.DeleteCommand.Connection.State And System.Data.ConnectionState.Open)  _
                    <> System.Data.ConnectionState.Open) Then
            Me.GetAdapter.DeleteCommand.Connection.Open
        End If
        Try 
            Dim returnValue As Integer = Me.GetAdapter.DeleteCommand.ExecuteNonQuery
            Return returnValue
        Finally
            If (previousConnectionState = System.Data.ConnectionState.Closed) Then
                Me.GetAdapter.DeleteCommand.Connection.Close
            End If
        End Try
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Insert, true)>  _
    Public Function Insert(ByVal dmID As Integer, ByVal dmDescription As Integer, ByVal dmLive As Global.System.Nullable(Of Short)) As Integer
        Me.GetAdapter.InsertCommand.Parameters(0).Value = CType(dmID,Integer)
        Me.GetAdapter.InsertCommand.Parameters(1).Value = CType(dmDescription,Integer)
        If (dmLive.HasValue = true) Then
            Me.GetAdapter.InsertCommand.Parameters(2).Value = CType(dmLive.Value,Short)
        Else
            Me.GetAdapter.InsertCommand.Parameters(2).Value = System.DBNull.Value
        End If
        Dim previousConnectionState As System.Data.ConnectionState = Me.GetAdapter.InsertCommand.Connection.State
        If ((Me.GetAdapter.InsertCommand.Connection.State And System.Data.ConnectionState.Open)  _
                    <> System.Data.ConnectionState.Open) Then
            Me.GetAdapter.InsertCommand.Connection.Open
        End If
        Try 
            Dim returnValue As Integer = Me.GetAdapter.InsertCommand.ExecuteNonQuery
            Return returnValue
        Finally
            If (previousConnectionState = System.Data.ConnectionState.Closed) Then
                Me.GetAdapter.InsertCommand.Connection.Close
            End If
        End Try
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Update, true)>  _
    Public Function Update11(ByVal dmID As Integer, ByVal dmDescription As Integer, ByVal dmLive As Global.System.Nullable(Of Short), ByVal Original_dmID As Integer, ByVal Original_dmDescription As Integer, ByVal Original_dmLive As Global.System.Nullable(Of Short)) As Integer
        Me.GetAdapter.UpdateCommand.Parameters(0).Value = CType(dmID,Integer)
        Me.GetAdapter.UpdateCommand.Parameters(1).Value = CType(dmDescription,Integer)
        If (dmLive.HasValue = true) Then
            Me.GetAdapter.UpdateCommand.Parameters(2).Value = CType(dmLive.Value,Short)
        Else
            Me.GetAdapter.UpdateCommand.Parameters(2).Value = System.DBNull.Value
        End If
        Me.GetAdapter.UpdateCommand.Parameters(3).Value = CType(Original_dmID,Integer)
        Me.GetAdapter.UpdateCommand.Parameters(4).Value = CType(Original_dmDescription,Integer)
        If (Original_dmLive.HasValue = true) Then
            Me.GetAdapter.UpdateCommand.Parameters(5).Value = CType(0,Object)
            Me.GetAdapter.UpdateCommand.Parameters(6).Value = CType(Original_dmLive.Value,Short)
        Else
            Me.GetAdapter.UpdateCommand.Parameters(5).Value = CType(1,Object)
            Me.GetAdapter.UpdateCommand.Parameters(6).Value = System.DBNull.Value
        End If
        Dim previousConnectionState As System.Data.ConnectionState = Me.GetAdapter.UpdateCommand.Connection.State
        If ((Me.GetAdapter.UpdateCommand.Connection.State And System.Data.ConnectionState.Open)  _
                    <> System.Data.ConnectionState.Open) Then
            Me.GetAdapter.UpdateCommand.Connection.Open
        End If
        Try 
            Dim returnValue As Integer = Me.GetAdapter.UpdateCommand.ExecuteNonQuery
            Return returnValue
        Finally
            If (previousConnectionState = System.Data.ConnectionState.Closed) Then
                Me.GetAdapter.UpdateCommand.Connection.Close
            End If
        End Try
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Update, true)>  _
    Public Function Update13(ByVal dmLive As Global.System.Nullable(Of Short), ByVal Original_dmID As Integer, ByVal Original_dmDescription As Integer, ByVal Original_dmLive As Global.System.Nullable(Of Short)) As Integer
        Return Me.Update11(Original_dmID, Original_dmDescription, dmLive, Original_dmID, Original_dmDescription, Original_dmLive)
    End Function
End Class
