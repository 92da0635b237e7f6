'''<summary>
'''Represents the connection and commands used to retrieve and save data.
'''</summary>
<Global.System.ComponentModel.ToolboxItem(True), _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"), _
 Global.System.ComponentModel.DataObjectAttribute(True), _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
 Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner" & _
    ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")> _
Public NotInheritable Class RecordTableAdapter5
    Inherits Global.System.ComponentModel.Component

    Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter

    Private _connection As Global.System.Data.SqlClient.SqlConnection

    Private _transaction As Global.System.Data.SqlClient.SqlTransaction

    Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand

    Private _clearBeforeFill As Boolean

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Sub New()
        MyBase.New()
        Me.SetClearBeforeFill(True)
    End Sub

    Protected Friend Function Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
        If (Me._adapter Is Nothing) Then
            Me.InitAdapter()
        End If
        Return Me._adapter
    End Function

    Friend Function GetConnection() As Global.System.Data.SqlClient.SqlConnection
        If (Me._connection Is Nothing) Then
            Me.InitConnection()
        End If
        Return Me._connection
    End Function

    Friend Sub SetConnection(ByVal value As Global.System.Data.SqlClient.SqlConnection)
        Me._connection = value
        If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
            Me.Adapter.InsertCommand.Connection = value
        End If
        If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
            Me.Adapter.DeleteCommand.Connection = value
        End If
        If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
            Me.Adapter.UpdateCommand.Connection = value
        End If
        Dim i As Integer = 0
        Do While (i < Me.GetCommands.Length)
            If (Not (Me.GetCommands(i)) Is Nothing) Then
                CType(Me.GetCommands(i), Global.System.Data.SqlClient.SqlCommand).Connection = value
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
        If ((Not (Me.Adapter) Is Nothing) _
                    AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
            Me.Adapter.DeleteCommand.Transaction = Me._transaction
        End If
        If ((Not (Me.Adapter) Is Nothing) _
                    AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
            Me.Adapter.InsertCommand.Transaction = Me._transaction
        End If
        If ((Not (Me.Adapter) Is Nothing) _
                    AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
            Me.Adapter.UpdateCommand.Transaction = Me._transaction
        End If
    End Sub

    Protected Function GetCommands() As Global.System.Data.SqlClient.SqlCommand()
        If (Me._commandCollection Is Nothing) Then
            Me.InitCommandCollection()
        End If
        Return Me._commandCollection
    End Function

    Public Function GetClearBeforeFill() As Boolean
        Return Me._clearBeforeFill
    End Function

    Public Sub SetClearBeforeFill(ByVal value As Boolean)
        Me._clearBeforeFill = value
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub InitAdapter()
        Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
        Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
        tableMapping.SourceTable = "Table"
        tableMapping.DataSetTable = "Config"
        tableMapping.ColumnMappings.Add("CFG_NameID", "CFG_NameID")
        tableMapping.ColumnMappings.Add("CFG_Value", "CFG_Value")
        tableMapping.ColumnMappings.Add("CFG_DefaultValue", "CFG_DefaultValue")
        tableMapping.ColumnMappings.Add("CFG_ValueType", "CFG_ValueType")
        tableMapping.ColumnMappings.Add("CFG_Order", "CFG_Order")
        Me._adapter.TableMappings.Add(tableMapping)
        Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
        Me._adapter.DeleteCommand.Connection = Me.GetConnection
        Me._adapter.DeleteCommand.CommandText = "DELETE FROM [tblNorleviaConfig] WHERE (([CFG_NameID] = @Original_CFG_NameID) AND (" & _
            "(@IsNull_CFG_Value = 1 AND [CFG_Value] IS NULL) OR ([CFG_Value] = @Original_CFG_" & _
            "Value)) AND ([CFG_DefaultValue] = @Original_CFG_DefaultValue) AND ([CFG_ValueTyp" & _
            "e] = @Original_CFG_ValueType) AND ((@IsNull_CFG_Order = 1 AND [CFG_Order] IS NUL" & _
            "L) OR ([CFG_Order] = @Original_CFG_Order)))"
        Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CFG_NameID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CFG_NameID", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_CFG_Value", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CFG_Value", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CFG_Value", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CFG_Value", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CFG_DefaultValue", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CFG_DefaultValue", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CFG_ValueType", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CFG_ValueType", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_CFG_Order", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CFG_Order", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CFG_Order", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CFG_Order", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
        Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
        Me._adapter.InsertCommand.Connection = Me.GetConnection
        Me._adapter.InsertCommand.CommandText = "INSERT INTO [tblNorleviaConfig] ([CFG_Value], [CFG_DefaultValue], [CFG_ValueType], " & _
            "[CFG_Order]) VALUES (@CFG_Value, @CFG_DefaultValue, @CFG_ValueType, @CFG_Order)"
        Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CFG_Value", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CFG_Value", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CFG_DefaultValue", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CFG_DefaultValue", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CFG_ValueType", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CFG_ValueType", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CFG_Order", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CFG_Order", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
        Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
        Me._adapter.UpdateCommand.Connection = Me.GetConnection
        Me._adapter.UpdateCommand.CommandText = "UPDATE [tblNorleviaConfig] SET [CFG_Value] = @CFG_Value, [CFG_DefaultValue] = @CFG" & _
            "_DefaultValue, [CFG_ValueType] = @CFG_ValueType, [CFG_Order] = @CFG_Order WHERE " & _
            "(([CFG_NameID] = @Original_CFG_NameID) AND ((@IsNull_CFG_Value = 1 AND [CFG_Valu" & _
            "e] IS NULL) OR ([CFG_Value] = @Original_CFG_Value)) AND ([CFG_DefaultValue] = @Or" & _
            "iginal_CFG_DefaultValue) AND ([CFG_ValueType] = @Original_CFG_ValueType) AND ((@" & _
            "IsNull_CFG_Order = 1 AND [CFG_Order] IS NULL) OR ([CFG_Order] = @Original_CFG_Or" & _
            "der))); SELECT CFG_NameID, CFG_Value, CFG_DefaultValue, CFG_ValueType, CFG_Order" & _
            " FROM tblNorleviaConfig WHERE (CFG_NameID = @CFG_NameID)"
        Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CFG_Value", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CFG_Value", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CFG_DefaultValue", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CFG_DefaultValue", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CFG_ValueType", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CFG_ValueType", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CFG_Order", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CFG_Order", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CFG_NameID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CFG_NameID", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_CFG_Value", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CFG_Value", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CFG_Value", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CFG_Value", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CFG_DefaultValue", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CFG_DefaultValue", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CFG_ValueType", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CFG_ValueType", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_CFG_Order", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CFG_Order", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CFG_Order", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CFG_Order", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CFG_NameID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "CFG_NameID", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub InitConnection()
        Me._connection = New Global.System.Data.SqlClient.SqlConnection()
        Me._connection.ConnectionString = My.MySettings.Default.norleviaSQLConnectionString
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub InitCommandCollection()
        Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
        Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
        Me._commandCollection(0).Connection = Me.GetConnection
        Me._commandCollection(0).CommandText = "SELECT CFG_NameID, CFG_Value, CFG_DefaultValue, CFG_ValueType, CFG_Order FROM tblK" & _
            "artrisConfig ORDER BY CFG_Order"
        Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, True)> _
    Public Function FillRecords(ByVal dataTable As Global.NorlaZo.dsAdapters.RecordDataTable2) As Integer
        Me.Adapter.SelectCommand = Me.GetCommands(0)
        If (Me.GetClearBeforeFill = True) Then
            dataTable.Clear()
        End If
        Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
        Return returnValue
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], True)> _
    Public Function GetRecords() As Global.NorlaZo.dsAdapters.RecordDataTable2
        Me.Adapter.SelectCommand = Me.GetCommands(0)
        Dim dataTable As Global.NorlaZo.dsAdapters.RecordDataTable2 = New Global.NorlaZo.dsAdapters.RecordDataTable2()
        Me.Adapter.Fill(dataTable)
        Return dataTable
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
    Public Function UpdateRecords(ByVal dataTable As Global.NorlaZo.dsAdapters.RecordDataTable2) As Integer
        Return Me.Adapter.Update(dataTable)
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
    Public Function UpdateDataSet(ByVal dataSet As Global.NorlaZo.dsAdapters) As Integer
        Return Me.Adapter.Update(dataSet, "Config")
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
    Public Function UpdateRow(ByVal dataRow As Global.System.Data.DataRow) As Integer
        Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
    Public Function UpdateRows(ByVal dataRows() As Global.System.Data.DataRow) As Integer
        Return Me.Adapter.Update(dataRows)
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, True)> _
    Public Function DeleteRecord(ByVal Original_CFG_NameID As Integer, ByVal Original_CFG_Value As Global.System.Nullable(Of Integer), ByVal Original_CFG_DefaultValue As String, ByVal Original_CFG_ValueType As String, ByVal Original_CFG_Order As Global.System.Nullable(Of Integer)) As Integer
        Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_CFG_NameID, Integer)
        If (Original_CFG_Value.HasValue = True) Then
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(0, Object)
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_CFG_Value.Value, Integer)
        Else
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(1, Object)
            Me.Adapter.DeleteCommand.Parameters(2).Value = Global.System.DBNull.Value
        End If
        If (Original_CFG_DefaultValue Is Nothing) Then
            Throw New Global.System.ArgumentNullException("Original_CFG_DefaultValue")
        Else
            Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_CFG_DefaultValue, String)
        End If
        If (Original_CFG_ValueType Is Nothing) Then
            Throw New Global.System.ArgumentNullException("Original_CFG_ValueType")
        Else
            Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_CFG_ValueType, String)
        End If
        If (Original_CFG_Order.HasValue = True) Then
            Me.Adapter.DeleteCommand.Parameters(5).Value = CType(0, Object)
            Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_CFG_Order.Value, Integer)
        Else
            Me.Adapter.DeleteCommand.Parameters(5).Value = CType(1, Object)
            Me.Adapter.DeleteCommand.Parameters(6).Value = Global.System.DBNull.Value
        End If
        Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
        If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open) _
                    <> Global.System.Data.ConnectionState.Open) Then
            Me.Adapter.DeleteCommand.Connection.Open()
        End If
        Try
            Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
            Return returnValue
        Finally
            If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                Me.Adapter.DeleteCommand.Connection.Close()
            End If
        End Try
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, True)> _
    Public Function InsertRecord(ByVal CFG_Value As Global.System.Nullable(Of Integer), ByVal CFG_DefaultValue As String, ByVal CFG_ValueType As String, ByVal CFG_Order As Global.System.Nullable(Of Integer)) As Integer
        If (CFG_Value.HasValue = True) Then
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(CFG_Value.Value, Integer)
        Else
            Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
        End If
        If (CFG_DefaultValue Is Nothing) Then
            Throw New Global.System.ArgumentNullException("CFG_DefaultValue")
        Else
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(CFG_DefaultValue, String)
        End If
        If (CFG_ValueType Is Nothing) Then
            Throw New Global.System.ArgumentNullException("CFG_ValueType")
        Else
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(CFG_ValueType, String)
        End If
        If (CFG_Order.HasValue = True) Then
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(CFG_Order.Value, Integer)
        Else
            Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
        End If
        Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
        If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open) _
                    <> Global.System.Data.ConnectionState.Open) Then
            Me.Adapter.InsertCommand.Connection.Open()
        End If
        Try
            Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
            Return returnValue
        Finally
            If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                Me.Adapter.InsertCommand.Connection.Close()
            End If
        End Try
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, True)> _
    Public Function UpdateRecord(ByVal CFG_Value As Global.System.Nullable(Of Integer), ByVal CFG_DefaultValue As String, ByVal CFG_ValueType As String, ByVal CFG_Order As Global.System.Nullable(Of Integer), ByVal Original_CFG_NameID As Integer, ByVal Original_CFG_Value As Global.System.Nullable(Of Integer), ByVal Original_CFG_DefaultValue As String, ByVal Original_CFG_ValueType As String, ByVal Original_CFG_Order As Global.System.Nullable(Of Integer), ByVal CFG_NameID As Integer) As Integer
        If (CFG_Value.HasValue = True) Then
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(CFG_Value.Value, Integer)
        Else
            Me.Adapter.UpdateCommand.Parameters(0).Value = Global.System.DBNull.Value
        End If
        If (CFG_DefaultValue Is Nothing) Then
            Throw New Global.System.ArgumentNullException("CFG_DefaultValue")
        Else
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(CFG_DefaultValue, String)
        End If
        If (CFG_ValueType Is Nothing) Then
            Throw New Global.System.ArgumentNullException("CFG_ValueType")
        Else
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(CFG_ValueType, String)
        End If
        If (CFG_Order.HasValue = True) Then
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(CFG_Order.Value, Integer)
        Else
            Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
        End If
        Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Original_CFG_NameID, Integer)
        If (Original_CFG_Value.HasValue = True) Then
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(0, Object)
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Original_CFG_Value.Value, Integer)
        Else
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(1, Object)
            Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
        End If
        If (Original_CFG_DefaultValue Is Nothing) Then
            Throw New Global.System.ArgumentNullException("Original_CFG_DefaultValue")
        Else
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Original_CFG_DefaultValue, String)
        End If
        If (Original_CFG_ValueType Is Nothing) Then
            Throw New Global.System.ArgumentNullException("Original_CFG_ValueType")
        Else
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Original_CFG_ValueType, String)
        End If
        If (Original_CFG_Order.HasValue = True) Then
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(0, Object)
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Original_CFG_Order.Value, Integer)
        Else
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(1, Object)
            Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
        End If
        Me.Adapter.UpdateCommand.Parameters(11).Value = CType(CFG_NameID, Integer)
        Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
        If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open) _
                    <> Global.System.Data.ConnectionState.Open) Then
            Me.Adapter.UpdateCommand.Connection.Open()
        End If
        Try
            Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
            Return returnValue
        Finally
            If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                Me.Adapter.UpdateCommand.Connection.Close()
            End If
        End Try
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, True)> _
    Public Function UpdateRecordSimple(ByVal CFG_Value As Global.System.Nullable(Of Integer), ByVal CFG_DefaultValue As String, ByVal CFG_ValueType As String, ByVal CFG_Order As Global.System.Nullable(Of Integer), ByVal Original_CFG_NameID As Integer, ByVal Original_CFG_Value As Global.System.Nullable(Of Integer), ByVal Original_CFG_DefaultValue As String, ByVal Original_CFG_ValueType As String, ByVal Original_CFG_Order As Global.System.Nullable(Of Integer)) As Integer
        Return Me.UpdateRecord(CFG_Value, CFG_DefaultValue, CFG_ValueType, CFG_Order, Original_CFG_NameID, Original_CFG_Value, Original_CFG_DefaultValue, Original_CFG_ValueType, Original_CFG_Order, Original_CFG_NameID)
    End Function
End Class
