Option Strict Off
Option Explicit On

'''<summary>
'''Represents the connection and commands used to retrieve and save data.
'''</summary>
<Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
 Global.System.ComponentModel.DataObjectAttribute(true),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
    ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")>  _
Public NotInheritable Class EntityTableAdapter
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
    
    Protected Friend Function GetAdapter() As Global.System.Data.SqlClient.SqlDataAdapter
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
        If (Not (Me.GetAdapter().InsertCommand) Is Nothing) Then
            Me.GetAdapter().InsertCommand.Connection = value
        End If
        If (Not (Me.GetAdapter().DeleteCommand) Is Nothing) Then
            Me.GetAdapter().DeleteCommand.Connection = value
        End If
        If (Not (Me.GetAdapter().UpdateCommand) Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Connection = value
        End If
        Dim i As Integer = 0
        Do While (i < Me.GetCommands().Length)
            If (Not (Me.GetCommands()(i)) Is Nothing) Then
                CType(Me.GetCommands()(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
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
        Do While (i < Me.GetCommands().Length)
            Me.GetCommands()(i).Transaction = Me._transaction
            i = (i + 1)
        Loop
        If ((Not (Me.GetAdapter()) Is Nothing)  _
                    AndAlso (Not (Me.GetAdapter().DeleteCommand) Is Nothing)) Then
            Me.GetAdapter().DeleteCommand.Transaction = Me._transaction
        End If
        If ((Not (Me.GetAdapter()) Is Nothing)  _
                    AndAlso (Not (Me.GetAdapter().InsertCommand) Is Nothing)) Then
            Me.GetAdapter().InsertCommand.Transaction = Me._transaction
        End If
        If ((Not (Me.GetAdapter()) Is Nothing)  _
                    AndAlso (Not (Me.GetAdapter().UpdateCommand) Is Nothing)) Then
            Me.GetAdapter().UpdateCommand.Transaction = Me._transaction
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
        Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter
        Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping
        tableMapping.SourceTable = "Table"
        tableMapping.DataSetTable = "LKP_PACKAGE_RATE"
        tableMapping.ColumnMappings.Add("LPCK_ID", "LPCK_ID")
        tableMapping.ColumnMappings.Add("LKP_PACK_DTIMECHANGED", "LKP_PACK_DTIMECHANGED")
        tableMapping.ColumnMappings.Add("LKP_PACK_DTIMECREATED", "LKP_PACK_DTIMECREATED")
        tableMapping.ColumnMappings.Add("LKP_USER_SNAMECHANGED", "LKP_USER_SNAMECHANGED")
        tableMapping.ColumnMappings.Add("LKP_USER_SNAMECREATED", "LKP_USER_SNAMECREATED")
        tableMapping.ColumnMappings.Add("LPCK_NREF", "LPCK_NREF")
        tableMapping.ColumnMappings.Add("LPCK_NPCKRATE_MOD_1_VALUE", "LPCK_NPCKRATE_MOD_1_VALUE")
        tableMapping.ColumnMappings.Add("LPCK_NPCKRATE_MOD_2_VALUE", "LPCK_NPCKRATE_MOD_2_VALUE")
        tableMapping.ColumnMappings.Add("LPCK_NPCKRATE_MOD_3_VALUE", "LPCK_NPCKRATE_MOD_3_VALUE")
        Me._adapter.TableMappings.Add(tableMapping)
        Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand
        Me._adapter.DeleteCommand.Connection = Me.GetConnection()
        Me._adapter.DeleteCommand.CommandText = "[dbo].[spAdminLang_LKP_PACKAGE_RATE_DelByPK]"
        Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.StoredProcedure
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LPCK_ID", Global.System.Data.SqlDbType.BigInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LPCK_ID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LKP_PACK_DTIMECHANGED_Original", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LKP_PACK_DTIMECHANGED", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LKP_PACK_DTIMECREATED_IsNull", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LKP_PACK_DTIMECREATED", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LKP_PACK_DTIMECREATED_Original", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LKP_PACK_DTIMECREATED", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LKP_USER_SNAMECHANGED_IsNull", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LKP_USER_SNAMECHANGED", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LKP_USER_SNAMECHANGED_Original", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LKP_USER_SNAMECHANGED", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LKP_USER_SNAMECREATED_Original", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LKP_USER_SNAMECREATED", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LPCK_NREF_IsNull", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LPCK_NREF", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LPCK_NREF_Original", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LPCK_NREF", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LPCK_NPCKRATE_MOD_1_VALUE_Original", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LPCK_NPCKRATE_MOD_1_VALUE", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LPCK_NPCKRATE_MOD_2_VALUE_Original", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LPCK_NPCKRATE_MOD_2_VALUE", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LPCK_NPCKRATE_MOD_3_VALUE_Original", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LPCK_NPCKRATE_MOD_3_VALUE", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand
        Me._adapter.InsertCommand.Connection = Me.GetConnection()
        Me._adapter.InsertCommand.CommandText = "[dbo].[spAdminLang_LKP_PACKAGE_RATE_Insert]"
        Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.StoredProcedure
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LKP_PACK_DTIMECHANGED", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LKP_PACK_DTIMECHANGED", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LKP_PACK_DTIMECREATED", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LKP_PACK_DTIMECREATED", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LKP_USER_SNAMECHANGED", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LKP_USER_SNAMECHANGED", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LKP_USER_SNAMECREATED", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LKP_USER_SNAMECREATED", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LPCK_NREF", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LPCK_NREF", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LPCK_NPCKRATE_MOD_1_VALUE", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LPCK_NPCKRATE_MOD_1_VALUE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LPCK_NPCKRATE_MOD_2_VALUE", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LPCK_NPCKRATE_MOD_2_VALUE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LPCK_NPCKRATE_MOD_3_VALUE", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LPCK_NPCKRATE_MOD_3_VALUE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand
        Me._adapter.UpdateCommand.Connection = Me.GetConnection()
        Me._adapter.UpdateCommand.CommandText = "[dbo].[spAdminLang_LKP_PACKAGE_RATE_Update]"
        Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.StoredProcedure
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LKP_PACK_DTIMECHANGED", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LKP_PACK_DTIMECHANGED", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LKP_PACK_DTIMECREATED", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LKP_PACK_DTIMECREATED", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LKP_USER_SNAMECHANGED", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LKP_USER_SNAMECHANGED", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LKP_USER_SNAMECREATED", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LKP_USER_SNAMECREATED", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LPCK_NREF", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LPCK_NREF", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LPCK_NPCKRATE_MOD_1_VALUE", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LPCK_NPCKRATE_MOD_1_VALUE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LPCK_NPCKRATE_MOD_2_VALUE", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LPCK_NPCKRATE_MOD_2_VALUE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LPCK_NPCKRATE_MOD_3_VALUE", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LPCK_NPCKRATE_MOD_3_VALUE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LPCK_ID", Global.System.Data.SqlDbType.BigInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LPCK_ID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LKP_PACK_DTIMECHANGED_Original", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LKP_PACK_DTIMECHANGED", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LKP_PACK_DTIMECREATED_IsNull", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LKP_PACK_DTIMECREATED", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LKP_PACK_DTIMECREATED_Original", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LKP_PACK_DTIMECREATED", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LKP_USER_SNAMECHANGED_IsNull", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LKP_USER_SNAMECHANGED", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LKP_USER_SNAMECHANGED_Original", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LKP_USER_SNAMECHANGED", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LKP_USER_SNAMECREATED_Original", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LKP_USER_SNAMECREATED", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LPCK_NREF_IsNull", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LPCK_NREF", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LPCK_NREF_Original", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LPCK_NREF", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LPCK_NPCKRATE_MOD_1_VALUE_Original", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LPCK_NPCKRATE_MOD_1_VALUE", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LPCK_NPCKRATE_MOD_2_VALUE_Original", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LPCK_NPCKRATE_MOD_2_VALUE", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LPCK_NPCKRATE_MOD_3_VALUE_Original", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LPCK_NPCKRATE_MOD_3_VALUE", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LPCK_ID", Global.System.Data.SqlDbType.BigInt, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "LPCK_ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitConnection()
        Me._connection = New Global.System.Data.SqlClient.SqlConnection
        Me._connection.ConnectionString = Global.NorlaZo.My.MySettings.Default.norleviaSQLConnectionString
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitCommandCollection()
        Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
        Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand
        Me._commandCollection(0).Connection = Me.GetConnection()
        Me._commandCollection(0).CommandText = "[dbo].[spAdminLang_LKP_PACKAGE_RATE_SelAll]"
        Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
    Public Function Fill4(ByVal dataTable As Global.NorlaZo.dsAdapters.LKP_PACKAGE_RATEDataTable) As Integer
        Me.GetAdapter().SelectCommand = Me.GetCommands()(0)
        If (Me.GetClearBeforeFill() = true) Then
            dataTable.Clear
        End If
        Dim returnValue As Integer = Me.GetAdapter().Fill(dataTable)
        Return returnValue
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
    Public Function GetData() As Global.NorlaZo.dsAdapters.LKP_PACKAGE_RATEDataTable
        Me.GetAdapter().SelectCommand = Me.GetCommands()(0)
        Dim dataTable As Global.NorlaZo.dsAdapters.LKP_PACKAGE_RATEDataTable = New Global.NorlaZo.dsAdapters.LKP_PACKAGE_RATEDataTable
        Me.GetAdapter().Fill(dataTable)
        Return dataTable
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Function Update6(ByVal dataTable As Global.NorlaZo.dsAdapters.LKP_PACKAGE_RATEDataTable) As Integer
        Return Me.GetAdapter().Update(dataTable)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Function Update5(ByVal dataSet As Global.NorlaZo.dsAdapters) As Integer
        Return Me.GetAdapter().Update(dataSet, "LKP_PACKAGE_RATE")
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Function Update4(ByVal dataRow As Global.System.Data.DataRow) As Integer
        Return Me.GetAdapter().Update(New Global.System.Data.DataRow() {dataRow})
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Function Update8(ByVal dataRows() As Global.System.Data.DataRow) As Integer
        Return Me.GetAdapter().Update(dataRows)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
    Public Function Delete(ByVal Original_LPCK_ID As Long, ByVal Original_LKP_PACK_DTIMECHANGED As Date, ByVal Original_LKP_PACK_DTIMECREATED As Global.System.Nullable(Of Date), ByVal Original_LKP_USER_SNAMECHANGED As String, ByVal Original_LKP_USER_SNAMECREATED As Integer, ByVal Original_LPCK_NREF As Global.System.Nullable(Of Short), ByVal Original_LPCK_NPCKRATE_MOD_1_VALUE As Short, ByVal Original_LPCK_NPCKRATE_MOD_2_VALUE As String, ByVal Original_LPCK_NPCKRATE_MOD_3_VALUE As Integer) As Integer
        Me.GetAdapter().DeleteCommand.Parameters(0).Value = CType(Original_LPCK_ID,Long)
        Me.GetAdapter().DeleteCommand.Parameters(1).Value = CType(Original_LKP_PACK_DTIMECHANGED,Date)
        If (Original_LKP_PACK_DTIMECREATED.HasValue = true) Then
            Me.GetAdapter().DeleteCommand.Parameters(2).Value = CType(0,Object)
            Me.GetAdapter().DeleteCommand.Parameters(3).Value = CType(Original_LKP_PACK_DTIMECREATED.Value,Date)
        Else
            Me.GetAdapter().DeleteCommand.Parameters(2).Value = CType(1,Object)
            Me.GetAdapter().DeleteCommand.Parameters(3).Value = Global.System.DBNull.Value
        End If
        If (Original_LKP_USER_SNAMECHANGED Is Nothing) Then
            Me.GetAdapter().DeleteCommand.Parameters(4).Value = CType(1,Object)
            Me.GetAdapter().DeleteCommand.Parameters(5).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().DeleteCommand.Parameters(4).Value = CType(0,Object)
            Me.GetAdapter().DeleteCommand.Parameters(5).Value = CType(Original_LKP_USER_SNAMECHANGED,String)
        End If
        Me.GetAdapter().DeleteCommand.Parameters(6).Value = CType(Original_LKP_USER_SNAMECREATED,Integer)
        If (Original_LPCK_NREF.HasValue = true) Then
            Me.GetAdapter().DeleteCommand.Parameters(7).Value = CType(0,Object)
            Me.GetAdapter().DeleteCommand.Parameters(8).Value = CType(Original_LPCK_NREF.Value,Short)
        Else
            Me.GetAdapter().DeleteCommand.Parameters(7).Value = CType(1,Object)
            Me.GetAdapter().DeleteCommand.Parameters(8).Value = Global.System.DBNull.Value
        End If
        Me.GetAdapter().DeleteCommand.Parameters(9).Value = CType(Original_LPCK_NPCKRATE_MOD_1_VALUE,Short)
        If (Original_LPCK_NPCKRATE_MOD_2_VALUE Is Nothing) Then
            Throw New Global.System.ArgumentNullException("Original_LPCK_NPCKRATE_MOD_2_VALUE")
        Else
            Me.GetAdapter().DeleteCommand.Parameters(10).Value = CType(Original_LPCK_NPCKRATE_MOD_2_VALUE,String)
        End If
        Me.GetAdapter().DeleteCommand.Parameters(11).Value = CType(Original_LPCK_NPCKRATE_MOD_3_VALUE,Integer)
        Dim previousConnectionState As Global.System.Data.ConnectionState = Me.GetAdapter().DeleteCommand.Connection.State
        If ((Me.GetAdapter().DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                    <> Global.System.Data.ConnectionState.Open) Then
            Me.GetAdapter().DeleteCommand.Connection.Open
        End If
        Try 
            Dim returnValue As Integer = Me.GetAdapter().DeleteCommand.ExecuteNonQuery
            Return returnValue
        Finally
            If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                Me.GetAdapter().DeleteCommand.Connection.Close
            End If
        End Try
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
    Public Function Insert(ByVal LKP_PACK_DTIMECHANGED As Date, ByVal LKP_PACK_DTIMECREATED As Global.System.Nullable(Of Date), ByVal LKP_USER_SNAMECHANGED As String, ByVal LKP_USER_SNAMECREATED As Integer, ByVal LPCK_NREF As Global.System.Nullable(Of Short), ByVal LPCK_NPCKRATE_MOD_1_VALUE As Short, ByVal LPCK_NPCKRATE_MOD_2_VALUE As String, ByVal LPCK_NPCKRATE_MOD_3_VALUE As Integer) As Integer
        Me.GetAdapter().InsertCommand.Parameters(0).Value = CType(LKP_PACK_DTIMECHANGED,Date)
        If (LKP_PACK_DTIMECREATED.HasValue = true) Then
            Me.GetAdapter().InsertCommand.Parameters(1).Value = CType(LKP_PACK_DTIMECREATED.Value,Date)
        Else
            Me.GetAdapter().InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
        End If
        If (LKP_USER_SNAMECHANGED Is Nothing) Then
            Me.GetAdapter().InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().InsertCommand.Parameters(2).Value = CType(LKP_USER_SNAMECHANGED,String)
        End If
        Me.GetAdapter().InsertCommand.Parameters(3).Value = CType(LKP_USER_SNAMECREATED,Integer)
        If (LPCK_NREF.HasValue = true) Then
            Me.GetAdapter().InsertCommand.Parameters(4).Value = CType(LPCK_NREF.Value,Short)
        Else
            Me.GetAdapter().InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
        End If
        Me.GetAdapter().InsertCommand.Parameters(5).Value = CType(LPCK_NPCKRATE_MOD_1_VALUE,Short)
        If (LPCK_NPCKRATE_MOD_2_VALUE Is Nothing) Then
            Throw New Global.System.ArgumentNullException("LPCK_NPCKRATE_MOD_2_VALUE")
        Else
            Me.GetAdapter().InsertCommand.Parameters(6).Value = CType(LPCK_NPCKRATE_MOD_2_VALUE,String)
        End If
        Me.GetAdapter().InsertCommand.Parameters(7).Value = CType(LPCK_NPCKRATE_MOD_3_VALUE,Integer)
        Dim previousConnectionState As Global.System.Data.ConnectionState = Me.GetAdapter().InsertCommand.Connection.State
        If ((Me.GetAdapter().InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                    <> Global.System.Data.ConnectionState.Open) Then
            Me.GetAdapter().InsertCommand.Connection.Open
        End If
        Try 
            Dim returnValue As Integer = Me.GetAdapter().InsertCommand.ExecuteNonQuery
            Return returnValue
        Finally
            If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                Me.GetAdapter().InsertCommand.Connection.Close
            End If
        End Try
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
    Public Function Update3(ByVal LKP_PACK_DTIMECHANGED As Date, ByVal LKP_PACK_DTIMECREATED As Global.System.Nullable(Of Date), ByVal LKP_USER_SNAMECHANGED As String, ByVal LKP_USER_SNAMECREATED As Integer, ByVal LPCK_NREF As Global.System.Nullable(Of Short), ByVal LPCK_NPCKRATE_MOD_1_VALUE As Short, ByVal LPCK_NPCKRATE_MOD_2_VALUE As String, ByVal LPCK_NPCKRATE_MOD_3_VALUE As Integer, ByVal Original_LPCK_ID As Long, ByVal Original_LKP_PACK_DTIMECHANGED As Date, ByVal Original_LKP_PACK_DTIMECREATED As Global.System.Nullable(Of Date), ByVal Original_LKP_USER_SNAMECHANGED As String, ByVal Original_LKP_USER_SNAMECREATED As Integer, ByVal Original_LPCK_NREF As Global.System.Nullable(Of Short), ByVal Original_LPCK_NPCKRATE_MOD_1_VALUE As Short, ByVal Original_LPCK_NPCKRATE_MOD_2_VALUE As String, ByVal Original_LPCK_NPCKRATE_MOD_3_VALUE As Integer, ByVal LPCK_ID As Long) As Integer
        Me.GetAdapter().UpdateCommand.Parameters(0).Value = CType(LKP_PACK_DTIMECHANGED,Date)
        If (LKP_PACK_DTIMECREATED.HasValue = true) Then
            Me.GetAdapter().UpdateCommand.Parameters(1).Value = CType(LKP_PACK_DTIMECREATED.Value,Date)
        Else
            Me.GetAdapter().UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
        End If
        If (LKP_USER_SNAMECHANGED Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(2).Value = CType(LKP_USER_SNAMECHANGED,String)
        End If
        Me.GetAdapter().UpdateCommand.Parameters(3).Value = CType(LKP_USER_SNAMECREATED,Integer)
        If (LPCK_NREF.HasValue = true) Then
            Me.GetAdapter().UpdateCommand.Parameters(4).Value = CType(LPCK_NREF.Value,Short)
        Else
            Me.GetAdapter().UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
        End If
        Me.GetAdapter().UpdateCommand.Parameters(5).Value = CType(LPCK_NPCKRATE_MOD_1_VALUE,Short)
        If (LPCK_NPCKRATE_MOD_2_VALUE Is Nothing) Then
            Throw New Global.System.ArgumentNullException("LPCK_NPCKRATE_MOD_2_VALUE")
        Else
            Me.GetAdapter().UpdateCommand.Parameters(6).Value = CType(LPCK_NPCKRATE_MOD_2_VALUE,String)
        End If
        Me.GetAdapter().UpdateCommand.Parameters(7).Value = CType(LPCK_NPCKRATE_MOD_3_VALUE,Integer)
        Me.GetAdapter().UpdateCommand.Parameters(8).Value = CType(Original_LPCK_ID,Long)
        Me.GetAdapter().UpdateCommand.Parameters(9).Value = CType(Original_LKP_PACK_DTIMECHANGED,Date)
        If (Original_LKP_PACK_DTIMECREATED.HasValue = true) Then
            Me.GetAdapter().UpdateCommand.Parameters(10).Value = CType(0,Object)
            Me.GetAdapter().UpdateCommand.Parameters(11).Value = CType(Original_LKP_PACK_DTIMECREATED.Value,Date)
        Else
            Me.GetAdapter().UpdateCommand.Parameters(10).Value = CType(1,Object)
            Me.GetAdapter().UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
        End If
        If (Original_LKP_USER_SNAMECHANGED Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(12).Value = CType(1,Object)
            Me.GetAdapter().UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(12).Value = CType(0,Object)
            Me.GetAdapter().UpdateCommand.Parameters(13).Value = CType(Original_LKP_USER_SNAMECHANGED,String)
        End If
        Me.GetAdapter().UpdateCommand.Parameters(14).Value = CType(Original_LKP_USER_SNAMECREATED,Integer)
        If (Original_LPCK_NREF.HasValue = true) Then
            Me.GetAdapter().UpdateCommand.Parameters(15).Value = CType(0,Object)
            Me.GetAdapter().UpdateCommand.Parameters(16).Value = CType(Original_LPCK_NREF.Value,Short)
        Else
            Me.GetAdapter().UpdateCommand.Parameters(15).Value = CType(1,Object)
            Me.GetAdapter().UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
        End If
        Me.GetAdapter().UpdateCommand.Parameters(17).Value = CType(Original_LPCK_NPCKRATE_MOD_1_VALUE,Short)
        If (Original_LPCK_NPCKRATE_MOD_2_VALUE Is Nothing) Then
            Throw New Global.System.ArgumentNullException("Original_LPCK_NPCKRATE_MOD_2_VALUE")
        Else
            Me.GetAdapter().UpdateCommand.Parameters(18).Value = CType(Original_LPCK_NPCKRATE_MOD_2_VALUE,String)
        End If
        Me.GetAdapter().UpdateCommand.Parameters(19).Value = CType(Original_LPCK_NPCKRATE_MOD_3_VALUE,Integer)
        Me.GetAdapter().UpdateCommand.Parameters(20).Value = CType(LPCK_ID,Long)
        Dim previousConnectionState As Global.System.Data.ConnectionState = Me.GetAdapter().UpdateCommand.Connection.State
        If ((Me.GetAdapter().UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                    <> Global.System.Data.ConnectionState.Open) Then
            Me.GetAdapter().UpdateCommand.Connection.Open
        End If
        Try 
            Dim returnValue As Integer = Me.GetAdapter().UpdateCommand.ExecuteNonQuery
            Return returnValue
        Finally
            If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                Me.GetAdapter().UpdateCommand.Connection.Close
            End If
        End Try
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
    Public Function Update7(ByVal LKP_PACK_DTIMECHANGED As Date, ByVal LKP_PACK_DTIMECREATED As Global.System.Nullable(Of Date), ByVal LKP_USER_SNAMECHANGED As String, ByVal LKP_USER_SNAMECREATED As Integer, ByVal LPCK_NREF As Global.System.Nullable(Of Short), ByVal LPCK_NPCKRATE_MOD_1_VALUE As Short, ByVal LPCK_NPCKRATE_MOD_2_VALUE As String, ByVal LPCK_NPCKRATE_MOD_3_VALUE As Integer, ByVal Original_LPCK_ID As Long, ByVal Original_LKP_PACK_DTIMECHANGED As Date, ByVal Original_LKP_PACK_DTIMECREATED As Global.System.Nullable(Of Date), ByVal Original_LKP_USER_SNAMECHANGED As String, ByVal Original_LKP_USER_SNAMECREATED As Integer, ByVal Original_LPCK_NREF As Global.System.Nullable(Of Short), ByVal Original_LPCK_NPCKRATE_MOD_1_VALUE As Short, ByVal Original_LPCK_NPCKRATE_MOD_2_VALUE As String, ByVal Original_LPCK_NPCKRATE_MOD_3_VALUE As Integer) As Integer
        Return Me.Update3(LKP_PACK_DTIMECHANGED, LKP_PACK_DTIMECREATED, LKP_USER_SNAMECHANGED, LKP_USER_SNAMECREATED, LPCK_NREF, LPCK_NPCKRATE_MOD_1_VALUE, LPCK_NPCKRATE_MOD_2_VALUE, LPCK_NPCKRATE_MOD_3_VALUE, Original_LPCK_ID, Original_LKP_PACK_DTIMECHANGED, Original_LKP_PACK_DTIMECREATED, Original_LKP_USER_SNAMECHANGED, Original_LKP_USER_SNAMECREATED, Original_LPCK_NREF, Original_LPCK_NPCKRATE_MOD_1_VALUE, Original_LPCK_NPCKRATE_MOD_2_VALUE, Original_LPCK_NPCKRATE_MOD_3_VALUE, Original_LPCK_ID)
    End Function
End Class
