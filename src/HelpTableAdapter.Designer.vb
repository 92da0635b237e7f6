Option Strict Off
Option Explicit On

'''<summary>
'''Represents the connection and commands used to retrieve and save data.
'''</summary>
<Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
 Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
    ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.ComponentModel.DataObjectAttribute(true)>  _
Public NotInheritable Class HelpTableAdapter
    Inherits Global.System.ComponentModel.Component
    
    Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
    
    Private _connection As Global.System.Data.SqlClient.SqlConnection
    
    Private _transaction As Global.System.Data.SqlClient.SqlTransaction
    
    Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
    
    Private _clearBeforeFill As Boolean
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.SetClearBeforeFill(true)
    End Sub
    
    Protected Friend Function GetInitializedAdapter() As Global.System.Data.SqlClient.SqlDataAdapter
        If (Me._adapter Is Nothing) Then
            Me.InitAdapter
        End If
        Return Me._adapter
    End Function
    
    Friend Function GetConnection() As Global.System.Data.SqlClient.SqlConnection
        If (Me._connection Is Nothing) Then
            Me.InitConnection
        End If
        Return Me._connection
    End Function
    
    Friend Sub SetConnection(ByVal value As Global.System.Data.SqlClient.SqlConnection)
        Me._connection = value
        If (Not (Me.GetInitializedAdapter.InsertCommand) Is Nothing) Then
            Me.GetInitializedAdapter.InsertCommand.Connection = value
        End If
        If (Not (Me.GetInitializedAdapter.DeleteCommand) Is Nothing) Then
            Me.GetInitializedAdapter.DeleteCommand.Connection = value
        End If
        If (Not (Me.GetInitializedAdapter.UpdateCommand) Is Nothing) Then
            Me.GetInitializedAdapter.UpdateCommand.Connection = value
        End If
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
        Do While (i < Me.GetCommands.Length)
            Me.GetCommands()(i).Transaction = Me._transaction
            i = (i + 1)
        Loop
        If ((Not (Me.GetInitializedAdapter) Is Nothing)  _
                    AndAlso (Not (Me.GetInitializedAdapter.DeleteCommand) Is Nothing)) Then
            Me.GetInitializedAdapter.DeleteCommand.Transaction = Me._transaction
        End If
        If ((Not (Me.GetInitializedAdapter) Is Nothing)  _
                    AndAlso (Not (Me.GetInitializedAdapter.InsertCommand) Is Nothing)) Then
            Me.GetInitializedAdapter.InsertCommand.Transaction = Me._transaction
        End If
        If ((Not (Me.GetInitializedAdapter) Is Nothing)  _
                    AndAlso (Not (Me.GetInitializedAdapter.UpdateCommand) Is Nothing)) Then
            Me.GetInitializedAdapter.UpdateCommand.Transaction = Me._transaction
        End If
    End Sub
    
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
        Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
        tableMapping.SourceTable = "Table"
        tableMapping.DataSetTable = "hs"
        tableMapping.ColumnMappings.Add("uniqueid", "uniqueid")
        tableMapping.ColumnMappings.Add("string_id", "string_id")
        tableMapping.ColumnMappings.Add("patchver_id", "patchver_id")
        tableMapping.ColumnMappings.Add("order_id", "order_id")
        tableMapping.ColumnMappings.Add("int_ord_adj", "int_ord_adj")
        tableMapping.ColumnMappings.Add("str_strh", "str_strh")
        tableMapping.ColumnMappings.Add("dat_strh", "dat_strh")
        tableMapping.ColumnMappings.Add("int_strh", "int_strh")
        Me._adapter.TableMappings.Add(tableMapping)
        Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
        Me._adapter.DeleteCommand.Connection = Me.GetConnection
        Me._adapter.DeleteCommand.CommandText = "DELETE FROM [hs] WHERE (([uniqueid] = @Original_uniqueid) AND ((@IsNull_string_id"& _ 
            " = 1 AND [string_id] IS NULL) OR ([string_id] = @Original_string_id)) AND ([pat"& _ 
            "chver_id] = @Original_patchver_id) AND ([order_id] = @Original_order_id) AND ((@"& _ 
            "IsNull_int_ord_adj = 1 AND [int_ord_adj] IS NULL) OR ([int_ord_adj] = @Original_"& _ 
            "int_ord_adj)) AND ((@IsNull_dat_strh = 1 AND [dat_strh] IS NULL) OR ([d"& _ 
            "at_strh] = @Original_dat_strh)) AND ((@IsNull_int_strh = 1 AND [int_strh] IS NUL"& _ 
            "L) OR ([int_strh] = @Original_int_strh)))"
        Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_uniqueid", Global.System.Data.SqlDbType.BigInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "uniqueid", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_string_id", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "string_id", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_string_id", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "string_id", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_patchver_id", Global.System.Data.SqlDbType.BigInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "patchver_id", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_order_id", Global.System.Data.SqlDbType.BigInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "order_id", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_int_ord_adj", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "int_ord_adj", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_int_ord_adj", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "int_ord_adj", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_dat_strh", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "dat_strh", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_dat_strh", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "dat_strh", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_int_strh", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "int_strh", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_int_strh", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "int_strh", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
        Me._adapter.InsertCommand.Connection = Me.GetConnection
        Me._adapter.InsertCommand.CommandText = "INSERT INTO [hs] ([string_id], [patchver_id], [order_id], [int_ord_adj], [str_str"& _ 
            "h], [dat_strh], [int_strh]) VALUES (@string_id, @patchver_id, @order_id, @int_or"& _ 
            "d_adj, @str_strh, @dat_strh, @int_strh)"
        Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@string_id", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "string_id", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@patchver_id", Global.System.Data.SqlDbType.BigInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "patchver_id", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@order_id", Global.System.Data.SqlDbType.BigInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "order_id", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@int_ord_adj", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "int_ord_adj", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@str_strh", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "str_strh", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@dat_strh", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "dat_strh", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@int_strh", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "int_strh", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
        Me._adapter.UpdateCommand.Connection = Me.GetConnection
        Me._adapter.UpdateCommand.CommandText = "UPDATE [hs] SET [string_id] = @string_id, [patchver_id] = @patchver_id, [order_id"& _ 
            "] = @order_id, [int_ord_adj] = @int_ord_adj, [str_strh] = @str_strh, [dat_strh]"& _ 
            " = @dat_strh, [int_strh] = @int_strh WHERE (([uniqueid] = @Original_uniqueid) AN"& _ 
            "D ((@IsNull_string_id = 1 AND [string_id] IS NULL) OR ([string_id] = @Original_s"& _ 
            "tring_id)) AND ([patchver_id] = @Original_patchver_id) AND ([order_id] = @Origin"& _ 
            "al_order_id) AND ((@IsNull_int_ord_adj = 1 AND [int_ord_adj] IS NULL) OR ([int_"& _ 
            "ord_adj] = @Original_int_ord_adj)) AND ((@IsNull_dat_strh = 1 AND [dat_"& _ 
            "strh] IS NULL) OR ([dat_strh] = @Original_dat_strh)) AND ((@IsNull_int_strh = 1 "& _ 
            "AND [int_strh] IS NULL) OR ([int_strh] = @Original_int_strh)))"
        Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@string_id", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "string_id", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@patchver_id", Global.System.Data.SqlDbType.BigInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "patchver_id", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@order_id", Global.System.Data.SqlDbType.BigInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "order_id", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@int_ord_adj", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "int_ord_adj", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@str_strh", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "str_strh", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@dat_strh", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "dat_strh", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@int_strh", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "int_strh", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_uniqueid", Global.System.Data.SqlDbType.BigInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "uniqueid", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_string_id", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "string_id", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_string_id", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "string_id", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_patchver_id", Global.System.Data.SqlDbType.BigInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "patchver_id", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_order_id", Global.System.Data.SqlDbType.BigInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "order_id", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_int_ord_adj", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "int_ord_adj", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_int_ord_adj", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "int_ord_adj", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_dat_strh", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "dat_strh", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_dat_strh", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "dat_strh", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_int_strh", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "int_strh", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_int_strh", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "int_strh", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@uniqueid", Global.System.Data.SqlDbType.BigInt, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "uniqueid", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitConnection()
        Me._connection = New Global.System.Data.SqlClient.SqlConnection()
        Me._connection.ConnectionString = My.MySettings.Default.norleviaSQLConnectionString
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitCommandCollection()
        Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
        Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
        Me._commandCollection(0).Connection = Me.GetConnection
        Me._commandCollection(0).CommandText = "SELECT uniqueid, string_id, patchver_id, order_id, int_ord_adj, str_strh, dat_str"& _ 
            "h, int_strh FROM hs"
        Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
    Public Function Fill23(ByVal dataTable As Global.NorlaZo.dsAdapters.HelpDataTable) As Integer
        Me.GetInitializedAdapter.SelectCommand = Me.GetCommands()(0)
        If (Me.GetClearBeforeFill = true) Then
            dataTable.Clear
        End If
        Dim returnValue As Integer = Me.GetInitializedAdapter.Fill(dataTable)
        Return returnValue
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
    Public Function [Select]() As Global.NorlaZo.dsAdapters.HelpDataTable
        Me.GetInitializedAdapter.SelectCommand = Me.GetCommands()(0)
        Dim dataTable As Global.NorlaZo.dsAdapters.HelpDataTable = New Global.NorlaZo.dsAdapters.HelpDataTable()
        Me.GetInitializedAdapter.Fill(dataTable)
        Return dataTable
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Function UpdateTable(ByVal dataTable As Global.NorlaZo.dsAdapters.HelpDataTable) As Integer
        Return Me.GetInitializedAdapter.Update(dataTable)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Function UpdateDataSet(ByVal dataSet As Global.NorlaZo.dsAdapters) As Integer
        Return Me.GetInitializedAdapter.Update(dataSet, "hs")
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Function UpdateRow(ByVal dataRow As Global.System.Data.DataRow) As Integer
        Return Me.GetInitializedAdapter.Update(New Global.System.Data.DataRow() {dataRow})
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Function UpdateRows(ByVal dataRows() As Global.System.Data.DataRow) As Integer
        Return Me.GetInitializedAdapter.Update(dataRows)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
    Public Function Delete(ByVal Original_uniqueid As Long, ByVal Original_string_id As String, ByVal Original_patchver_id As Long, ByVal Original_order_id As Long, ByVal Original_int_ord_adj As Global.System.Nullable(Of Single), ByVal Original_dat_strh As Global.System.Nullable(Of Date), ByVal Original_int_strh As Global.System.Nullable(Of Date)) As Integer
        Me.GetInitializedAdapter.DeleteCommand.Parameters(0).Value = CType(Original_uniqueid,Long)
        If (Original_string_id Is Nothing) Then
            Me.GetInitializedAdapter.DeleteCommand.Parameters(1).Value = CType(1,Object)
            Me.GetInitializedAdapter.DeleteCommand.Parameters(2).Value = Global.System.DBNull.Value
        Else
            Me.GetInitializedAdapter.DeleteCommand.Parameters(1).Value = CType(0,Object)
            Me.GetInitializedAdapter.DeleteCommand.Parameters(2).Value = CType(Original_string_id,String)
        End If
        Me.GetInitializedAdapter.DeleteCommand.Parameters(3).Value = CType(Original_patchver_id,Long)
        Me.GetInitializedAdapter.DeleteCommand.Parameters(4).Value = CType(Original_order_id,Long)
        If (Original_int_ord_adj.HasValue = true) Then
            Me.GetInitializedAdapter.DeleteCommand.Parameters(5).Value = CType(0,Object)
            Me.GetInitializedAdapter.DeleteCommand.Parameters(6).Value = CType(Original_int_ord_adj.Value,Single)
        Else
            Me.GetInitializedAdapter.DeleteCommand.Parameters(5).Value = CType(1,Object)
            Me.GetInitializedAdapter.DeleteCommand.Parameters(6).Value = Global.System.DBNull.Value
        End If
        If (Original_dat_strh.HasValue = true) Then
            Me.GetInitializedAdapter.DeleteCommand.Parameters(7).Value = CType(0,Object)
            Me.GetInitializedAdapter.DeleteCommand.Parameters(8).Value = CType(Original_dat_strh.Value,Date)
        Else
            Me.GetInitializedAdapter.DeleteCommand.Parameters(7).Value = CType(1,Object)
            Me.GetInitializedAdapter.DeleteCommand.Parameters(8).Value = Global.System.DBNull.Value
        End If
        If (Original_int_strh.HasValue = true) Then
            Me.GetInitializedAdapter.DeleteCommand.Parameters(9).Value = CType(0,Object)
            Me.GetInitializedAdapter.DeleteCommand.Parameters(10).Value = CType(Original_int_strh.Value,Date)
        Else
            Me.GetInitializedAdapter.DeleteCommand.Parameters(9).Value = CType(1,Object)
            Me.GetInitializedAdapter.DeleteCommand.Parameters(10).Value = Global.System.DBNull.Value
        End If
        Dim previousConnectionState As Global.System.Data.ConnectionState = Me.GetInitializedAdapter.DeleteCommand.Connection.State
        If ((Me.GetInitializedAdapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                    <> Global.System.Data.ConnectionState.Open) Then
            Me.GetInitializedAdapter.DeleteCommand.Connection.Open
        End If
        Try 
            Dim returnValue As Integer = Me.GetInitializedAdapter.DeleteCommand.ExecuteNonQuery
            Return returnValue
        Finally
            If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                Me.GetInitializedAdapter.DeleteCommand.Connection.Close
            End If
        End Try
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
    Public Function Insert(ByVal string_id As String, ByVal patchver_id As Long, ByVal order_id As Long, ByVal int_ord_adj As Global.System.Nullable(Of Single), ByVal str_strh As String, ByVal dat_strh As Global.System.Nullable(Of Date), ByVal int_strh As Global.System.Nullable(Of Date)) As Integer
        If (string_id Is Nothing) Then
            Me.GetInitializedAdapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
        Else
            Me.GetInitializedAdapter.InsertCommand.Parameters(0).Value = CType(string_id,String)
        End If
        Me.GetInitializedAdapter.InsertCommand.Parameters(1).Value = CType(patchver_id,Long)
        Me.GetInitializedAdapter.InsertCommand.Parameters(2).Value = CType(order_id,Long)
        If (int_ord_adj.HasValue = true) Then
            Me.GetInitializedAdapter.InsertCommand.Parameters(3).Value = CType(int_ord_adj.Value,Single)
        Else
            Me.GetInitializedAdapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
        End If
        If (str_strh Is Nothing) Then
            Me.GetInitializedAdapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
        Else
            Me.GetInitializedAdapter.InsertCommand.Parameters(4).Value = CType(str_strh,String)
        End If
        If (dat_strh.HasValue = true) Then
            Me.GetInitializedAdapter.InsertCommand.Parameters(5).Value = CType(dat_strh.Value,Date)
        Else
            Me.GetInitializedAdapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
        End If
        If (int_strh.HasValue = true) Then
            Me.GetInitializedAdapter.InsertCommand.Parameters(6).Value = CType(int_strh.Value,Date)
        Else
            Me.GetInitializedAdapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
        End If
        Dim previousConnectionState As Global.System.Data.ConnectionState = Me.GetInitializedAdapter.InsertCommand.Connection.State
        If ((Me.GetInitializedAdapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                    <> Global.System.Data.ConnectionState.Open) Then
            Me.GetInitializedAdapter.InsertCommand.Connection.Open
        End If
        Try 
            Dim returnValue As Integer = Me.GetInitializedAdapter.InsertCommand.ExecuteNonQuery
            Return returnValue
        Finally
            If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                Me.GetInitializedAdapter.InsertCommand.Connection.Close
            End If
        End Try
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
    Public Overloads Function Update(ByVal string_id As String, ByVal patchver_id As Long, ByVal order_id As Long, ByVal int_ord_adj As Global.System.Nullable(Of Single), ByVal str_strh As String, ByVal dat_strh As Global.System.Nullable(Of Date), ByVal int_strh As Global.System.Nullable(Of Date), ByVal Original_uniqueid As Long, ByVal Original_string_id As String, ByVal Original_patchver_id As Long, ByVal Original_order_id As Long, ByVal Original_int_ord_adj As Global.System.Nullable(Of Single), ByVal Original_dat_strh As Global.System.Nullable(Of Date), ByVal Original_int_strh As Global.System.Nullable(Of Date), ByVal uniqueid As Long) As Integer
        If (string_id Is Nothing) Then
            Me.GetInitializedAdapter.UpdateCommand.Parameters(0).Value = Global.System.DBNull.Value
        Else
            Me.GetInitializedAdapter.UpdateCommand.Parameters(0).Value = CType(string_id,String)
        End If
        Me.GetInitializedAdapter.UpdateCommand.Parameters(1).Value = CType(patchver_id,Long)
        Me.GetInitializedAdapter.UpdateCommand.Parameters(2).Value = CType(order_id,Long)
        If (int_ord_adj.HasValue = true) Then
            Me.GetInitializedAdapter.UpdateCommand.Parameters(3).Value = CType(int_ord_adj.Value,Single)
        Else
            Me.GetInitializedAdapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
        End If
        If (str_strh Is Nothing) Then
            Me.GetInitializedAdapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
        Else
            Me.GetInitializedAdapter.UpdateCommand.Parameters(4).Value = CType(str_strh,String)
        End If
        If (dat_strh.HasValue = true) Then
            Me.GetInitializedAdapter.UpdateCommand.Parameters(5).Value = CType(dat_strh.Value,Date)
        Else
            Me.GetInitializedAdapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
        End If
        If (int_strh.HasValue = true) Then
            Me.GetInitializedAdapter.UpdateCommand.Parameters(6).Value = CType(int_strh.Value,Date)
        Else
            Me.GetInitializedAdapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
        End If
        Me.GetInitializedAdapter.UpdateCommand.Parameters(7).Value = CType(Original_uniqueid,Long)
        If (Original_string_id Is Nothing) Then
            Me.GetInitializedAdapter.UpdateCommand.Parameters(8).Value = CType(1,Object)
            Me.GetInitializedAdapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
        Else
            Me.GetInitializedAdapter.UpdateCommand.Parameters(8).Value = CType(0,Object)
            Me.GetInitializedAdapter.UpdateCommand.Parameters(9).Value = CType(Original_string_id,String)
        End If
        Me.GetInitializedAdapter.UpdateCommand.Parameters(10).Value = CType(Original_patchver_id,Long)
        Me.GetInitializedAdapter.UpdateCommand.Parameters(11).Value = CType(Original_order_id,Long)
        If (Original_int_ord_adj.HasValue = true) Then
            Me.GetInitializedAdapter.UpdateCommand.Parameters(12).Value = CType(0,Object)
            Me.GetInitializedAdapter.UpdateCommand.Parameters(13).Value = CType(Original_int_ord_adj.Value,Single)
        Else
            Me.GetInitializedAdapter.UpdateCommand.Parameters(12).Value = CType(1,Object)
            Me.GetInitializedAdapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
        End If
        If (Original_dat_strh.HasValue = true) Then
            Me.GetInitializedAdapter.UpdateCommand.Parameters(14).Value = CType(0,Object)
            Me.GetInitializedAdapter.UpdateCommand.Parameters(15).Value = CType(Original_dat_strh.Value,Date)
        Else
            Me.GetInitializedAdapter.UpdateCommand.Parameters(14).Value = CType(1,Object)
            Me.GetInitializedAdapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
        End If
        If (Original_int_strh.HasValue = true) Then
            Me.GetInitializedAdapter.UpdateCommand.Parameters(16).Value = CType(0,Object)
            Me.GetInitializedAdapter.UpdateCommand.Parameters(17).Value = CType(Original_int_strh.Value,Date)
        Else
            Me.GetInitializedAdapter.UpdateCommand.Parameters(16).Value = CType(1,Object)
            Me.GetInitializedAdapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
        End If
        Me.GetInitializedAdapter.UpdateCommand.Parameters(18).Value = CType(uniqueid,Long)
        Dim previousConnectionState As Global.System.Data.ConnectionState = Me.GetInitializedAdapter.UpdateCommand.Connection.State
        If ((Me.GetInitializedAdapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                    <> Global.System.Data.ConnectionState.Open) Then
            Me.GetInitializedAdapter.UpdateCommand.Connection.Open
        End If
        Dim returnValue As Integer
        Try 
            returnValue = Me.GetInitializedAdapter.UpdateCommand.ExecuteNonQuery
        Finally
            If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                Me.GetInitializedAdapter.UpdateCommand.Connection.Close
            End If
        End Try
        Return returnValue
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
    Public Overloads Function Update(ByVal string_id As String, ByVal patchver_id As Long, ByVal order_id As Long, ByVal int_ord_adj As Global.System.Nullable(Of Single), ByVal str_strh As String, ByVal dat_strh As Global.System.Nullable(Of Date), ByVal int_strh As Global.System.Nullable(Of Date), ByVal Original_uniqueid As Long, ByVal Original_string_id As String, ByVal Original_patchver_id As Long, ByVal Original_order_id As Long, ByVal Original_int_ord_adj As Global.System.Nullable(Of Single), ByVal Original_dat_strh As Global.System.Nullable(Of Date), ByVal Original_int_strh As Global.System.Nullable(Of Date)) As Integer
        Return Me.Update(string_id, patchver_id, order_id, int_ord_adj, str_strh, dat_strh, int_strh, Original_uniqueid, Original_string_id, Original_patchver_id, Original_order_id, Original_int_ord_adj, Original_dat_strh, Original_int_strh, Original_uniqueid)
    End Function
End Class
