'''<summary>
'''Represents the connection and commands used to retrieve and save data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.ComponentModel.DataObjectAttribute(true),  _
 Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
    ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
Public NotInheritable Class TableAdapter
    Inherits Global.System.ComponentModel.Component
    
    ''' <summary>
    ''' Created on first use by EnsureAdapter. It holds the table mapping and the delete, insert and
    ''' update commands. It has no select command of its own: Fill11 and GetData put command 0 of
    ''' the collection into that slot before each load.
    ''' </summary>
    Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
    
    ''' <summary>
    ''' One connection shared by every command. It is built from application settings on the first
    ''' GetConnection, unless SetConnection has already supplied one.
    ''' </summary>
    Private _connection As Global.System.Data.SqlClient.SqlConnection
    
    ''' <summary>
    ''' Stays Nothing until SetTransaction runs. GetTransaction only returns the value last pushed
    ''' onto the commands and does not start or check a transaction.
    ''' </summary>
    Private _transaction As Global.System.Data.SqlClient.SqlTransaction
    
    ''' <summary>
    ''' Built on the first GetCommands call. It holds exactly one element, the SELECT that Fill11
    ''' and GetData hand to the adapter.
    ''' </summary>
    Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
    
    ''' <summary>
    ''' When true, Fill11 empties the target table before loading, so repeated fills replace the
    ''' rows instead of adding to them.
    ''' </summary>
    Private _clearBeforeFill As Boolean
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        ' By default each fill starts from an empty table. A caller that gathers several loads
        ' into one table has to switch this off first.
        Me.SetClearBeforeFill(true)
    End Sub
    
    ''' <summary>
    ''' Every public method reaches the adapter through this method, so the adapter and its three
    ''' commands exist before any parameter index is touched. After InitAdapter has run, it never
    ''' returns Nothing.
    ''' </summary>
    Protected Friend Function EnsureAdapter() As Global.System.Data.SqlClient.SqlDataAdapter
        If (Me._adapter Is Nothing) Then
            Me.InitAdapter
        End If
        Return Me._adapter
    End Function
    
    ''' <summary>
    ''' Creating the connection lazily means that nothing reads the settings until a command first
    ''' needs a connection.
    ''' </summary>
    Friend Function GetConnection() As Global.System.Data.SqlClient.SqlConnection
        If (Me._connection Is Nothing) Then
            Me.InitConnection
        End If
        Return Me._connection
    End Function
    
    Friend Sub SetConnection(ByVal value As Global.System.Data.SqlClient.SqlConnection)
        ' The field is assigned before EnsureAdapter and GetCommands are called. If either still
        ' has to build its commands, the init code then picks up this connection through
        ' GetConnection instead of creating a fresh one from settings.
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
        ' The loop also covers the select command at index 0, so later fills run on the new
        ' connection too. Any element that is Nothing is skipped.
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
        ' Every command gets the transaction, because SqlClient refuses to run a command on a
        ' connection with a pending local transaction unless the command carries that same
        ' transaction. Passing Nothing detaches them all again.
        Do While (i < Me.GetCommands.Length)
            Me.GetCommands()(i).Transaction = Me._transaction
            i = (i + 1)
        Loop
        ' EnsureAdapter creates the adapter if needed, so these checks only skip commands that are
        ' Nothing.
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
    
    ''' <summary>
    ''' Protected, so only this class reaches the raw command array. Index 0 is the select query.
    ''' </summary>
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
        Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
        ' DataAdapter.Fill names its first result set "Table". This mapping sends those rows into
        ' the dataset table named below, and it is also what lets UpdateDataSet find that table by
        ' name. Each column keeps its own name.
        Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
        tableMapping.SourceTable = "Table"
        tableMapping.DataSetTable = "tNorleviaRelProductAttributeTypeOptionTypeGroups"
        tableMapping.ColumnMappings.Add("RelPATOTG_PATOID", "RelPATOTG_PATOID")
        tableMapping.ColumnMappings.Add("RelPATOTG_PATOTGID", "RelPATOTG_PATOTGID")
        tableMapping.ColumnMappings.Add("RelPATOTG_TreeLeft", "RelPATOTG_TreeLeft")
        Me._adapter.TableMappings.Add(tableMapping)
        ' The delete matches on all three original values, so a row that was changed or removed
        ' since it was loaded matches nothing and the delete affects 0 rows.
        Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
        Me._adapter.DeleteCommand.Connection = Me.GetConnection
        Me._adapter.DeleteCommand.CommandText = "DELETE FROM [tNorleviaRelProductAttributeTypeOptionTypeGroups] WHERE (([RelPATOTG_"& _ 
            "PATOID] = @Original_RelPATOTG_PATOID) AND ([RelPATOTG_PATOTGID] = @Original_RelP"& _ 
            "ATOTG_PATOTGID) AND ((@IsNull_RelPATOTG_TreeLeft = 1 AND [RelPATOTG_TreeLeft] IS"& _ 
            " NULL) OR ([RelPATOTG_TreeLeft] = @Original_RelPATOTG_TreeLeft)))"
        Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
        ' The order in which parameters are added fixes the indices that Delete relies on: 0 and 1
        ' are the original keys, 2 is the null flag and 3 is the original TreeLeft. Reordering
        ' these lines silently breaks Delete.
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RelPATOTG_PATOID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RelPATOTG_PATOID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RelPATOTG_PATOTGID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RelPATOTG_PATOTGID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        ' The true argument is sourceColumnNullMapping. During an adapter Update, this parameter
        ' receives 1 when the row's original TreeLeft is null and 0 otherwise. With 1 the WHERE
        ' clause matches only NULL columns; with 0 it falls through to the equality test.
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RelPATOTG_TreeLeft", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RelPATOTG_TreeLeft", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RelPATOTG_TreeLeft", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RelPATOTG_TreeLeft", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        ' Insert parameters read the Current version of each row, that is, the values as they are
        ' now in the table.
        Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
        Me._adapter.InsertCommand.Connection = Me.GetConnection
        Me._adapter.InsertCommand.CommandText = "INSERT INTO [tNorleviaRelProductAttributeTypeOptionTypeGroups] ([RelPATOTG_PATOID]"& _ 
            ", [RelPATOTG_PATOTGID], [RelPATOTG_TreeLeft]) VALUES (@RelPATOTG_PATOID, @RelPAT"& _ 
            "OTG_PATOTGID, @RelPATOTG_TreeLeft)"
        Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RelPATOTG_PATOID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RelPATOTG_PATOID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RelPATOTG_PATOTGID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RelPATOTG_PATOTGID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RelPATOTG_TreeLeft", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RelPATOTG_TreeLeft", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        ' The SET clause takes Current values from parameters 0–2. The WHERE clause repeats the
        ' delete's original-value test through parameters 3–6, so edits made by someone else since
        ' loading make the update affect 0 rows.
        Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
        Me._adapter.UpdateCommand.Connection = Me.GetConnection
        Me._adapter.UpdateCommand.CommandText = "UPDATE [tNorleviaRelProductAttributeTypeOptionTypeGroups] SET [RelPATOTG_PATOID] ="& _ 
            " @RelPATOTG_PATOID, [RelPATOTG_PATOTGID] = @RelPATOTG_PATOTGID, [RelPATOTG_TreeL"& _ 
            "eft] = @RelPATOTG_TreeLeft WHERE (([RelPATOTG_PATOID] = @Original_RelPA"& _ 
            "TOTG_PATOID) AND ([RelPATOTG_PATOTGID] = @Original_RelPATOTG_PATOTGID) AND ((@Is"& _ 
            "Null_RelPATOTG_TreeLeft = 1 AND [RelPATOTG_TreeLeft] IS NULL) OR ([RelPATOTG_Tre"& _ 
            "eLeft] = @Original_RelPATOTG_TreeLeft)))"
        Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RelPATOTG_PATOID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RelPATOTG_PATOID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RelPATOTG_PATOTGID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RelPATOTG_PATOTGID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RelPATOTG_TreeLeft", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RelPATOTG_TreeLeft", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RelPATOTG_PATOID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RelPATOTG_PATOID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RelPATOTG_PATOTGID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RelPATOTG_PATOTGID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RelPATOTG_TreeLeft", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RelPATOTG_TreeLeft", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RelPATOTG_TreeLeft", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RelPATOTG_TreeLeft", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitConnection()
        Me._connection = New Global.System.Data.SqlClient.SqlConnection()
        ' The connection string comes from the default application settings instance. Changing
        ' that setting later only affects connections created afterwards.
        Me._connection.ConnectionString = Global.NorlaZo.My.MySettings.Default.norleviaSQLConnectionString
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitCommandCollection()
        ' VB array bounds are inclusive, so (0) gives an array of exactly one element.
        Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
        Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
        Me._commandCollection(0).Connection = Me.GetConnection
        Me._commandCollection(0).CommandText = "SELECT RelPATOTG_PATOID, RelPATOTG_PATOTGID, RelPATOTG_TreeLeft FROM tNorleviaRelP"& _ 
            "roductAttributeTypeOptionTypeGroups"
        Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
    Public Function Fill11(ByVal dataTable As Global.NorlaZo.dsAdapters.TypedDataTable) As Integer
        ' The select command is assigned here on every call, because InitAdapter never sets it.
        Me.EnsureAdapter.SelectCommand = Me.GetCommands()(0)
        ' An empty table before the fill means the return value equals the row count of the query.
        If (Me.GetClearBeforeFill = true) Then
            dataTable.Clear
        End If
        ' Fill opens a closed connection itself and closes it again afterwards. It returns the
        ' number of rows added or refreshed. Rows are merged by key only if the table defines a
        ' primary key.
        Dim returnValue As Integer = Me.EnsureAdapter.Fill(dataTable)
        Return returnValue
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
    Public Function GetData() As Global.NorlaZo.dsAdapters.TypedDataTable
        Me.EnsureAdapter.SelectCommand = Me.GetCommands()(0)
        ' A fresh table is always empty, so GetClearBeforeFill plays no part here.
        Dim dataTable As Global.NorlaZo.dsAdapters.TypedDataTable = New Global.NorlaZo.dsAdapters.TypedDataTable()
        Me.EnsureAdapter.Fill(dataTable)
        Return dataTable
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Function UpdateTable(ByVal dataTable As Global.NorlaZo.dsAdapters.TypedDataTable) As Integer
        ' Update picks the insert, update or delete command for each row according to its RowState
        ' and returns the number of rows saved. When an update or delete affects no rows, it
        ' raises DBConcurrencyException by default.
        Return Me.EnsureAdapter.Update(dataTable)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Function UpdateDataSet(ByVal dataSet As Global.NorlaZo.dsAdapters) As Integer
        ' This name must match the DataSetTable set in InitAdapter, otherwise the adapter cannot
        ' find the table in the dataset.
        Return Me.EnsureAdapter.Update(dataSet, "tNorleviaRelProductAttributeTypeOptionTypeGroup"& _ 
                "s")
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Function UpdateRow(ByVal dataRow As Global.System.Data.DataRow) As Integer
        ' Wraps the single row in a one-element array so that the array overload of Update can
        ' process it.
        Return Me.EnsureAdapter.Update(New Global.System.Data.DataRow() {dataRow})
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Function UpdateRows(ByVal dataRows() As Global.System.Data.DataRow) As Integer
        ' Rows in the array may come from different tables. Each row still goes through this
        ' adapter's commands and column names.
        Return Me.EnsureAdapter.Update(dataRows)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
    Public Function Delete(ByVal Original_RelPATOTG_PATOID As Integer, ByVal Original_RelPATOTG_PATOTGID As Integer, ByVal Original_RelPATOTG_TreeLeft As Global.System.Nullable(Of Short)) As Integer
        ' These indices follow the order in which InitAdapter adds the delete parameters.
        Me.EnsureAdapter.DeleteCommand.Parameters(0).Value = CType(Original_RelPATOTG_PATOID,Integer)
        Me.EnsureAdapter.DeleteCommand.Parameters(1).Value = CType(Original_RelPATOTG_PATOTGID,Integer)
        ' Example: a TreeLeft of 5 sets the flag to 0 and the value to 5, so only rows with
        ' TreeLeft = 5 match. Nothing sets the flag to 1 and the value to DBNull; "= NULL" is
        ' never true, so only rows whose TreeLeft IS NULL match.
        If (Original_RelPATOTG_TreeLeft.HasValue = true) Then
            Me.EnsureAdapter.DeleteCommand.Parameters(2).Value = CType(0,Object)
            Me.EnsureAdapter.DeleteCommand.Parameters(3).Value = CType(Original_RelPATOTG_TreeLeft.Value,Short)
        Else
            Me.EnsureAdapter.DeleteCommand.Parameters(2).Value = CType(1,Object)
            Me.EnsureAdapter.DeleteCommand.Parameters(3).Value = Global.System.DBNull.Value
        End If
        ' The state is saved so that the Finally block closes only a connection this method
        ' opened. A connection the caller already opened, for example to hold a transaction, stays
        ' open.
        Dim previousConnectionState As Global.System.Data.ConnectionState = Me.EnsureAdapter.DeleteCommand.Connection.State
        ' ConnectionState is a flag set, so the And isolates the Open bit rather than comparing
        ' the whole state.
        If ((Me.EnsureAdapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                    <> Global.System.Data.ConnectionState.Open) Then
            Me.EnsureAdapter.DeleteCommand.Connection.Open
        End If
        Try 
            ' The result is the number of rows affected. 0 means no row matched the given original
            ' values.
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
    Public Function Insert(ByVal RelPATOTG_PATOID As Integer, ByVal RelPATOTG_PATOTGID As Integer, ByVal RelPATOTG_TreeLeft As Global.System.Nullable(Of Short)) As Integer
        ' Index order follows the insert parameters in InitAdapter: the two ids, then TreeLeft.
        Me.EnsureAdapter.InsertCommand.Parameters(0).Value = CType(RelPATOTG_PATOID,Integer)
        Me.EnsureAdapter.InsertCommand.Parameters(1).Value = CType(RelPATOTG_PATOTGID,Integer)
        ' Nothing becomes DBNull, so the column gets SQL NULL rather than 0.
        If (RelPATOTG_TreeLeft.HasValue = true) Then
            Me.EnsureAdapter.InsertCommand.Parameters(2).Value = CType(RelPATOTG_TreeLeft.Value,Short)
        Else
            Me.EnsureAdapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
        End If
        ' Same connection handling as Delete: open only if needed, and close only what was opened
        ' here.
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
    Public Function Update(ByVal RelPATOTG_PATOID As Integer, ByVal RelPATOTG_PATOTGID As Integer, ByVal RelPATOTG_TreeLeft As Global.System.Nullable(Of Short), ByVal Original_RelPATOTG_PATOID As Integer, ByVal Original_RelPATOTG_PATOTGID As Integer, ByVal Original_RelPATOTG_TreeLeft As Global.System.Nullable(Of Short)) As Integer
        ' Parameters 0–2 are the new values written by the SET clause.
        Me.EnsureAdapter.UpdateCommand.Parameters(0).Value = CType(RelPATOTG_PATOID,Integer)
        Me.EnsureAdapter.UpdateCommand.Parameters(1).Value = CType(RelPATOTG_PATOTGID,Integer)
        If (RelPATOTG_TreeLeft.HasValue = true) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(2).Value = CType(RelPATOTG_TreeLeft.Value,Short)
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
        End If
        ' Parameters 3–6 locate the existing row exactly as Delete does, including the null flag
        ' for the original TreeLeft.
        Me.EnsureAdapter.UpdateCommand.Parameters(3).Value = CType(Original_RelPATOTG_PATOID,Integer)
        Me.EnsureAdapter.UpdateCommand.Parameters(4).Value = CType(Original_RelPATOTG_PATOTGID,Integer)
        If (Original_RelPATOTG_TreeLeft.HasValue = true) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(5).Value = CType(0,Object)
            Me.EnsureAdapter.UpdateCommand.Parameters(6).Value = CType(Original_RelPATOTG_TreeLeft.Value,Short)
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(5).Value = CType(1,Object)
            Me.EnsureAdapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
        End If
        ' Same connection handling as Delete: open only if needed, and close only what was opened
        ' here.
        Dim previousConnectionState As Global.System.Data.ConnectionState = Me.EnsureAdapter.UpdateCommand.Connection.State
        If ((Me.EnsureAdapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                    <> Global.System.Data.ConnectionState.Open) Then
            Me.EnsureAdapter.UpdateCommand.Connection.Open
        End If
        Try 
            ' Returns 0 when the original values no longer match a row, which the caller must
            ' treat as a failed update.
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
    Public Function UpdateByKey(ByVal RelPATOTG_TreeLeft As Global.System.Nullable(Of Short), ByVal Original_RelPATOTG_PATOID As Integer, ByVal Original_RelPATOTG_PATOTGID As Integer, ByVal Original_RelPATOTG_TreeLeft As Global.System.Nullable(Of Short)) As Integer
        ' The original keys are passed as the new keys too, so only TreeLeft can change. Example:
        ' keys 3 and 7 with an original TreeLeft of Nothing and a new value of 2 run SET ids to 3
        ' and 7, TreeLeft to 2, WHERE the ids are 3 and 7 and TreeLeft IS NULL.
        Return Me.Update(Original_RelPATOTG_PATOID, Original_RelPATOTG_PATOTGID, RelPATOTG_TreeLeft, Original_RelPATOTG_PATOID, Original_RelPATOTG_PATOTGID, Original_RelPATOTG_TreeLeft)
    End Function
End Class
