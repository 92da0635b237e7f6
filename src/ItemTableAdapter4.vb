'''<summary>
'''Represents the connection and commands used to retrieve and save data.
'''</summary>
<Global.System.ComponentModel.ToolboxItem(True),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.ComponentModel.DataObjectAttribute(True),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
 Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
    ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")>  _
Public NotInheritable Class ItemTableAdapter4
    Inherits Global.System.ComponentModel.Component
    
    ''' <summary>
    ''' Built on first use by GetDataAdapter and then reused. It holds the column mapping and the
    ''' Delete, Insert and Update commands. Its SelectCommand is not set here; Fill20 and GetDataBy1
    ''' assign it just before each load.
    ''' </summary>
    Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
    
    ''' <summary>
    ''' All commands built by this class point at this one connection. It comes from the settings on
    ''' first use, or from whatever SetConnection was last given.
    ''' </summary>
    Private _connection As Global.System.Data.SqlClient.SqlConnection
    
    ''' <summary>
    ''' Holds whatever SetTransaction last received. This class only stores it and copies it onto
    ''' the commands; it never begins, commits or rolls back a transaction. GetTransaction returns
    ''' Nothing until SetTransaction is called.
    ''' </summary>
    Private _transaction As Global.System.Data.SqlClient.SqlTransaction
    
    ''' <summary>
    ''' A one-slot array whose index 0 is the full-table SELECT. It stays Nothing until GetCommands
    ''' first runs InitCommandCollection.
    ''' </summary>
    Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
    
    ''' <summary>
    ''' When True, Fill20 empties the target table before loading. When False, loaded rows are added
    ''' to whatever the table already holds.
    ''' </summary>
    Private _clearBeforeFill As Boolean
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        ' Defaults to True, so calling Fill20 twice on the same table replaces its contents rather
        ' than stacking a second copy of the rows.
        Me.SetClearBeforeFill(True)
    End Sub
    
    ''' <summary>
    ''' Every data method reaches the adapter through here, so the first call builds all three
    ''' modifying commands. Building them in turn calls GetConnection, which creates the connection
    ''' from the settings if none has been supplied yet.
    ''' </summary>
    Protected Friend Function GetDataAdapter() As Global.System.Data.SqlClient.SqlDataAdapter
        If (Me._adapter Is Nothing) Then
            Me.InitAdapter
        End If
        Return Me._adapter
    End Function
    
    ''' <summary>
    ''' Created on first use from the norleviaSQLConnectionString setting unless SetConnection has
    ''' supplied one.
    ''' </summary>
    Friend Function GetConnection() As Global.System.Data.SqlClient.SqlConnection
        If (Me._connection Is Nothing) Then
            Me.InitConnection
        End If
        Return Me._connection
    End Function
    
    ''' <summary>
    ''' The field is assigned before anything else for a reason. If the adapter has not been built
    ''' yet, the GetDataAdapter call below runs InitAdapter, which reads the connection through
    ''' GetConnection and so picks up this new value. Calling this method therefore also forces both
    ''' the adapter and the command collection into existence.
    ''' </summary>
    Friend Sub SetConnection(ByVal value As Global.System.Data.SqlClient.SqlConnection)
        Me._connection = value
        If (Not (Me.GetDataAdapter.InsertCommand) Is Nothing) Then
            Me.GetDataAdapter.InsertCommand.Connection = value
        End If
        If (Not (Me.GetDataAdapter.DeleteCommand) Is Nothing) Then
            Me.GetDataAdapter.DeleteCommand.Connection = value
        End If
        If (Not (Me.GetDataAdapter.UpdateCommand) Is Nothing) Then
            Me.GetDataAdapter.UpdateCommand.Connection = value
        End If
        Dim i As Integer = 0
        ' Re-points the SELECT command as well, so later Fill20 and GetDataBy1 calls read through
        ' the new connection. Calling GetCommands on each pass builds the array only once, on the
        ' first call.
        Do While (i < Me.GetCommands().Length)
            If (Not (Me.GetCommands()(i)) Is Nothing) Then
                Me.GetCommands()(i).Connection = value
            End If
            i = (i + 1)
        Loop
    End Sub
    
    ''' <summary>
    ''' Returns the stored transaction unchanged, or Nothing if SetTransaction has never run.
    ''' </summary>
    Friend Function GetTransaction() As Global.System.Data.SqlClient.SqlTransaction
        Return Me._transaction
    End Function
    
    ''' <summary>
    ''' Copies one transaction onto every command. SqlClient refuses to run a command on a
    ''' connection with a pending transaction unless the command's Transaction refers to it. Passing
    ''' Nothing detaches all commands again.
    ''' </summary>
    Friend Sub SetTransaction(ByVal value As Global.System.Data.SqlClient.SqlTransaction)
        Me._transaction = value
        Dim i As Integer = 0
        Do While (i < Me.GetCommands().Length)
            ' No Nothing check is needed here, because InitCommandCollection always fills its
            ' single slot.
            Me.GetCommands()(i).Transaction = Me._transaction
            i = (i + 1)
        Loop
        ' GetDataAdapter builds the adapter when it is missing. Calling SetTransaction before any
        ' other method therefore also creates the adapter and, through it, the connection from the
        ' settings.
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
    
    ''' <summary>
    ''' Builds the command array on first request. Later calls return the same array, so any change
    ''' made to its commands, such as a new connection or transaction, persists.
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
    
    ''' <summary>
    ''' The new value takes effect on the next Fill20 call. GetDataBy1 is unaffected, because it
    ''' always loads into a fresh table.
    ''' </summary>
    Public Sub SetClearBeforeFill(ByVal value As Boolean)
        Me._clearBeforeFill = value
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitAdapter()
        ' Runs once per instance, called from GetDataAdapter.
        Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
        ' A result set reaches the adapter under the default source name "Table". This mapping
        ' sends it to the typed table and maps each column onto the column with the same name.
        Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
        tableMapping.SourceTable = "Table"
        tableMapping.DataSetTable = "tblNorleviaCurrencies_tblNorleviaCurrency_Lang"
        tableMapping.ColumnMappings.Add("ppl_CurrencyID", "ppl_CurrencyID")
        tableMapping.ColumnMappings.Add("ppl_CurrencyName", "ppl_CurrencyName")
        tableMapping.ColumnMappings.Add("ppl_LanguageID", "ppl_LanguageID")
        tableMapping.ColumnMappings.Add("ppl_CurrencyNotes", "ppl_CurrencyNotes")
        tableMapping.ColumnMappings.Add("ppl_LangCodeDeprecated", "ppl_LangCodeDeprecated")
        tableMapping.ColumnMappings.Add("ppl_CurrencySymbol", "ppl_CurrencySymbol")
        tableMapping.ColumnMappings.Add("ppl_CurrencyFriendlyName", "ppl_CurrencyFriendlyName")
        Me._adapter.TableMappings.Add(tableMapping)
        ' This is an optimistic delete. The WHERE clause compares every column with the value the
        ' row had when it was read. If another writer has changed any column since then, nothing
        ' matches and zero rows are affected.
        Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
        Me._adapter.DeleteCommand.Connection = Me.GetConnection
        ' A plain "=" never matches NULL in SQL, so each nullable column gets a second branch. For
        ' example, if the original notes were NULL, "[ppl_CurrencyNotes] = NULL" is unknown. The
        ' branch "@Original_ppl_CurrencyNotes IS NULL AND [ppl_CurrencyNotes] IS NULL" is then
        ' true, so a stored NULL still counts as unchanged.
        Me._adapter.DeleteCommand.CommandText = "DELETE FROM [tblNorleviaCurrencies_tblNorleviaCurrency_Lang] WHERE (([ppl_CurrencyI"& _ 
            "D] = @Original_ppl_CurrencyID) AND ([ppl_CurrencyName] = @Original_ppl_CurrencyN"& _ 
            "ame) AND ([ppl_LanguageID] = @Original_ppl_LanguageID) AND ([ppl_CurrencyNotes]"& _ 
            " = @Original_ppl_CurrencyNotes OR @Original_ppl_CurrencyNotes IS NULL AND [ppl_C"& _ 
            "urrencyNotes] IS NULL) AND ([ppl_LangCodeDeprecated] = @Original_ppl_LangCodeDep"& _ 
            "recated OR @Original_ppl_LangCodeDeprecated IS NULL AND [ppl_LangCodeDeprecated]"& _ 
            " IS NULL) AND ([ppl_CurrencySymbol] = @Original_ppl_CurrencySymbol OR @Original"& _ 
            "_ppl_CurrencySymbol IS NULL AND [ppl_CurrencySymbol] IS NULL) AND ([ppl_Currency"& _ 
            "FriendlyName] = @Original_ppl_CurrencyFriendlyName OR @Original_ppl_CurrencyFri"& _ 
            "endlyName IS NULL AND [ppl_CurrencyFriendlyName] IS NULL))"
        Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
        ' DeleteRecord assigns values to these parameters by position, 0 through 8. Inserting or
        ' reordering an Add here would shift every later index. Each parameter is bound to a
        ' source column with DataRowVersion.Original, so during an adapter Update its value comes
        ' from the row's original version.
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ppl_CurrencyID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ppl_CurrencyID", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ppl_CurrencyName", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ppl_CurrencyName", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ppl_LanguageID", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ppl_LanguageID", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
        ' This parameter is created with sourceColumnNullMapping set to True. During an adapter
        ' Update its value is therefore 1 when the row's original value is null and 0 otherwise.
        ' DeleteRecord sets index 3 by hand in the same way.
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ppl_CurrencyNotes1", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ppl_CurrencyNotes", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ppl_CurrencyNotes", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ppl_CurrencyNotes", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ppl_LangCodeDeprecated", Global.System.Data.SqlDbType.BigInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ppl_LangCodeDeprecated", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ppl_CurrencySymbol", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ppl_CurrencySymbol", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ppl_CurrencyNotes11", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ppl_CurrencyFriendlyName", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ppl_CurrencyFriendlyName", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ppl_CurrencyFriendlyName", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
        ' ppl_CurrencyID is not in the INSERT column list, so no key value is sent from the row.
        Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
        Me._adapter.InsertCommand.Connection = Me.GetConnection
        Me._adapter.InsertCommand.CommandText = "INSERT INTO [tblNorleviaCurrencies_tblNorleviaCurrency_Lang] ([ppl_CurrencyName], [p"& _ 
            "pl_LanguageID], [ppl_CurrencyNotes], [ppl_LangCodeDeprecated]"& _ 
            ", [ppl_CurrencySymbol], [ppl_CurrencyFriendlyName]) VALUES (@pp"& _ 
            "l_CurrencyName, @ppl_LanguageID, @ppl_CurrencyNotes, @ppl_LangCodeDeprecated, @p"& _ 
            "pl_CurrencySymbol, @ppl_CurrencyFriendlyName)"
        Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
        ' These parameters use DataRowVersion.Current, so an adapter Update sends each row's
        ' edited values. Insert fills indexes 0 to 5 by position in this order.
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ppl_CurrencyName", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ppl_CurrencyName", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ppl_LanguageID", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ppl_LanguageID", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ppl_CurrencyNotes", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ppl_CurrencyNotes", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ppl_LangCodeDeprecated", Global.System.Data.SqlDbType.BigInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ppl_LangCodeDeprecated", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ppl_CurrencySymbol", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ppl_CurrencySymbol", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ppl_CurrencyFriendlyName", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ppl_CurrencyFriendlyName", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
        ' Sets every column, key included, from the current values. It guards the change with the
        ' same original-value WHERE clause as the delete, so a row changed by someone else is left
        ' untouched.
        Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
        Me._adapter.UpdateCommand.Connection = Me.GetConnection
        Me._adapter.UpdateCommand.CommandText = "UPDATE [tblNorleviaCurrencies_tblNorleviaCurrency_Lang] SET [ppl_CurrencyID] = @ppl"& _ 
            "_CurrencyID, [ppl_CurrencyName] = @ppl_CurrencyName, [ppl_LanguageID] = @ppl_Lan"& _ 
            "guageID, [ppl_CurrencyNotes] = @ppl_CurrencyNotes, [ppl_LangCodeDeprecated] = @p"& _ 
            "pl_LangCodeDeprecated, [ppl_CurrencySymbol] = @ppl_CurrencySymbol, [ppl_Currency"& _ 
            "FriendlyName] = @ppl_CurrencyFriendlyName WHERE (([ppl_CurrencyID] = @Original_p"& _ 
            "pl_CurrencyID) AND ([ppl_CurrencyName] = @Original_ppl_CurrencyName) AND ([ppl_La"& _ 
            "nguageID] = @Original_ppl_LanguageID) AND ([ppl_CurrencyNotes] = @Original_ppl_Cu"& _ 
            "rrencyNotes OR @Original_ppl_CurrencyNotes IS NULL AND [ppl_CurrencyNotes] IS NUL"& _ 
            "L) AND ([ppl_LangCodeDeprecated] = @Original_ppl_LangCodeDeprecated OR @Original"& _ 
            "_ppl_LangCodeDeprecated IS NULL AND [ppl_LangCodeDeprecated] IS NULL) AND ([ppl_C"& _ 
            "urrencySymbol] = @Original_ppl_CurrencySymbol OR @Original_ppl_CurrencySymbol IS"& _ 
            " NULL AND [ppl_CurrencySymbol] IS NULL) AND ([ppl_CurrencyFriendlyName] = @Origi"& _ 
            "nal_ppl_CurrencyFriendlyName OR @Original_ppl_CurrencyFriendlyName IS NULL AND [p"& _ 
            "pl_CurrencyFriendlyName] IS NULL))"
        Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
        ' Index layout that UpdateRecord depends on: 0 to 5 hold the new values, 6 to 14 hold the
        ' originals (with null flags at 9 and 13), and 15 holds the new key, added last.
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ppl_CurrencyName", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ppl_CurrencyName", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ppl_LanguageID", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ppl_LanguageID", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ppl_CurrencyNotes", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ppl_CurrencyNotes", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ppl_LangCodeDeprecated", Global.System.Data.SqlDbType.BigInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ppl_LangCodeDeprecated", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ppl_CurrencySymbol", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ppl_CurrencySymbol", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ppl_CurrencyFriendlyName", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ppl_CurrencyFriendlyName", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ppl_CurrencyID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ppl_CurrencyID", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ppl_CurrencyName", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ppl_CurrencyName", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ppl_LanguageID", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ppl_LanguageID", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ppl_CurrencyNotes1", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ppl_CurrencyNotes", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ppl_CurrencyNotes", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ppl_CurrencyNotes", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ppl_LangCodeDeprecated", Global.System.Data.SqlDbType.BigInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ppl_LangCodeDeprecated", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ppl_CurrencySymbol", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ppl_CurrencySymbol", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ppl_CurrencyNotes11", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ppl_CurrencyFriendlyName", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ppl_CurrencyFriendlyName", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ppl_CurrencyFriendlyName", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
        ' Parameters bind to the SQL by name, so it does not matter that the SET clause uses
        ' @ppl_CurrencyID first. Only the positional index 15 that UpdateRecord writes to matters.
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ppl_CurrencyID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "ppl_CurrencyID", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitConnection()
        ' The connection is created but not opened. The adapter's Fill and Update, or the
        ' open-if-closed logic in the three direct-command methods, open it only when needed.
        Me._connection = New Global.System.Data.SqlClient.SqlConnection()
        Me._connection.ConnectionString = My.MySettings.Default.norleviaSQLConnectionString
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitCommandCollection()
        ' A one-element array. Index 0 is the only query, and both Fill20 and GetDataBy1 use it.
        Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
        Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
        Me._commandCollection(0).Connection = Me.GetConnection
        ' Selects exactly the seven mapped columns with no WHERE clause, so every row of the table
        ' is loaded.
        Me._commandCollection(0).CommandText = "SELECT ppl_CurrencyID, ppl_CurrencyName, ppl_LanguageID, ppl_CurrencyNotes, ppl_L"& _ 
            "angCodeDeprecated, ppl_CurrencySymbol, ppl_CurrencyFriendlyName FROM tblNorleviaC"& _ 
            "urrencies_tblNorleviaCurrency_Lang"
        Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
    End Sub
    
    <Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, True),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Function Fill20(ByVal dataTable As Global.NorlaZo.dsAdapters.tblNorleviaCurrencies_tblNorleviaCurrency_LangDataTable) As Integer
        ' The SelectCommand is reassigned on each call, so the load uses command 0 with its
        ' current connection and transaction. The adapter's Fill opens a closed connection itself
        ' and closes it again afterwards.
        Me.GetDataAdapter.SelectCommand = Me.GetCommands()(0)
        ' When clearing is off and the table has a primary key, Fill refreshes rows whose key
        ' already exists and appends the rest.
        If (Me.GetClearBeforeFill = True) Then
            dataTable.Clear
        End If
        ' Fill returns the number of rows it added or refreshed in the table.
        Dim returnValue As Integer = Me.GetDataAdapter.Fill(dataTable)
        Return returnValue
    End Function
    
    <Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], True),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Function GetDataBy1() As Global.NorlaZo.dsAdapters.tblNorleviaCurrencies_tblNorleviaCurrency_LangDataTable
        ' Loads into a new table every time, so ClearBeforeFill plays no part here. The caller
        ' receives only the rows read by this call.
        Me.GetDataAdapter.SelectCommand = Me.GetCommands()(0)
        Dim dataTable As Global.NorlaZo.dsAdapters.tblNorleviaCurrencies_tblNorleviaCurrency_LangDataTable = New Global.NorlaZo.dsAdapters.tblNorleviaCurrencies_tblNorleviaCurrency_LangDataTable()
        Me.GetDataAdapter.Fill(dataTable)
        Return dataTable
    End Function
    
    <Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Function UpdateTable(ByVal dataTable As Global.NorlaZo.dsAdapters.tblNorleviaCurrencies_tblNorleviaCurrency_LangDataTable) As Integer
        ' The adapter walks the table's rows by RowState. Added rows go through InsertCommand,
        ' Modified rows through UpdateCommand and Deleted rows through DeleteCommand, while
        ' Unchanged rows are skipped. If an update or delete affects zero rows, a
        ' DBConcurrencyException is raised by default.
        Return Me.GetDataAdapter.Update(dataTable)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Function UpdateDataSet(ByVal dataSet As Global.NorlaZo.dsAdapters) As Integer
        ' The same per-row dispatch as UpdateTable, applied to the named table inside the typed
        ' DataSet. The return value counts the rows that were successfully written.
        Return Me.GetDataAdapter.Update(dataSet, "tblNorleviaCurrencies_tblNorleviaCurrency_Lang")
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Function UpdateRow(ByVal dataRow As Global.System.Data.DataRow) As Integer
        ' Wraps the single row in a one-element array so it goes through the same per-row
        ' dispatch. Only that row's RowState decides which command runs.
        Return Me.GetDataAdapter.Update(New Global.System.Data.DataRow() {dataRow})
    End Function
    
    <Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
        ' Writes just the given rows, in the order supplied. Each row's state chooses INSERT,
        ' UPDATE or DELETE, as in UpdateTable.
        Return Me.GetDataAdapter.Update(dataRows)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, True)>  _
    Public Function DeleteRecord(ByVal Original_ppl_CurrencyID As Integer, ByVal Original_ppl_CurrencyName As Integer, ByVal Original_ppl_LanguageID As String, ByVal Original_ppl_CurrencyNotes As String, ByVal Original_ppl_LangCodeDeprecated As Long, ByVal Original_ppl_CurrencySymbol As String, ByVal Original_ppl_CurrencyFriendlyName As Global.System.Nullable(Of Single)) As Integer
        ' Fills DeleteCommand by position and runs it directly, without any DataTable. It returns
        ' the number of rows affected: 0 when no row still matches every original value, and
        ' normally 1 otherwise.
        Me.GetDataAdapter.DeleteCommand.Parameters(0).Value = CType(Original_ppl_CurrencyID,Integer)
        Me.GetDataAdapter.DeleteCommand.Parameters(1).Value = CType(Original_ppl_CurrencyName,Integer)
        ' Required strings are checked as the parameters are filled, and a Nothing value throws
        ' ArgumentNullException before the database is contacted. The parameter values set earlier
        ' in the method are left in place on the command.
        If (Original_ppl_LanguageID Is Nothing) Then
            Throw New Global.System.ArgumentNullException("Original_ppl_LanguageID")
        Else
            Me.GetDataAdapter.DeleteCommand.Parameters(2).Value = CType(Original_ppl_LanguageID,String)
        End If
        ' A missing note sets flag 3 to 1 and value 4 to DBNull, which steers the match to the IS
        ' NULL branch. With a note of "x", flag 3 becomes 0 and value 4 becomes "x", so the match
        ' uses the equality branch.
        If (Original_ppl_CurrencyNotes Is Nothing) Then
            Me.GetDataAdapter.DeleteCommand.Parameters(3).Value = CType(1,Object)
            Me.GetDataAdapter.DeleteCommand.Parameters(4).Value = Global.System.DBNull.Value
        Else
            Me.GetDataAdapter.DeleteCommand.Parameters(3).Value = CType(0,Object)
            Me.GetDataAdapter.DeleteCommand.Parameters(4).Value = CType(Original_ppl_CurrencyNotes,String)
        End If
        ' Long is a value type and always has a value, so this column has no null path here. A
        ' stored NULL in this column cannot be matched through this method.
        Me.GetDataAdapter.DeleteCommand.Parameters(5).Value = CType(Original_ppl_LangCodeDeprecated,Long)
        If (Original_ppl_CurrencySymbol Is Nothing) Then
            Throw New Global.System.ArgumentNullException("Original_ppl_CurrencySymbol")
        Else
            Me.GetDataAdapter.DeleteCommand.Parameters(6).Value = CType(Original_ppl_CurrencySymbol,String)
        End If
        ' Nothing gives index 7 the value 1 and index 8 DBNull. A value such as 2.5 gives 0 and
        ' 2.5. This is the same flag-and-value pattern used for the notes.
        If (Original_ppl_CurrencyFriendlyName.HasValue = True) Then
            Me.GetDataAdapter.DeleteCommand.Parameters(7).Value = CType(0,Object)
            Me.GetDataAdapter.DeleteCommand.Parameters(8).Value = CType(Original_ppl_CurrencyFriendlyName.Value,Single)
        Else
            Me.GetDataAdapter.DeleteCommand.Parameters(7).Value = CType(1,Object)
            Me.GetDataAdapter.DeleteCommand.Parameters(8).Value = Global.System.DBNull.Value
        End If
        ' The starting state is recorded so the method leaves the connection as it found it. A
        ' connection the caller opened, for instance to hold a transaction, stays open after the
        ' call.
        Dim previousConnectionState As Global.System.Data.ConnectionState = Me.GetDataAdapter.DeleteCommand.Connection.State
        ' ConnectionState is a flag set, so the test masks out Open. A state such as Open combined
        ' with Executing still counts as open, and Open is not called a second time.
        If ((Me.GetDataAdapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                    <> Global.System.Data.ConnectionState.Open) Then
            Me.GetDataAdapter.DeleteCommand.Connection.Open
        End If
        Try 
            Dim returnValue As Integer = Me.GetDataAdapter.DeleteCommand.ExecuteNonQuery
            Return returnValue
        Finally
            ' The connection is closed only if this method opened it. Open is called before the
            ' Try block, so if Open itself fails, this Finally block never runs.
            If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                Me.GetDataAdapter.DeleteCommand.Connection.Close
            End If
        End Try
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, True),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Function Insert(ByVal ppl_CurrencyName As Integer, ByVal ppl_LanguageID As String, ByVal ppl_CurrencyNotes As String, ByVal ppl_LangCodeDeprecated As Long, ByVal ppl_CurrencySymbol As String, ByVal ppl_CurrencyFriendlyName As Global.System.Nullable(Of Single)) As Integer
        ' Fills indexes 0 to 5 in the same order the InsertCommand parameters were added.
        Me.GetDataAdapter.InsertCommand.Parameters(0).Value = CType(ppl_CurrencyName,Integer)
        If (ppl_LanguageID Is Nothing) Then
            Throw New Global.System.ArgumentNullException("ppl_LanguageID")
        Else
            Me.GetDataAdapter.InsertCommand.Parameters(1).Value = CType(ppl_LanguageID,String)
        End If
        ' Optional notes are stored as NULL when Nothing is passed. No flag parameter is needed,
        ' because an INSERT has no WHERE clause to match.
        If (ppl_CurrencyNotes Is Nothing) Then
            Me.GetDataAdapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
        Else
            Me.GetDataAdapter.InsertCommand.Parameters(2).Value = CType(ppl_CurrencyNotes,String)
        End If
        Me.GetDataAdapter.InsertCommand.Parameters(3).Value = CType(ppl_LangCodeDeprecated,Long)
        If (ppl_CurrencySymbol Is Nothing) Then
            Throw New Global.System.ArgumentNullException("ppl_CurrencySymbol")
        Else
            Me.GetDataAdapter.InsertCommand.Parameters(4).Value = CType(ppl_CurrencySymbol,String)
        End If
        ' A Nullable without a value is written as a database NULL, and otherwise its Single value
        ' is sent.
        If (ppl_CurrencyFriendlyName.HasValue = True) Then
            Me.GetDataAdapter.InsertCommand.Parameters(5).Value = CType(ppl_CurrencyFriendlyName.Value,Single)
        Else
            Me.GetDataAdapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
        End If
        ' Uses the same open-if-closed, close-only-if-opened handling as DeleteRecord.
        Dim previousConnectionState As Global.System.Data.ConnectionState = Me.GetDataAdapter.InsertCommand.Connection.State
        If ((Me.GetDataAdapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                    <> Global.System.Data.ConnectionState.Open) Then
            Me.GetDataAdapter.InsertCommand.Connection.Open
        End If
        Try 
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
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, True)>  _
    Public Function UpdateRecord( _
                    ByVal ppl_CurrencyName As Integer, _
                    ByVal ppl_LanguageID As String, _
                    ByVal ppl_CurrencyNotes As String, _
                    ByVal ppl_LangCodeDeprecated As Long, _
                    ByVal ppl_CurrencySymbol As String, _
                    ByVal ppl_CurrencyFriendlyName As Global.System.Nullable(Of Single), _
                    ByVal Original_ppl_CurrencyID As Integer, _
                    ByVal Original_ppl_CurrencyName As Integer, _
                    ByVal Original_ppl_LanguageID As String, _
                    ByVal Original_ppl_CurrencyNotes As String, _
                    ByVal Original_ppl_LangCodeDeprecated As Long, _
                    ByVal Original_ppl_CurrencySymbol As String, _
                    ByVal Original_ppl_CurrencyFriendlyName As Global.System.Nullable(Of Single), _
                    ByVal ppl_CurrencyID As Integer) As Integer
        ' Writes the new values to indexes 0 to 5, the originals to 6 to 14 and the new key to 15,
        ' then runs UpdateCommand directly. It returns the number of rows affected, which is 0
        ' when the stored row no longer matches the originals.
        Me.GetDataAdapter.UpdateCommand.Parameters(0).Value = CType(ppl_CurrencyName,Integer)
        If (ppl_LanguageID Is Nothing) Then
            Throw New Global.System.ArgumentNullException("ppl_LanguageID")
        Else
            Me.GetDataAdapter.UpdateCommand.Parameters(1).Value = CType(ppl_LanguageID,String)
        End If
        If (ppl_CurrencyNotes Is Nothing) Then
            Me.GetDataAdapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
        Else
            Me.GetDataAdapter.UpdateCommand.Parameters(2).Value = CType(ppl_CurrencyNotes,String)
        End If
        Me.GetDataAdapter.UpdateCommand.Parameters(3).Value = CType(ppl_LangCodeDeprecated,Long)
        If (ppl_CurrencySymbol Is Nothing) Then
            Throw New Global.System.ArgumentNullException("ppl_CurrencySymbol")
        Else
            Me.GetDataAdapter.UpdateCommand.Parameters(4).Value = CType(ppl_CurrencySymbol,String)
        End If
        If (ppl_CurrencyFriendlyName.HasValue = True) Then
            Me.GetDataAdapter.UpdateCommand.Parameters(5).Value = CType(ppl_CurrencyFriendlyName.Value,Single)
        Else
            Me.GetDataAdapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
        End If
        ' From here on, the values are the originals that the WHERE clause must match, not the
        ' values being written.
        Me.GetDataAdapter.UpdateCommand.Parameters(6).Value = CType(Original_ppl_CurrencyID,Integer)
        Me.GetDataAdapter.UpdateCommand.Parameters(7).Value = CType(Original_ppl_CurrencyName,Integer)
        If (Original_ppl_LanguageID Is Nothing) Then
            Throw New Global.System.ArgumentNullException("Original_ppl_LanguageID")
        Else
            Me.GetDataAdapter.UpdateCommand.Parameters(8).Value = CType(Original_ppl_LanguageID,String)
        End If
        ' Flag 9 and value 10 form the null-aware pair for the original notes, set exactly as in
        ' DeleteRecord.
        If (Original_ppl_CurrencyNotes Is Nothing) Then
            Me.GetDataAdapter.UpdateCommand.Parameters(9).Value = CType(1,Object)
            Me.GetDataAdapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
        Else
            Me.GetDataAdapter.UpdateCommand.Parameters(9).Value = CType(0,Object)
            Me.GetDataAdapter.UpdateCommand.Parameters(10).Value = CType(Original_ppl_CurrencyNotes,String)
        End If
        Me.GetDataAdapter.UpdateCommand.Parameters(11).Value = CType(Original_ppl_LangCodeDeprecated,Long)
        If (Original_ppl_CurrencySymbol Is Nothing) Then
            Throw New Global.System.ArgumentNullException("Original_ppl_CurrencySymbol")
        Else
            Me.GetDataAdapter.UpdateCommand.Parameters(12).Value = CType(Original_ppl_CurrencySymbol,String)
        End If
        ' Flag 13 and value 14 form the null-aware pair for the original friendly name. Nothing
        ' gives 1 and DBNull, while a value gives 0 and that value.
        If (Original_ppl_CurrencyFriendlyName.HasValue = True) Then
            Me.GetDataAdapter.UpdateCommand.Parameters(13).Value = CType(0,Object)
            Me.GetDataAdapter.UpdateCommand.Parameters(14).Value = CType(Original_ppl_CurrencyFriendlyName.Value,Single)
        Else
            Me.GetDataAdapter.UpdateCommand.Parameters(13).Value = CType(1,Object)
            Me.GetDataAdapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
        End If
        ' The new key goes to index 15 because its parameter was added last in InitAdapter.
        Me.GetDataAdapter.UpdateCommand.Parameters(15).Value = CType(ppl_CurrencyID,Integer)
        ' Uses the same connection handling as DeleteRecord: it opens the connection only if
        ' needed and closes it only if this call opened it.
        Dim previousConnectionState As Global.System.Data.ConnectionState = Me.GetDataAdapter.UpdateCommand.Connection.State
        If ((Me.GetDataAdapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                    <> Global.System.Data.ConnectionState.Open) Then
            Me.GetDataAdapter.UpdateCommand.Connection.Open
        End If
        Try 
            Dim returnValue As Integer = Me.GetDataAdapter.UpdateCommand.ExecuteNonQuery
            Return returnValue
        Finally
            If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                Me.GetDataAdapter.UpdateCommand.Connection.Close
            End If
        End Try
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, True),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Function UpdateRecordFromFields( _
                    ByVal ppl_CurrencyName As Integer, _
                    ByVal ppl_LanguageID As String, _
                    ByVal ppl_CurrencyNotes As String, _
                    ByVal ppl_LangCodeDeprecated As Long, _
                    ByVal ppl_CurrencySymbol As String, _
                    ByVal ppl_CurrencyFriendlyName As Global.System.Nullable(Of Single), _
                    ByVal Original_ppl_CurrencyID As Integer, _
                    ByVal Original_ppl_CurrencyName As Integer, _
                    ByVal Original_ppl_LanguageID As String, _
                    ByVal Original_ppl_CurrencyNotes As String, _
                    ByVal Original_ppl_LangCodeDeprecated As Long, _
                    ByVal Original_ppl_CurrencySymbol As String, _
                    ByVal Original_ppl_CurrencyFriendlyName As Global.System.Nullable(Of Single)) As Integer
        ' Passes Original_ppl_CurrencyID again as the final argument, so the SET clause writes the
        ' same key back while the other columns change. For example, with an original key of 7 the
        ' statement runs as "SET ppl_CurrencyID = 7 … WHERE ppl_CurrencyID = 7", leaving the key
        ' as it was.
        Return Me.UpdateRecord(ppl_CurrencyName, ppl_LanguageID, ppl_CurrencyNotes, ppl_LangCodeDeprecated, ppl_CurrencySymbol, ppl_CurrencyFriendlyName, Original_ppl_CurrencyID, Original_ppl_CurrencyName, Original_ppl_LanguageID, Original_ppl_CurrencyNotes, Original_ppl_LangCodeDeprecated, Original_ppl_CurrencySymbol, Original_ppl_CurrencyFriendlyName, Original_ppl_CurrencyID)
    End Function
End Class
