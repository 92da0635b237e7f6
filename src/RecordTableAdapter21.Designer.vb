Option Strict Off
Option Explicit On

'''<summary>
'''Represents the connection and commands used to retrieve and save data.
'''</summary>
<Global.System.ComponentModel.DataObjectAttribute(true),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
 Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
    ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Public NotInheritable Class RecordTableAdapter21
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
        If (Not (Me.GetAdapter.InsertCommand) Is Nothing) Then
            Me.GetAdapter.InsertCommand.Connection = value
        End If
        If (Not (Me.GetAdapter.DeleteCommand) Is Nothing) Then
            Me.GetAdapter.DeleteCommand.Connection = value
        End If
        If (Not (Me.GetAdapter.UpdateCommand) Is Nothing) Then
            Me.GetAdapter.UpdateCommand.Connection = value
        End If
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
        Me._transaction = value
        Dim i As Integer = 0
        Do While (i < Me.GetCommands.Length)
            Me.GetCommands(i).Transaction = Me._transaction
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
        tableMapping.DataSetTable = "ic"
        tableMapping.ColumnMappings.Add("_id", "_id")
        tableMapping.ColumnMappings.Add("_ICValueID", "_ICValueID")
        tableMapping.ColumnMappings.Add("_ICValueMoneyValue", "_ICValueMoneyValue")
        tableMapping.ColumnMappings.Add("_ICValueRef", "_ICValueRef")
        tableMapping.ColumnMappings.Add("_ICValueLangID", "_ICValueLangID")
        tableMapping.ColumnMappings.Add("_ICValueName", "_ICValueName")
        tableMapping.ColumnMappings.Add("_ICValueCustom", "_ICValueCustom")
        tableMapping.ColumnMappings.Add("_ICValueActive", "_ICValueActive")
        Me._adapter.TableMappings.Add(tableMapping)
        Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand
        Me._adapter.DeleteCommand.Connection = Me.GetConnection
        Me._adapter.DeleteCommand.CommandText = "DELETE FROM [tblNorleviaItemCustomValues] WHERE (([_id] = @Original__id) AND (([_"& _ 
            "ICValueID] = @Original__ICValueID) OR ([_ICValueID] IS NULL AND @Original__ICVal"& _ 
            "ueID IS NULL)) AND (([_ICValueMoneyValue] = @Original__ICValueMoneyValue) OR (["& _ 
            "_ICValueMoneyValue] IS NULL AND @Original__ICValueMoneyValue IS NULL)) AND (([_I"& _ 
            "CValueRef] = @Original__ICValueRef) OR ([_ICValueRef] IS NULL AND @Original__ICV"& _ 
            "alueRef IS NULL)) AND (([_ICValueLangID] = @Original__ICValueLangID) OR ([_ICVal"& _ 
            "ueLangID] IS NULL AND @Original__ICValueLangID IS NULL)) AND (([_ICValueName] = "& _ 
            "@Original__ICValueName) OR ([_ICValueName] IS NULL AND @Original__ICValueName IS"& _ 
            " NULL)) AND (([_ICValueCustom] = @Original__ICValueCustom) OR ([_ICValueCustom] "& _ 
            "IS NULL AND @Original__ICValueCustom IS NULL)) AND (@Original__ICValueActive = 1"& _ 
            " OR @Original__ICValueActive = 0 AND [_ICValueActive] IS NULL))"
        Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original__id", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "_id", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original__ICValueID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "_ICValueID", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original__ICValueMoneyValue", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "_ICValueID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original__ICValueRef", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "_ICValueMoneyValue", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original__ICValueLangID", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "_ICValueMoneyValue", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original__ICValueName", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "_ICValueRef", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original__ICValueCustom", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "_ICValueRef", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original__ICValueActive", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "_ICValueLangID", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original__ICValueCustom1", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "_ICValueLangID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original__ICValueCustom2", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "_ICValueName", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original__ICValueCustom3", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "_ICValueName", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original__ICValueCustom4", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "_ICValueCustom", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original__ICValueCustom5", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "_ICValueCustom", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ICValueActive", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "_ICValueActive", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand
        Me._adapter.InsertCommand.Connection = Me.GetConnection
        Me._adapter.InsertCommand.CommandText = "INSERT INTO [tblNorleviaItemCustomValues] ([_ICValueID], [_ICValueMoneyValue], [_"& _ 
            "ICValueRef], [_ICValueLangID], [_ICValueName], [_ICValueCustom], [_ICValueActive"& _ 
            "]) VALUES (@_ICValueID, @_ICValueMoneyValue, @_ICValueRef, @_ICValueLangID, @_IC"& _ 
            "ValueName, @_ICValueCustom, @_ICValueActive)"
        Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@_ICValueID", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "_ICValueID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@_ICValueMoneyValue", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "_ICValueMoneyValue", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@_ICValueRef", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "_ICValueRef", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@_ICValueLangID", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "_ICValueLangID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@_ICValueName", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "_ICValueName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@_ICValueCustom", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "_ICValueCustom", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@_ICValueActive", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "_ICValueActive", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand
        Me._adapter.UpdateCommand.Connection = Me.GetConnection
        Me._adapter.UpdateCommand.CommandText = "UPDATE [tblNorleviaItemCustomValues] SET [_ICValueID] = @_ICValueID, [_ICValueMone"& _ 
            "yValue] = @_ICValueMoneyValue, [_ICValueRef] = @_ICValueRef, [_ICValueLangID] = "& _ 
            "@_ICValueLangID, [_ICValueName] = @_ICValueName, [_ICValueCustom] = @_ICValueCus"& _ 
            "tom, [_ICValueActive] = @_ICValueActive WHERE (([_id] = @Original__id) AND (([_"& _ 
            "ICValueID] = @Original__ICValueID) OR ([_ICValueID] IS NULL AND @Original__ICVal"& _ 
            "ueID IS NULL)) AND (([_ICValueMoneyValue] = @Original__ICValueMoneyValue) OR (["& _ 
            "_ICValueMoneyValue] IS NULL AND @Original__ICValueMoneyValue IS NULL)) AND (([_I"& _ 
            "CValueRef] = @Original__ICValueRef) OR ([_ICValueRef] IS NULL AND @Original__ICV"& _ 
            "alueRef IS NULL)) AND (([_ICValueLangID] = @Original__ICValueLangID) OR ([_ICVal"& _ 
            "ueLangID] IS NULL AND @Original__ICValueLangID IS NULL)) AND (([_ICValueName] = "& _ 
            "@Original__ICValueName) OR ([_ICValueName] IS NULL AND @Original__ICValueName IS"& _ 
            " NULL)) AND (([_ICValueCustom] = @Original__ICValueCustom) OR ([_ICValueCustom] "& _ 
            "IS NULL AND @Original__ICValueCustom IS NULL)) AND (@Original__ICValueActive = 1"& _ 
            " OR @Original__ICValueActive = 0 AND [_ICValueActive] IS NULL)); SELECT _id, _IC"& _ 
            "ValueID, _ICValueMoneyValue, _ICValueRef, _ICValueLangID, _ICValueName, _ICValue"& _ 
            "Custom, _ICValueActive FROM tblNorleviaItemCustomValues WHERE (_id = @Select__id)"
        Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@_ICValueID", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "_ICValueID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@_ICValueMoneyValue", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "_ICValueMoneyValue", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@_ICValueRef", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "_ICValueRef", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@_ICValueLangID", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "_ICValueLangID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@_ICValueName", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "_ICValueName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@_ICValueCustom", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "_ICValueCustom", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@_ICValueActive", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "_ICValueActive", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original__id", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "_id", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original__ICValueID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "_ICValueID", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original__ICValueMoneyValue", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "_ICValueID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original__ICValueRef", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "_ICValueMoneyValue", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original__ICValueLangID", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "_ICValueMoneyValue", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original__ICValueName", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "_ICValueRef", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original__ICValueCustom", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "_ICValueRef", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original__ICValueActive", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "_ICValueLangID", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original__ICValueCustom1", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "_ICValueLangID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original__ICValueCustom2", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "_ICValueName", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original__ICValueCustom3", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "_ICValueName", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original__ICValueCustom4", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "_ICValueCustom", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original__ICValueCustom5", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "_ICValueCustom", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ICValueActive", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "_ICValueActive", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Select__id", Global.System.Data.SqlDbType.SmallInt, 2, Global.System.Data.ParameterDirection.Input, 0, 0, "_id", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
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
        Me._commandCollection(0).Connection = Me.GetConnection
        Me._commandCollection(0).CommandText = "SELECT _id, _ICValueID, _ICValueMoneyValue, _ICValueRef, _ICValueLangID, _ICValue"& _ 
            "Name, _ICValueCustom, _ICValueActive FROM tblNorleviaItemCustomValues"
        Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
    Public Function Fill27(ByVal dataTable As Global.NorlaZo.dsAdapters.RecordDataTable11) As Integer
        Me.GetAdapter.SelectCommand = Me.GetCommands(0)
        If (Me.GetClearBeforeFill = true) Then
            dataTable.Clear
        End If
        Dim returnValue As Integer = Me.GetAdapter.Fill(dataTable)
        Return returnValue
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
    Public Function GetData() As Global.NorlaZo.dsAdapters.RecordDataTable11
        Me.GetAdapter.SelectCommand = Me.GetCommands(0)
        Dim dataTable As Global.NorlaZo.dsAdapters.RecordDataTable11 = New Global.NorlaZo.dsAdapters.RecordDataTable11
        Me.GetAdapter.Fill(dataTable)
        Return dataTable
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Function UpdateTable(ByVal dataTable As Global.NorlaZo.dsAdapters.RecordDataTable11) As Integer
        Return Me.GetAdapter.Update(dataTable)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Function UpdateDataSet(ByVal dataSet As Global.NorlaZo.dsAdapters) As Integer
        Return Me.GetAdapter.Update(dataSet, "ic")
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Function UpdateRow(ByVal dataRow As Global.System.Data.DataRow) As Integer
        Return Me.GetAdapter.Update(New Global.System.Data.DataRow() {dataRow})
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Function UpdateRows(ByVal dataRows() As Global.System.Data.DataRow) As Integer
        Return Me.GetAdapter.Update(dataRows)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
    Public Function Delete(ByVal Original__id As Short, ByVal Original__ICValueID As Global.System.Nullable(Of Byte), ByVal Original__ICValueMoneyValue As Global.System.Nullable(Of Single), ByVal Original__ICValueRef As String, ByVal Original__ICValueLangID As String, ByVal Original__ICValueName As Global.System.Nullable(Of Short), ByVal Original__ICValueCustom As String, ByVal IsNull_ICValueActive As Boolean) As Integer
        Me.GetAdapter.DeleteCommand.Parameters(0).Value = CType(Original__id,Short)
        If (Original__ICValueID.HasValue = true) Then
            Me.GetAdapter.DeleteCommand.Parameters(1).Value = CType(0,Object)
            Me.GetAdapter.DeleteCommand.Parameters(2).Value = CType(Original__ICValueID.Value,Byte)
        Else
            Me.GetAdapter.DeleteCommand.Parameters(1).Value = CType(1,Object)
            Me.GetAdapter.DeleteCommand.Parameters(2).Value = Global.System.DBNull.Value
        End If
        If (Original__ICValueMoneyValue.HasValue = true) Then
            Me.GetAdapter.DeleteCommand.Parameters(3).Value = CType(0,Object)
            Me.GetAdapter.DeleteCommand.Parameters(4).Value = CType(Original__ICValueMoneyValue.Value,Single)
        Else
            Me.GetAdapter.DeleteCommand.Parameters(3).Value = CType(1,Object)
            Me.GetAdapter.DeleteCommand.Parameters(4).Value = Global.System.DBNull.Value
        End If
        If (Original__ICValueRef Is Nothing) Then
            Me.GetAdapter.DeleteCommand.Parameters(5).Value = CType(1,Object)
            Me.GetAdapter.DeleteCommand.Parameters(6).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter.DeleteCommand.Parameters(5).Value = CType(0,Object)
            Me.GetAdapter.DeleteCommand.Parameters(6).Value = CType(Original__ICValueRef,String)
        End If
        If (Original__ICValueLangID Is Nothing) Then
            Me.GetAdapter.DeleteCommand.Parameters(7).Value = CType(1,Object)
            Me.GetAdapter.DeleteCommand.Parameters(8).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter.DeleteCommand.Parameters(7).Value = CType(0,Object)
            Me.GetAdapter.DeleteCommand.Parameters(8).Value = CType(Original__ICValueLangID,String)
        End If
        If (Original__ICValueName.HasValue = true) Then
            Me.GetAdapter.DeleteCommand.Parameters(9).Value = CType(0,Object)
            Me.GetAdapter.DeleteCommand.Parameters(10).Value = CType(Original__ICValueName.Value,Short)
        Else
            Me.GetAdapter.DeleteCommand.Parameters(9).Value = CType(1,Object)
            Me.GetAdapter.DeleteCommand.Parameters(10).Value = Global.System.DBNull.Value
        End If
        If (Original__ICValueCustom Is Nothing) Then
            Me.GetAdapter.DeleteCommand.Parameters(11).Value = CType(1,Object)
            Me.GetAdapter.DeleteCommand.Parameters(12).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter.DeleteCommand.Parameters(11).Value = CType(0,Object)
            Me.GetAdapter.DeleteCommand.Parameters(12).Value = CType(Original__ICValueCustom,String)
        End If
        Me.GetAdapter.DeleteCommand.Parameters(13).Value = CType(IsNull_ICValueActive,Boolean)
        Dim previousConnectionState As Global.System.Data.ConnectionState = Me.GetAdapter.DeleteCommand.Connection.State
        If ((Me.GetAdapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                    <> Global.System.Data.ConnectionState.Open) Then
            Me.GetAdapter.DeleteCommand.Connection.Open
        End If
        Try 
            Dim returnValue As Integer = Me.GetAdapter.DeleteCommand.ExecuteNonQuery
            Return returnValue
        Finally
            If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                Me.GetAdapter.DeleteCommand.Connection.Close
            End If
        End Try
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
    Public Function Insert(ByVal _ICValueID As Global.System.Nullable(Of Byte), ByVal _ICValueMoneyValue As Global.System.Nullable(Of Single), ByVal _ICValueRef As String, ByVal _ICValueLangID As String, ByVal _ICValueName As Global.System.Nullable(Of Short), ByVal _ICValueCustom As String, ByVal _ICValueActive As Boolean) As Integer
        If (_ICValueID.HasValue = true) Then
            Me.GetAdapter.InsertCommand.Parameters(0).Value = CType(_ICValueID.Value,Byte)
        Else
            Me.GetAdapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
        End If
        If (_ICValueMoneyValue.HasValue = true) Then
            Me.GetAdapter.InsertCommand.Parameters(1).Value = CType(_ICValueMoneyValue.Value,Single)
        Else
            Me.GetAdapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
        End If
        If (_ICValueRef Is Nothing) Then
            Me.GetAdapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter.InsertCommand.Parameters(2).Value = CType(_ICValueRef,String)
        End If
        If (_ICValueLangID Is Nothing) Then
            Me.GetAdapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter.InsertCommand.Parameters(3).Value = CType(_ICValueLangID,String)
        End If
        If (_ICValueName.HasValue = true) Then
            Me.GetAdapter.InsertCommand.Parameters(4).Value = CType(_ICValueName.Value,Short)
        Else
            Me.GetAdapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
        End If
        If (_ICValueCustom Is Nothing) Then
            Me.GetAdapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter.InsertCommand.Parameters(5).Value = CType(_ICValueCustom,String)
        End If
        Me.GetAdapter.InsertCommand.Parameters(6).Value = CType(_ICValueActive,Boolean)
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
    Public Function UpdateRecord( _
                ByVal _ICValueID As Global.System.Nullable(Of Byte),  _
                ByVal _ICValueMoneyValue As Global.System.Nullable(Of Single),  _
                ByVal _ICValueRef As String,  _
                ByVal _ICValueLangID As String,  _
                ByVal _ICValueName As Global.System.Nullable(Of Short),  _
                ByVal _ICValueCustom As String,  _
                ByVal _ICValueActive As Boolean,  _
                ByVal Original__id As Short,  _
                ByVal Original__ICValueID As Global.System.Nullable(Of Byte),  _
                ByVal Original__ICValueMoneyValue As Global.System.Nullable(Of Single),  _
                ByVal Original__ICValueRef As String,  _
                ByVal Original__ICValueLangID As String,  _
                ByVal Original__ICValueName As Global.System.Nullable(Of Short),  _
                ByVal Original__ICValueCustom As String,  _
                ByVal IsNull_ICValueActive As Boolean,  _
                ByVal Select__id As Short) As Integer
        If (_ICValueID.HasValue = true) Then
            Me.GetAdapter.UpdateCommand.Parameters(0).Value = CType(_ICValueID.Value,Byte)
        Else
            Me.GetAdapter.UpdateCommand.Parameters(0).Value = Global.System.DBNull.Value
        End If
        If (_ICValueMoneyValue.HasValue = true) Then
            Me.GetAdapter.UpdateCommand.Parameters(1).Value = CType(_ICValueMoneyValue.Value,Single)
        Else
            Me.GetAdapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
        End If
        If (_ICValueRef Is Nothing) Then
            Me.GetAdapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter.UpdateCommand.Parameters(2).Value = CType(_ICValueRef,String)
        End If
        If (_ICValueLangID Is Nothing) Then
            Me.GetAdapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter.UpdateCommand.Parameters(3).Value = CType(_ICValueLangID,String)
        End If
        If (_ICValueName.HasValue = true) Then
            Me.GetAdapter.UpdateCommand.Parameters(4).Value = CType(_ICValueName.Value,Short)
        Else
            Me.GetAdapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
        End If
        If (_ICValueCustom Is Nothing) Then
            Me.GetAdapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter.UpdateCommand.Parameters(5).Value = CType(_ICValueCustom,String)
        End If
        Me.GetAdapter.UpdateCommand.Parameters(6).Value = CType(_ICValueActive,Boolean)
        Me.GetAdapter.UpdateCommand.Parameters(7).Value = CType(Original__id,Short)
        If (Original__ICValueID.HasValue = true) Then
            Me.GetAdapter.UpdateCommand.Parameters(8).Value = CType(0,Object)
            Me.GetAdapter.UpdateCommand.Parameters(9).Value = CType(Original__ICValueID.Value,Byte)
        Else
            Me.GetAdapter.UpdateCommand.Parameters(8).Value = CType(1,Object)
            Me.GetAdapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
        End If
        If (Original__ICValueMoneyValue.HasValue = true) Then
            Me.GetAdapter.UpdateCommand.Parameters(10).Value = CType(0,Object)
            Me.GetAdapter.UpdateCommand.Parameters(11).Value = CType(Original__ICValueMoneyValue.Value,Single)
        Else
            Me.GetAdapter.UpdateCommand.Parameters(10).Value = CType(1,Object)
            Me.GetAdapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
        End If
        If (Original__ICValueRef Is Nothing) Then
            Me.GetAdapter.UpdateCommand.Parameters(12).Value = CType(1,Object)
            Me.GetAdapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter.UpdateCommand.Parameters(12).Value = CType(0,Object)
            Me.GetAdapter.UpdateCommand.Parameters(13).Value = CType(Original__ICValueRef,String)
        End If
        If (Original__ICValueLangID Is Nothing) Then
            Me.GetAdapter.UpdateCommand.Parameters(14).Value = CType(1,Object)
            Me.GetAdapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter.UpdateCommand.Parameters(14).Value = CType(0,Object)
            Me.GetAdapter.UpdateCommand.Parameters(15).Value = CType(Original__ICValueLangID,String)
        End If
        If (Original__ICValueName.HasValue = true) Then
            Me.GetAdapter.UpdateCommand.Parameters(16).Value = CType(0,Object)
            Me.GetAdapter.UpdateCommand.Parameters(17).Value = CType(Original__ICValueName.Value,Short)
        Else
            Me.GetAdapter.UpdateCommand.Parameters(16).Value = CType(1,Object)
            Me.GetAdapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
        End If
        If (Original__ICValueCustom Is Nothing) Then
            Me.GetAdapter.UpdateCommand.Parameters(18).Value = CType(1,Object)
            Me.GetAdapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter.UpdateCommand.Parameters(18).Value = CType(0,Object)
            Me.GetAdapter.UpdateCommand.Parameters(19).Value = CType(Original__ICValueCustom,String)
        End If
        Me.GetAdapter.UpdateCommand.Parameters(20).Value = CType(IsNull_ICValueActive,Boolean)
        Me.GetAdapter.UpdateCommand.Parameters(21).Value = CType(Select__id,Short)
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
    Public Function UpdateRecordCompat( _
                ByVal _ICValueID As Global.System.Nullable(Of Byte),  _
                ByVal _ICValueMoneyValue As Global.System.Nullable(Of Single),  _
                ByVal _ICValueRef As String,  _
                ByVal _ICValueLangID As String,  _
                ByVal _ICValueName As Global.System.Nullable(Of Short),  _
                ByVal _ICValueCustom As String,  _
                ByVal _ICValueActive As Boolean,  _
                ByVal Original__id As Short,  _
                ByVal Original__ICValueID As Global.System.Nullable(Of Byte),  _
                ByVal Original__ICValueMoneyValue As Global.System.Nullable(Of Single),  _
                ByVal Original__ICValueRef As String,  _
                ByVal Original__ICValueLangID As String,  _
                ByVal Original__ICValueName As Global.System.Nullable(Of Short),  _
                ByVal Original__ICValueCustom As String,  _
                ByVal IsNull_ICValueActive As Boolean) As Integer
        Return Me.UpdateRecord(_ICValueID, _ICValueMoneyValue, _ICValueRef, _ICValueLangID, _ICValueName, _ICValueCustom, _ICValueActive, Original__id, Original__ICValueID, Original__ICValueMoneyValue, Original__ICValueRef, Original__ICValueLangID, Original__ICValueName, Original__ICValueCustom, IsNull_ICValueActive, Original__id)
    End Function
End Class
