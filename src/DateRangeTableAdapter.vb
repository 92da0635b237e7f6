' Reads and writes rows of the tblErrorHits table (errID, errUntil, errLastHit, errSendEmail)
' through SqlClient, either as a whole typed table or one record at a time. The adapter, the
' connection and the single SELECT command are each built lazily on first use, with the connection
' string taken from application settings, and are then reused across calls. The fill methods point
' the adapter's SelectCommand at that SELECT before filling. The Update* methods hand changed rows
' to the adapter, and the record methods load positional parameters and run one command directly.
' SetConnection and SetTransaction push a shared connection or transaction onto every command, and
' both update and delete use optimistic concurrency by matching every original column value.
Option Strict Off
Option Explicit On

'''<summary>
'''Represents the connection and commands used to retrieve and save data.
'''</summary>
<Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
    ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
 Global.System.ComponentModel.DataObjectAttribute(true)>  _
Public NotInheritable Class DateRangeTableAdapter
    Inherits Global.System.ComponentModel.Component
    
    ''' <summary>
    ''' Built on the first GetDataAdapter call; holds the table mapping plus the insert, update and
    ''' delete commands, and receives the SELECT only when a fill method runs.
    ''' </summary>
    Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
    
    ''' <summary>
    ''' Shared by every command; created from settings on the first GetConnection call unless
    ''' SetConnection supplied one before that.
    ''' </summary>
    Private _connection As Global.System.Data.SqlClient.SqlConnection
    
    ''' <summary>
    ''' Stays Nothing until SetTransaction is called; this class never begins, commits or rolls back
    ''' the transaction, so the caller owns its lifetime.
    ''' </summary>
    Private _transaction As Global.System.Data.SqlClient.SqlTransaction
    
    ''' <summary>
    ''' One-element array whose slot 0 is the SELECT used by both fill methods; built lazily by
    ''' GetCommands.
    ''' </summary>
    Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
    
    ''' <summary>
    ''' When True, FillTable empties the target table before loading, so rows are replaced rather
    ''' than added to what is already there.
    ''' </summary>
    Private _clearBeforeFill As Boolean
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        ' Defaulting to True means repeated FillTable calls on the same table show only the
        ' current database contents.
        Me.SetClearBeforeFill(true)
    End Sub
    
    Protected Friend Function GetDataAdapter() As Global.System.Data.SqlClient.SqlDataAdapter
        ' Creating the adapter on demand means any caller of GetDataAdapter, including
        ' SetConnection and SetTransaction, triggers the full command setup and, through it,
        ' creation of the connection.
        If (Me._adapter Is Nothing) Then
            Me.InitAdapter
        End If
        Return Me._adapter
    End Function
    
    Friend Function GetConnection() As Global.System.Data.SqlClient.SqlConnection
        ' Returns the existing connection when SetConnection already stored one, so settings are
        ' read only if no connection was ever supplied.
        If (Me._connection Is Nothing) Then
            Me.InitConnection
        End If
        Return Me._connection
    End Function
    
    Friend Sub SetConnection(ByVal value As Global.System.Data.SqlClient.SqlConnection)
        ' Storing the field first matters: if the adapter or command list is built by the calls
        ' below, their constructors read GetConnection and so already pick up the new value.
        Me._connection = value
        ' Each command keeps its own Connection reference captured when it was built, so replacing
        ' the field alone would leave them on the old connection.
        If (Not (Me.GetDataAdapter.InsertCommand) Is Nothing) Then
            Me.GetDataAdapter.InsertCommand.Connection = value
        End If
        If (Not (Me.GetDataAdapter.DeleteCommand) Is Nothing) Then
            Me.GetDataAdapter.DeleteCommand.Connection = value
        End If
        If (Not (Me.GetDataAdapter.UpdateCommand) Is Nothing) Then
            Me.GetDataAdapter.UpdateCommand.Connection = value
        End If
        ' Calling GetCommands here builds the SELECT if needed, so the loop always reaches it; the
        ' adapter's SelectCommand needs no separate step because the fill methods assign it from
        ' GetCommands(0) each time.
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
        ' SqlClient requires a command's transaction to belong to the connection that command
        ' uses, so call SetConnection with the transaction's connection first or execution fails.
        ' Passing Nothing detaches every command from any transaction.
        Me._transaction = value
        Dim i As Integer = 0
        Do While (i < Me.GetCommands.Length)
            Me.GetCommands(i).Transaction = Me._transaction
            i = (i + 1)
        Loop
        If ((Not (Me.GetDataAdapter) Is Nothing)  _
                    AndAlso (Not (Me.GetDataAdapter.DeleteCommand) Is Nothing)) Then
            Me.GetDataAdapter.DeleteCommand.Transaction = Me._transaction
        End If
        If ((Not (Me.GetDataAdapter) Is Nothing)  _
                    AndAlso (Not (Me.GetDataAdapter.InsertCommand) Is Nothing)) Then
            Me.GetDataAdapter.InsertCommand.Transaction = Me._transaction
        End If
        If ((Not (Me.GetDataAdapter) Is Nothing)  _
                    AndAlso (Not (Me.GetDataAdapter.UpdateCommand) Is Nothing)) Then
            Me.GetDataAdapter.UpdateCommand.Transaction = Me._transaction
        End If
    End Sub
    
    Protected Function GetCommands() As Global.System.Data.SqlClient.SqlCommand()
        ' Lazy like the adapter; the SELECT it creates takes whatever connection GetConnection
        ' returns at that moment.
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
        Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
        ' The mapping ties the source table name tblErrorHits, which UpdateDataSet passes, to the
        ' DataSet table of the same name, mapping each column to itself.
        Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
        tableMapping.SourceTable = "tblErrorHits"
        tableMapping.DataSetTable = "tblErrorHits"
        tableMapping.ColumnMappings.Add("errID", "errID")
        tableMapping.ColumnMappings.Add("errUntil", "errUntil")
        tableMapping.ColumnMappings.Add("errLastHit", "errLastHit")
        tableMapping.ColumnMappings.Add("errSendEmail", "errSendEmail")
        Me._adapter.TableMappings.Add(tableMapping)
        ' The DELETE removes a row only if errID and all three other columns still hold the values
        ' the row had when read. Each nullable column gets an @IsNull_ flag, because comparing a
        ' column to NULL is never true in SQL. Example: an original errUntil of NULL gives
        ' @IsNull_errUntil = 1 and @Original_errUntil = DBNull, so that clause holds only if
        ' errUntil is still NULL.
        Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
        Me._adapter.DeleteCommand.Connection = Me.GetConnection
        Me._adapter.DeleteCommand.CommandText = "DELETE FROM [tblErrorHits] WHERE (([errID] = @Original_errID) AND ((@IsNull_errU"& _ 
            "ntil = 1 AND [errUntil] IS NULL) OR ([errUntil] = @Original_errUntil)) AND ((@Is"& _ 
            "Null_errLastHit = 1 AND [errLastHit] IS NULL) OR ([errLastHit] = @Original_errLa"& _ 
            "stHit)) AND ((@IsNull_errSendEmail = 1 AND [errSendEmail] IS NULL) OR ([errSendE"& _ 
            "mail] = @Original_errSendEmail)))"
        Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
        ' These parameters read the Original row version. The sourceColumnNullMapping argument is
        ' True only on the @IsNull_ parameters, so the adapter sends 1 for a null original and 0
        ' otherwise. DeleteRecord sets these parameters by index 0 to 6, so their order must stay
        ' as is.
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_errID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "errID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_errUntil", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "errUntil", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_errUntil", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "errUntil", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_errLastHit", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "errLastHit", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_errLastHit", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "errLastHit", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_errSendEmail", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "errSendEmail", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_errSendEmail", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "errSendEmail", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        ' errID is absent from the column list, so its value is left to the database, and this
        ' command does not read the new row back.
        Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
        Me._adapter.InsertCommand.Connection = Me.GetConnection
        Me._adapter.InsertCommand.CommandText = "INSERT INTO [tblErrorHits] ([errUntil], [errLastHit], [errSendEmail]) VALUES (@e"& _ 
            "rrUntil, @errLastHit, @errSendEmail)"
        Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
        ' Inserts send the Current row version; InsertRecord relies on the index order 0 to 2.
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@errUntil", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "errUntil", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@errLastHit", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "errLastHit", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@errSendEmail", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "errSendEmail", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        ' The UPDATE uses the same concurrency test as the DELETE, then a trailing SELECT fetches
        ' the row by @errID so the adapter can copy the database's values back into the DataRow.
        ' If another user changed or removed the row, nothing matches and the adapter's Update
        ' raises a concurrency exception.
        Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
        Me._adapter.UpdateCommand.Connection = Me.GetConnection
        Me._adapter.UpdateCommand.CommandText = "UPDATE [tblErrorHits] SET [errUntil] = @errUntil, [errLastHit] = @errLastHit, [e"& _ 
            "rrSendEmail] = @errSendEmail WHERE (([errID] = @Original_errID) AND ((@IsNull_er"& _ 
            "rUntil = 1 AND [errUntil] IS NULL) OR ([errUntil] = @Original_errUntil)) AND ((@"& _ 
            "IsNull_errLastHit = 1 AND [errLastHit] IS NULL) OR ([errLastHit] = @Original_err"& _ 
            "LastHit)) AND ((@IsNull_errSendEmail = 1 AND [errSendEmail] IS NULL) OR ([errSen"& _ 
            "dEmail] = @Original_errSendEmail))); SELECT errUntil, errLastHit, errSendEmail, errID FROM tblErrorHits WHERE (errID"& _ 
            " = @errID)"
        Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
        ' Parameters 0 to 2 carry the new values, 3 to 9 the original values and null flags, and
        ' 10 the current errID for the refresh SELECT; UpdateRecord sets them by these indexes.
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@errUntil", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "errUntil", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@errLastHit", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "errLastHit", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@errSendEmail", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "errSendEmail", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_errID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "errID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_errUntil", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "errUntil", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_errUntil", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "errUntil", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_errLastHit", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "errLastHit", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_errLastHit", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "errLastHit", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_errSendEmail", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "errSendEmail", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_errSendEmail", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "errSendEmail", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        ' @errID reads the Current version, so the refresh SELECT finds the row under the key it
        ' now has in the DataRow.
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@errID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "errID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitConnection()
        ' Only builds the connection object; the adapter or the record methods open it later, on
        ' each call.
        Me._connection = New Global.System.Data.SqlClient.SqlConnection()
        Me._connection.ConnectionString = Global.NorlaZo.My.MySettings.Default.norleviaSQLConnectionString
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitCommandCollection()
        ' The 0 is an upper bound, giving exactly one slot.
        Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
        Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
        Me._commandCollection(0).Connection = Me.GetConnection
        ' There is no WHERE clause, so every row of tblErrorHits is loaded; the runs of spaces in
        ' the text do not affect the query.
        Me._commandCollection(0).CommandText = "SELECT errUntil, errLastHit, errSendEmail, errID FROM         tblErrorHits"
        Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
    Public Function FillTable(ByVal dataTable As Global.NorlaZo.dsAdapters.DateRangeDataTable) As Integer
        ' The SELECT is reassigned on each call because InitAdapter never sets a SelectCommand.
        ' Fill opens and closes a closed connection itself and returns the number of rows added or
        ' refreshed.
        Me.GetDataAdapter.SelectCommand = Me.GetCommands(0)
        If Me.GetClearBeforeFill Then
            ' Without this clear, Fill adds the loaded rows to whatever the table already holds.
            dataTable.Clear
        End If
        Dim returnValue As Integer = Me.GetDataAdapter.Fill(dataTable)
        Return returnValue
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
    Public Function GetTable() As Global.NorlaZo.dsAdapters.DateRangeDataTable
        ' A new table is always empty, so the ClearBeforeFill setting plays no part here, and the
        ' row count from Fill is discarded.
        Me.GetDataAdapter.SelectCommand = Me.GetCommands(0)
        Dim dataTable As Global.NorlaZo.dsAdapters.DateRangeDataTable = New Global.NorlaZo.dsAdapters.DateRangeDataTable()
        Me.GetDataAdapter.Fill(dataTable)
        Return dataTable
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Function UpdateTable(ByVal dataTable As Global.NorlaZo.dsAdapters.DateRangeDataTable) As Integer
        ' The adapter walks each added, modified and deleted row and runs the matching INSERT,
        ' UPDATE or DELETE, returning the number of rows saved. By default it stops with an
        ' exception at the first row whose concurrency check matches nothing.
        Return Me.GetDataAdapter.Update(dataTable)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Function UpdateDataSet(ByVal dataSet As Global.NorlaZo.dsAdapters) As Integer
        ' The DataSet must contain a table named tblErrorHits, reached through the mapping set up
        ' in InitAdapter, or the adapter throws instead of saving.
        Return Me.GetDataAdapter.Update(dataSet, "tblErrorHits")
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Function UpdateRow(ByVal dataRow As Global.System.Data.DataRow) As Integer
        ' Wrapping the single row in an array reuses the array overload, so the row goes through
        ' the same commands and concurrency checks as a full table.
        Return Me.GetDataAdapter.Update(New Global.System.Data.DataRow() {dataRow})
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Function UpdateRows(ByVal dataRows() As Global.System.Data.DataRow) As Integer
        ' Unchanged rows are skipped, so an array holding only unchanged rows saves nothing and
        ' returns 0.
        Return Me.GetDataAdapter.Update(dataRows)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
    Public Function DeleteRecord(ByVal Original_errID As Integer, ByVal Original_errUntil As Global.System.Nullable(Of Date), ByVal Original_errLastHit As Global.System.Nullable(Of Date), ByVal Original_errSendEmail As Global.System.Nullable(Of Boolean)) As Integer
        ' Each nullable original maps to a pair of parameters: flag 0 plus the value when present,
        ' or flag 1 plus DBNull when absent. Example: Original_errSendEmail = Nothing sets
        ' parameter 5 to 1 and parameter 6 to DBNull, so only a row whose errSendEmail is NULL can
        ' match.
        Me.GetDataAdapter.DeleteCommand.Parameters(0).Value = CType(Original_errID,Integer)
        If (Original_errUntil.HasValue = true) Then
            Me.GetDataAdapter.DeleteCommand.Parameters(1).Value = CType(0,Object)
            Me.GetDataAdapter.DeleteCommand.Parameters(2).Value = CType(Original_errUntil.Value,Date)
        Else
            Me.GetDataAdapter.DeleteCommand.Parameters(1).Value = CType(1,Object)
            Me.GetDataAdapter.DeleteCommand.Parameters(2).Value = Global.System.DBNull.Value
        End If
        If (Original_errLastHit.HasValue = true) Then
            Me.GetDataAdapter.DeleteCommand.Parameters(3).Value = CType(0,Object)
            Me.GetDataAdapter.DeleteCommand.Parameters(4).Value = CType(Original_errLastHit.Value,Date)
        Else
            Me.GetDataAdapter.DeleteCommand.Parameters(3).Value = CType(1,Object)
            Me.GetDataAdapter.DeleteCommand.Parameters(4).Value = Global.System.DBNull.Value
        End If
        If (Original_errSendEmail.HasValue = true) Then
            Me.GetDataAdapter.DeleteCommand.Parameters(5).Value = CType(0,Object)
            Me.GetDataAdapter.DeleteCommand.Parameters(6).Value = CType(Original_errSendEmail.Value,Boolean)
        Else
            Me.GetDataAdapter.DeleteCommand.Parameters(5).Value = CType(1,Object)
            Me.GetDataAdapter.DeleteCommand.Parameters(6).Value = Global.System.DBNull.Value
        End If
        ' The state is saved before opening so the Finally block closes only a connection this
        ' call opened. A connection the caller already opened, for example for a transaction,
        ' stays open; the bitwise test is used because ConnectionState is a flags enumeration.
        Dim previousConnectionState As Global.System.Data.ConnectionState = Me.GetDataAdapter.DeleteCommand.Connection.State
        If ((Me.GetDataAdapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                    <> Global.System.Data.ConnectionState.Open) Then
            Me.GetDataAdapter.DeleteCommand.Connection.Open
        End If
        Try 
            ' Returns the number of rows deleted; 0 means no row still matched every original
            ' value, and unlike the adapter path no exception is raised.
            Dim returnValue As Integer = Me.GetDataAdapter.DeleteCommand.ExecuteNonQuery
            Return returnValue
        Finally
            ' Runs even when ExecuteNonQuery throws, so a connection opened above is not left open
            ' after a failure.
            If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                Me.GetDataAdapter.DeleteCommand.Connection.Close
            End If
        End Try
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
    Public Function InsertRecord(ByVal errUntil As Global.System.Nullable(Of Date), ByVal errLastHit As Global.System.Nullable(Of Date), ByVal errSendEmail As Global.System.Nullable(Of Boolean)) As Integer
        ' Nothing for any argument sends NULL to that column. SQL Server rounds SmallDateTime
        ' values to the minute and accepts only its supported range, from 1900 to 2079, so dates
        ' outside it make execution fail.
        If (errUntil.HasValue = true) Then
            Me.GetDataAdapter.InsertCommand.Parameters(0).Value = CType(errUntil.Value,Date)
        Else
            Me.GetDataAdapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
        End If
        If (errLastHit.HasValue = true) Then
            Me.GetDataAdapter.InsertCommand.Parameters(1).Value = CType(errLastHit.Value,Date)
        Else
            Me.GetDataAdapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
        End If
        If (errSendEmail.HasValue = true) Then
            Me.GetDataAdapter.InsertCommand.Parameters(2).Value = CType(errSendEmail.Value,Boolean)
        Else
            Me.GetDataAdapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
        End If
        Dim previousConnectionState As Global.System.Data.ConnectionState = Me.GetDataAdapter.InsertCommand.Connection.State
        If ((Me.GetDataAdapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                    <> Global.System.Data.ConnectionState.Open) Then
            Me.GetDataAdapter.InsertCommand.Connection.Open
        End If
        Try 
            ' Returns the number of rows inserted, normally 1; the errID the database assigns is
            ' not returned.
            Dim returnValue As Integer = Me.GetDataAdapter.InsertCommand.ExecuteNonQuery
            Return returnValue
        Finally
            If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                Me.GetDataAdapter.InsertCommand.Connection.Close
            End If
        End Try
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
    Public Function UpdateRecord(ByVal errUntil As Global.System.Nullable(Of Date), ByVal errLastHit As Global.System.Nullable(Of Date), ByVal errSendEmail As Global.System.Nullable(Of Boolean), ByVal Original_errID As Integer, ByVal Original_errUntil As Global.System.Nullable(Of Date), ByVal Original_errLastHit As Global.System.Nullable(Of Date), ByVal Original_errSendEmail As Global.System.Nullable(Of Boolean), ByVal errID As Integer) As Integer
        ' New values go in parameters 0 to 2 and the concurrency test in 3 to 9, following the
        ' same flag-and-value pairing as DeleteRecord; parameter 10 feeds only the refresh SELECT.
        If (errUntil.HasValue = true) Then
            Me.GetDataAdapter.UpdateCommand.Parameters(0).Value = CType(errUntil.Value,Date)
        Else
            Me.GetDataAdapter.UpdateCommand.Parameters(0).Value = Global.System.DBNull.Value
        End If
        If (errLastHit.HasValue = true) Then
            Me.GetDataAdapter.UpdateCommand.Parameters(1).Value = CType(errLastHit.Value,Date)
        Else
            Me.GetDataAdapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
        End If
        If (errSendEmail.HasValue = true) Then
            Me.GetDataAdapter.UpdateCommand.Parameters(2).Value = CType(errSendEmail.Value,Boolean)
        Else
            Me.GetDataAdapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
        End If
        ' Original_errID picks the row, but the remaining originals must also match, or nothing is
        ' updated.
        Me.GetDataAdapter.UpdateCommand.Parameters(3).Value = CType(Original_errID,Integer)
        If (Original_errUntil.HasValue = true) Then
            Me.GetDataAdapter.UpdateCommand.Parameters(4).Value = CType(0,Object)
            Me.GetDataAdapter.UpdateCommand.Parameters(5).Value = CType(Original_errUntil.Value,Date)
        Else
            Me.GetDataAdapter.UpdateCommand.Parameters(4).Value = CType(1,Object)
            Me.GetDataAdapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
        End If
        If (Original_errLastHit.HasValue = true) Then
            Me.GetDataAdapter.UpdateCommand.Parameters(6).Value = CType(0,Object)
            Me.GetDataAdapter.UpdateCommand.Parameters(7).Value = CType(Original_errLastHit.Value,Date)
        Else
            Me.GetDataAdapter.UpdateCommand.Parameters(6).Value = CType(1,Object)
            Me.GetDataAdapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
        End If
        If (Original_errSendEmail.HasValue = true) Then
            Me.GetDataAdapter.UpdateCommand.Parameters(8).Value = CType(0,Object)
            Me.GetDataAdapter.UpdateCommand.Parameters(9).Value = CType(Original_errSendEmail.Value,Boolean)
        Else
            Me.GetDataAdapter.UpdateCommand.Parameters(8).Value = CType(1,Object)
            Me.GetDataAdapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
        End If
        ' When this method is called directly there is no DataRow to receive the refreshed values,
        ' so ExecuteNonQuery discards the trailing SELECT's result.
        Me.GetDataAdapter.UpdateCommand.Parameters(10).Value = CType(errID,Integer)
        Dim previousConnectionState As Global.System.Data.ConnectionState = Me.GetDataAdapter.UpdateCommand.Connection.State
        If ((Me.GetDataAdapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                    <> Global.System.Data.ConnectionState.Open) Then
            Me.GetDataAdapter.UpdateCommand.Connection.Open
        End If
        Try 
            ' ExecuteNonQuery counts only rows affected by the UPDATE, not the SELECT, so 1 means
            ' the row was saved and 0 means its original values no longer matched.
            Dim returnValue As Integer = Me.GetDataAdapter.UpdateCommand.ExecuteNonQuery
            Return returnValue
        Finally
            If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                Me.GetDataAdapter.UpdateCommand.Connection.Close
            End If
        End Try
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
    Public Function UpdateRecordKeyed(ByVal errUntil As Global.System.Nullable(Of Date), ByVal errLastHit As Global.System.Nullable(Of Date), ByVal errSendEmail As Global.System.Nullable(Of Boolean), ByVal Original_errID As Integer, ByVal Original_errUntil As Global.System.Nullable(Of Date), ByVal Original_errLastHit As Global.System.Nullable(Of Date), ByVal Original_errSendEmail As Global.System.Nullable(Of Boolean)) As Integer
        ' Original_errID is passed again as errID because the UPDATE never changes the key, so the
        ' refresh SELECT looks up the same row.
        Return Me.UpdateRecord(errUntil, errLastHit, errSendEmail, Original_errID, Original_errUntil, Original_errLastHit, Original_errSendEmail, Original_errID)
    End Function
End Class
