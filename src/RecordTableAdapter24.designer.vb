Option Strict Off
Option Explicit On

'''<summary>
'''Represents the connection and commands used to retrieve and save data.
'''</summary>
<Global.System.ComponentModel.ToolboxItem(True), _
 Global.System.ComponentModel.DataObjectAttribute(True), _
 Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner" & _
    ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"), _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
Public NotInheritable Class RecordTableAdapter24
    Inherits Global.System.ComponentModel.Component

    Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter

    Private _connection As Global.System.Data.SqlClient.SqlConnection

    Private _transaction As Global.System.Data.SqlClient.SqlTransaction

    Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand

    Private _clearBeforeFill As Boolean

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Sub New()
        MyBase.New()
        Me.SetClearBeforeFill(True)
    End Sub

    Protected Friend Function EnsureAdapter() As Global.System.Data.SqlClient.SqlDataAdapter
        If (Me._adapter Is Nothing) Then
            Me.InitAdapter()
        End If
        Return Me._adapter
    End Function

    Friend Function GetConnection() As Global.System.Data.SqlClient.SqlConnection
        If (Me._connection Is Nothing) Then
            Me.InitConnection()
        End If
        Return Me._connection
    End Function

    Friend Sub SetConnection(ByVal value As Global.System.Data.SqlClient.SqlConnection)
        Me._connection = value
        If (Not (Me.EnsureAdapter().InsertCommand) Is Nothing) Then
            Me.EnsureAdapter().InsertCommand.Connection = value
        End If
        If (Not (Me.EnsureAdapter().DeleteCommand) Is Nothing) Then
            Me.EnsureAdapter().DeleteCommand.Connection = value
        End If
        If (Not (Me.EnsureAdapter().UpdateCommand) Is Nothing) Then
            Me.EnsureAdapter().UpdateCommand.Connection = value
        End If
        Dim i As Integer = 0
        Do While (i < Me.GetCommands().Length)
            If (Not (Me.GetCommands()(i)) Is Nothing) Then
                CType(Me.GetCommands()(i), Global.System.Data.SqlClient.SqlCommand).Connection = value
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
        Do While (i < Me.GetCommands().Length)
            Me.GetCommands()(i).Transaction = Me._transaction
            i = (i + 1)
        Loop
        If ((Not (Me.EnsureAdapter()) Is Nothing) _
                    AndAlso (Not (Me.EnsureAdapter().DeleteCommand) Is Nothing)) Then
            Me.EnsureAdapter().DeleteCommand.Transaction = Me._transaction
        End If
        If ((Not (Me.EnsureAdapter()) Is Nothing) _
                    AndAlso (Not (Me.EnsureAdapter().InsertCommand) Is Nothing)) Then
            Me.EnsureAdapter().InsertCommand.Transaction = Me._transaction
        End If
        If ((Not (Me.EnsureAdapter()) Is Nothing) _
                    AndAlso (Not (Me.EnsureAdapter().UpdateCommand) Is Nothing)) Then
            Me.EnsureAdapter().UpdateCommand.Transaction = Me._transaction
        End If
    End Sub

    Protected Function GetCommands() As Global.System.Data.SqlClient.SqlCommand()
        If (Me._commandCollection Is Nothing) Then
            Me.InitCommandCollection()
        End If
        Return Me._commandCollection
    End Function

    Public Function GetClearBeforeFill() As Boolean
        Return Me._clearBeforeFill
    End Function

    Public Sub SetClearBeforeFill(ByVal value As Boolean)
        Me._clearBeforeFill = value
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub InitAdapter()
        Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter
        Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping
        tableMapping.SourceTable = "Table"
        tableMapping.DataSetTable = "id"
        tableMapping.ColumnMappings.Add("ID", "ID")
        tableMapping.ColumnMappings.Add("id_DateModified", "id_DateModified")
        tableMapping.ColumnMappings.Add("id_DateCreated", "id_DateCreated")
        Me._adapter.TableMappings.Add(tableMapping)
        Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand
        Me._adapter.DeleteCommand.Connection = Me.GetConnection()
        Me._adapter.DeleteCommand.CommandText = "DELETE FROM [tblNorleviaID] WHERE (([ID] = @Original_ID) AND ((@IsNull_id_DateMod" & _
            "ified = 1 AND [id_DateModified] IS NULL) OR ([id_DateModified] = @Original_id_Da" & _
            "teModified)) AND ((@IsNull_id_DateCreated = 1 AND [id_DateCreated] IS NULL) OR (" & _
            "[id_DateCreated] = @Original_id_DateCreated)))"
        Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ID", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_id_DateModified", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "id_DateModified", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_id_DateModified", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "id_DateModified", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_id_DateCreated", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "id_DateCreated", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_id_DateCreated", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "id_DateCreated", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
        Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand
        Me._adapter.InsertCommand.Connection = Me.GetConnection()
        Me._adapter.InsertCommand.CommandText = "INSERT INTO [tblNorleviaID] ([id_DateModified], [id_DateCreated]) VALUES (@id_Date" & _
            "Modified, @id_DateCreated); SELECT ID, id_DateModified, id_DateCreated FROM tblK" & _
            "artrisID WHERE (ID = SCOPE_IDENTITY())"
        Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@id_DateModified", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "id_DateModified", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@id_DateCreated", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "id_DateCreated", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
        Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand
        Me._adapter.UpdateCommand.Connection = Me.GetConnection()
        Me._adapter.UpdateCommand.CommandText = "UPDATE [tblNorleviaID] SET [id_DateModified] = @id_DateModified, [id_DateCreated] " & _
            "= @id_DateCreated WHERE (([ID] = @Original_ID) AND ((@IsNull_id_DateModified = 1" & _
            " AND [id_DateModified] IS NULL) OR ([id_DateModified] = @Original_id_DateModifie" & _
            "d)) AND ((@IsNull_id_DateCreated = 1 AND [id_DateCreated] IS NULL) OR ([id_DateC" & _
            "reated] = @Original_id_DateCreated))); SELECT ID, id_DateModified, id_DateCreated" & _
            " FROM tblNorleviaID WHERE (ID = @Select_ID)"
        Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@id_DateModified", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "id_DateModified", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@id_DateCreated", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "id_DateCreated", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ID", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_id_DateModified", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "id_DateModified", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_id_DateModified", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "id_DateModified", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_id_DateCreated", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "id_DateCreated", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_id_DateCreated", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "id_DateCreated", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Select_ID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "ID", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub InitConnection()
        Me._connection = New Global.System.Data.SqlClient.SqlConnection
        Me._connection.ConnectionString = Global.NorlaZo.My.MySettings.Default.norleviaSQLConnectionString
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub InitCommandCollection()
        Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
        Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand
        Me._commandCollection(0).Connection = Me.GetConnection()
        Me._commandCollection(0).CommandText = "SELECT TOP (1) ID, id_DateModified, id_DateCreated FROM dbo.tblNorleviaID"
        Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, True)> _
    Public Overloads Function Fill29(ByVal dataTable As Global.NorlaZo.dsAdapters.AdapterDataTable2) As Integer
        Me.EnsureAdapter().SelectCommand = Me.GetCommands()(0)
        If (Me.GetClearBeforeFill() = True) Then
            dataTable.Clear()
        End If
        Dim returnValue As Integer = Me.EnsureAdapter().Fill(dataTable)
        Return returnValue
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], True)> _
    Public Overloads Function GetDataBy() As Global.NorlaZo.dsAdapters.AdapterDataTable2
        Me.EnsureAdapter().SelectCommand = Me.GetCommands()(0)
        Dim dataTable As Global.NorlaZo.dsAdapters.AdapterDataTable2 = New Global.NorlaZo.dsAdapters.AdapterDataTable2
        Me.EnsureAdapter().Fill(dataTable)
        Return dataTable
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
    Public Overloads Function UpdateTable(ByVal dataTable As Global.NorlaZo.dsAdapters.AdapterDataTable2) As Integer
        Return Me.EnsureAdapter().Update(dataTable)
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
    Public Overloads Function UpdateDataSet(ByVal dataSet As Global.NorlaZo.dsAdapters) As Integer
        Return Me.EnsureAdapter().Update(dataSet, "id")
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
    Public Overloads Function UpdateRow(ByVal dataRow As Global.System.Data.DataRow) As Integer
        Return Me.EnsureAdapter().Update(New Global.System.Data.DataRow() {dataRow})
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
    Public Overloads Function UpdateRows(ByVal dataRows() As Global.System.Data.DataRow) As Integer
        Return Me.EnsureAdapter().Update(dataRows)
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, True)> _
    Public Overloads Function Delete(ByVal Original_ID As Integer, ByVal Original_id_DateModified As Global.System.Nullable(Of Date), ByVal Original_id_DateCreated As Global.System.Nullable(Of Date)) As Integer
        Me.EnsureAdapter().DeleteCommand.Parameters(0).Value = CType(Original_ID, Integer)
        If (Original_id_DateModified.HasValue = True) Then
            Me.EnsureAdapter().DeleteCommand.Parameters(1).Value = CType(0, Object)
            Me.EnsureAdapter().DeleteCommand.Parameters(2).Value = CType(Original_id_DateModified.Value, Date)
        Else
            Me.EnsureAdapter().DeleteCommand.Parameters(1).Value = CType(1, Object)
            Me.EnsureAdapter().DeleteCommand.Parameters(2).Value = Global.System.DBNull.Value
        End If
        If (Original_id_DateCreated.HasValue = True) Then
            Me.EnsureAdapter().DeleteCommand.Parameters(3).Value = CType(0, Object)
            Me.EnsureAdapter().DeleteCommand.Parameters(4).Value = CType(Original_id_DateCreated.Value, Date)
        Else
            Me.EnsureAdapter().DeleteCommand.Parameters(3).Value = CType(1, Object)
            Me.EnsureAdapter().DeleteCommand.Parameters(4).Value = Global.System.DBNull.Value
        End If
        Dim previousConnectionState As System.Data.ConnectionState = Me.EnsureAdapter().DeleteCommand.Connection.State
        If ((Me.EnsureAdapter().DeleteCommand.Connection.State And System.Data.ConnectionState.Open) _
                    <> System.Data.ConnectionState.Open) Then
            Me.EnsureAdapter().DeleteCommand.Connection.Open()
        End If
        Try
            Dim returnValue As Integer = Me.EnsureAdapter().DeleteCommand.ExecuteNonQuery
            Return returnValue
        Finally
            If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                Me.EnsureAdapter().DeleteCommand.Connection.Close()
            End If
        End Try
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, True)> _
    Public Overloads Function Insert(ByVal id_DateModified As Global.System.Nullable(Of Date), ByVal id_DateCreated As Global.System.Nullable(Of Date)) As Integer
        If (id_DateModified.HasValue = True) Then
            Me.EnsureAdapter().InsertCommand.Parameters(0).Value = CType(id_DateModified.Value, Date)
        Else
            Me.EnsureAdapter().InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
        End If
        If (id_DateCreated.HasValue = True) Then
            Me.EnsureAdapter().InsertCommand.Parameters(1).Value = CType(id_DateCreated.Value, Date)
        Else
            Me.EnsureAdapter().InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
        End If
        Dim previousConnectionState As System.Data.ConnectionState = Me.EnsureAdapter().InsertCommand.Connection.State
        If ((Me.EnsureAdapter().InsertCommand.Connection.State And System.Data.ConnectionState.Open) _
                    <> System.Data.ConnectionState.Open) Then
            Me.EnsureAdapter().InsertCommand.Connection.Open()
        End If
        Try
            Dim returnValue As Integer = Me.EnsureAdapter().InsertCommand.ExecuteNonQuery
            Return returnValue
        Finally
            If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                Me.EnsureAdapter().InsertCommand.Connection.Close()
            End If
        End Try
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, True)> _
    Public Overloads Function UpdateFull(ByVal id_DateModified As Global.System.Nullable(Of Date), ByVal id_DateCreated As Global.System.Nullable(Of Date), ByVal Original_ID As Integer, ByVal Original_id_DateModified As Global.System.Nullable(Of Date), ByVal Original_id_DateCreated As Global.System.Nullable(Of Date), ByVal Select_ID As Integer) As Integer
        If (id_DateModified.HasValue = True) Then
            Me.EnsureAdapter().UpdateCommand.Parameters(0).Value = CType(id_DateModified.Value, Date)
        Else
            Me.EnsureAdapter().UpdateCommand.Parameters(0).Value = Global.System.DBNull.Value
        End If
        If (id_DateCreated.HasValue = True) Then
            Me.EnsureAdapter().UpdateCommand.Parameters(1).Value = CType(id_DateCreated.Value, Date)
        Else
            Me.EnsureAdapter().UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
        End If
        Me.EnsureAdapter().UpdateCommand.Parameters(2).Value = CType(Original_ID, Integer)
        If (Original_id_DateModified.HasValue = True) Then
            Me.EnsureAdapter().UpdateCommand.Parameters(3).Value = CType(0, Object)
            Me.EnsureAdapter().UpdateCommand.Parameters(4).Value = CType(Original_id_DateModified.Value, Date)
        Else
            Me.EnsureAdapter().UpdateCommand.Parameters(3).Value = CType(1, Object)
            Me.EnsureAdapter().UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
        End If
        If (Original_id_DateCreated.HasValue = True) Then
            Me.EnsureAdapter().UpdateCommand.Parameters(5).Value = CType(0, Object)
            Me.EnsureAdapter().UpdateCommand.Parameters(6).Value = CType(Original_id_DateCreated.Value, Date)
        Else
            Me.EnsureAdapter().UpdateCommand.Parameters(5).Value = CType(1, Object)
            Me.EnsureAdapter().UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
        End If
        Me.EnsureAdapter().UpdateCommand.Parameters(7).Value = CType(Select_ID, Integer)
        Dim previousConnectionState As System.Data.ConnectionState = Me.EnsureAdapter().UpdateCommand.Connection.State
        If ((Me.EnsureAdapter().UpdateCommand.Connection.State And System.Data.ConnectionState.Open) _
                    <> System.Data.ConnectionState.Open) Then
            Me.EnsureAdapter().UpdateCommand.Connection.Open()
        End If
        Try
            Dim returnValue As Integer = Me.EnsureAdapter().UpdateCommand.ExecuteNonQuery
            Return returnValue
        Finally
            If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                Me.EnsureAdapter().UpdateCommand.Connection.Close()
            End If
        End Try
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, True)> _
    Public Overloads Function UpdateSimple(ByVal id_DateModified As Global.System.Nullable(Of Date), ByVal id_DateCreated As Global.System.Nullable(Of Date), ByVal Original_ID As Integer, ByVal Original_id_DateModified As Global.System.Nullable(Of Date), ByVal Original_id_DateCreated As Global.System.Nullable(Of Date)) As Integer
        Return Me.UpdateFull(id_DateModified, id_DateCreated, Original_ID, Original_id_DateModified, Original_id_DateCreated, Original_ID)
    End Function
End Class
