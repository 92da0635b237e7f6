''' <summary>
''' Moves rows of a three-column table between SQL Server and a typed CatalogDataTable through a
''' SqlDataAdapter that holds one select command plus delete, insert and update commands, with all
''' SQL text, table names and column names taken from ResourceStrings.ars. The adapter, the
''' connection and the command array are each built lazily on first use through EnsureAdapter,
''' GetConnection and EnsureCommands, and the connection defaults to a connection string from
''' application settings. SetConnection and SetTransaction copy a caller-supplied connection or
''' transaction into every command so that later calls run on it. Fill9 and GetData read through the
''' select command, and the Update overloads let the adapter choose a command per row state. Delete,
''' Insert and UpdateRecord run their commands directly, with values bound to parameters by
''' position.
''' </summary>
<Global.System.ComponentModel.Designer("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.ComponentModel.DataObjectAttribute(true),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
Public NotInheritable Class DataTableAdapter2
    Inherits Global.System.ComponentModel.Component
    
    ''' <summary>
    ''' Built by InitAdapter on the first EnsureAdapter call and holds the table mapping and the
    ''' delete, insert and update commands; its SelectCommand stays empty until Fill9 or GetData
    ''' assigns entry 0 of the command array.
    ''' </summary>
    Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
    
    ''' <summary>
    ''' Stays Nothing until GetConnection or SetConnection runs; each command is pointed at whatever
    ''' this holds when it is created.
    ''' </summary>
    Private _connection As Global.System.Data.SqlClient.SqlConnection
    
    ''' <summary>
    ''' Stays Nothing unless SetTransaction runs, and commands take part in it only because
    ''' SetTransaction copies it into them.
    ''' </summary>
    Private _transaction As Global.System.Data.SqlClient.SqlTransaction
    
    ''' <summary>
    ''' A one-element array built by InitCommandCollection; index 0 is the select query used by
    ''' Fill9 and GetData.
    ''' </summary>
    Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
    
    ''' <summary>
    ''' When True, Fill9 empties the target table before it loads rows; GetData ignores it because
    ''' it always fills a new table.
    ''' </summary>
    Private _clearBeforeFill As Boolean
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        ' The default is True, so each Fill9 call replaces the table's rows instead of adding to
        ' rows already loaded.
        Me.SetClearBeforeFill(true)
    End Sub
    
    ''' <summary>
    ''' Every member reaches the adapter through here, so InitAdapter runs only once unless _adapter
    ''' is set back to Nothing.
    ''' </summary>
    Protected Friend Function EnsureAdapter() As Global.System.Data.SqlClient.SqlDataAdapter
        If (Me._adapter Is Nothing) Then
            Me.InitAdapter
        End If
        Return Me._adapter
    End Function
    
    ''' <summary>
    ''' Creates the default settings-based connection on first call; it is not opened here, and each
    ''' executing method opens it only when needed.
    ''' </summary>
    Friend Function GetConnection() As Global.System.Data.SqlClient.SqlConnection
        If (Me._connection Is Nothing) Then
            Me.InitConnection
        End If
        Return Me._connection
    End Function
    
    ''' <summary>
    ''' _connection is assigned first, so if the adapter or command array does not exist yet, the
    ''' Init routines that EnsureAdapter and EnsureCommands trigger pick up this connection through
    ''' GetConnection before the explicit reassignments below.
    ''' </summary>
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
        ' The select command is updated through the command array rather than the adapter's
        ' SelectCommand; null entries are skipped.
        Do While (i < Me.EnsureCommands().Length)
            If (Not (Me.EnsureCommands()(i)) Is Nothing) Then
                Me.EnsureCommands()(i).Connection = value
            End If
            i = (i + 1)
        Loop
    End Sub
    
    Friend Function GetTransaction() As Global.System.Data.SqlClient.SqlTransaction
        Return Me._transaction
    End Function
    
    ''' <summary>
    ''' Passing Nothing detaches every command from any transaction. Set the matching connection
    ''' first, because a SqlCommand refuses to run under a transaction that belongs to a different
    ''' connection.
    ''' </summary>
    Friend Sub SetTransaction(ByVal value As Global.System.Data.SqlClient.SqlTransaction)
        Me._transaction = value
        Dim i As Integer = 0
        Do While (i < Me.EnsureCommands().Length)
            ' InitCommandCollection fills every slot it creates, so each entry here gets the
            ' transaction.
            Me.EnsureCommands()(i).Transaction = Me._transaction
            i = (i + 1)
        Loop
        ' EnsureAdapter builds the adapter when it is missing, so only the null check on each
        ' command decides whether that command gets the transaction.
        If ((Not (Me.EnsureAdapter()) Is Nothing)  _
                    AndAlso (Not (Me.EnsureAdapter().DeleteCommand) Is Nothing)) Then
            Me.EnsureAdapter().DeleteCommand.Transaction = Me._transaction
        End If
        If ((Not (Me.EnsureAdapter()) Is Nothing)  _
                    AndAlso (Not (Me.EnsureAdapter().InsertCommand) Is Nothing)) Then
            Me.EnsureAdapter().InsertCommand.Transaction = Me._transaction
        End If
        If ((Not (Me.EnsureAdapter()) Is Nothing)  _
                    AndAlso (Not (Me.EnsureAdapter().UpdateCommand) Is Nothing)) Then
            Me.EnsureAdapter().UpdateCommand.Transaction = Me._transaction
        End If
    End Sub
    
    ''' <summary>
    ''' Lazy getter for the select command array, built by InitCommandCollection on the first call.
    ''' </summary>
    Protected Function EnsureCommands() As Global.System.Data.SqlClient.SqlCommand()
        If (Me._commandCollection Is Nothing) Then
            Me.InitCommandCollection
        End If
        Return Me._commandCollection
    End Function
    
    Public Function GetClearBeforeFill() As Boolean
        Return Me._clearBeforeFill
    End Function
    
    ''' <summary>
    ''' Takes effect on the next Fill9 call; rows already in a table are left as they are.
    ''' </summary>
    Public Sub SetClearBeforeFill(ByVal value As Boolean)
        Me._clearBeforeFill = value
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitAdapter()
        ' Replaces any previous adapter and its commands, so after this runs, earlier
        ' SetConnection or SetTransaction values reach these new commands only through
        ' GetConnection.
        Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
        ' The mapping lets Fill and Update translate between the database table name and the
        ' dataset table name; each of the three columns maps to a column of the same name.
        Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
        tableMapping.SourceTable = ResourceStrings.ars(639731039)
        tableMapping.DataSetTable = ResourceStrings.ars(639730840)
        tableMapping.ColumnMappings.Add(ResourceStrings.ars(639730799), ResourceStrings.ars(639730799))
        tableMapping.ColumnMappings.Add(ResourceStrings.ars(639730872), ResourceStrings.ars(639730872))
        tableMapping.ColumnMappings.Add(ResourceStrings.ars(639730848), ResourceStrings.ars(639730848))
        Me._adapter.TableMappings.Add(tableMapping)
        ' Delete parameters, in order: original value of the first mapped column, then a null flag
        ' and original value for the second column, then the same pair for the third. All read the
        ' Original row version, so edits made after loading do not change what the command is
        ' given.
        Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
        Me._adapter.DeleteCommand.Connection = Me.GetConnection()
        Me._adapter.DeleteCommand.CommandText = ResourceStrings.ars(639873373)
        Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639873026), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), ResourceStrings.ars(639730799), Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        ' The True argument is SourceColumnNullMapping: during Update the adapter sets this
        ' parameter to 1 when the original column value is null and to 0 otherwise, the same
        ' values Delete and UpdateRecord set by hand.
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639873061), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), ResourceStrings.ars(639730872), Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639873093), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), ResourceStrings.ars(639730872), Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639873127), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), ResourceStrings.ars(639730848), Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639873153), Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), ResourceStrings.ars(639730848), Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        ' Insert binds only the second and third mapped columns, both from the Current row
        ' version; the first mapped column gets no parameter here.
        Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
        Me._adapter.InsertCommand.Connection = Me.GetConnection()
        Me._adapter.InsertCommand.CommandText = ResourceStrings.ars(639873245)
        Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639873928), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), ResourceStrings.ars(639730872), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639873969), Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), ResourceStrings.ars(639730848), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        ' Update parameters, in order: new values of the second and third columns (0-1), the same
        ' original-value and null-flag set as the delete command with the same names (2-6), and
        ' the new value of the first column (7).
        Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
        Me._adapter.UpdateCommand.Connection = Me.GetConnection()
        Me._adapter.UpdateCommand.CommandText = ResourceStrings.ars(639874004)
        Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639873928), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), ResourceStrings.ars(639730872), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639873969), Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), ResourceStrings.ars(639730848), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639873026), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), ResourceStrings.ars(639730799), Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639873061), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), ResourceStrings.ars(639730872), Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639873093), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), ResourceStrings.ars(639730872), Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639873127), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), ResourceStrings.ars(639730848), Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639873153), Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), ResourceStrings.ars(639730848), Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        ' Reads the Current version of the same column that parameter 2 reads as Original, so the
        ' command receives both the old and the new value of that column; the size of 4 matches
        ' the four bytes of an Int.
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639873779), Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), ResourceStrings.ars(639730799), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitConnection()
        Me._connection = New Global.System.Data.SqlClient.SqlConnection()
        ' The string is only stored here; the connection is opened later by adapter calls or by
        ' the executing methods.
        Me._connection.ConnectionString = My.MySettings.Default.norleviaSQLConnectionString
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitCommandCollection()
        ' In Visual Basic the bound (0) is the highest index, so the array holds exactly one
        ' command.
        Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
        Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
        Me._commandCollection(0).Connection = Me.GetConnection()
        ' This is the only select query; both read methods depend on it sitting at index 0.
        Me._commandCollection(0).CommandText = ResourceStrings.ars(639874333)
        Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Function Fill9(ByVal dataTable As Global.NorlaZo.dsAdapters.CatalogDataTable) As Integer
        ' Assigned on every call because the adapter is built without a SelectCommand.
        Me.EnsureAdapter().SelectCommand = Me.EnsureCommands()(0)
        If (Me.GetClearBeforeFill() = true) Then
            dataTable.Clear
        End If
        ' Fill opens a closed connection for the read and closes it again. It returns the number
        ' of rows added or refreshed, so with clearing on, this is the number of rows loaded.
        Dim returnValue As Integer = Me.EnsureAdapter().Fill(dataTable)
        Return returnValue
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
    Public Function GetData() As Global.NorlaZo.dsAdapters.CatalogDataTable
        ' The same select command as Fill9, but into a fresh table, so the clear-before-fill
        ' setting does not apply.
        Me.EnsureAdapter().SelectCommand = Me.EnsureCommands()(0)
        Dim dataTable As Global.NorlaZo.dsAdapters.CatalogDataTable = New Global.NorlaZo.dsAdapters.CatalogDataTable()
        ' The row count from Fill is discarded; callers read the count from the returned table.
        Me.EnsureAdapter().Fill(dataTable)
        Return dataTable
    End Function
    
    <Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Function UpdateTable(ByVal dataTable As Global.NorlaZo.dsAdapters.CatalogDataTable) As Integer
        ' Each row is sent according to its RowState: Added rows run the insert command, Modified
        ' rows the update command and Deleted rows the delete command, and unchanged rows are
        ' skipped. The result counts rows written, and an update or delete that affects no row
        ' raises DBConcurrencyException.
        Return Me.EnsureAdapter().Update(dataTable)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Function UpdateDataSet(ByVal dataSet As Global.NorlaZo.dsAdapters) As Integer
        ' The table name passed here is the same resource entry the mapping uses as its
        ' DataSetTable.
        Return Me.EnsureAdapter().Update(dataSet, ResourceStrings.ars(639730840))
    End Function
    
    <Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Function UpdateRow(ByVal dataRow As Global.System.Data.DataRow) As Integer
        ' Wraps the single row in an array so it follows the same per-row-state path as
        ' UpdateRows.
        Return Me.EnsureAdapter().Update(New Global.System.Data.DataRow() {dataRow})
    End Function
    
    <Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Function UpdateRows(ByVal dataRows() As Global.System.Data.DataRow) As Integer
        Return Me.EnsureAdapter().Update(dataRows)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
    Public Function Delete(ByVal originalId As Integer, ByVal originalIntValue As Global.System.Nullable(Of Integer), ByVal originalByteValue As Global.System.Nullable(Of Byte)) As Integer
        ' Parameters are bound by position, so these indexes must stay in step with the Add order
        ' for the delete command in InitAdapter.
        Me.EnsureAdapter().DeleteCommand.Parameters(0).Value = CType(originalId,Integer)
        ' Each nullable original value fills a flag-and-value pair: 7 gives flag 0 and value 7,
        ' while Nothing gives flag 1 and value DBNull.
        If (originalIntValue.HasValue = true) Then
            Me.EnsureAdapter().DeleteCommand.Parameters(1).Value = CType(0,Object)
            Me.EnsureAdapter().DeleteCommand.Parameters(2).Value = CType(originalIntValue.Value,Integer)
        Else
            Me.EnsureAdapter().DeleteCommand.Parameters(1).Value = CType(1,Object)
            Me.EnsureAdapter().DeleteCommand.Parameters(2).Value = Global.System.DBNull.Value
        End If
        If (originalByteValue.HasValue = true) Then
            Me.EnsureAdapter().DeleteCommand.Parameters(3).Value = CType(0,Object)
            Me.EnsureAdapter().DeleteCommand.Parameters(4).Value = CType(originalByteValue.Value,Byte)
        Else
            Me.EnsureAdapter().DeleteCommand.Parameters(3).Value = CType(1,Object)
            Me.EnsureAdapter().DeleteCommand.Parameters(4).Value = Global.System.DBNull.Value
        End If
        ' The state is saved before anything is opened so that the Finally block can put the
        ' connection back the way it was found.
        Dim previousConnectionState As Global.System.Data.ConnectionState = Me.EnsureAdapter().DeleteCommand.Connection.State
        ' ConnectionState is a flags value, so Open is tested with a bitwise And rather than
        ' compared for equality.
        If ((Me.EnsureAdapter().DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                    <> Global.System.Data.ConnectionState.Open) Then
            Me.EnsureAdapter().DeleteCommand.Connection.Open
        End If
        Try 
            ' ExecuteNonQuery returns the number of rows affected, which is 0 when no row was
            ' deleted.
            Dim returnValue As Integer = Me.EnsureAdapter().DeleteCommand.ExecuteNonQuery
            Return returnValue
        Finally
            ' Closes only a connection this call opened; a connection the caller had opened, for
            ' example for a transaction, stays open after success or an exception.
            If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                Me.EnsureAdapter().DeleteCommand.Connection.Close
            End If
        End Try
    End Function
    
    <Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Function Insert(ByVal intValue As Global.System.Nullable(Of Integer), ByVal byteValue As Global.System.Nullable(Of Byte)) As Integer
        ' Insert has no null-flag parameters: Nothing is sent as DBNull, and any other value is
        ' sent as it is.
        If (intValue.HasValue = true) Then
            Me.EnsureAdapter().InsertCommand.Parameters(0).Value = CType(intValue.Value,Integer)
        Else
            Me.EnsureAdapter().InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
        End If
        If (byteValue.HasValue = true) Then
            Me.EnsureAdapter().InsertCommand.Parameters(1).Value = CType(byteValue.Value,Byte)
        Else
            Me.EnsureAdapter().InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
        End If
        ' Same open-and-restore handling as Delete, applied to the insert command's connection.
        Dim previousConnectionState As Global.System.Data.ConnectionState = Me.EnsureAdapter().InsertCommand.Connection.State
        If ((Me.EnsureAdapter().InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                    <> Global.System.Data.ConnectionState.Open) Then
            Me.EnsureAdapter().InsertCommand.Connection.Open
        End If
        Try 
            ' Returns the number of rows inserted as reported by the server.
            Dim returnValue As Integer = Me.EnsureAdapter().InsertCommand.ExecuteNonQuery
            Return returnValue
        Finally
            If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                Me.EnsureAdapter().InsertCommand.Connection.Close
            End If
        End Try
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
    Public Function UpdateRecord(ByVal intValue As Global.System.Nullable(Of Integer), ByVal byteValue As Global.System.Nullable(Of Byte), ByVal originalId As Integer, ByVal originalIntValue As Global.System.Nullable(Of Integer), ByVal originalByteValue As Global.System.Nullable(Of Byte), ByVal id As Integer) As Integer
        ' Parameters 0 and 1 take the new values, and Nothing is sent as DBNull.
        If (intValue.HasValue = true) Then
            Me.EnsureAdapter().UpdateCommand.Parameters(0).Value = CType(intValue.Value,Integer)
        Else
            Me.EnsureAdapter().UpdateCommand.Parameters(0).Value = Global.System.DBNull.Value
        End If
        If (byteValue.HasValue = true) Then
            Me.EnsureAdapter().UpdateCommand.Parameters(1).Value = CType(byteValue.Value,Byte)
        Else
            Me.EnsureAdapter().UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
        End If
        ' The original values fill positions 2 to 6 in the same layout as Delete, shifted by two,
        ' so both methods bind the same original-value set.
        Me.EnsureAdapter().UpdateCommand.Parameters(2).Value = CType(originalId,Integer)
        If (originalIntValue.HasValue = true) Then
            Me.EnsureAdapter().UpdateCommand.Parameters(3).Value = CType(0,Object)
            Me.EnsureAdapter().UpdateCommand.Parameters(4).Value = CType(originalIntValue.Value,Integer)
        Else
            Me.EnsureAdapter().UpdateCommand.Parameters(3).Value = CType(1,Object)
            Me.EnsureAdapter().UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
        End If
        If (originalByteValue.HasValue = true) Then
            Me.EnsureAdapter().UpdateCommand.Parameters(5).Value = CType(0,Object)
            Me.EnsureAdapter().UpdateCommand.Parameters(6).Value = CType(originalByteValue.Value,Byte)
        Else
            Me.EnsureAdapter().UpdateCommand.Parameters(5).Value = CType(1,Object)
            Me.EnsureAdapter().UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
        End If
        ' The new value of the first column goes last, which lets a call change that column while
        ' the original value is still passed at index 2.
        Me.EnsureAdapter().UpdateCommand.Parameters(7).Value = CType(id,Integer)
        ' Same open-and-restore handling as Delete, applied to the update command's connection.
        Dim previousConnectionState As Global.System.Data.ConnectionState = Me.EnsureAdapter().UpdateCommand.Connection.State
        If ((Me.EnsureAdapter().UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                    <> Global.System.Data.ConnectionState.Open) Then
            Me.EnsureAdapter().UpdateCommand.Connection.Open
        End If
        Try 
            Dim returnValue As Integer = Me.EnsureAdapter().UpdateCommand.ExecuteNonQuery
            Return returnValue
        Finally
            If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                Me.EnsureAdapter().UpdateCommand.Connection.Close
            End If
        End Try
    End Function
    
    <Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Function UpdateRecordByOriginalId(ByVal intValue As Global.System.Nullable(Of Integer), ByVal byteValue As Global.System.Nullable(Of Byte), ByVal originalId As Integer, ByVal originalIntValue As Global.System.Nullable(Of Integer), ByVal originalByteValue As Global.System.Nullable(Of Byte)) As Integer
        ' Passes originalId again as the new id, so the first column keeps its value: originalId
        ' 12 writes 12 back to it.
        Return Me.UpdateRecord(intValue, byteValue, originalId, originalIntValue, originalByteValue, originalId)
    End Function
End Class
