' Table adapter that reads and writes one table of item rows through SQL Server, using a
' SqlDataAdapter whose insert, update and delete commands are built in code. The adapter, the
' connection and the select-command array are each created lazily on first access, and each one
' reuses the shared connection. SetConnection and SetTransaction push a new connection or
' transaction onto every command that exists. Fill and GetData run the single select command. The
' Update overloads hand changed rows to the adapter, while Insert, Delete, UpdateFull and
' UpdateFields set command parameters by position and run one statement directly.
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
Public NotInheritable Class ItemTableAdapter
    Inherits Global.System.ComponentModel.Component
    
    ''' <summary>
    ''' Built by InitAdapter on the first GetAdapter call. It holds the table mapping and the
    ''' insert, update and delete commands; its SelectCommand is set only by Fill and GetData.
    ''' </summary>
    Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
    
    ''' <summary>
    ''' Shared by every command this class creates. If SetConnection has not been called first, it
    ''' is created from the application settings on first use.
    ''' </summary>
    Private _connection As Global.System.Data.SqlClient.SqlConnection
    
    ''' <summary>
    ''' Stays Nothing until SetTransaction is called. It is read back only by GetTransaction; the
    ''' commands keep their own references to it.
    ''' </summary>
    Private _transaction As Global.System.Data.SqlClient.SqlTransaction
    
    ''' <summary>
    ''' Holds the select commands, created on first use. InitCommandCollection puts one command
    ''' here, and Fill and GetData read index 0.
    ''' </summary>
    Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
    
    ''' <summary>
    ''' Decides whether Fill empties the target table before loading rows into it.
    ''' </summary>
    Private _clearBeforeFill As Boolean
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        ' Clearing is the default, so repeated Fill calls replace a table's rows rather than
        ' merging into them.
        Me.SetClearBeforeFill(true)
    End Sub
    
    ''' <summary>
    ''' Creates the adapter on first call, so this method never returns Nothing. Every command-using
    ''' member goes through it instead of reading the field.
    ''' </summary>
    Protected Friend Function GetAdapter() As Global.System.Data.SqlClient.SqlDataAdapter
        If (Me._adapter Is Nothing) Then
            Me.InitAdapter
        End If
        Return Me._adapter
    End Function
    
    ''' <summary>
    ''' Creates the connection on first call, unless SetConnection has already supplied one. The
    ''' connection is returned unopened; each caller opens it when needed.
    ''' </summary>
    Friend Function GetConnection() As Global.System.Data.SqlClient.SqlConnection
        If (Me._connection Is Nothing) Then
            Me.InitConnection
        End If
        Return Me._connection
    End Function
    
    ''' <summary>
    ''' Moves every existing command onto the given connection so that all of them share it.
    ''' </summary>
    Friend Sub SetConnection(ByVal value As Global.System.Data.SqlClient.SqlConnection)
        ' The field is assigned before GetAdapter runs. If GetAdapter has to build the adapter
        ' here, InitAdapter reads GetConnection, so the new commands are created on this
        ' connection rather than on one made from settings.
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
        ' GetCommands may build the select command at this point; it would then take the
        ' connection already stored above, and the loop assigns the same value again.
        Dim i As Integer = 0
        Do While (i < Me.GetCommands.Length)
            If (Not (Me.GetCommands(i)) Is Nothing) Then
                CType(Me.GetCommands(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
            End If
            i = (i + 1)
        Loop
    End Sub
    
    ''' <summary>
    ''' Returns the transaction last passed to SetTransaction, or Nothing if none was given.
    ''' </summary>
    Friend Function GetTransaction() As Global.System.Data.SqlClient.SqlTransaction
        Return Me._transaction
    End Function
    
    ''' <summary>
    ''' Attaches the transaction to the select command and to the delete, insert and update
    ''' commands. ADO.NET requires a command's transaction to belong to that command's connection,
    ''' so callers set the connection to match first.
    ''' </summary>
    Friend Sub SetTransaction(ByVal value As Global.System.Data.SqlClient.SqlTransaction)
        Me._transaction = value
        ' Calling GetCommands creates the select command if it does not exist yet, so that command
        ' receives the transaction too.
        Dim i As Integer = 0
        Do While (i < Me.GetCommands.Length)
            Me.GetCommands(i).Transaction = Me._transaction
            i = (i + 1)
        Loop
        ' GetAdapter builds the adapter on demand, so these checks also create the three
        ' data-modifying commands before the transaction is assigned to them.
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
    ''' Protected accessor that builds the select command array on first call.
    ''' </summary>
    Protected Function GetCommands() As Global.System.Data.SqlClient.SqlCommand()
        If (Me._commandCollection Is Nothing) Then
            Me.InitCommandCollection
        End If
        Return Me._commandCollection
    End Function
    
    ''' <summary>
    ''' Reports the flag that Fill consults; the constructor sets it to True.
    ''' </summary>
    Public Function GetClearBeforeFill() As Boolean
        Return Me._clearBeforeFill
    End Function
    
    ''' <summary>
    ''' Set this to False to make Fill merge rows into a table's existing contents.
    ''' </summary>
    Public Sub SetClearBeforeFill(ByVal value As Boolean)
        Me._clearBeforeFill = value
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitAdapter()
        ' Builds the adapter, its table mapping and the three parameterised commands. Parameter
        ' order matters, because Delete, Insert and UpdateFull fill parameters by index.
        Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
        ' Maps the source table name to the dataset table name. UpdateDataSet passes the same
        ' dataset table name to the adapter.
        Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
        tableMapping.SourceTable = Global.ResourceStrings.GetString(639731039)
        tableMapping.DataSetTable = Global.ResourceStrings.GetString(639759293)
        ' Each of the six source columns is mapped to a column of identical name. Parameters bind
        ' to rows through these names via their SourceColumn.
        tableMapping.ColumnMappings.Add(Global.ResourceStrings.GetString(639759327), Global.ResourceStrings.GetString(639759327))
        tableMapping.ColumnMappings.Add(Global.ResourceStrings.GetString(639759300), Global.ResourceStrings.GetString(639759300))
        tableMapping.ColumnMappings.Add(Global.ResourceStrings.GetString(639759346), Global.ResourceStrings.GetString(639759346))
        tableMapping.ColumnMappings.Add(Global.ResourceStrings.GetString(639758875), Global.ResourceStrings.GetString(639758875))
        tableMapping.ColumnMappings.Add(Global.ResourceStrings.GetString(639758851), Global.ResourceStrings.GetString(639758851))
        tableMapping.ColumnMappings.Add(Global.ResourceStrings.GetString(639758884), Global.ResourceStrings.GetString(639758884))
        Me._adapter.TableMappings.Add(tableMapping)
        ' Delete command with nine parameters, all bound to each row's Original version. Index 0
        ' and index 1 are the two key columns, and index 8 is the bit column. Each of the three
        ' nullable columns takes a pair of parameters: an Int null flag followed by the typed
        ' value.
        Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
        Me._adapter.DeleteCommand.Connection = Me.GetConnection
        Me._adapter.DeleteCommand.CommandText = Global.ResourceStrings.GetString(639633934)
        Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(Global.ResourceStrings.GetString(639634729), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, Global.ResourceStrings.GetString(639759327), Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(Global.ResourceStrings.GetString(639634760), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, Global.ResourceStrings.GetString(639759300), Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        ' SourceColumnNullMapping is True, so during adapter updates this Int parameter receives 1
        ' when the original value is null and 0 otherwise. The next parameter carries the value
        ' itself.
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(Global.ResourceStrings.GetString(639634792), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, Global.ResourceStrings.GetString(639759346), Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(Global.ResourceStrings.GetString(639634825), Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, Global.ResourceStrings.GetString(639759346), Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(Global.ResourceStrings.GetString(639634852), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, Global.ResourceStrings.GetString(639758875), Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(Global.ResourceStrings.GetString(639634884), Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, 0, 0, Global.ResourceStrings.GetString(639758875), Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(Global.ResourceStrings.GetString(639634918), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, Global.ResourceStrings.GetString(639758851), Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(Global.ResourceStrings.GetString(639634439), Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, 0, 0, Global.ResourceStrings.GetString(639758851), Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(Global.ResourceStrings.GetString(639634466), Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, Global.ResourceStrings.GetString(639758884), Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        ' Insert command with six parameters, all read from the row's Current version, in the same
        ' order as the Insert method's arguments.
        Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
        Me._adapter.InsertCommand.Connection = Me.GetConnection
        Me._adapter.InsertCommand.CommandText = Global.ResourceStrings.GetString(639634497)
        Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(Global.ResourceStrings.GetString(639635358), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, Global.ResourceStrings.GetString(639759327), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(Global.ResourceStrings.GetString(639635332), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, Global.ResourceStrings.GetString(639759300), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(Global.ResourceStrings.GetString(639635379), Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, Global.ResourceStrings.GetString(639759346), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(Global.ResourceStrings.GetString(639635413), Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, 0, 0, Global.ResourceStrings.GetString(639758875), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(Global.ResourceStrings.GetString(639635454), Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, 0, 0, Global.ResourceStrings.GetString(639758851), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(Global.ResourceStrings.GetString(639635424), Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, Global.ResourceStrings.GetString(639758884), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        ' Update command with fifteen parameters. Indexes 0 to 5 hold the new Current values, in
        ' the same order as the insert command. Indexes 6 to 14 hold the Original values, laid out
        ' exactly like the delete command's nine parameters.
        Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
        Me._adapter.UpdateCommand.Connection = Me.GetConnection
        Me._adapter.UpdateCommand.CommandText = Global.ResourceStrings.GetString(639634958)
        Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(Global.ResourceStrings.GetString(639635358), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, Global.ResourceStrings.GetString(639759327), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(Global.ResourceStrings.GetString(639635332), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, Global.ResourceStrings.GetString(639759300), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(Global.ResourceStrings.GetString(639635379), Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, Global.ResourceStrings.GetString(639759346), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(Global.ResourceStrings.GetString(639635413), Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, 0, 0, Global.ResourceStrings.GetString(639758875), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(Global.ResourceStrings.GetString(639635454), Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, 0, 0, Global.ResourceStrings.GetString(639758851), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(Global.ResourceStrings.GetString(639635424), Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, Global.ResourceStrings.GetString(639758884), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        ' This parameter and the eight after it reuse the delete command's parameter names, types
        ' and null-flag pairs, so UpdateFull's indexes 6 to 14 match Delete's indexes 0 to 8.
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(Global.ResourceStrings.GetString(639634729), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, Global.ResourceStrings.GetString(639759327), Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(Global.ResourceStrings.GetString(639634760), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, Global.ResourceStrings.GetString(639759300), Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(Global.ResourceStrings.GetString(639634792), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, Global.ResourceStrings.GetString(639759346), Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(Global.ResourceStrings.GetString(639634825), Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, Global.ResourceStrings.GetString(639759346), Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(Global.ResourceStrings.GetString(639634852), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, Global.ResourceStrings.GetString(639758875), Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(Global.ResourceStrings.GetString(639634884), Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, 0, 0, Global.ResourceStrings.GetString(639758875), Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(Global.ResourceStrings.GetString(639634918), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, Global.ResourceStrings.GetString(639758851), Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(Global.ResourceStrings.GetString(639634439), Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, 0, 0, Global.ResourceStrings.GetString(639758851), Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(Global.ResourceStrings.GetString(639634466), Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, Global.ResourceStrings.GetString(639758884), Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitConnection()
        ' The connection string comes from the application's settings. Creating the connection
        ' does not open it.
        Me._connection = New Global.System.Data.SqlClient.SqlConnection()
        Me._connection.ConnectionString = Global.NorlaZo.My.MySettings.Default.norleviaSQLConnectionString
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitCommandCollection()
        ' A one-element array (upper bound 0) holding the single select command.
        Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
        Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
        Me._commandCollection(0).Connection = Me.GetConnection
        ' The select command is always plain text, bound to the shared connection.
        Me._commandCollection(0).CommandText = Global.ResourceStrings.GetString(639631799)
        Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
    Public Function Fill(ByVal dataTable As Global.NorlaZo.dsAdapters.ItemDataTable2) As Integer
        ' Makes the adapter use the select command at index 0. This assignment must come before
        ' the adapter's Fill call, because InitAdapter never sets a SelectCommand.
        Me.GetAdapter.SelectCommand = Me.GetCommands(0)
        ' With clearing on, old rows are removed first. With it off, rows whose primary key
        ' matches an incoming row are refreshed, and the remaining incoming rows are appended.
        If (Me.GetClearBeforeFill = true) Then
            dataTable.Clear
        End If
        ' Returns the count the adapter reports for rows added or refreshed. For example, an empty
        ' result gives 0 and leaves a cleared table empty.
        Dim returnValue As Integer = Me.GetAdapter.Fill(dataTable)
        Return returnValue
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
    Public Function GetData() As Global.NorlaZo.dsAdapters.ItemDataTable2
        ' Same select as Fill, but into a new table, so the clear flag plays no part here.
        Me.GetAdapter.SelectCommand = Me.GetCommands(0)
        Dim dataTable As Global.NorlaZo.dsAdapters.ItemDataTable2 = New Global.NorlaZo.dsAdapters.ItemDataTable2()
        Me.GetAdapter.Fill(dataTable)
        Return dataTable
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Function UpdateTable(ByVal dataTable As Global.NorlaZo.dsAdapters.ItemDataTable2) As Integer
        ' The adapter runs the insert, update or delete command for each row whose state is Added,
        ' Modified or Deleted. If an update or delete reports zero rows affected, it raises
        ' DBConcurrencyException unless ContinueUpdateOnError is set.
        Return Me.GetAdapter.Update(dataTable)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Function UpdateDataSet(ByVal dataSet As Global.NorlaZo.dsAdapters) As Integer
        ' Updates only the dataset table named by the same resource key used for the mapping's
        ' DataSetTable. Other tables in the dataset are left alone.
        Return Me.GetAdapter.Update(dataSet, Global.ResourceStrings.GetString(639759293))
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Function UpdateRow(ByVal dataRow As Global.System.Data.DataRow) As Integer
        ' Wraps the single row in a one-element array so that the row-array Update overload
        ' handles it.
        Return Me.GetAdapter.Update(New Global.System.Data.DataRow() {dataRow})
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Function UpdateRows(ByVal dataRows() As Global.System.Data.DataRow) As Integer
        ' Only rows with pending changes cause commands to run. The return value counts the rows
        ' the adapter reports as updated.
        Return Me.GetAdapter.Update(dataRows)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
    Public Function Delete(ByVal Original_IncentiveID As Integer, ByVal Original_ValuationID As Integer, ByVal Original_Priority As Global.System.Nullable(Of Byte), ByVal Original_Base As Global.System.Nullable(Of Single), ByVal Original_Extra As Global.System.Nullable(Of Single), ByVal Original_AutoOnly As Boolean) As Integer
        ' Fills the delete command's nine parameters by position, following the layout built in
        ' InitAdapter. The row to delete is identified by all of its original values.
        Me.GetAdapter.DeleteCommand.Parameters(0).Value = CType(Original_IncentiveID,Integer)
        Me.GetAdapter.DeleteCommand.Parameters(1).Value = CType(Original_ValuationID,Integer)
        ' Example: Original_Priority = 5 gives flag 0 and value 5. Original_Priority = Nothing
        ' gives flag 1 and DBNull, so the command can match a stored null, which an equality test
        ' against DBNull alone would not.
        If (Original_Priority.HasValue = true) Then
            Me.GetAdapter.DeleteCommand.Parameters(2).Value = CType(0,Object)
            Me.GetAdapter.DeleteCommand.Parameters(3).Value = CType(Original_Priority.Value,Byte)
        Else
            Me.GetAdapter.DeleteCommand.Parameters(2).Value = CType(1,Object)
            Me.GetAdapter.DeleteCommand.Parameters(3).Value = Global.System.DBNull.Value
        End If
        If (Original_Base.HasValue = true) Then
            Me.GetAdapter.DeleteCommand.Parameters(4).Value = CType(0,Object)
            Me.GetAdapter.DeleteCommand.Parameters(5).Value = CType(Original_Base.Value,Single)
        Else
            Me.GetAdapter.DeleteCommand.Parameters(4).Value = CType(1,Object)
            Me.GetAdapter.DeleteCommand.Parameters(5).Value = Global.System.DBNull.Value
        End If
        If (Original_Extra.HasValue = true) Then
            Me.GetAdapter.DeleteCommand.Parameters(6).Value = CType(0,Object)
            Me.GetAdapter.DeleteCommand.Parameters(7).Value = CType(Original_Extra.Value,Single)
        Else
            Me.GetAdapter.DeleteCommand.Parameters(6).Value = CType(1,Object)
            Me.GetAdapter.DeleteCommand.Parameters(7).Value = Global.System.DBNull.Value
        End If
        ' The bit column has no null flag; Boolean is not nullable here, so a value is always
        ' sent.
        Me.GetAdapter.DeleteCommand.Parameters(8).Value = CType(Original_AutoOnly,Boolean)
        ' The state is recorded before opening so that the Finally block can restore it. A
        ' connection that was already open, such as one carrying a transaction, stays open.
        Dim previousConnectionState As Global.System.Data.ConnectionState = Me.GetAdapter.DeleteCommand.Connection.State
        ' The bitwise test opens the connection only when the Open bit is not set.
        If ((Me.GetAdapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                    <> Global.System.Data.ConnectionState.Open) Then
            Me.GetAdapter.DeleteCommand.Connection.Open
        End If
        Try 
            Dim returnValue As Integer = Me.GetAdapter.DeleteCommand.ExecuteNonQuery
            Return returnValue
        Finally
            ' Closes only a connection that this method opened itself. Any other starting state
            ' leaves the connection as it was.
            If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                Me.GetAdapter.DeleteCommand.Connection.Close
            End If
        End Try
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
    Public Function Insert(ByVal IncentiveID As Integer, ByVal ValuationID As Integer, ByVal Priority As Global.System.Nullable(Of Byte), ByVal Base As Global.System.Nullable(Of Single), ByVal Extra As Global.System.Nullable(Of Single), ByVal AutoOnly As Boolean) As Integer
        ' Sets the insert command's six parameters in the order built by InitAdapter, then runs it
        ' once outside the adapter's row handling.
        Me.GetAdapter.InsertCommand.Parameters(0).Value = CType(IncentiveID,Integer)
        Me.GetAdapter.InsertCommand.Parameters(1).Value = CType(ValuationID,Integer)
        ' Each Nothing nullable argument is sent as DBNull, so the column is stored as null.
        ' Insert uses no null flags, because they are needed only for matching original values.
        If (Priority.HasValue = true) Then
            Me.GetAdapter.InsertCommand.Parameters(2).Value = CType(Priority.Value,Byte)
        Else
            Me.GetAdapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
        End If
        If (Base.HasValue = true) Then
            Me.GetAdapter.InsertCommand.Parameters(3).Value = CType(Base.Value,Single)
        Else
            Me.GetAdapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
        End If
        If (Extra.HasValue = true) Then
            Me.GetAdapter.InsertCommand.Parameters(4).Value = CType(Extra.Value,Single)
        Else
            Me.GetAdapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
        End If
        Me.GetAdapter.InsertCommand.Parameters(5).Value = CType(AutoOnly,Boolean)
        ' Uses the same open-and-restore pattern as Delete, so a caller-managed open connection is
        ' left open afterwards.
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
    Public Function UpdateFull(ByVal IncentiveID As Integer, ByVal ValuationID As Integer, ByVal Priority As Global.System.Nullable(Of Byte), ByVal Base As Global.System.Nullable(Of Single), ByVal Extra As Global.System.Nullable(Of Single), ByVal AutoOnly As Boolean, ByVal Original_IncentiveID As Integer, ByVal Original_ValuationID As Integer, ByVal Original_Priority As Global.System.Nullable(Of Byte), ByVal Original_Base As Global.System.Nullable(Of Single), ByVal Original_Extra As Global.System.Nullable(Of Single), ByVal Original_AutoOnly As Boolean) As Integer
        ' Parameters 0 to 5 receive the new values, and parameters 6 to 14 receive the original
        ' values that identify the row, mirroring Delete's layout.
        Me.GetAdapter.UpdateCommand.Parameters(0).Value = CType(IncentiveID,Integer)
        Me.GetAdapter.UpdateCommand.Parameters(1).Value = CType(ValuationID,Integer)
        If (Priority.HasValue = true) Then
            Me.GetAdapter.UpdateCommand.Parameters(2).Value = CType(Priority.Value,Byte)
        Else
            Me.GetAdapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
        End If
        If (Base.HasValue = true) Then
            Me.GetAdapter.UpdateCommand.Parameters(3).Value = CType(Base.Value,Single)
        Else
            Me.GetAdapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
        End If
        If (Extra.HasValue = true) Then
            Me.GetAdapter.UpdateCommand.Parameters(4).Value = CType(Extra.Value,Single)
        Else
            Me.GetAdapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
        End If
        Me.GetAdapter.UpdateCommand.Parameters(5).Value = CType(AutoOnly,Boolean)
        ' From here on the indexes are Delete's indexes plus 6. For example, Delete's Priority
        ' flag at index 2 corresponds to index 8 here.
        Me.GetAdapter.UpdateCommand.Parameters(6).Value = CType(Original_IncentiveID,Integer)
        Me.GetAdapter.UpdateCommand.Parameters(7).Value = CType(Original_ValuationID,Integer)
        ' Example: Original_Base = 1.5 sets index 10 to 0 and index 11 to 1.5. Original_Base =
        ' Nothing sets index 10 to 1 and index 11 to DBNull.
        If (Original_Priority.HasValue = true) Then
            Me.GetAdapter.UpdateCommand.Parameters(8).Value = CType(0,Object)
            Me.GetAdapter.UpdateCommand.Parameters(9).Value = CType(Original_Priority.Value,Byte)
        Else
            Me.GetAdapter.UpdateCommand.Parameters(8).Value = CType(1,Object)
            Me.GetAdapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
        End If
        If (Original_Base.HasValue = true) Then
            Me.GetAdapter.UpdateCommand.Parameters(10).Value = CType(0,Object)
            Me.GetAdapter.UpdateCommand.Parameters(11).Value = CType(Original_Base.Value,Single)
        Else
            Me.GetAdapter.UpdateCommand.Parameters(10).Value = CType(1,Object)
            Me.GetAdapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
        End If
        If (Original_Extra.HasValue = true) Then
            Me.GetAdapter.UpdateCommand.Parameters(12).Value = CType(0,Object)
            Me.GetAdapter.UpdateCommand.Parameters(13).Value = CType(Original_Extra.Value,Single)
        Else
            Me.GetAdapter.UpdateCommand.Parameters(12).Value = CType(1,Object)
            Me.GetAdapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
        End If
        Me.GetAdapter.UpdateCommand.Parameters(14).Value = CType(Original_AutoOnly,Boolean)
        ' Same connection handling as Delete and Insert. The return value is the affected-row
        ' count reported for the update statement.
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
    Public Function UpdateFields(ByVal Priority As Global.System.Nullable(Of Byte), ByVal Base As Global.System.Nullable(Of Single), ByVal Extra As Global.System.Nullable(Of Single), ByVal AutoOnly As Boolean, ByVal Original_IncentiveID As Integer, ByVal Original_ValuationID As Integer, ByVal Original_Priority As Global.System.Nullable(Of Byte), ByVal Original_Base As Global.System.Nullable(Of Single), ByVal Original_Extra As Global.System.Nullable(Of Single), ByVal Original_AutoOnly As Boolean) As Integer
        ' Passes the original key values as the new key values, so both key columns keep their
        ' values and only Priority, Base, Extra and AutoOnly change. For example,
        ' Original_IncentiveID = 7 is sent as both parameter 0 and parameter 6.
        Return Me.UpdateFull(Original_IncentiveID, Original_ValuationID, Priority, Base, Extra, AutoOnly, Original_IncentiveID, Original_ValuationID, Original_Priority, Original_Base, Original_Extra, Original_AutoOnly)
    End Function
End Class
