'''<summary>
'''Represents the connection and commands used to retrieve and save data.
'''</summary>
<Global.System.ComponentModel.ToolboxItem(True), _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"), _
 Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner" & _
    ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"), _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
 Global.System.ComponentModel.DataObjectAttribute(True)> _
Public NotInheritable Class DataTableAdapter3
    Inherits Global.System.ComponentModel.Component

    ''' <summary>
    ''' Built on first use by GetAdapter through InitAdapter. It holds the table mapping and the
    ''' delete, insert and update commands. FillTable and GetData give it its select command each
    ''' time they run.
    ''' </summary>
    Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter

    ''' <summary>
    ''' Every command this class creates shares this connection. It stays Nothing until
    ''' GetConnection or SetConnection assigns it.
    ''' </summary>
    Private _connection As Global.System.Data.SqlClient.SqlConnection

    ''' <summary>
    ''' SetTransaction only stores this and pushes it onto the commands; nothing here begins,
    ''' commits or rolls it back.
    ''' </summary>
    Private _transaction As Global.System.Data.SqlClient.SqlTransaction

    ''' <summary>
    ''' Query commands kept apart from the adapter's own commands. InitCommandCollection makes this
    ''' a one-element array, and entry 0 is the select that FillTable and GetData use.
    ''' </summary>
    Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand

    ''' <summary>
    ''' When True, FillTable empties the target table before filling it, so its rows are replaced
    ''' rather than merged.
    ''' </summary>
    Private _clearBeforeFill As Boolean

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Sub New()
        MyBase.New()
        ' Clear-before-fill starts on, so a new instance replaces the table's contents on every
        ' FillTable call until a caller turns it off.
        Me.SetClearBeforeFill(True)
    End Sub

    Protected Friend Function GetAdapter() As Global.System.Data.SqlClient.SqlDataAdapter
        ' The adapter is built on first access, so callers of GetAdapter never receive Nothing;
        ' every other member reaches the adapter through here.
        If (Me._adapter Is Nothing) Then
            Me.InitAdapter()
        End If
        Return Me._adapter
    End Function

    Friend Function GetConnection() As Global.System.Data.SqlClient.SqlConnection
        ' A connection is created from the application's default settings on first use.
        ' InitAdapter and InitCommandCollection both call this, so all commands share one
        ' connection instance.
        If (Me._connection Is Nothing) Then
            Me.InitConnection()
        End If
        Return Me._connection
    End Function

    Friend Sub SetConnection(ByVal value As Global.System.Data.SqlClient.SqlConnection)
        ' The field is set before GetAdapter runs. If the adapter is first built here, InitAdapter
        ' therefore picks up this connection through GetConnection instead of creating one from
        ' settings.
        Me._connection = value
        ' The adapter's delete, insert and update commands are changed only where they exist. The
        ' select command is reached through the command collection below, not through the
        ' adapter's SelectCommand.
        If (Not (Me.GetAdapter.InsertCommand) Is Nothing) Then
            Me.GetAdapter.InsertCommand.Connection = value
        End If
        If (Not (Me.GetAdapter.DeleteCommand) Is Nothing) Then
            Me.GetAdapter.DeleteCommand.Connection = value
        End If
        If (Not (Me.GetAdapter.UpdateCommand) Is Nothing) Then
            Me.GetAdapter.UpdateCommand.Connection = value
        End If
        ' GetCommands builds the command collection if needed, so the select command gets the new
        ' connection even before any fill has run.
        Dim i As Integer = 0
        Do While (i < Me.GetCommands.Length)
            If (Not (Me.GetCommands(i)) Is Nothing) Then
                CType(Me.GetCommands(i), Global.System.Data.SqlClient.SqlCommand).Connection = value
            End If
            i = (i + 1)
        Loop
    End Sub

    Friend Function GetTransaction() As Global.System.Data.SqlClient.SqlTransaction
        ' Returns Nothing until SetTransaction has stored a transaction.
        Return Me._transaction
    End Function

    Friend Sub SetTransaction(ByVal value As Global.System.Data.SqlClient.SqlTransaction)
        ' SqlClient requires a command's transaction to belong to that command's connection. This
        ' method does not change any connection, so the transaction must come from the connection
        ' the commands already use, for example one passed to SetConnection.
        Me._transaction = value
        Dim i As Integer = 0
        ' This loop also reaches the select command, because FillTable and GetData install
        ' GetCommands(0) as the adapter's SelectCommand before each fill.
        Do While (i < Me.GetCommands.Length)
            Me.GetCommands(i).Transaction = Me._transaction
            i = (i + 1)
        Loop
        ' GetAdapter builds the adapter if needed, so what decides each assignment is whether that
        ' particular command exists.
        If ((Not (Me.GetAdapter) Is Nothing) _
                    AndAlso (Not (Me.GetAdapter.DeleteCommand) Is Nothing)) Then
            Me.GetAdapter.DeleteCommand.Transaction = Me._transaction
        End If
        If ((Not (Me.GetAdapter) Is Nothing) _
                    AndAlso (Not (Me.GetAdapter.InsertCommand) Is Nothing)) Then
            Me.GetAdapter.InsertCommand.Transaction = Me._transaction
        End If
        If ((Not (Me.GetAdapter) Is Nothing) _
                    AndAlso (Not (Me.GetAdapter.UpdateCommand) Is Nothing)) Then
            Me.GetAdapter.UpdateCommand.Transaction = Me._transaction
        End If
    End Sub

    Protected Function GetCommands() As Global.System.Data.SqlClient.SqlCommand()
        ' The collection is built on first use. SetConnection and SetTransaction both go through
        ' here, so they create it even when no fill has happened yet.
        If (Me._commandCollection Is Nothing) Then
            Me.InitCommandCollection()
        End If
        Return Me._commandCollection
    End Function

    Public Function GetClearBeforeFill() As Boolean
        Return Me._clearBeforeFill
    End Function

    ''' <summary>
    ''' The new value takes effect on the next FillTable call; GetData always fills a new table and
    ''' ignores it.
    ''' </summary>
    Public Sub SetClearBeforeFill(ByVal value As Boolean)
        Me._clearBeforeFill = value
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub InitAdapter()
        ' This sets up one table mapping and three commands. The select command is not set here;
        ' FillTable and GetData take it from the command collection.
        Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
        ' The mapping ties the source table name to the DataSet table name. UpdateDataSet passes
        ' the same string that is assigned to DataSetTable here.
        Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
        tableMapping.SourceTable = ResourceStrings.ars(639731039)
        tableMapping.DataSetTable = ResourceStrings.ars(639759826)
        ' Each column mapping uses the same string on both sides, so column names pass through
        ' unchanged. The parameters below bind to these five source columns.
        tableMapping.ColumnMappings.Add(ResourceStrings.ars(639759859), ResourceStrings.ars(639759859))
        tableMapping.ColumnMappings.Add(ResourceStrings.ars(639759847), ResourceStrings.ars(639759847))
        tableMapping.ColumnMappings.Add(ResourceStrings.ars(639759383), ResourceStrings.ars(639759383))
        tableMapping.ColumnMappings.Add(ResourceStrings.ars(639759365), ResourceStrings.ars(639759365))
        tableMapping.ColumnMappings.Add(ResourceStrings.ars(639759419), ResourceStrings.ars(639759419))
        Me._adapter.TableMappings.Add(tableMapping)
        ' All three commands take the shared connection from GetConnection, which creates it from
        ' settings if SetConnection has not supplied one.
        Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
        Me._adapter.DeleteCommand.Connection = Me.GetConnection
        Me._adapter.DeleteCommand.CommandText = ResourceStrings.ars(639638170)
        Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
        ' The Delete method fills these parameters by index, not by name, so their order is fixed.
        ' Index 0 is the original value of the first column. After it, each of the other four
        ' columns has an Int flag followed by its original value. Reordering these lines would
        ' silently shift values.
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639638933), Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.ars(639759859), Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
        ' SourceColumnNullMapping is True on this Int parameter. During an adapter Update, ADO.NET
        ' therefore sets it to 1 when the row's original value is null and to 0 otherwise. The
        ' Delete method sets the same 1 or 0 by hand.
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639638915), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.ars(639759847), Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639638955), Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.ars(639759847), Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639638989), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.ars(639759383), Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639639035), Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.ars(639759383), Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639639011), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.ars(639759365), Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639638537), Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.ars(639759365), Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
        ' The last column's value parameters are TinyInt, matching the Nullable(Of Byte) arguments
        ' of Delete, Insert and Update.
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639638577), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.ars(639759419), Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639638616), Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.ars(639759419), Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
        Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
        Me._adapter.InsertCommand.Connection = Me.GetConnection
        ' The insert binds the Current version of all five columns, with no null flags. Its order
        ' matches the indices 0 to 4 that Insert fills.
        Me._adapter.InsertCommand.CommandText = ResourceStrings.ars(639638593)
        Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639639391), Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.ars(639759859), Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639639372), Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.ars(639759847), Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639639421), Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.ars(639759383), Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639639404), Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.ars(639759365), Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639639395), Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.ars(639759419), Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
        Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
        Me._adapter.UpdateCommand.Connection = Me.GetConnection
        ' The update carries fourteen parameters. Indices 0 to 4 are current values, named and
        ' typed as in the insert command. Indices 5 to 13 are the original-value set, named and
        ' ordered as in the delete command, so the Update method's indices line up with both.
        Me._adapter.UpdateCommand.CommandText = ResourceStrings.ars(639639443)
        Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639639391), Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.ars(639759859), Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639639372), Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.ars(639759847), Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639639421), Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.ars(639759383), Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639639404), Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.ars(639759365), Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639639395), Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.ars(639759419), Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
        ' From here on, the list repeats the delete command's nine parameters in the same order,
        ' with the same names and Original row versions.
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639638933), Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.ars(639759859), Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639638915), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.ars(639759847), Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639638955), Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.ars(639759847), Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639638989), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.ars(639759383), Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639639035), Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.ars(639759383), Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639639011), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.ars(639759365), Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639638537), Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.ars(639759365), Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639638577), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.ars(639759419), Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639638616), Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), ResourceStrings.ars(639759419), Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub InitConnection()
        ' Only the connection string is set. The connection stays closed until a fill or one of
        ' the command methods opens it.
        Me._connection = New Global.System.Data.SqlClient.SqlConnection()
        Me._connection.ConnectionString = My.MySettings.Default.norleviaSQLConnectionString
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub InitCommandCollection()
        ' In VB the number in the array bound is the upper index, so (0) gives a one-element
        ' array. Adding a query means raising the bound and filling the new slot, because
        ' SetTransaction writes to every slot without checking for Nothing.
        Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
        Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
        ' The select command shares the connection used by the adapter's commands, taken through
        ' GetConnection.
        Me._commandCollection(0).Connection = Me.GetConnection
        Me._commandCollection(0).CommandText = ResourceStrings.ars(639639279)
        Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, True)> _
    Public Function FillTable(ByVal dataTable As Global.NorlaZo.dsAdapters.ResultDataTable2) As Integer
        ' The select is reinstalled on every call, so a connection or transaction set on the
        ' collection since the last fill is picked up.
        Me.GetAdapter.SelectCommand = Me.GetCommands(0)
        If (Me.GetClearBeforeFill = True) Then
            ' Without this clear, Fill merges rows into the existing table: rows whose primary key
            ' matches are refreshed and the rest are appended.
            dataTable.Clear()
        End If
        ' Fill opens the connection itself when it is closed and closes it again afterward. It
        ' returns how many rows were added or refreshed.
        Dim returnValue As Integer = Me.GetAdapter.Fill(dataTable)
        Return returnValue
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], True)> _
    Public Function GetData() As Global.NorlaZo.dsAdapters.ResultDataTable2
        ' The same select as FillTable, but it fills a brand-new empty table, so the
        ' clear-before-fill setting has no effect here.
        Me.GetAdapter.SelectCommand = Me.GetCommands(0)
        Dim dataTable As Global.NorlaZo.dsAdapters.ResultDataTable2 = New Global.NorlaZo.dsAdapters.ResultDataTable2()
        ' The row count returned by Fill is discarded; the caller gets the filled table instead.
        Me.GetAdapter.Fill(dataTable)
        Return dataTable
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
    Public Function UpdateTable(ByVal dataTable As Global.NorlaZo.dsAdapters.ResultDataTable2) As Integer
        ' The adapter runs the insert, update or delete command for each row according to its
        ' RowState, skips unchanged rows and returns how many rows it saved. A command that
        ' affects no rows raises a DBConcurrencyException.
        Return Me.GetAdapter.Update(dataTable)
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
    Public Function UpdateDataSet(ByVal dataSet As Global.NorlaZo.dsAdapters) As Integer
        ' The string that InitAdapter assigned as the mapping's DataSetTable selects which table
        ' of the DataSet is saved.
        Return Me.GetAdapter.Update(dataSet, ResourceStrings.ars(639759826))
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
    Public Function UpdateRow(ByVal dataRow As Global.System.Data.DataRow) As Integer
        ' The single row is wrapped in a one-element array, so it takes the same adapter path as
        ' UpdateRows and the same RowState rules apply.
        Return Me.GetAdapter.Update(New Global.System.Data.DataRow() {dataRow})
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
    Public Function UpdateRows(ByVal dataRows() As Global.System.Data.DataRow) As Integer
        ' An empty array saves nothing and returns 0.
        Return Me.GetAdapter.Update(dataRows)
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, True)> _
    Public Function Delete(ByVal Original_translationReferenceID As Byte, ByVal Original_translationReferenceEntityID As String, ByVal Original_translationReferenceCultureCodeTypeID As String, ByVal Original_translationReferenceValue As String, ByVal Original_translationReferenceTimeStamp As Global.System.Nullable(Of Byte)) As Integer
        ' The indices must match the parameter order built in InitAdapter: 0 is the original first
        ' column, then flag-and-value pairs sit at 1-2, 3-4, 5-6 and 7-8.
        Me.GetAdapter.DeleteCommand.Parameters(0).Value = CType(Original_translationReferenceID, Byte)
        ' A null original string sets its flag to 1 and its value to DBNull, while a supplied
        ' string sets the flag to 0 and passes the string. For example, Delete(3, Nothing, "x",
        ' "y", Nothing) sets parameters 1 and 7 to 1, and parameters 3 and 5 to 0.
        If (Original_translationReferenceEntityID Is Nothing) Then
            Me.GetAdapter.DeleteCommand.Parameters(1).Value = CType(1, Object)
            Me.GetAdapter.DeleteCommand.Parameters(2).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter.DeleteCommand.Parameters(1).Value = CType(0, Object)
            Me.GetAdapter.DeleteCommand.Parameters(2).Value = CType(Original_translationReferenceEntityID, String)
        End If
        If (Original_translationReferenceCultureCodeTypeID Is Nothing) Then
            Me.GetAdapter.DeleteCommand.Parameters(3).Value = CType(1, Object)
            Me.GetAdapter.DeleteCommand.Parameters(4).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter.DeleteCommand.Parameters(3).Value = CType(0, Object)
            Me.GetAdapter.DeleteCommand.Parameters(4).Value = CType(Original_translationReferenceCultureCodeTypeID, String)
        End If
        If (Original_translationReferenceValue Is Nothing) Then
            Me.GetAdapter.DeleteCommand.Parameters(5).Value = CType(1, Object)
            Me.GetAdapter.DeleteCommand.Parameters(6).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter.DeleteCommand.Parameters(5).Value = CType(0, Object)
            Me.GetAdapter.DeleteCommand.Parameters(6).Value = CType(Original_translationReferenceValue, String)
        End If
        ' For the nullable byte the test runs the other way round: HasValue gives flag 0 and the
        ' byte, and no value gives flag 1 and DBNull.
        If (Original_translationReferenceTimeStamp.HasValue = True) Then
            Me.GetAdapter.DeleteCommand.Parameters(7).Value = CType(0, Object)
            Me.GetAdapter.DeleteCommand.Parameters(8).Value = CType(Original_translationReferenceTimeStamp.Value, Byte)
        Else
            Me.GetAdapter.DeleteCommand.Parameters(7).Value = CType(1, Object)
            Me.GetAdapter.DeleteCommand.Parameters(8).Value = Global.System.DBNull.Value
        End If
        ' The state is recorded before opening so the Finally block can restore it. A connection
        ' that was closed on entry is closed again; one the caller already opened is left open.
        Dim previousConnectionState As Global.System.Data.ConnectionState = Me.GetAdapter.DeleteCommand.Connection.State
        If ((Me.GetAdapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open) _
                    <> Global.System.Data.ConnectionState.Open) Then
            Me.GetAdapter.DeleteCommand.Connection.Open()
        End If
        Try
            ' ExecuteNonQuery returns the number of rows affected, so 0 means the command changed
            ' no row.
            Dim returnValue As Integer = Me.GetAdapter.DeleteCommand.ExecuteNonQuery
            Return returnValue
        Finally
            ' If Open above throws, the Try has not started and this close never runs. If
            ' ExecuteNonQuery throws, a connection that was closed on entry is still closed again.
            If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                Me.GetAdapter.DeleteCommand.Connection.Close()
            End If
        End Try
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, True)> _
    Public Function Insert(ByVal translationReferenceID As Byte, ByVal translationReferenceEntityID As String, ByVal translationReferenceCultureCodeTypeID As String, ByVal translationReferenceValue As String, ByVal translationReferenceTimeStamp As Global.System.Nullable(Of Byte)) As Integer
        ' Insert fills only parameters 0 to 4, in the order InitAdapter declared them. Null
        ' strings and an empty nullable byte become DBNull, and there are no flag parameters.
        Me.GetAdapter.InsertCommand.Parameters(0).Value = CType(translationReferenceID, Byte)
        If (translationReferenceEntityID Is Nothing) Then
            Me.GetAdapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter.InsertCommand.Parameters(1).Value = CType(translationReferenceEntityID, String)
        End If
        If (translationReferenceCultureCodeTypeID Is Nothing) Then
            Me.GetAdapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter.InsertCommand.Parameters(2).Value = CType(translationReferenceCultureCodeTypeID, String)
        End If
        If (translationReferenceValue Is Nothing) Then
            Me.GetAdapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter.InsertCommand.Parameters(3).Value = CType(translationReferenceValue, String)
        End If
        If (translationReferenceTimeStamp.HasValue = True) Then
            Me.GetAdapter.InsertCommand.Parameters(4).Value = CType(translationReferenceTimeStamp.Value, Byte)
        Else
            Me.GetAdapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
        End If
        ' This is the same open-and-restore pattern as Delete: the connection is closed afterward
        ' only if it was closed before.
        Dim previousConnectionState As Global.System.Data.ConnectionState = Me.GetAdapter.InsertCommand.Connection.State
        If ((Me.GetAdapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open) _
                    <> Global.System.Data.ConnectionState.Open) Then
            Me.GetAdapter.InsertCommand.Connection.Open()
        End If
        Try
            Dim returnValue As Integer = Me.GetAdapter.InsertCommand.ExecuteNonQuery
            Return returnValue
        Finally
            If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                Me.GetAdapter.InsertCommand.Connection.Close()
            End If
        End Try
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, True)> _
    Public Function Update(ByVal translationReferenceID As Byte, ByVal translationReferenceEntityID As String, ByVal translationReferenceCultureCodeTypeID As String, ByVal translationReferenceValue As String, ByVal translationReferenceTimeStamp As Global.System.Nullable(Of Byte), ByVal Original_translationReferenceID As Byte, ByVal Original_translationReferenceEntityID As String, ByVal Original_translationReferenceCultureCodeTypeID As String, ByVal Original_translationReferenceValue As String, ByVal Original_translationReferenceTimeStamp As Global.System.Nullable(Of Byte)) As Integer
        ' Parameters 0 to 4 take the new values exactly as Insert does. Parameters 5 to 13 take
        ' the originals exactly as Delete's 0 to 8, with each index shifted up by five.
        Me.GetAdapter.UpdateCommand.Parameters(0).Value = CType(translationReferenceID, Byte)
        If (translationReferenceEntityID Is Nothing) Then
            Me.GetAdapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter.UpdateCommand.Parameters(1).Value = CType(translationReferenceEntityID, String)
        End If
        If (translationReferenceCultureCodeTypeID Is Nothing) Then
            Me.GetAdapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter.UpdateCommand.Parameters(2).Value = CType(translationReferenceCultureCodeTypeID, String)
        End If
        If (translationReferenceValue Is Nothing) Then
            Me.GetAdapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter.UpdateCommand.Parameters(3).Value = CType(translationReferenceValue, String)
        End If
        If (translationReferenceTimeStamp.HasValue = True) Then
            Me.GetAdapter.UpdateCommand.Parameters(4).Value = CType(translationReferenceTimeStamp.Value, Byte)
        Else
            Me.GetAdapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
        End If
        ' Unlike the four columns that follow, the original first column has no null flag,
        ' matching its non-nullable Byte argument.
        Me.GetAdapter.UpdateCommand.Parameters(5).Value = CType(Original_translationReferenceID, Byte)
        If (Original_translationReferenceEntityID Is Nothing) Then
            Me.GetAdapter.UpdateCommand.Parameters(6).Value = CType(1, Object)
            Me.GetAdapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter.UpdateCommand.Parameters(6).Value = CType(0, Object)
            Me.GetAdapter.UpdateCommand.Parameters(7).Value = CType(Original_translationReferenceEntityID, String)
        End If
        If (Original_translationReferenceCultureCodeTypeID Is Nothing) Then
            Me.GetAdapter.UpdateCommand.Parameters(8).Value = CType(1, Object)
            Me.GetAdapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter.UpdateCommand.Parameters(8).Value = CType(0, Object)
            Me.GetAdapter.UpdateCommand.Parameters(9).Value = CType(Original_translationReferenceCultureCodeTypeID, String)
        End If
        If (Original_translationReferenceValue Is Nothing) Then
            Me.GetAdapter.UpdateCommand.Parameters(10).Value = CType(1, Object)
            Me.GetAdapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter.UpdateCommand.Parameters(10).Value = CType(0, Object)
            Me.GetAdapter.UpdateCommand.Parameters(11).Value = CType(Original_translationReferenceValue, String)
        End If
        ' For example, Original_translationReferenceTimeStamp = 5 sets parameter 12 to 0 and
        ' parameter 13 to 5, while Nothing sets 12 to 1 and 13 to DBNull.
        If (Original_translationReferenceTimeStamp.HasValue = True) Then
            Me.GetAdapter.UpdateCommand.Parameters(12).Value = CType(0, Object)
            Me.GetAdapter.UpdateCommand.Parameters(13).Value = CType(Original_translationReferenceTimeStamp.Value, Byte)
        Else
            Me.GetAdapter.UpdateCommand.Parameters(12).Value = CType(1, Object)
            Me.GetAdapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
        End If
        ' The connection is opened only if needed and closed afterward only when it was closed
        ' before, as in Delete and Insert.
        Dim previousConnectionState As Global.System.Data.ConnectionState = Me.GetAdapter.UpdateCommand.Connection.State
        If ((Me.GetAdapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open) _
                    <> Global.System.Data.ConnectionState.Open) Then
            Me.GetAdapter.UpdateCommand.Connection.Open()
        End If
        Try
            Dim returnValue As Integer = Me.GetAdapter.UpdateCommand.ExecuteNonQuery
            Return returnValue
        Finally
            If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                Me.GetAdapter.UpdateCommand.Connection.Close()
            End If
        End Try
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, True)> _
    Public Function UpdateOriginal(ByVal translationReferenceEntityID As String, ByVal translationReferenceCultureCodeTypeID As String, ByVal translationReferenceValue As String, ByVal translationReferenceTimeStamp As Global.System.Nullable(Of Byte), ByVal Original_translationReferenceID As Byte, ByVal Original_translationReferenceEntityID As String, ByVal Original_translationReferenceCultureCodeTypeID As String, ByVal Original_translationReferenceValue As String, ByVal Original_translationReferenceTimeStamp As Global.System.Nullable(Of Byte)) As Integer
        ' Original_translationReferenceID is passed as both the new and the original first column,
        ' so this overload never changes that column's value. The other four new values and all
        ' the originals pass straight through to Update.
        Return Me.Update(Original_translationReferenceID, translationReferenceEntityID, translationReferenceCultureCodeTypeID, translationReferenceValue, translationReferenceTimeStamp, Original_translationReferenceID, Original_translationReferenceEntityID, Original_translationReferenceCultureCodeTypeID, Original_translationReferenceValue, Original_translationReferenceTimeStamp)
    End Function
End Class
