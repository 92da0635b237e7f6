' Reads category rows from a stored-procedure query into a typed ResultTable and writes inserts,
' updates and deletes back through three parameterized commands held on one SqlDataAdapter. The
' adapter, the connection and the one-element select-command array are each built lazily on first
' access, and every command built takes its connection from GetConnection, so all of them share
' one SqlConnection. SetConnection and SetTransaction first force the adapter and command array
' into existence and then push the new value onto each command. Fill8 and GetData run command 0 as
' the select command. The direct Insert, Delete and Update9 methods fill parameters by position
' and open the connection only when it is closed, closing it again afterwards.
Option Strict Off
Option Explicit On

''' <summary>
''' The designer attributes let the component sit in the toolbox and be offered to data-source
''' binding, with Fill, Select, Insert, Update and Delete methods marked as its default operations.
''' </summary>
<System.ComponentModel.ToolboxItem(true),  _
 System.ComponentModel.DataObjectAttribute(true),  _
 System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSD"& _ 
    "esigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
 System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Public NotInheritable Class CatalogTableAdapter
    Inherits System.ComponentModel.Component
    
    ''' <summary>
    ''' Stays Nothing until EnsureDataAdapter runs InitAdapter. WithEvents allows handlers for the
    ''' adapter's row-update events to be attached with Handles clauses.
    ''' </summary>
    Private WithEvents _adapter As System.Data.SqlClient.SqlDataAdapter
    
    ''' <summary>
    ''' Shared by the adapter's insert, update and delete commands and by the select command. Set
    ''' either from application settings on first use or by SetConnection.
    ''' </summary>
    Private _connection As System.Data.SqlClient.SqlConnection
    
    ''' <summary>
    ''' Nothing unless SetTransaction has been called. It is only stored here and copied onto the
    ''' commands, never committed or rolled back in this class.
    ''' </summary>
    Private _transaction As System.Data.SqlClient.SqlTransaction
    
    ''' <summary>
    ''' Once built, this holds one element: the select command at index 0 that Fill8 and GetData
    ''' use.
    ''' </summary>
    Private _commandCollection() As System.Data.SqlClient.SqlCommand
    
    ''' <summary>
    ''' Read only by Fill8. It starts true because the constructor sets it.
    ''' </summary>
    Private _clearBeforeFill As Boolean
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        ' With this default, Fill8 replaces the table's contents instead of appending to them.
        Me.SetClearBeforeFill(true)
    End Sub
    
    ''' <summary>
    ''' Every data method reaches the adapter through this method, so the first call of any of them
    ''' builds the adapter and its three commands. Later calls return the same instance.
    ''' </summary>
    Protected Friend Function EnsureDataAdapter() As System.Data.SqlClient.SqlDataAdapter
        If (Me._adapter Is Nothing) Then
            Me.InitAdapter
        End If
        Return Me._adapter
    End Function
    
    ''' <summary>
    ''' If SetConnection ran first, that connection is returned and the settings string is never
    ''' read.
    ''' </summary>
    Friend Function GetConnection() As System.Data.SqlClient.SqlConnection
        If (Me._connection Is Nothing) Then
            Me.InitConnection
        End If
        Return Me._connection
    End Function
    
    ''' <summary>
    ''' _connection is assigned before EnsureDataAdapter and GetCommands are called. If either of
    ''' them has to build its commands now, they call GetConnection and already pick up value; only
    ''' commands built earlier need the explicit reassignment below.
    ''' </summary>
    Friend Sub SetConnection(ByVal value As System.Data.SqlClient.SqlConnection)
        Me._connection = value
        If (Not (Me.EnsureDataAdapter.InsertCommand) Is Nothing) Then
            Me.EnsureDataAdapter.InsertCommand.Connection = value
        End If
        If (Not (Me.EnsureDataAdapter.DeleteCommand) Is Nothing) Then
            Me.EnsureDataAdapter.DeleteCommand.Connection = value
        End If
        If (Not (Me.EnsureDataAdapter.UpdateCommand) Is Nothing) Then
            Me.EnsureDataAdapter.UpdateCommand.Connection = value
        End If
        Dim i As Integer = 0
        ' GetCommands builds the select command on the first pass if needed, so it also receives
        ' the new connection.
        Do While (i < Me.GetCommands.Length)
            If (Not (Me.GetCommands(i)) Is Nothing) Then
                CType(Me.GetCommands(i),System.Data.SqlClient.SqlCommand).Connection = value
            End If
            i = (i + 1)
        Loop
    End Sub
    
    ''' <summary>
    ''' Returns whatever SetTransaction last stored, which is Nothing by default.
    ''' </summary>
    Friend Function GetTransaction() As System.Data.SqlClient.SqlTransaction
        Return Me._transaction
    End Function
    
    ''' <summary>
    ''' Passing Nothing detaches every command from the transaction. SqlClient requires a command's
    ''' transaction to belong to that command's connection, so call SetConnection with the
    ''' transaction's connection first.
    ''' </summary>
    Friend Sub SetTransaction(ByVal value As System.Data.SqlClient.SqlTransaction)
        Me._transaction = value
        Dim i As Integer = 0
        Do While (i < Me.GetCommands.Length)
            Me.GetCommands(i).Transaction = Me._transaction
            i = (i + 1)
        Loop
        ' EnsureDataAdapter builds the adapter when it is missing and never returns Nothing, so
        ' only the command checks here can actually fail.
        If ((Not (Me.EnsureDataAdapter) Is Nothing)  _
                    AndAlso (Not (Me.EnsureDataAdapter.DeleteCommand) Is Nothing)) Then
            Me.EnsureDataAdapter.DeleteCommand.Transaction = Me._transaction
        End If
        If ((Not (Me.EnsureDataAdapter) Is Nothing)  _
                    AndAlso (Not (Me.EnsureDataAdapter.InsertCommand) Is Nothing)) Then
            Me.EnsureDataAdapter.InsertCommand.Transaction = Me._transaction
        End If
        If ((Not (Me.EnsureDataAdapter) Is Nothing)  _
                    AndAlso (Not (Me.EnsureDataAdapter.UpdateCommand) Is Nothing)) Then
            Me.EnsureDataAdapter.UpdateCommand.Transaction = Me._transaction
        End If
    End Sub
    
    ''' <summary>
    ''' Builds the select command on the first call, so index 0 exists whenever this returns.
    ''' </summary>
    Protected Function GetCommands() As System.Data.SqlClient.SqlCommand()
        If (Me._commandCollection Is Nothing) Then
            Me.InitCommandCollection
        End If
        Return Me._commandCollection
    End Function
    
    ''' <summary>
    ''' Fill8 clears its target table first when this flag is true. GetData always fills a new
    ''' table, so the flag does not affect it.
    ''' </summary>
    Public Function GetClearBeforeFill() As Boolean
        Return Me._clearBeforeFill
    End Function
    
    ''' <summary>
    ''' Set this to false to make Fill8 add rows to what the table already holds.
    ''' </summary>
    Public Sub SetClearBeforeFill(ByVal value As Boolean)
        Me._clearBeforeFill = value
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitAdapter()
        Me._adapter = New System.Data.SqlClient.SqlDataAdapter()
        ' The mapping ties the query's source table name to the dataset table "dd", and keeps all
        ' three column names unchanged between database and table.
        Dim tableMapping As System.Data.Common.DataTableMapping = New System.Data.Common.DataTableMapping()
        tableMapping.SourceTable = "vwCategory_MLForDeleteCheck_GetByDefLanguage"
        tableMapping.DataSetTable = "dd"
        tableMapping.ColumnMappings.Add("CategoryType", "CategoryType")
        tableMapping.ColumnMappings.Add("CategoryName", "CategoryName")
        tableMapping.ColumnMappings.Add("CategoryDescription", "CategoryDescription")
        Me._adapter.TableMappings.Add(tableMapping)
        ' Delete sets these five parameters by index 0 to 4. Reordering the Adds changes which
        ' argument lands in which parameter.
        Me._adapter.DeleteCommand = New System.Data.SqlClient.SqlCommand()
        Me._adapter.DeleteCommand.Connection = Me.GetConnection
        Me._adapter.DeleteCommand.CommandText = "[spNorleviaCategory_MLForDeleteCheck_Delete] @Original_CategoryType, @Original_Ca"& _ 
            "tegoryName, @Original_CategoryDescription"
        ' As Text, the command is a batch that calls the procedure with its arguments listed after
        ' the name. The arguments go to the procedure in order, while the SqlParameters are bound
        ' to the placeholders by name.
        Me._adapter.DeleteCommand.CommandType = System.Data.CommandType.Text
        ' SourceColumn together with DataRowVersion.Original lets the adapter's Update read this
        ' value from each deleted row's original data. The boolean sets the parameter's nullable
        ' flag.
        Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_CategoryType", System.Data.SqlDbType.TinyInt, 0, System.Data.ParameterDirection.Input, 0, 0, "CategoryType", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_CategoryName", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "CategoryName", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_CategoryDescription", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "CategoryName", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_CategoryName1", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "CategoryDescription", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_CategoryDescription1", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, 0, 0, "CategoryDescription", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        ' Uses DataRowVersion.Current, so during an adapter Update the values come from each added
        ' row as it stands now. Insert sets indices 0 and 1 directly.
        Me._adapter.InsertCommand = New System.Data.SqlClient.SqlCommand()
        Me._adapter.InsertCommand.Connection = Me.GetConnection
        Me._adapter.InsertCommand.CommandText = "[spNorleviaCategory_MLForDeleteCheck_Insert] @CategoryName, @CategoryDescription"
        Me._adapter.InsertCommand.CommandType = System.Data.CommandType.Text
        Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@CategoryName", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "CategoryName", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@CategoryDescription", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, 0, 0, "CategoryDescription", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        ' Update9 sets these eight parameters by index 0 to 7. New values come from each row's
        ' current version and the Original_ ones from its original version.
        Me._adapter.UpdateCommand = New System.Data.SqlClient.SqlCommand()
        Me._adapter.UpdateCommand.Connection = Me.GetConnection
        Me._adapter.UpdateCommand.CommandText = "[spNorleviaCategory_MLForDeleteCheck_Update] @CategoryName, @CategoryDescription, "& _ 
            "@Original_CategoryType, @Original_CategoryName, @Original_CategoryDescription, @"& _ 
            "CategoryType"
        Me._adapter.UpdateCommand.CommandType = System.Data.CommandType.Text
        Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@CategoryName", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "CategoryName", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@CategoryDescription", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, 0, 0, "CategoryDescription", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_CategoryType", System.Data.SqlDbType.TinyInt, 0, System.Data.ParameterDirection.Input, 0, 0, "CategoryType", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_CategoryName", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "CategoryName", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_CategoryDescription", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "CategoryName", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_CategoryName1", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "CategoryDescription", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_CategoryDescription1", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, 0, 0, "CategoryDescription", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@CategoryType", System.Data.SqlDbType.TinyInt, 1, System.Data.ParameterDirection.Input, 0, 0, "CategoryType", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitConnection()
        ' The connection is only created here and not opened; the adapter's Fill and Update and
        ' the direct command methods open it when it is needed.
        Me._connection = New System.Data.SqlClient.SqlConnection()
        Me._connection.ConnectionString = My.MySettings.Default.norleviaSQLConnectionString
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitCommandCollection()
        ' Upper bound 0 gives an array of one command.
        Me._commandCollection = New System.Data.SqlClient.SqlCommand(0) {}
        Me._commandCollection(0) = New System.Data.SqlClient.SqlCommand()
        Me._commandCollection(0).Connection = Me.GetConnection
        ' The procedure is called with no arguments, so every fill returns the same row set.
        Me._commandCollection(0).CommandText = "[spNorleviaCategory_MLForDeleteCheck_GetByDefLanguage]"
        Me._commandCollection(0).CommandType = System.Data.CommandType.Text
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Fill, true)>  _
    Public Overloads Function Fill8(ByVal dataTable As NorlaZo.dsAdapters.ResultTable) As Integer
        ' The select command is reassigned on each call, so anything else left in SelectCommand is
        ' replaced. DbDataAdapter.Fill opens and closes a closed connection by itself and returns
        ' the number of rows added. For example, a table holding 10 rows with the flag true,
        ' filled from a query returning 4 rows, ends with 4 rows, and the method returns 4.
        Me.EnsureDataAdapter.SelectCommand = Me.GetCommands(0)
        If (Me.GetClearBeforeFill = true) Then
            dataTable.Clear
        End If
        ' With the flag false, rows are appended. If the table has a primary key, matching rows
        ' are refreshed instead of duplicated.
        Dim returnValue As Integer = Me.EnsureDataAdapter.Fill(dataTable)
        Return returnValue
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.[Select], true)>  _
    Public Overloads Function GetData() As NorlaZo.dsAdapters.ResultTable
        ' Fills a fresh table on each call, so no clearing is needed. The row count from Fill is
        ' discarded.
        Me.EnsureDataAdapter.SelectCommand = Me.GetCommands(0)
        Dim dataTable As NorlaZo.dsAdapters.ResultTable = New NorlaZo.dsAdapters.ResultTable()
        Me.EnsureDataAdapter.Fill(dataTable)
        Return dataTable
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Overloads Function UpdateTable(ByVal dataTable As NorlaZo.dsAdapters.ResultTable) As Integer
        ' The adapter sends each changed row to the insert, update or delete command according to
        ' its RowState and returns the total rows affected. An update or delete that affects no
        ' row raises DBConcurrencyException.
        Return Me.EnsureDataAdapter.Update(dataTable)
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Overloads Function Update(ByVal dataSet As NorlaZo.dsAdapters) As Integer
        ' Only the dataset table named "dd" is written back; other tables in the dataset are left
        ' untouched.
        Return Me.EnsureDataAdapter.Update(dataSet, "dd")
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Overloads Function UpdateRow(ByVal dataRow As System.Data.DataRow) As Integer
        ' The single row is wrapped in a one-element array so that it follows the same path as
        ' UpdateRows.
        Return Me.EnsureDataAdapter.Update(New System.Data.DataRow() {dataRow})
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Overloads Function UpdateRows(ByVal dataRows() As System.Data.DataRow) As Integer
        Return Me.EnsureDataAdapter.Update(dataRows)
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Delete, true)>  _
    Public Overloads Function Delete(ByVal Original_CategoryType As Byte, ByVal Original_CategoryName As String, ByVal Original_CategoryDescription As Global.System.Nullable(Of Boolean)) As Integer
        ' Each nullable original value is sent as a pair of parameters: a flag (1 when the value
        ' is Nothing, otherwise 0) followed by the value or DBNull. For example, Delete(3,
        ' Nothing, True) sets the parameters to 3, 1, DBNull, 0, True.
        Me.EnsureDataAdapter.DeleteCommand.Parameters(0).Value = CType(Original_CategoryType,Byte)
        If (Original_CategoryName Is Nothing) Then
            Me.EnsureDataAdapter.DeleteCommand.Parameters(1).Value = CType(1,Object)
            Me.EnsureDataAdapter.DeleteCommand.Parameters(2).Value = Global.System.DBNull.Value
        Else
            Me.EnsureDataAdapter.DeleteCommand.Parameters(1).Value = CType(0,Object)
            Me.EnsureDataAdapter.DeleteCommand.Parameters(2).Value = CType(Original_CategoryName,String)
        End If
        ' For Nullable(Of Boolean), VB's Is Nothing test checks HasValue, so this branch runs only
        ' when a value was given.
        If (Not (Original_CategoryDescription) Is Nothing) Then
            Me.EnsureDataAdapter.DeleteCommand.Parameters(3).Value = CType(0,Object)
            Me.EnsureDataAdapter.DeleteCommand.Parameters(4).Value = CType(Original_CategoryDescription.Value,Boolean)
        Else
            Me.EnsureDataAdapter.DeleteCommand.Parameters(3).Value = CType(1,Object)
            Me.EnsureDataAdapter.DeleteCommand.Parameters(4).Value = Global.System.DBNull.Value
        End If
        ' The prior state is saved so that the Finally block can restore it. The And mask tests
        ' the Open bit, so an already open connection is used as it is.
        Dim previousConnectionState As System.Data.ConnectionState = Me.EnsureDataAdapter.DeleteCommand.Connection.State
        If ((Me.EnsureDataAdapter.DeleteCommand.Connection.State And System.Data.ConnectionState.Open)  _
                    <> System.Data.ConnectionState.Open) Then
            Me.EnsureDataAdapter.DeleteCommand.Connection.Open
        End If
        Try 
            ' This returns the count that SQL Server reports. With NOCOUNT on inside the
            ' procedure, that count is -1 rather than the number of rows deleted.
            Dim returnValue As Integer = Me.EnsureDataAdapter.DeleteCommand.ExecuteNonQuery
            Return returnValue
        Finally
            ' The connection is closed only if this method opened it. A caller holding an open
            ' connection, for example inside a transaction, keeps it open even when the command
            ' throws.
            If (previousConnectionState = System.Data.ConnectionState.Closed) Then
                Me.EnsureDataAdapter.DeleteCommand.Connection.Close
            End If
        End Try
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Insert, true)>  _
    Public Overloads Function Insert(ByVal CategoryName As String, ByVal CategoryDescription As Global.System.Nullable(Of Boolean)) As Integer
        ' Nothing maps to DBNull, because a parameter whose Value is Nothing is not sent as SQL
        ' NULL.
        If (CategoryName Is Nothing) Then
            Me.EnsureDataAdapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
        Else
            Me.EnsureDataAdapter.InsertCommand.Parameters(0).Value = CType(CategoryName,String)
        End If
        If (Not (CategoryDescription) Is Nothing) Then
            Me.EnsureDataAdapter.InsertCommand.Parameters(1).Value = CType(CategoryDescription.Value,Boolean)
        Else
            Me.EnsureDataAdapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
        End If
        Dim previousConnectionState As System.Data.ConnectionState = Me.EnsureDataAdapter.InsertCommand.Connection.State
        If ((Me.EnsureDataAdapter.InsertCommand.Connection.State And System.Data.ConnectionState.Open)  _
                    <> System.Data.ConnectionState.Open) Then
            Me.EnsureDataAdapter.InsertCommand.Connection.Open
        End If
        Try 
            Dim returnValue As Integer = Me.EnsureDataAdapter.InsertCommand.ExecuteNonQuery
            Return returnValue
        Finally
            If (previousConnectionState = System.Data.ConnectionState.Closed) Then
                Me.EnsureDataAdapter.InsertCommand.Connection.Close
            End If
        End Try
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Update, true)>  _
    Public Overloads Function Update9(ByVal CategoryName As String, ByVal CategoryDescription As Global.System.Nullable(Of Boolean), ByVal Original_CategoryType As Byte, ByVal Original_CategoryName As String, ByVal Original_CategoryDescription As Global.System.Nullable(Of Boolean), ByVal CategoryType As Byte) As Integer
        ' New values occupy indices 0, 1 and 7. The original values use 2 to 6, with the same
        ' flag-then-value pairs as Delete. For example, Update9("A", Nothing, 5, "B", True, 6)
        ' sets the parameters to A, DBNull, 5, 0, B, 0, True, 6.
        If (CategoryName Is Nothing) Then
            Me.EnsureDataAdapter.UpdateCommand.Parameters(0).Value = Global.System.DBNull.Value
        Else
            Me.EnsureDataAdapter.UpdateCommand.Parameters(0).Value = CType(CategoryName,String)
        End If
        If (Not (CategoryDescription) Is Nothing) Then
            Me.EnsureDataAdapter.UpdateCommand.Parameters(1).Value = CType(CategoryDescription.Value,Boolean)
        Else
            Me.EnsureDataAdapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
        End If
        Me.EnsureDataAdapter.UpdateCommand.Parameters(2).Value = CType(Original_CategoryType,Byte)
        If (Original_CategoryName Is Nothing) Then
            Me.EnsureDataAdapter.UpdateCommand.Parameters(3).Value = CType(1,Object)
            Me.EnsureDataAdapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
        Else
            Me.EnsureDataAdapter.UpdateCommand.Parameters(3).Value = CType(0,Object)
            Me.EnsureDataAdapter.UpdateCommand.Parameters(4).Value = CType(Original_CategoryName,String)
        End If
        If (Not (Original_CategoryDescription) Is Nothing) Then
            Me.EnsureDataAdapter.UpdateCommand.Parameters(5).Value = CType(0,Object)
            Me.EnsureDataAdapter.UpdateCommand.Parameters(6).Value = CType(Original_CategoryDescription.Value,Boolean)
        Else
            Me.EnsureDataAdapter.UpdateCommand.Parameters(5).Value = CType(1,Object)
            Me.EnsureDataAdapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
        End If
        ' The new CategoryType is added last in InitAdapter, so it goes into index 7 even though
        ' it is the first item in the command text.
        Me.EnsureDataAdapter.UpdateCommand.Parameters(7).Value = CType(CategoryType,Byte)
        ' The connection handling matches Delete: open only when closed, and close again only if
        ' it was closed before.
        Dim previousConnectionState As System.Data.ConnectionState = Me.EnsureDataAdapter.UpdateCommand.Connection.State
        If ((Me.EnsureDataAdapter.UpdateCommand.Connection.State And System.Data.ConnectionState.Open)  _
                    <> System.Data.ConnectionState.Open) Then
            Me.EnsureDataAdapter.UpdateCommand.Connection.Open
        End If
        Try 
            Dim returnValue As Integer = Me.EnsureDataAdapter.UpdateCommand.ExecuteNonQuery
            Return returnValue
        Finally
            If (previousConnectionState = System.Data.ConnectionState.Closed) Then
                Me.EnsureDataAdapter.UpdateCommand.Connection.Close
            End If
        End Try
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Update, true)>  _
    Public Overloads Function Update(ByVal CategoryName As String, ByVal CategoryDescription As Global.System.Nullable(Of Boolean), ByVal Original_CategoryType As Byte, ByVal Original_CategoryName As String, ByVal Original_CategoryDescription As Global.System.Nullable(Of Boolean)) As Integer
        ' The original CategoryType is passed again as the new CategoryType, so this overload can
        ' never change the key. For example, Update("A", True, 5, "B", Nothing) calls Update9 with
        ' CategoryType 5.
        Return Me.Update9(CategoryName, CategoryDescription, Original_CategoryType, Original_CategoryName, Original_CategoryDescription, Original_CategoryType)
    End Function
End Class
