' Wraps one SQL Server table for a typed data table: it reads every row and writes changes back
' either through a data adapter or through direct parameterized commands. The adapter, the
' connection and the select command array are all built lazily, by ResolveAdapter, GetConnection
' and GetCommands. Each builder calls the others as needed, so building any command also creates
' the shared connection first. SetConnection and SetTransaction push a new connection or
' transaction onto every command, building any that don't exist yet. Fill and GetData load through
' the single select command, and the Update overloads let the adapter pick insert, update or
' delete for each row. Delete, Insert and UpdateFull fill command parameters by position, and they
' open the connection only when it was closed.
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
Public NotInheritable Class TableAdapter2
    Inherits Global.System.ComponentModel.Component

    ''' <summary>
    ''' Built on first use by ResolveAdapter. It holds the delete, insert and update commands and
    ''' the table mapping, and Fill or GetData assign its select command on each call.
    ''' </summary>
    Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter

    ''' <summary>
    ''' Shared by every command. It is created from application settings on the first GetConnection
    ''' call, unless SetConnection supplied one first.
    ''' </summary>
    Private _connection As Global.System.Data.SqlClient.SqlConnection

    ''' <summary>
    ''' Stays Nothing until SetTransaction is called, and GetTransaction only returns it.
    ''' </summary>
    Private _transaction As Global.System.Data.SqlClient.SqlTransaction

    ''' <summary>
    ''' One-element array whose index 0 holds the select-all query used by Fill and GetData.
    ''' </summary>
    Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand

    ''' <summary>
    ''' When True, Fill empties the target table before loading, so the table ends up holding only
    ''' what the query returned.
    ''' </summary>
    Private _clearBeforeFill As Boolean

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Sub New()
        MyBase.New()
        ' Defaults to clearing, so repeated Fill calls replace rows instead of merging them.
        Me.SetClearBeforeFill(True)
    End Sub

    ''' <summary>
    ''' Every access to the adapter's commands goes through this accessor, so InitAdapter runs only
    ''' when no adapter exists yet.
    ''' </summary>
    Protected Friend Function ResolveAdapter() As Global.System.Data.SqlClient.SqlDataAdapter
        If (Me._adapter Is Nothing) Then
            Me.InitAdapter()
        End If
        Return Me._adapter
    End Function

    ''' <summary>
    ''' InitAdapter and InitCommandCollection call this accessor, so building any command also
    ''' creates the connection.
    ''' </summary>
    Friend Function GetConnection() As Global.System.Data.SqlClient.SqlConnection
        If (Me._connection Is Nothing) Then
            Me.InitConnection()
        End If
        Return Me._connection
    End Function

    ''' <summary>
    ''' The field is assigned before ResolveAdapter runs, so an adapter built here already picks up
    ''' the new connection through GetConnection. The checks below then repoint commands that
    ''' existed before.
    ''' </summary>
    Friend Sub SetConnection(ByVal value As Global.System.Data.SqlClient.SqlConnection)
        Me._connection = value
        If (Not (Me.ResolveAdapter().InsertCommand) Is Nothing) Then
            Me.ResolveAdapter().InsertCommand.Connection = value
        End If
        If (Not (Me.ResolveAdapter().DeleteCommand) Is Nothing) Then
            Me.ResolveAdapter().DeleteCommand.Connection = value
        End If
        If (Not (Me.ResolveAdapter().UpdateCommand) Is Nothing) Then
            Me.ResolveAdapter().UpdateCommand.Connection = value
        End If
        ' GetCommands builds the select command if it isn't built yet, so it is bound to the new
        ' connection even before its first use.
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

    ''' <summary>
    ''' Passing Nothing detaches all commands from any transaction. SqlClient expects a command's
    ''' transaction to belong to that command's connection, so pair this with SetConnection using
    ''' the transaction's connection.
    ''' </summary>
    Friend Sub SetTransaction(ByVal value As Global.System.Data.SqlClient.SqlTransaction)
        Me._transaction = value
        ' Going through GetCommands builds the select command if needed, so Fill and GetData also
        ' run inside the transaction.
        Dim i As Integer = 0
        Do While (i < Me.GetCommands().Length)
            Me.GetCommands()(i).Transaction = Me._transaction
            i = (i + 1)
        Loop
        ' ResolveAdapter builds the adapter when it is missing, so the delete, insert and update
        ' commands exist and each receives the transaction.
        If ((Not (Me.ResolveAdapter()) Is Nothing) _
                    AndAlso (Not (Me.ResolveAdapter().DeleteCommand) Is Nothing)) Then
            Me.ResolveAdapter().DeleteCommand.Transaction = Me._transaction
        End If
        If ((Not (Me.ResolveAdapter()) Is Nothing) _
                    AndAlso (Not (Me.ResolveAdapter().InsertCommand) Is Nothing)) Then
            Me.ResolveAdapter().InsertCommand.Transaction = Me._transaction
        End If
        If ((Not (Me.ResolveAdapter()) Is Nothing) _
                    AndAlso (Not (Me.ResolveAdapter().UpdateCommand) Is Nothing)) Then
            Me.ResolveAdapter().UpdateCommand.Transaction = Me._transaction
        End If
    End Sub

    ''' <summary>
    ''' The array has a single entry, so callers always read element (0).
    ''' </summary>
    Protected Function GetCommands() As Global.System.Data.SqlClient.SqlCommand()
        If (Me._commandCollection Is Nothing) Then
            Me.InitCommandCollection()
        End If
        Return Me._commandCollection
    End Function

    Public Function GetClearBeforeFill() As Boolean
        Return Me._clearBeforeFill
    End Function

    ''' <summary>
    ''' The setting affects only Fill, because GetData always loads into a fresh table.
    ''' </summary>
    Public Sub SetClearBeforeFill(ByVal value As Boolean)
        Me._clearBeforeFill = value
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub InitAdapter()
        ' Each run creates a new adapter, replacing its commands and any parameter values set on
        ' them earlier.
        Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
        ' Maps the source table to the dataset table and maps the three columns to same-named
        ' columns, so fetched values land in matching DataTable columns.
        Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
        tableMapping.SourceTable = "srvad_Parts"
        tableMapping.DataSetTable = "srvXML"
        tableMapping.ColumnMappings.Add("intPartsId", "intPartsId")
        tableMapping.ColumnMappings.Add("strLayoutLocation", "strLayoutLocation")
        tableMapping.ColumnMappings.Add("intFieldTypeId", "intFieldTypeId")
        Me._adapter.TableMappings.Add(tableMapping)
        ' The WHERE clause matches the key plus the original values of the other columns. A row
        ' that changed since it was read therefore matches nothing, and the command reports zero
        ' rows affected.
        Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
        Me._adapter.DeleteCommand.Connection = Me.GetConnection()
        ' The IS_..._Null flag lets one statement compare a column that may be NULL. A flag of 1
        ' matches a stored NULL, otherwise the equality test decides, because NULL = value is
        ' never true in SQL.
        Me._adapter.DeleteCommand.CommandText = "DELETE FROM [srvad_Parts] WHERE (([intPartsId] = @Original_intPartsId) AND ((@IS" & _
            "_strLayoutLocation_Null = 1 AND [strLayoutLocation] IS NULL) OR ([strLayoutLocat" & _
            "ion] = @Original_strLayoutLocation)) AND ([intFieldTypeId] = @Original_intFieldT" & _
            "ypeId))"
        Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
        ' During an adapter update, each parameter reads the named source column from the row's
        ' Original version. The direct methods below address these parameters by their position in
        ' this list.
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_intPartsId", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "intPartsId", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IS_strLayoutLocation_Null", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "strLayoutLocation", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_strLayoutLocation", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "intFieldTypeId", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_intFieldTypeId", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "intFieldTypeId", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
        Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
        Me._adapter.InsertCommand.Connection = Me.GetConnection()
        ' After inserting, the batch selects the new row by @@IDENTITY, the last identity value
        ' generated on the connection. The adapter can then copy server-assigned values back into
        ' the DataRow.
        Me._adapter.InsertCommand.CommandText = "INSERT INTO [srvad_Parts] ([strLayoutLocation], [intFieldTypeId]) VALUES (@strLa" & _
            "youtLocation, @intFieldTypeId); SELECT intPartsId, strLayoutLocation, intFieldTy" & _
            "peId FROM srvad_Parts WHERE (intPartsId = @@IDENTITY)"
        Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@strLayoutLocation", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "strLayoutLocation", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@intFieldTypeId", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "intFieldTypeId", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
        ' SET parameters read the row's Current version and WHERE parameters read its Original
        ' version. This gives the same concurrency check as the delete.
        Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
        Me._adapter.UpdateCommand.Connection = Me.GetConnection()
        ' The trailing SELECT re-reads the row by @intPartsId, so the refreshed values flow back
        ' into the DataRow after a successful update.
        Me._adapter.UpdateCommand.CommandText = "UPDATE [srvad_Parts] SET [strLayoutLocation] = @strLayoutLocation, [intFieldType" & _
            "Id] = @intFieldTypeId WHERE (([intPartsId] = @Original_intPartsId) AND ((@IS_st" & _
            "rLayoutLocation_Null = 1 AND [strLayoutLocation] IS NULL) OR ([strLayoutLocation" & _
            "] = @Original_strLayoutLocation)) AND ([intFieldTypeId] = @Original_intFieldType" & _
            "Id)); SELECT intPartsId, strLayoutLocation, intFieldTypeId FROM srvad_Parts WHERE" & _
            " (intPartsId = @intPartsId)"
        Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@strLayoutLocation", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "strLayoutLocation", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@intFieldTypeId", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "intFieldTypeId", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_intPartsId", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "intPartsId", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IS_strLayoutLocation_Null", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "strLayoutLocation", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_strLayoutLocation", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "intFieldTypeId", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_intFieldTypeId", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "intFieldTypeId", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
        ' This final parameter feeds only the re-select, and UpdateFull fills it at index 6.
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@intPartsId", Global.System.Data.SqlDbType.TinyInt, 1, Global.System.Data.ParameterDirection.Input, 0, 0, "intPartsId", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub InitConnection()
        Me._connection = New Global.System.Data.SqlClient.SqlConnection()
        ' The connection string comes from application settings. Nothing is opened here, because
        ' the execute methods and the adapter open the connection on demand.
        Me._connection.ConnectionString = Global.NorlaZo.My.MySettings.Default.norleviaSQLConnectionString
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub InitCommandCollection()
        ' A VB array bound gives the upper index, so (0) creates exactly one element.
        Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
        Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
        Me._commandCollection(0).Connection = Me.GetConnection()
        ' The query has no filter, so every row of the table is loaded.
        Me._commandCollection(0).CommandText = "SELECT intPartsId, strLayoutLocation, intFieldTypeId FROM srvad_Parts"
        Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, True)> _
    Public Function Fill(ByVal dataTable As Global.NorlaZo.dsAdapters.srvXML) As Integer
        ' InitAdapter sets no select command, so it is assigned here on every call before filling.
        Me.ResolveAdapter().SelectCommand = Me.GetCommands()(0)
        If (Me.GetClearBeforeFill() = True) Then
            ' Without clearing, Fill updates existing rows when the table has a primary key and
            ' otherwise appends duplicates.
            dataTable.Clear()
        End If
        ' Returns the number of rows added or refreshed, which is 0 for an empty source table.
        Dim returnValue As Integer = Me.ResolveAdapter().Fill(dataTable)
        Return returnValue
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], True)> _
    Public Function GetData() As Global.NorlaZo.dsAdapters.srvXML
        Me.ResolveAdapter().SelectCommand = Me.GetCommands()(0)
        ' A new table is created on every call, so the ClearBeforeFill setting has no effect here.
        Dim dataTable As Global.NorlaZo.dsAdapters.srvXML = New Global.NorlaZo.dsAdapters.srvXML()
        Me.ResolveAdapter().Fill(dataTable)
        Return dataTable
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
    Public Function UpdateTable(ByVal dataTable As Global.NorlaZo.dsAdapters.srvXML) As Integer
        ' The adapter handles each row by its RowState: Added runs the insert, Modified the update
        ' and Deleted the delete. It returns the total of rows affected. By default a row that
        ' affects zero rows raises DBConcurrencyException.
        Return Me.ResolveAdapter().Update(dataTable)
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
    Public Function UpdateDataSet(ByVal dataSet As Global.NorlaZo.dsAdapters) As Integer
        ' The second argument names which table of the dataset the adapter pushes.
        Return Me.ResolveAdapter().Update(dataSet, "srvXML")
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
    Public Function UpdateRow(ByVal dataRow As Global.System.Data.DataRow) As Integer
        ' Wraps the single row in a one-element array so it can share the array overload's
        ' behaviour.
        Return Me.ResolveAdapter().Update(New Global.System.Data.DataRow() {dataRow})
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
    Public Function UpdateRows(ByVal dataRows() As Global.System.Data.DataRow) As Integer
        ' Rows whose state is Unchanged are skipped, so an array of only unchanged rows returns 0.
        Return Me.ResolveAdapter().Update(dataRows)
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, True)> _
    Public Function Delete(ByVal Original_intPartsId As Byte, ByVal Original_strLayoutLocation As Boolean, ByVal Original_intFieldTypeId As Global.System.Nullable(Of Byte)) As Integer
        ' These indices follow the order in which InitAdapter added the delete parameters.
        ' Reordering that list silently changes which slot each argument reaches.
        Me.ResolveAdapter().DeleteCommand.Parameters(0).Value = CType(Original_intPartsId, Byte)
        Me.ResolveAdapter().DeleteCommand.Parameters(1).Value = CType(Original_strLayoutLocation, Boolean)
        ' A present value sets slot 2 to 0 and slot 3 to the byte, and Nothing sets slot 2 to 1
        ' and slot 3 to DBNull. For example, 5 yields 0 and 5, while Nothing yields 1 and DBNull.
        If (Original_intFieldTypeId.HasValue = True) Then
            Me.ResolveAdapter().DeleteCommand.Parameters(2).Value = CType(0, Object)
            Me.ResolveAdapter().DeleteCommand.Parameters(3).Value = CType(Original_intFieldTypeId.Value, Byte)
        Else
            Me.ResolveAdapter().DeleteCommand.Parameters(2).Value = CType(1, Object)
            Me.ResolveAdapter().DeleteCommand.Parameters(3).Value = Global.System.DBNull.Value
        End If
        ' The prior state is recorded so the method leaves the connection as it found it.
        Dim previousConnectionState As Global.System.Data.ConnectionState = Me.ResolveAdapter().DeleteCommand.Connection.State
        ' ConnectionState is a flags value, so the bitwise And isolates the Open bit.
        If ((Me.ResolveAdapter().DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open) _
                    <> Global.System.Data.ConnectionState.Open) Then
            Me.ResolveAdapter().DeleteCommand.Connection.Open()
        End If
        Try
            ' Returns the number of rows deleted, which is 0 when no row matched the original
            ' values.
            Dim returnValue As Integer = Me.ResolveAdapter().DeleteCommand.ExecuteNonQuery
            Return returnValue
        Finally
            ' The connection is closed only if it was closed on entry, so a connection the caller
            ' opened, for example for a transaction, stays open. Any exception still propagates
            ' after this cleanup.
            If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                Me.ResolveAdapter().DeleteCommand.Connection.Close()
            End If
        End Try
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, True)> _
    Public Function Insert(ByVal strLayoutLocation As Boolean, ByVal intFieldTypeId As Global.System.Nullable(Of Byte)) As Integer
        ' Slot 0 is the first parameter InitAdapter added to the insert command.
        Me.ResolveAdapter().InsertCommand.Parameters(0).Value = CType(strLayoutLocation, Boolean)
        ' Nothing is turned into DBNull, so the column is written as SQL NULL.
        If (intFieldTypeId.HasValue = True) Then
            Me.ResolveAdapter().InsertCommand.Parameters(1).Value = CType(intFieldTypeId.Value, Byte)
        Else
            Me.ResolveAdapter().InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
        End If
        ' Uses the same open-if-closed and close-only-if-it-was-closed pattern as Delete.
        Dim previousConnectionState As Global.System.Data.ConnectionState = Me.ResolveAdapter().InsertCommand.Connection.State
        If ((Me.ResolveAdapter().InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open) _
                    <> Global.System.Data.ConnectionState.Open) Then
            Me.ResolveAdapter().InsertCommand.Connection.Open()
        End If
        Try
            ' ExecuteNonQuery ignores the trailing SELECT's result set and returns the number of
            ' inserted rows.
            Dim returnValue As Integer = Me.ResolveAdapter().InsertCommand.ExecuteNonQuery
            Return returnValue
        Finally
            If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                Me.ResolveAdapter().InsertCommand.Connection.Close()
            End If
        End Try
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, True)> _
    Public Function UpdateFull(ByVal strLayoutLocation As Boolean, ByVal intFieldTypeId As Global.System.Nullable(Of Byte), ByVal Original_intPartsId As Byte, ByVal Original_strLayoutLocation As Boolean, ByVal Original_intFieldTypeId As Global.System.Nullable(Of Byte), ByVal intPartsId As Byte) As Integer
        ' Slots 0–1 take the new values, slots 2–5 take the originals for the WHERE clause, and
        ' slot 6 takes the key for the re-select.
        Me.ResolveAdapter().UpdateCommand.Parameters(0).Value = CType(strLayoutLocation, Boolean)
        If (intFieldTypeId.HasValue = True) Then
            Me.ResolveAdapter().UpdateCommand.Parameters(1).Value = CType(intFieldTypeId.Value, Byte)
        Else
            Me.ResolveAdapter().UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
        End If
        Me.ResolveAdapter().UpdateCommand.Parameters(2).Value = CType(Original_intPartsId, Byte)
        Me.ResolveAdapter().UpdateCommand.Parameters(3).Value = CType(Original_strLayoutLocation, Boolean)
        ' Uses the same null-flag scheme as Delete. An original of 3 sets slot 4 to 0 and slot 5
        ' to 3, while Nothing sets 1 and DBNull.
        If (Original_intFieldTypeId.HasValue = True) Then
            Me.ResolveAdapter().UpdateCommand.Parameters(4).Value = CType(0, Object)
            Me.ResolveAdapter().UpdateCommand.Parameters(5).Value = CType(Original_intFieldTypeId.Value, Byte)
        Else
            Me.ResolveAdapter().UpdateCommand.Parameters(4).Value = CType(1, Object)
            Me.ResolveAdapter().UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
        End If
        ' This value is used only by the trailing SELECT, because the UPDATE never changes
        ' intPartsId.
        Me.ResolveAdapter().UpdateCommand.Parameters(6).Value = CType(intPartsId, Byte)
        Dim previousConnectionState As Global.System.Data.ConnectionState = Me.ResolveAdapter().UpdateCommand.Connection.State
        If ((Me.ResolveAdapter().UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open) _
                    <> Global.System.Data.ConnectionState.Open) Then
            Me.ResolveAdapter().UpdateCommand.Connection.Open()
        End If
        Try
            ' Returns the number of rows updated, which is 0 when the original values no longer
            ' match the stored row.
            Dim returnValue As Integer = Me.ResolveAdapter().UpdateCommand.ExecuteNonQuery
            Return returnValue
        Finally
            If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                Me.ResolveAdapter().UpdateCommand.Connection.Close()
            End If
        End Try
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, True)> _
    Public Function UpdateSimple(ByVal strLayoutLocation As Boolean, ByVal intFieldTypeId As Global.System.Nullable(Of Byte), ByVal Original_intPartsId As Byte, ByVal Original_strLayoutLocation As Boolean, ByVal Original_intFieldTypeId As Global.System.Nullable(Of Byte)) As Integer
        ' Passes Original_intPartsId twice, as the WHERE key and as the re-select key. For
        ' example, 7 fills both slot 2 and slot 6 with 7.
        Return Me.UpdateFull(strLayoutLocation, intFieldTypeId, Original_intPartsId, Original_strLayoutLocation, Original_intFieldTypeId, Original_intPartsId)
    End Function
End Class
