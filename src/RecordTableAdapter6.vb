' Reads and writes rows of a resync table through a SqlClient data adapter, for use with the
' RecordDataTable5 table type. Fill and GetData load rows, the Update overloads push a table's or
' rows' pending changes, and Insert, Update and Delete run one statement directly from argument
' values. The adapter, the connection and the select command array are built lazily on first
' access. Each builder reads the Connection property, so one shared connection reaches every
' command. Setting Connection or Transaction later pushes the new value into the commands already
' built, which keeps them all bound to the same connection and transaction.
Option Strict Off
Option Explicit On

'''<summary>
'''Represents the connection and commands used to retrieve and save data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.ComponentModel.DataObjectAttribute(true),  _
 Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
    ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
Public NotInheritable Class RecordTableAdapter6
    Inherits Global.System.ComponentModel.Component
    
    ''' <summary>
    ''' Built on first read of Adapter. Holds the mapped insert, update and delete commands; its
    ''' SelectCommand is set from CommandCollection only when Fill or GetData runs.
    ''' </summary>
    Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
    
    ''' <summary>
    ''' Created on first read of Connection from the application settings connection string, unless
    ''' a caller assigns one first.
    ''' </summary>
    Private _connection As Global.System.Data.SqlClient.SqlConnection
    
    ''' <summary>
    ''' Stays Nothing until a caller assigns it. The Transaction setter copies it onto every
    ''' command.
    ''' </summary>
    Private _transaction As Global.System.Data.SqlClient.SqlTransaction
    
    ''' <summary>
    ''' Array of select commands indexed by position. Fill and GetData both use index 0.
    ''' </summary>
    Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
    
    ''' <summary>
    ''' Set to True in the constructor, so Fill empties the target table by default before loading.
    ''' </summary>
    Private _clearBeforeFill As Boolean
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        ' Goes through the property rather than the field; both behave the same here because the
        ' setter only stores the value.
        Me.ClearBeforeFill = true
    End Sub
    
    ''' <summary>
    ''' Lazy accessor: the first read runs InitAdapter, which reads Connection in turn. Any access,
    ''' including from the Connection and Transaction setters, therefore builds the full adapter.
    ''' </summary>
    Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
        Get
            If (Me._adapter Is Nothing) Then
                Me.InitAdapter
            End If
            Return Me._adapter
        End Get
    End Property
    
    ''' <summary>
    ''' Lazy accessor. The first read creates a connection from settings, and every command built
    ''' afterwards is bound to whatever this returns at that moment.
    ''' </summary>
    Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
        Get
            If (Me._connection Is Nothing) Then
                Me.InitConnection
            End If
            Return Me._connection
        End Get
        Set
            ' The field is stored before Adapter is touched. If the adapter is not built yet,
            ' InitAdapter reads Connection and picks up this new value; the reassignments below
            ' then set the same value again.
            Me._connection = value
            ' Rebinds the adapter's write commands. Without this they would keep running on the
            ' connection they were built with.
            If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                Me.Adapter.InsertCommand.Connection = value
            End If
            If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                Me.Adapter.DeleteCommand.Connection = value
            End If
            If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                Me.Adapter.UpdateCommand.Connection = value
            End If
            ' Reading CommandCollection here builds the select commands if needed. Rebinding them
            ' keeps Fill and GetData on the same connection as the write commands.
            Dim i As Integer = 0
            Do While (i < Me.CommandCollection.Length)
                If (Not (Me.CommandCollection(i)) Is Nothing) Then
                    CType(Me.CommandCollection(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
                End If
                i = (i + 1)
            Loop
        End Set
    End Property
    
    ''' <summary>
    ''' Lets a caller enlist every command in one SqlTransaction, which must belong to the
    ''' connection those commands use. Nothing here begins, commits or rolls it back.
    ''' </summary>
    Friend Property Transaction() As Global.System.Data.SqlClient.SqlTransaction
        Get
            Return Me._transaction
        End Get
        Set
            Me._transaction = value
            ' Visits each command in CommandCollection, building the array first if needed, with
            ' no null check. InitCommandCollection fills every slot, so no check is required.
            Dim i As Integer = 0
            Do While (i < Me.CommandCollection.Length)
                Me.CommandCollection(i).Transaction = Me._transaction
                i = (i + 1)
            Loop
            ' Adapter is read through its lazy accessor, so the first test builds the adapter
            ' rather than skipping it; the checks that matter are on the individual commands.
            If ((Not (Me.Adapter) Is Nothing)  _
                        AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                Me.Adapter.DeleteCommand.Transaction = Me._transaction
            End If
            If ((Not (Me.Adapter) Is Nothing)  _
                        AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                Me.Adapter.InsertCommand.Transaction = Me._transaction
            End If
            If ((Not (Me.Adapter) Is Nothing)  _
                        AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                Me.Adapter.UpdateCommand.Transaction = Me._transaction
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Lazy accessor for the select commands. Protected, so only this class and derived code can
    ''' reach the raw array.
    ''' </summary>
    Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
        Get
            If (Me._commandCollection Is Nothing) Then
                Me.InitCommandCollection
            End If
            Return Me._commandCollection
        End Get
    End Property
    
    ''' <summary>
    ''' Read by Fill only. GetData always loads into a new table, so this flag has no effect there.
    ''' </summary>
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
        ' A fresh adapter whose commands are configured below. The table mapping is added before
        ' any command, so later Fill and Update calls resolve names through it.
        Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter
        ' Maps the source table name held in resources to the data set table "Resync". The column
        ' names match one to one, so no column is renamed.
        Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping
        tableMapping.SourceTable = ResourceStrings.ars(639731039)
        tableMapping.DataSetTable = "Resync"
        tableMapping.ColumnMappings.Add("rsyResyncID", "rsyResyncID")
        tableMapping.ColumnMappings.Add("rsyUserID", "rsyUserID")
        tableMapping.ColumnMappings.Add("rsyLanguageID", "rsyLanguageID")
        tableMapping.ColumnMappings.Add("rsyActionDate", "rsyActionDate")
        tableMapping.ColumnMappings.Add("rsyActionItem", "rsyActionItem")
        Me._adapter.TableMappings.Add(tableMapping)
        ' Each write command reads Connection, which may create the shared connection at this
        ' point.
        Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand
        Me._adapter.DeleteCommand.Connection = Me.Connection
        ' Optimistic concurrency delete. A row is removed only if its key matches and each
        ' nullable column still equals its original value. An @IsNull_ flag of 1 instead matches a
        ' column that was NULL, because "= NULL" never matches in SQL. rsyActionItem is not
        ' compared.
        Me._adapter.DeleteCommand.CommandText = "DELETE FROM [tblNorleviaResync] WHERE (([rsyResyncID] = @Original_rsyResyncID) AN"& _ 
            "D ((@IsNull_rsyUserID = 1 AND [rsyUserID] IS NULL) OR ([rsyUserID] = @Original_r"& _ 
            "syUserID)) AND ((@IsNull_rsyLanguageID = 1 AND [rsyLanguageID] IS NULL) OR ([rsy"& _ 
            "LanguageID] = @Original_rsyLanguageID)) AND ((@IsNull_rsyActionDate = 1 AND [rsy"& _ 
            "ActionDate] IS NULL) OR ([rsyActionDate] = @Original_rsyActionDate)))"
        Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
        ' Parameter order must stay exactly as added: Delete writes them by index, 0 for the key
        ' and then IsNull/Original pairs at 1-2, 3-4 and 5-6. Reordering these lines would send
        ' values to the wrong placeholders.
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_rsyResyncID", Global.System.Data.SqlDbType.BigInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "rsyResyncID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        ' sourceColumnNullMapping is True on the IsNull_ parameters. During adapter Update they
        ' receive 1 when the row's original value is DBNull and 0 otherwise, which matches how
        ' Delete sets them by hand.
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_rsyUserID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "rsyUserID", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_rsyUserID", Global.System.Data.SqlDbType.BigInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "rsyUserID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_rsyLanguageID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "rsyLanguageID", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_rsyLanguageID", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "rsyLanguageID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_rsyActionDate", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "rsyActionDate", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_rsyActionDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "rsyActionDate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        ' Insert omits rsyResyncID, so the database is expected to supply the key; the row's other
        ' four columns come from their Current version.
        Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand
        Me._adapter.InsertCommand.Connection = Me.Connection
        Me._adapter.InsertCommand.CommandText = "INSERT INTO [tblNorleviaResync] ([rsyUserID], [rsyLanguageID], [rsyActionDate], [r"& _
            "syActionItem]) VALUES (@rsyUserID, @rsyLanguageID, @rsyActionDate, @rsyActionItem"& _
            ")"
        Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
        ' Insert parameter indices 0 to 3 are user, language, date and item. The direct Insert
        ' method fills them in that same order.
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@rsyUserID", Global.System.Data.SqlDbType.BigInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "rsyUserID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@rsyLanguageID", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "rsyLanguageID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@rsyActionDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "rsyActionDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@rsyActionItem", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "rsyActionItem", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        ' The update command pairs new values from Current with the concurrency checks from
        ' Original, mirroring the delete command's WHERE clause.
        Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand
        Me._adapter.UpdateCommand.Connection = Me.Connection
        ' After the guarded UPDATE, a SELECT reads the row back by key. When run through adapter
        ' Update this refreshes the DataRow with the stored values; when run by ExecuteNonQuery
        ' the selected rows are discarded.
        Me._adapter.UpdateCommand.CommandText = "UPDATE [tblNorleviaResync] SET [rsyUserID] = @rsyUserID, [rsyLanguageID] = @rsyLan"& _
            "guageID, [rsyActionDate] = @rsyActionDate, [rsyActionItem] = @rsyActionItem WHER"& _
            "E (([rsyResyncID] = @Original_rsyResyncID) AND ((@IsNull_rsyUserID = 1 AND [rsyU"& _
            "serID] IS NULL) OR ([rsyUserID] = @Original_rsyUserID)) AND ((@IsNull_rsyLanguage"& _
            "ID = 1 AND [rsyLanguageID] IS NULL) OR ([rsyLanguageID] = @Original_rsyLanguageI"& _
            "D)) AND ((@IsNull_rsyActionDate = 1 AND [rsyActionD"& _
            "ate] IS NULL) OR ([rsyActionDate] = @Original_rsyActionDate))); SELECT rsyResync"& _
            "ID, rsyUserID, rsyLanguageID, rsyActionDate, rsyActionItem FROM "& _
            "tblNorleviaResync WHERE (rsyResyncID = @Select_rsyResyncID)"
        Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
        ' Update parameter layout by index: 0-3 are new values, 4 is the original key, 5-10 are
        ' IsNull/Original pairs for user, language and date, and 11 is the key for the read-back
        ' SELECT.
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@rsyUserID", Global.System.Data.SqlDbType.BigInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "rsyUserID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@rsyLanguageID", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "rsyLanguageID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@rsyActionDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "rsyActionDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@rsyActionItem", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "rsyActionItem", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_rsyResyncID", Global.System.Data.SqlDbType.BigInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "rsyResyncID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_rsyUserID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "rsyUserID", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_rsyUserID", Global.System.Data.SqlDbType.BigInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "rsyUserID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_rsyLanguageID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "rsyLanguageID", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_rsyLanguageID", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "rsyLanguageID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_rsyActionDate", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "rsyActionDate", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_rsyActionDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "rsyActionDate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        ' Bound to the Current key. rsyResyncID is not in the SET list, so Current and Original
        ' keys are equal and the read-back finds the row just updated.
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Select_rsyResyncID", Global.System.Data.SqlDbType.BigInt, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "rsyResyncID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitConnection()
        ' Built only when Connection is read before any caller sets one. It is not opened here;
        ' the direct command methods and the adapter open it on demand.
        Me._connection = New Global.System.Data.SqlClient.SqlConnection
        Me._connection.ConnectionString = Global.NorlaZo.My.MySettings.Default.norleviaSQLConnectionString
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitCommandCollection()
        ' An array of length one, since the upper bound is 0. Adding another query means raising
        ' this bound and filling the new slot.
        Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
        Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand
        Me._commandCollection(0).Connection = Me.Connection
        ' Unfiltered select of all five columns from the dbo schema. Fill and GetData therefore
        ' always load the entire table.
        Me._commandCollection(0).CommandText = "SELECT rsyResyncID, rsyUserID, rsyLanguageID, rsyActionDate, rsyActionItem "& _
            "FROM dbo.tblNorleviaResync"
        Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
    Public Overloads Function Fill(ByVal dataTable As Global.NorlaZo.dsAdapters.RecordDataTable5) As Integer
        ' SelectCommand is reassigned on every call, so a later change to CommandCollection(0)
        ' takes effect without rebuilding the adapter.
        Me.Adapter.SelectCommand = Me.CommandCollection(0)
        ' When True, the table is emptied first and ends up holding exactly the query result. When
        ' False, fetched rows are added to the existing ones, or merged by primary key if the
        ' table defines one.
        If (Me.ClearBeforeFill = true) Then
            dataTable.Clear
        End If
        ' The adapter opens and closes the connection itself if it was closed. The return value is
        ' the number of rows added or refreshed. For example, 5 selected rows returns 5 after
        ' clearing, whatever the table held before.
        Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
        Return returnValue
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
    Public Overloads Function GetData() As Global.NorlaZo.dsAdapters.RecordDataTable5
        ' Same select as Fill, but into a new table, so ClearBeforeFill is irrelevant and the
        ' caller owns the returned table.
        Me.Adapter.SelectCommand = Me.CommandCollection(0)
        Dim dataTable As Global.NorlaZo.dsAdapters.RecordDataTable5 = New Global.NorlaZo.dsAdapters.RecordDataTable5
        Me.Adapter.Fill(dataTable)
        Return dataTable
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Overloads Function Update(ByVal dataTable As Global.NorlaZo.dsAdapters.RecordDataTable5) As Integer
        ' Sends every Added, Modified and Deleted row of the table through the Insert, Update and
        ' Delete commands. It returns the affected row count; a command that affects zero rows
        ' raises a concurrency exception from the adapter.
        Return Me.Adapter.Update(dataTable)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Overloads Function Update(ByVal dataSet As Global.NorlaZo.dsAdapters) As Integer
        ' Passes "Resync" as the table name for the adapter to resolve through its table mappings,
        ' so only that table of the data set is written.
        Return Me.Adapter.Update(dataSet, "Resync")
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Overloads Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
        ' Wraps the single row in a one-element array to reuse the adapter's row-array overload.
        Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Overloads Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
        ' The rows must share one table whose columns fit the mapping above. Rows in Unchanged
        ' state are skipped by the adapter.
        Return Me.Adapter.Update(dataRows)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
    Public Overloads Function Delete(ByVal Original_rsyResyncID As Long, ByVal Original_rsyUserID As Global.System.Nullable(Of Long), ByVal Original_rsyLanguageID As Global.System.Nullable(Of Short), ByVal Original_rsyActionDate As Global.System.Nullable(Of Date)) As Integer
        ' Fills the delete command by index in the order built in InitAdapter. For example, an
        ' Original_rsyUserID of 42 sets @IsNull_rsyUserID to 0 and @Original_rsyUserID to 42,
        ' while Nothing sets them to 1 and DBNull, matching only a NULL user.
        Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_rsyResyncID,Long)
        If (Original_rsyUserID.HasValue = true) Then
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(0,Object)
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_rsyUserID.Value,Long)
        Else
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(1,Object)
            Me.Adapter.DeleteCommand.Parameters(2).Value = Global.System.DBNull.Value
        End If
        If (Original_rsyLanguageID.HasValue = true) Then
            Me.Adapter.DeleteCommand.Parameters(3).Value = CType(0,Object)
            Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_rsyLanguageID.Value,Short)
        Else
            Me.Adapter.DeleteCommand.Parameters(3).Value = CType(1,Object)
            Me.Adapter.DeleteCommand.Parameters(4).Value = Global.System.DBNull.Value
        End If
        If (Original_rsyActionDate.HasValue = true) Then
            Me.Adapter.DeleteCommand.Parameters(5).Value = CType(0,Object)
            Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_rsyActionDate.Value,Date)
        Else
            Me.Adapter.DeleteCommand.Parameters(5).Value = CType(1,Object)
            Me.Adapter.DeleteCommand.Parameters(6).Value = Global.System.DBNull.Value
        End If
        ' The state is captured before opening, so the Finally block can restore it. A connection
        ' the caller already opened, for example for a transaction, stays open.
        Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
        ' Tests the Open bit rather than equality, so any state that includes Open skips the extra
        ' Open call, which would throw.
        If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                    <> Global.System.Data.ConnectionState.Open) Then
            Me.Adapter.DeleteCommand.Connection.Open
        End If
        Try 
            ' Returns the number of rows deleted. 0 means no row still matched the key and
            ' original values, so the row was changed or removed since it was read; no exception
            ' is raised for this here.
            Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
            Return returnValue
        Finally
            ' Closes only if the connection was Closed before the call, even when ExecuteNonQuery
            ' throws, because this runs in Finally.
            If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                Me.Adapter.DeleteCommand.Connection.Close
            End If
        End Try
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
    Public Overloads Function Insert(ByVal rsyUserID As Global.System.Nullable(Of Long), ByVal rsyLanguageID As Global.System.Nullable(Of Short), ByVal rsyActionDate As Global.System.Nullable(Of Date), ByVal rsyActionItem As String) As Integer
        ' Each Nothing argument becomes DBNull, so the column is stored as NULL rather than as a
        ' default such as 0.
        If (rsyUserID.HasValue = true) Then
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(rsyUserID.Value,Long)
        Else
            Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
        End If
        If (rsyLanguageID.HasValue = true) Then
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(rsyLanguageID.Value,Short)
        Else
            Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
        End If
        If (rsyActionDate.HasValue = true) Then
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(rsyActionDate.Value,Date)
        Else
            Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
        End If
        ' A Nothing string is sent as DBNull, while an empty string is sent as an empty value, so
        ' the two stay distinct in the database.
        If (rsyActionItem Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(rsyActionItem,String)
        End If
        ' Same open-if-needed and restore-on-exit pattern as Delete, applied to the insert
        ' command's connection.
        Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
        If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                    <> Global.System.Data.ConnectionState.Open) Then
            Me.Adapter.InsertCommand.Connection.Open
        End If
        Try 
            ' Returns the number of rows inserted. The new key is not read back here.
            Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
            Return returnValue
        Finally
            If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                Me.Adapter.InsertCommand.Connection.Close
            End If
        End Try
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
    Public Overloads Function Update(ByVal rsyUserID As Global.System.Nullable(Of Long), ByVal rsyLanguageID As Global.System.Nullable(Of Short), ByVal rsyActionDate As Global.System.Nullable(Of Date), ByVal rsyActionItem As String, ByVal Original_rsyResyncID As Long, ByVal Original_rsyUserID As Global.System.Nullable(Of Long), ByVal Original_rsyLanguageID As Global.System.Nullable(Of Short), ByVal Original_rsyActionDate As Global.System.Nullable(Of Date), ByVal Select_rsyResyncID As Long) As Integer
        ' New values go to indices 0-3. A Nothing argument writes NULL into that column.
        If (rsyUserID.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(rsyUserID.Value,Long)
        Else
            Me.Adapter.UpdateCommand.Parameters(0).Value = Global.System.DBNull.Value
        End If
        If (rsyLanguageID.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(rsyLanguageID.Value,Short)
        Else
            Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
        End If
        If (rsyActionDate.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(rsyActionDate.Value,Date)
        Else
            Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
        End If
        If (rsyActionItem Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(rsyActionItem,String)
        End If
        ' The original key and the IsNull/Original pairs below form the concurrency guard. They
        ' follow the same 0/1 flag scheme as Delete, shifted to indices 4 to 10.
        Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Original_rsyResyncID,Long)
        If (Original_rsyUserID.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Original_rsyUserID.Value,Long)
        Else
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
        End If
        If (Original_rsyLanguageID.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Original_rsyLanguageID.Value,Short)
        Else
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
        End If
        If (Original_rsyActionDate.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Original_rsyActionDate.Value,Date)
        Else
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
        End If
        ' Only feeds the trailing SELECT. Its result set is not read by ExecuteNonQuery, so this
        ' value does not change which row is updated.
        Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Select_rsyResyncID,Long)
        ' Same open-if-needed and restore pattern as Delete and Insert, on the update command's
        ' connection.
        Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
        If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                    <> Global.System.Data.ConnectionState.Open) Then
            Me.Adapter.UpdateCommand.Connection.Open
        End If
        Try 
            ' Returns the number of rows changed by the UPDATE. 0 means the original values no
            ' longer matched the stored row.
            Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
            Return returnValue
        Finally
            If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                Me.Adapter.UpdateCommand.Connection.Close
            End If
        End Try
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
    Public Overloads Function Update(ByVal rsyUserID As Global.System.Nullable(Of Long), ByVal rsyLanguageID As Global.System.Nullable(Of Short), ByVal rsyActionDate As Global.System.Nullable(Of Date), ByVal rsyActionItem As String, ByVal Original_rsyResyncID As Long, ByVal Original_rsyUserID As Global.System.Nullable(Of Long), ByVal Original_rsyLanguageID As Global.System.Nullable(Of Short), ByVal Original_rsyActionDate As Global.System.Nullable(Of Date)) As Integer
        ' Reuses the original key as Select_rsyResyncID, which is correct because the key is never
        ' changed by the SET clause. For example, updating key 7 both guards on and reads back row
        ' 7.
        Return Me.Update(rsyUserID, rsyLanguageID, rsyActionDate, rsyActionItem, Original_rsyResyncID, Original_rsyUserID, Original_rsyLanguageID, Original_rsyActionDate, Original_rsyResyncID)
    End Function
End Class
