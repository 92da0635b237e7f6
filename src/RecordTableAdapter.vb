' Reads rows of the ki_AdminInterface_Options table into the typed table ih and writes inserts,
' updates and deletes back to it through one SqlDataAdapter and one SqlConnection. The adapter,
' the connection and the select-command array are each created lazily on first access through
' GetAdapter, GetConnection and GetSelectCommands, so any public method may be the first call made
' on an instance. FillTable and GetData run the single select command into a table. The Update
' overloads hand rows to the adapter, which chooses its insert, update or delete command from each
' row's state. InsertRecord, UpdateRecord and DeleteRecord fill command parameters by position and
' execute the command directly. SetConnection and SetTransaction copy a connection or transaction
' into the commands so that they share it.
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
Public NotInheritable Class RecordTableAdapter
    Inherits Global.System.ComponentModel.Component
    
    ''' <summary>
    ''' Created by InitAdapter on first use and read through GetAdapter, so code that goes through
    ''' that accessor never sees Nothing. It holds the table mapping and the insert, update and
    ''' delete commands. Its SelectCommand is assigned only when FillTable or GetData runs.
    ''' </summary>
    Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
    
    ''' <summary>
    ''' Built from application settings the first time GetConnection is called, and shared by every
    ''' command created afterwards. SetConnection replaces it and rebinds the commands that already
    ''' exist.
    ''' </summary>
    Private _connection As Global.System.Data.SqlClient.SqlConnection
    
    ''' <summary>
    ''' Nothing until SetTransaction is called. This class only stores the transaction and copies it
    ''' into its commands; it never begins, commits or disposes it.
    ''' </summary>
    Private _transaction As Global.System.Data.SqlClient.SqlTransaction
    
    ''' <summary>
    ''' Single-element array holding the unfiltered select command. Index 0 is the only entry that
    ''' FillTable and GetData read.
    ''' </summary>
    Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
    
    ''' <summary>
    ''' When True, FillTable empties the target table before loading, so the table ends up holding
    ''' only the rows from the latest query instead of accumulating rows across calls.
    ''' </summary>
    Private _clearBeforeFill As Boolean
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        ' Defaults to clearing on each FillTable call. Callers who want repeated fills to add to
        ' an existing table must switch this off after construction.
        Me.SetClearBeforeFill(true)
    End Sub
    
    ''' <summary>
    ''' Every use of the adapter goes through this accessor. Because InitAdapter calls
    ''' GetConnection, the first call here also creates the default connection if none has been set.
    ''' </summary>
    Protected Friend Function GetAdapter() As Global.System.Data.SqlClient.SqlDataAdapter
        If (Me._adapter Is Nothing) Then
            Me.InitAdapter
        End If
        Return Me._adapter
    End Function
    
    ''' <summary>
    ''' Lazy accessor. Once SetConnection has stored a connection, no default connection is created
    ''' here.
    ''' </summary>
    Friend Function GetConnection() As Global.System.Data.SqlClient.SqlConnection
        If (Me._connection Is Nothing) Then
            Me.InitConnection
        End If
        Return Me._connection
    End Function
    
    ''' <summary>
    ''' _connection is assigned before GetAdapter is touched. If the adapter does not exist yet,
    ''' InitAdapter's call to GetConnection therefore already returns value, and the three
    ''' assignments below simply repeat that binding.
    ''' </summary>
    Friend Sub SetConnection(ByVal value As Global.System.Data.SqlClient.SqlConnection)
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
        ' GetSelectCommands creates the select command if needed, so after this loop the select
        ' command also uses value, not only the modify commands.
        Dim i As Integer = 0
        Do While (i < Me.GetSelectCommands().Length)
            If (Not (Me.GetSelectCommands()(i)) Is Nothing) Then
                CType(Me.GetSelectCommands()(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
            End If
            i = (i + 1)
        Loop
    End Sub
    
    ''' <summary>
    ''' Returns whatever was last passed to SetTransaction, or Nothing if it was never called.
    ''' </summary>
    Friend Function GetTransaction() As Global.System.Data.SqlClient.SqlTransaction
        Return Me._transaction
    End Function
    
    ''' <summary>
    ''' SqlClient refuses to execute a command whose Transaction belongs to a different connection
    ''' than the command's own. The matching connection therefore has to be set through
    ''' SetConnection before this is called. Passing Nothing detaches all commands from any
    ''' transaction.
    ''' </summary>
    Friend Sub SetTransaction(ByVal value As Global.System.Data.SqlClient.SqlTransaction)
        Me._transaction = value
        ' No null test is needed here because InitCommandCollection fills every slot of the array
        ' it creates.
        Dim i As Integer = 0
        Do While (i < Me.GetSelectCommands().Length)
            Me.GetSelectCommands()(i).Transaction = Me._transaction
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
    
    ''' <summary>
    ''' Lazy accessor for the select commands. It is Protected, so callers outside the class reach
    ''' the query only through FillTable and GetData.
    ''' </summary>
    Protected Function GetSelectCommands() As Global.System.Data.SqlClient.SqlCommand()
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
    
    ''' <summary>
    ''' Parameters are added in a fixed order, and DeleteRecord, InsertRecord and UpdateRecord later
    ''' set them by index. Reordering, inserting or removing an Add call here shifts every index
    ''' those methods use.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitAdapter()
        Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter
        ' Maps source table ih to dataset table ihValues. Each of the six columns keeps the same
        ' name on both sides, so the mapping only renames the table.
        Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping
        tableMapping.SourceTable = "ih"
        tableMapping.DataSetTable = "ihValues"
        tableMapping.ColumnMappings.Add("ioID", "ioID")
        tableMapping.ColumnMappings.Add("ioCulture", "ioCulture")
        tableMapping.ColumnMappings.Add("ioName", "ioName")
        tableMapping.ColumnMappings.Add("ioDescription", "ioDescription")
        tableMapping.ColumnMappings.Add("ioValues_Id", "ioValues_Id")
        tableMapping.ColumnMappings.Add("ioValues_PriceSingleAmount", "ioValues_PriceSingleAmount")
        Me._adapter.TableMappings.Add(tableMapping)
        ' Optimistic concurrency check: a row is deleted only if its key and the original values
        ' of three nullable columns still match. Each column is tested as "col = @p OR (col IS
        ' NULL AND @p IS NULL)", so a NULL original value matches only a NULL column. If another
        ' change intervened, zero rows are affected, and DataAdapter.Update reports that as a
        ' DBConcurrencyException.
        Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand
        Me._adapter.DeleteCommand.Connection = Me.GetConnection
        Me._adapter.DeleteCommand.CommandText = "DELETE FROM [ki_AdminInterface_Options] WHERE (([ioID] = @Original_ioID) AND (("& _ 
            "[ioCulture] = @Original_ioCulture1) OR ([ioCulture] IS NULL AND @Original_ioCult"& _ 
            "ure1 IS NULL)) AND (([ioValues_ID] = @Original_ioAdjustPriceFixed1) OR ([ioValues_ID] IS "& _ 
            "NULL AND @Original_ioAdjustPriceFixed1 IS NULL)) AND (([ioValues_PriceSingleAmount] = @O"& _ 
            "riginal_ioAdjustPriceWeight1) OR ([ioValues_PriceSingleAmount] IS NULL AND"& _ 
            " @Original_ioAdjustPriceWeight1 IS NULL)))"
        Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
        ' These parameters read DataRowVersion.Original, so during an adapter Update they take the
        ' values the row had when it was loaded, not the edited ones. Those marked with
        ' sourceColumnNullMapping = true (indexes 1, 4, 6 and 8) are flags that the adapter sets
        ' to 1 when the source value is null and to 0 otherwise.
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ioID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ioID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ioCulture", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ioCulture", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ioCulture1", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ioCulture", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ioValues_ID", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ioName", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ioValues_PriceSingleAmount", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ioDescription", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ioValues_PriceSingleAmount1", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ioDescription", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ioAdjustPriceFixed", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ioValues_Id", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ioAdjustPriceFixed1", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ioValues_Id", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ioAdjustPriceWeight", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ioValues_PriceSingleAmount", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ioAdjustPriceWeight1", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ioValues_PriceSingleAmount", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        ' ioID is not in the column list, and no SELECT follows the INSERT, so this command does
        ' not read the new row's ioID back into the DataRow.
        Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand
        Me._adapter.InsertCommand.Connection = Me.GetConnection
        Me._adapter.InsertCommand.CommandText = "INSERT INTO [ki_AdminInterface_Options] ([ioCulture], [ioName], [ioDescription],"& _ 
            " [ioValues_ID], [ioValues_PriceSingleAmount]"& _ 
            ") VALUES (@ioCulture, @ioName, @ioDescription, @ioValues_ID, @ioValues_"& _ 
            "PriceSingleAmount)"
        Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
        ' Insert parameters read DataRowVersion.Current, meaning the row's values as edited. Index
        ' order 0 to 4 is what InsertRecord relies on.
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ioCulture", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ioCulture", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ioName", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ioName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ioDescription", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ioDescription", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ioValues_ID", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ioValues_Id", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ioValues_PriceSingleAmount", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ioValues_PriceSingleAmount", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        ' Sets the five non-key columns from current values, using the same null-aware WHERE test
        ' as the delete command. A SELECT of the row by @ioID follows. During DataAdapter.Update,
        ' the command's default UpdatedRowSource copies that returned row back into the DataRow,
        ' refreshing it with the stored values. ioID itself is never assigned.
        Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand
        Me._adapter.UpdateCommand.Connection = Me.GetConnection
        Me._adapter.UpdateCommand.CommandText = "UPDATE ki_AdminInterface_Options SET ioCulture = @ioCulture, ioName = @ioName, io"& _ 
            "Description = @ioDescription, ioValues_Id = @ioValues_Id, ioValues_PriceSingleAm"& _ 
            "ount = @ioValues_PriceSingleAmount WHERE (ioID = @Original_ioID) AND (ioCulture "& _ 
            "= @Original_ioCulture1 OR @Original_ioCulture1 IS NULL AND ioCulture IS NULL) AND "& _ 
            "(ioValues_Id = @Original_ioAdjustPriceFixed1 OR @Original_ioAdjustPriceFixed1 IS NULL AND ioValu"& _ 
            "es_Id IS NULL) AND (ioValues_PriceSingleAmount = @Original_ioAdjustPriceWeight1"& _ 
            " OR @Original_ioAdjustPriceWeight1 IS NULL AND ioValues_PriceSingleAm"& _ 
            "ount IS NULL); SELECT ioID, ioCulture, ioName, ioDescription, ioValues_Id, ioVal"& _ 
            "ues_PriceSingleAmount FROM dbo.ki_AdminInterface_Options WHERE (ioID   = @ioID)"
        Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
        ' Indexes 0 to 4 carry new values and indexes 5 to 14 carry original values with their
        ' null flags. UpdateRecord depends on this order.
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ioCulture", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ioCulture", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ioName", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ioName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ioDescription", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ioDescription", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ioValues_ID", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ioValues_Id", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ioValues_PriceSingleAmount", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ioValues_PriceSingleAmount", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ioID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ioID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ioCulture", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ioCulture", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ioCulture1", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ioCulture", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ioValues_ID", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ioName", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ioValues_PriceSingleAmount", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ioDescription", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ioValues_PriceSingleAmount1", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ioDescription", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ioAdjustPriceFixed", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ioValues_Id", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ioAdjustPriceFixed1", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ioValues_Id", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ioAdjustPriceWeight", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ioValues_PriceSingleAmount", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ioAdjustPriceWeight1", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ioValues_PriceSingleAmount", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        ' The only parameter with an explicit size (4). It takes the current ioID and drives the
        ' trailing SELECT, not the WHERE of the UPDATE.
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ioID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "ioID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
    End Sub
    
    ''' <summary>
    ''' Only builds the connection; it is not opened here. The adapter opens and closes a closed
    ''' connection around Fill and Update, and the Record methods open it themselves.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitConnection()
        Me._connection = New Global.System.Data.SqlClient.SqlConnection
        Me._connection.ConnectionString = My.MySettings.Default.norleviaSQLConnectionString
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitCommandCollection()
        ' In VB the bound 0 gives an array of length 1.
        Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
        Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand
        Me._commandCollection(0).Connection = Me.GetConnection
        ' Has no WHERE clause, so every row of the table is returned, with the six columns covered
        ' by the table mapping.
        Me._commandCollection(0).CommandText = "SELECT ioID, ioCulture, ioName, ioDescription, ioValues_Id, ioValues_PriceSingleA"& _ 
            "mount FROM dbo.ki_AdminInterface_Options"
        Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
    Public Overloads Function FillTable(ByVal dataTable As Global.NorlaZo.dsAdapters.ih) As Integer
        Me.GetAdapter.SelectCommand = Me.GetSelectCommands()(0)
        ' With clearing switched off, rows are added to what the table already holds. If the table
        ' has a primary key, rows with matching keys are refreshed instead of duplicated.
        If (Me.GetClearBeforeFill = true) Then
            dataTable.Clear
        End If
        Dim returnValue As Integer = Me.GetAdapter.Fill(dataTable)
        Return returnValue
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
    Public Overloads Function GetData() As Global.NorlaZo.dsAdapters.ih
        Me.GetAdapter.SelectCommand = Me.GetSelectCommands()(0)
        Dim dataTable As Global.NorlaZo.dsAdapters.ih = New Global.NorlaZo.dsAdapters.ih
        Me.GetAdapter.Fill(dataTable)
        Return dataTable
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Overloads Function UpdateTable(ByVal dataTable As Global.NorlaZo.dsAdapters.ih) As Integer
        ' The adapter runs the insert, update or delete command for each row according to its
        ' RowState and skips unchanged rows. It calls AcceptChanges on each row that succeeds and
        ' returns the total number of rows affected. A row whose concurrency check matches nothing
        ' stops the batch with DBConcurrencyException.
        Return Me.GetAdapter.Update(dataTable)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Overloads Function UpdateDataSet(ByVal dataSet As Global.NorlaZo.dsAdapters) As Integer
        ' "ihValues" names the source table the adapter uses to find the rows to send.
        Return Me.GetAdapter.Update(dataSet, "ihValues")
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Overloads Function UpdateRow(ByVal dataRow As Global.System.Data.DataRow) As Integer
        ' Wraps the single row in a one-element array so that it goes through the same array
        ' overload as UpdateRows.
        Return Me.GetAdapter.Update(New Global.System.Data.DataRow() {dataRow})
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Overloads Function UpdateRows(ByVal dataRows() As Global.System.Data.DataRow) As Integer
        Return Me.GetAdapter.Update(dataRows)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
    Public Overloads Function DeleteRecord(ByVal Original_ioID As Integer, ByVal Original_ioCulture As Global.System.Nullable(Of Short), ByVal Original_ioValues_ID As Boolean, ByVal Original_ioValues_PriceSingleAmount As Global.System.Nullable(Of Single), ByVal Original_ioAdjustPriceFixed As Global.System.Nullable(Of Single), ByVal Original_ioAdjustPriceWeight As Global.System.Nullable(Of Short)) As Integer
        Me.GetAdapter.DeleteCommand.Parameters(0).Value = CType(Original_ioID,Integer)
        ' Example: Original_ioCulture = 3 sets the flag to 0 and the value to 3, so the WHERE
        ' matches ioCulture = 3. Nothing sets the flag to 1 and the value to DBNull, so only rows
        ' with NULL ioCulture match.
        If (Original_ioCulture.HasValue = true) Then
            Me.GetAdapter.DeleteCommand.Parameters(1).Value = CType(0,Object)
            Me.GetAdapter.DeleteCommand.Parameters(2).Value = CType(Original_ioCulture.Value,Short)
        Else
            Me.GetAdapter.DeleteCommand.Parameters(1).Value = CType(1,Object)
            Me.GetAdapter.DeleteCommand.Parameters(2).Value = Global.System.DBNull.Value
        End If
        ' This argument is a non-nullable Boolean, so it has no null flag and is written as is.
        Me.GetAdapter.DeleteCommand.Parameters(3).Value = CType(Original_ioValues_ID,Boolean)
        If (Original_ioValues_PriceSingleAmount.HasValue = true) Then
            Me.GetAdapter.DeleteCommand.Parameters(4).Value = CType(0,Object)
            Me.GetAdapter.DeleteCommand.Parameters(5).Value = CType(Original_ioValues_PriceSingleAmount.Value,Single)
        Else
            Me.GetAdapter.DeleteCommand.Parameters(4).Value = CType(1,Object)
            Me.GetAdapter.DeleteCommand.Parameters(5).Value = Global.System.DBNull.Value
        End If
        If (Original_ioAdjustPriceFixed.HasValue = true) Then
            Me.GetAdapter.DeleteCommand.Parameters(6).Value = CType(0,Object)
            Me.GetAdapter.DeleteCommand.Parameters(7).Value = CType(Original_ioAdjustPriceFixed.Value,Single)
        Else
            Me.GetAdapter.DeleteCommand.Parameters(6).Value = CType(1,Object)
            Me.GetAdapter.DeleteCommand.Parameters(7).Value = Global.System.DBNull.Value
        End If
        If (Original_ioAdjustPriceWeight.HasValue = true) Then
            Me.GetAdapter.DeleteCommand.Parameters(8).Value = CType(0,Object)
            Me.GetAdapter.DeleteCommand.Parameters(9).Value = CType(Original_ioAdjustPriceWeight.Value,Short)
        Else
            Me.GetAdapter.DeleteCommand.Parameters(8).Value = CType(1,Object)
            Me.GetAdapter.DeleteCommand.Parameters(9).Value = Global.System.DBNull.Value
        End If
        ' The state is recorded before opening so that the Finally block can restore it. The
        ' bitwise And tests the Open flag of ConnectionState.
        Dim previousConnectionState As Global.System.Data.ConnectionState = Me.GetAdapter.DeleteCommand.Connection.State
        If ((Me.GetAdapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                    <> Global.System.Data.ConnectionState.Open) Then
            ' Opened here only when the connection was not already open, for example when the
            ' caller has not opened it for a transaction.
            Me.GetAdapter.DeleteCommand.Connection.Open
        End If
        Try 
            Dim returnValue As Integer = Me.GetAdapter.DeleteCommand.ExecuteNonQuery
            Return returnValue
        Finally
            ' Closes the connection only if this method opened it. A connection the caller opened,
            ' such as one carrying a transaction, stays open even when ExecuteNonQuery throws.
            If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                Me.GetAdapter.DeleteCommand.Connection.Close
            End If
        End Try
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
    Public Overloads Function InsertRecord(ByVal ioCulture As Global.System.Nullable(Of Short), ByVal ioName As Boolean, ByVal ioDescription As Global.System.Nullable(Of Single), ByVal ioValues_ID As Global.System.Nullable(Of Single), ByVal ioValues_PriceSingleAmount As Global.System.Nullable(Of Short)) As Integer
        ' A Nothing argument becomes DBNull.Value, so the column is stored as NULL.
        If (ioCulture.HasValue = true) Then
            Me.GetAdapter.InsertCommand.Parameters(0).Value = CType(ioCulture.Value,Short)
        Else
            Me.GetAdapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
        End If
        ' ioName is a plain Boolean, so the insert can never write NULL to that column.
        Me.GetAdapter.InsertCommand.Parameters(1).Value = CType(ioName,Boolean)
        If (ioDescription.HasValue = true) Then
            Me.GetAdapter.InsertCommand.Parameters(2).Value = CType(ioDescription.Value,Single)
        Else
            Me.GetAdapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
        End If
        If (ioValues_ID.HasValue = true) Then
            Me.GetAdapter.InsertCommand.Parameters(3).Value = CType(ioValues_ID.Value,Single)
        Else
            Me.GetAdapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
        End If
        If (ioValues_PriceSingleAmount.HasValue = true) Then
            Me.GetAdapter.InsertCommand.Parameters(4).Value = CType(ioValues_PriceSingleAmount.Value,Short)
        Else
            Me.GetAdapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
        End If
        ' Same open-if-needed and close-only-if-opened-here pattern as DeleteRecord. The return
        ' value is the number of rows inserted.
        Dim previousConnectionState As Global.System.Data.ConnectionState = Me.GetAdapter.InsertCommand.Connection.State
        If ((Me.GetAdapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                    <> Global.System.Data.ConnectionState.Open) Then
            Me.GetAdapter.InsertCommand.Connection.Open
        End If
        Try 
            Dim returnValue As Integer = Me.GetAdapter.InsertCommand.ExecuteNonQuery
            Return returnValue
        Finally
            If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                Me.GetAdapter.InsertCommand.Connection.Close
            End If
        End Try
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
    Public Overloads Function UpdateRecord([ioCulture] As Global.System.Nullable(Of Short), [ioName] As Boolean, [ioDescription] As Global.System.Nullable(Of Single), [ioValues_Id] As Global.System.Nullable(Of Single), [ioValues_PriceSingleAmount] As Global.System.Nullable(Of Short), [Original_ioID] As Integer, [Original_ioCulture] As Global.System.Nullable(Of Short), [Original_ioValues_ID] As Boolean, [Original_ioValues_PriceSingleAmount] As Global.System.Nullable(Of Single), [Original_ioAdjustPriceFixed] As Global.System.Nullable(Of Single), [Original_ioAdjustPriceWeight] As Global.System.Nullable(Of Short), ByVal ioID As Integer) As Integer
        If ([ioCulture].HasValue = true) Then
            Me.GetAdapter.UpdateCommand.Parameters(0).Value = CType([ioCulture].Value,Short)
        Else
            Me.GetAdapter.UpdateCommand.Parameters(0).Value = Global.System.DBNull.Value
        End If
        Me.GetAdapter.UpdateCommand.Parameters(1).Value = CType([ioName],Boolean)
        If ([ioDescription].HasValue = true) Then
            Me.GetAdapter.UpdateCommand.Parameters(2).Value = CType([ioDescription].Value,Single)
        Else
            Me.GetAdapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
        End If
        If ([ioValues_Id].HasValue = true) Then
            Me.GetAdapter.UpdateCommand.Parameters(3).Value = CType([ioValues_Id].Value,Single)
        Else
            Me.GetAdapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
        End If
        If ([ioValues_PriceSingleAmount].HasValue = true) Then
            Me.GetAdapter.UpdateCommand.Parameters(4).Value = CType([ioValues_PriceSingleAmount].Value,Short)
        Else
            Me.GetAdapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
        End If
        ' The original key at index 5 is what the WHERE uses to find the row. The new ioID at
        ' index 15 is used only by the SELECT.
        Me.GetAdapter.UpdateCommand.Parameters(5).Value = CType([Original_ioID],Integer)
        If (Original_ioCulture.HasValue = true) Then
            Me.GetAdapter.UpdateCommand.Parameters(6).Value = CType(0,Object)
            Me.GetAdapter.UpdateCommand.Parameters(7).Value = CType(Original_ioCulture.Value,Short)
        Else
            Me.GetAdapter.UpdateCommand.Parameters(6).Value = CType(1,Object)
            Me.GetAdapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
        End If
        Me.GetAdapter.UpdateCommand.Parameters(8).Value = CType(Original_ioValues_ID,Boolean)
        If (Original_ioValues_PriceSingleAmount.HasValue = true) Then
            Me.GetAdapter.UpdateCommand.Parameters(9).Value = CType(0,Object)
            Me.GetAdapter.UpdateCommand.Parameters(10).Value = CType(Original_ioValues_PriceSingleAmount.Value,Single)
        Else
            Me.GetAdapter.UpdateCommand.Parameters(9).Value = CType(1,Object)
            Me.GetAdapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
        End If
        ' Example: Original_ioAdjustPriceFixed = 2.5 sets index 11 to 0 and index 12 to 2.5.
        ' Nothing sets them to 1 and DBNull, so only a row with NULL in that column matches.
        If (Original_ioAdjustPriceFixed.HasValue = true) Then
            Me.GetAdapter.UpdateCommand.Parameters(11).Value = CType(0,Object)
            Me.GetAdapter.UpdateCommand.Parameters(12).Value = CType(Original_ioAdjustPriceFixed.Value,Single)
        Else
            Me.GetAdapter.UpdateCommand.Parameters(11).Value = CType(1,Object)
            Me.GetAdapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
        End If
        If (Original_ioAdjustPriceWeight.HasValue = true) Then
            Me.GetAdapter.UpdateCommand.Parameters(13).Value = CType(0,Object)
            Me.GetAdapter.UpdateCommand.Parameters(14).Value = CType(Original_ioAdjustPriceWeight.Value,Short)
        Else
            Me.GetAdapter.UpdateCommand.Parameters(13).Value = CType(1,Object)
            Me.GetAdapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
        End If
        ' The trailing SELECT reads this key. If it differs from Original_ioID, the update still
        ' succeeds but selects a different row.
        Me.GetAdapter.UpdateCommand.Parameters(15).Value = CType(ioID,Integer)
        ' Same connection handling as DeleteRecord: open only if needed, and close only if this
        ' method opened it.
        Dim previousConnectionState As Global.System.Data.ConnectionState = Me.GetAdapter.UpdateCommand.Connection.State
        If ((Me.GetAdapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                    <> Global.System.Data.ConnectionState.Open) Then
            Me.GetAdapter.UpdateCommand.Connection.Open
        End If
        Try 
            Dim returnValue As Integer = Me.GetAdapter.UpdateCommand.ExecuteNonQuery
            Return returnValue
        Finally
            If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                Me.GetAdapter.UpdateCommand.Connection.Close
            End If
        End Try
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
    Public Overloads Function UpdateRecordKeyed([ioCulture] As Global.System.Nullable(Of Short), [ioName] As Boolean, [ioDescription] As Global.System.Nullable(Of Single), [ioValues_Id] As Global.System.Nullable(Of Single), [ioValues_PriceSingleAmount] As Global.System.Nullable(Of Short), [Original_ioID] As Integer, [Original_ioCulture] As Global.System.Nullable(Of Short), [Original_ioValues_ID] As Boolean, [Original_ioValues_PriceSingleAmount] As Global.System.Nullable(Of Single), [Original_ioAdjustPriceFixed] As Global.System.Nullable(Of Single), [Original_ioAdjustPriceWeight] As Global.System.Nullable(Of Short)) As Integer
        Return Me.UpdateRecord([ioCulture], [ioName], [ioDescription], [ioValues_Id], [ioValues_PriceSingleAmount], [Original_ioID], [Original_ioCulture], [Original_ioValues_ID], [Original_ioValues_PriceSingleAmount], [Original_ioAdjustPriceFixed], [Original_ioAdjustPriceWeight], [Original_ioID])
    End Function
End Class
