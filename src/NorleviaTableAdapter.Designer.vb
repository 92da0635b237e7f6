'''<summary>
'''Represents the connection and commands used to retrieve and save data.
'''</summary>
<Global.System.ComponentModel.DataObjectAttribute(True), _
 Global.System.ComponentModel.ToolboxItem(True), _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"), _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
 Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner" & _
    ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")> _
Public NotInheritable Class NorleviaTableAdapter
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

    Protected Friend Function GetDataAdapter() As Global.System.Data.SqlClient.SqlDataAdapter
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
        If (Not (Me.GetDataAdapter().InsertCommand) Is Nothing) Then
            Me.GetDataAdapter().InsertCommand.Connection = value
        End If
        If (Not (Me.GetDataAdapter().DeleteCommand) Is Nothing) Then
            Me.GetDataAdapter().DeleteCommand.Connection = value
        End If
        If (Not (Me.GetDataAdapter().UpdateCommand) Is Nothing) Then
            Me.GetDataAdapter().UpdateCommand.Connection = value
        End If
        Dim i As Integer = 0
        Do While (i < Me.GetCommands().Length)
            If (Not (Me.GetCommands()(i)) Is Nothing) Then
                CType(Me.GetCommands()(i), Global.System.Data.SqlClient.SqlCommand).Connection = value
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
        If ((Not (Me.GetDataAdapter()) Is Nothing) _
                    AndAlso (Not (Me.GetDataAdapter().DeleteCommand) Is Nothing)) Then
            Me.GetDataAdapter().DeleteCommand.Transaction = Me._transaction
        End If
        If ((Not (Me.GetDataAdapter()) Is Nothing) _
                    AndAlso (Not (Me.GetDataAdapter().InsertCommand) Is Nothing)) Then
            Me.GetDataAdapter().InsertCommand.Transaction = Me._transaction
        End If
        If ((Not (Me.GetDataAdapter()) Is Nothing) _
                    AndAlso (Not (Me.GetDataAdapter().UpdateCommand) Is Nothing)) Then
            Me.GetDataAdapter().UpdateCommand.Transaction = Me._transaction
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
        tableMapping.DataSetTable = "dl"
        tableMapping.ColumnMappings.Add("lngAuditUID", "lngAuditUID")
        tableMapping.ColumnMappings.Add("strTableName", "strTableName")
        tableMapping.ColumnMappings.Add("strRecordName", "strRecordName")
        tableMapping.ColumnMappings.Add("dteDateTime", "dteDateTime")
        tableMapping.ColumnMappings.Add("lngNumber", "lngNumber")
        tableMapping.ColumnMappings.Add("lngOldLanguageElement", "lngOldLanguageElement")
        Me._adapter.TableMappings.Add(tableMapping)
        Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
        Me._adapter.DeleteCommand.Connection = Me.GetConnection()
        Me._adapter.DeleteCommand.CommandText = "DELETE FROM [tblNorleviaLanguageAudit] WHERE (([lngAuditUID] = @Original_lngAudi" & _
            "tUID) AND ([strTableName] = @Original_strTableName) AND ([strRecordName] = @Orig" & _
            "inal_strRecordName) AND ([dteDateTime] = @Original_dteDateTime) AND ((@IsNull_lng" & _
            "Number = 1 AND [lngNumber] IS NULL) OR ([lngNumber] = @Original_lngNumber)) AND (" & _
            "(@IsNull_lngOldLanguageElement = 1 AND [lngOldLanguageElement] IS NULL) OR ([lngO" & _
            "ldLanguageElement] = @Original_lngOldLanguageElement)))"
        Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_lngAuditUID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lngAuditUID", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_strTableName", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "strTableName", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_strRecordName", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "strRecordName", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_dteDateTime", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "dteDateTime", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_lngNumber", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lngNumber", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_lngNumber", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lngNumber", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_lngOldLanguageElement", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lngOldLanguageElement", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_lngOldLanguageElement", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lngOldLanguageElement", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
        Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
        Me._adapter.InsertCommand.Connection = Me.GetConnection()
        Me._adapter.InsertCommand.CommandText = "INSERT INTO [tblNorleviaLanguageAudit] ([strTableName], [strRecordName], [dteDate" & _
            "Time], [lngNumber], [lngOldLanguageElement]) VALUES (@strTableName, @strRecordNa" & _
            "me, @dteDateTime, @lngNumber, @lngOldLanguageElement)"
        Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@strTableName", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "strTableName", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@strRecordName", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "strRecordName", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@dteDateTime", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "dteDateTime", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@lngNumber", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lngNumber", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@lngOldLanguageElement", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lngOldLanguageElement", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
        Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
        Me._adapter.UpdateCommand.Connection = Me.GetConnection()
        Me._adapter.UpdateCommand.CommandText = "UPDATE [tblNorleviaLanguageAudit] SET [strTableName] = @strTableName, [strRecordNa" & _
            "me] = @strRecordName, [dteDateTime] = @dteDateTime, [lngNumber] = @lngNumber, [l" & _
            "ngOldLanguageElement] = @lngOldLanguageElement WHERE (([lngAuditUID] = @Original" & _
            "_lngAuditUID) AND ([strTableName] = @Original_strTableName) AND ([strRecordName]" & _
            " = @Original_strRecordName) AND ([dteDateTime] = @Original_dteDateTime) AND ((@I" & _
            "sNull_lngNumber = 1 AND [lngNumber] IS NULL) OR ([lngNumber] = @Original_lngNumbe" & _
            "r)) AND ((@IsNull_lngOldLanguageElement = 1 AND [lngOldLanguageElement] IS NULL) " & _
            "OR ([lngOldLanguageElement] = @Original_lngOldLanguageElement))); SELECT lngAudit" & _
            "UID, strTableName, strRecordName, dteDateTime, lngNumber, lngOldLanguageElement " & _
            "FROM tblNorleviaLanguageAudit WHERE (lngAuditUID = @Select_lngAuditUID)"
        Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@strTableName", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "strTableName", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@strRecordName", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "strRecordName", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@dteDateTime", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "dteDateTime", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@lngNumber", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lngNumber", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@lngOldLanguageElement", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lngOldLanguageElement", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_lngAuditUID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lngAuditUID", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_strTableName", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "strTableName", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_strRecordName", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "strRecordName", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_dteDateTime", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "dteDateTime", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_lngNumber", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lngNumber", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_lngNumber", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lngNumber", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_lngOldLanguageElement", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lngOldLanguageElement", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_lngOldLanguageElement", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lngOldLanguageElement", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Select_lngAuditUID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "lngAuditUID", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub InitConnection()
        Me._connection = New Global.System.Data.SqlClient.SqlConnection()
        Me._connection.ConnectionString = Global.NorlaZo.My.MySettings.Default.norleviaSQLConnectionString
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub InitCommandCollection()
        Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
        Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
        Me._commandCollection(0).Connection = Me.GetConnection()
        Me._commandCollection(0).CommandText = "SELECT lngAuditUID, strTableName, strRecordName, dteDateTime, lngNumber, lngOldL" & _
            "anguageElement FROM dbo.tblNorleviaLanguageAudit ORDER BY dteDateTime"
        Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
    End Sub

    <Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, True), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
    Public Function FillTable(ByVal dataTable As Global.NorlaZo.dsAdapters.SettingsDataTable) As Integer
        Me.GetDataAdapter().SelectCommand = Me.GetCommands()(0)
        If (Me.GetClearBeforeFill() = True) Then
            dataTable.Clear()
        End If
        Dim returnValue As Integer = Me.GetDataAdapter().Fill(dataTable)
        Return returnValue
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], True)> _
    Public Function GetData() As Global.NorlaZo.dsAdapters.SettingsDataTable
        Me.GetDataAdapter().SelectCommand = Me.GetCommands()(0)
        Dim dataTable As Global.NorlaZo.dsAdapters.SettingsDataTable = New Global.NorlaZo.dsAdapters.SettingsDataTable()
        Me.GetDataAdapter().Fill(dataTable)
        Return dataTable
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
    Public Function UpdateTable(ByVal dataTable As Global.NorlaZo.dsAdapters.SettingsDataTable) As Integer
        Return Me.GetDataAdapter().Update(dataTable)
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
    Public Function UpdateDataSet(ByVal dataSet As Global.NorlaZo.dsAdapters) As Integer
        Return Me.GetDataAdapter().Update(dataSet, "dl")
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
    Public Function UpdateRow(ByVal dataRow As Global.System.Data.DataRow) As Integer
        Return Me.GetDataAdapter().Update(New Global.System.Data.DataRow() {dataRow})
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
    Public Function UpdateRows(ByVal dataRows() As Global.System.Data.DataRow) As Integer
        Return Me.GetDataAdapter().Update(dataRows)
    End Function

    <Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, True), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
    Public Function DeleteRow( _
                ByVal Original_lngAuditUID As Integer, _
                ByVal Original_strTableName As String, _
                ByVal Original_strRecordName As String, _
                ByVal Original_dteDateTime As Date, _
                ByVal Original_lngNumber As Global.System.Nullable(Of Date), _
                ByVal Original_lngOldLanguageElement As Global.System.Nullable(Of Integer)) As Integer
        Me.GetDataAdapter().DeleteCommand.Parameters(0).Value = CType(Original_lngAuditUID, Integer)
        If (Original_strTableName Is Nothing) Then
            Throw New Global.System.ArgumentNullException("Original_strTableName")
        Else
            Me.GetDataAdapter().DeleteCommand.Parameters(1).Value = CType(Original_strTableName, String)
        End If
        If (Original_strRecordName Is Nothing) Then
            Throw New Global.System.ArgumentNullException("Original_strRecordName")
        Else
            Me.GetDataAdapter().DeleteCommand.Parameters(2).Value = CType(Original_strRecordName, String)
        End If
        Me.GetDataAdapter().DeleteCommand.Parameters(3).Value = CType(Original_dteDateTime, Date)
        If (Original_lngNumber.HasValue = True) Then
            Me.GetDataAdapter().DeleteCommand.Parameters(4).Value = CType(0, Object)
            Me.GetDataAdapter().DeleteCommand.Parameters(5).Value = CType(Original_lngNumber.Value, Date)
        Else
            Me.GetDataAdapter().DeleteCommand.Parameters(4).Value = CType(1, Object)
            Me.GetDataAdapter().DeleteCommand.Parameters(5).Value = Global.System.DBNull.Value
        End If
        If (Original_lngOldLanguageElement.HasValue = True) Then
            Me.GetDataAdapter().DeleteCommand.Parameters(6).Value = CType(0, Object)
            Me.GetDataAdapter().DeleteCommand.Parameters(7).Value = CType(Original_lngOldLanguageElement.Value, Integer)
        Else
            Me.GetDataAdapter().DeleteCommand.Parameters(6).Value = CType(1, Object)
            Me.GetDataAdapter().DeleteCommand.Parameters(7).Value = Global.System.DBNull.Value
        End If
        Dim previousConnectionState As Global.System.Data.ConnectionState = Me.GetDataAdapter().DeleteCommand.Connection.State
        If ((Me.GetDataAdapter().DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open) _
                    <> Global.System.Data.ConnectionState.Open) Then
            Me.GetDataAdapter().DeleteCommand.Connection.Open()
        End If
        Try
            Dim returnValue As Integer = Me.GetDataAdapter().DeleteCommand.ExecuteNonQuery
            Return returnValue
        Finally
            If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                Me.GetDataAdapter().DeleteCommand.Connection.Close()
            End If
        End Try
    End Function

    <Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, True), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
    Public Function InsertRow( _
                ByVal strTableName As String, _
                ByVal strRecordName As String, _
                ByVal dteDateTime As Date, _
                ByVal lngNumber As Global.System.Nullable(Of Date), _
                ByVal lngOldLanguageElement As Global.System.Nullable(Of Integer)) As Integer
        If (strTableName Is Nothing) Then
            Throw New Global.System.ArgumentNullException("strTableName")
        Else
            Me.GetDataAdapter().InsertCommand.Parameters(0).Value = CType(strTableName, String)
        End If
        If (strRecordName Is Nothing) Then
            Throw New Global.System.ArgumentNullException("strRecordName")
        Else
            Me.GetDataAdapter().InsertCommand.Parameters(1).Value = CType(strRecordName, String)
        End If
        Me.GetDataAdapter().InsertCommand.Parameters(2).Value = CType(dteDateTime, Date)
        If (lngNumber.HasValue = True) Then
            Me.GetDataAdapter().InsertCommand.Parameters(3).Value = CType(lngNumber.Value, Date)
        Else
            Me.GetDataAdapter().InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
        End If
        If (lngOldLanguageElement.HasValue = True) Then
            Me.GetDataAdapter().InsertCommand.Parameters(4).Value = CType(lngOldLanguageElement.Value, Integer)
        Else
            Me.GetDataAdapter().InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
        End If
        Dim previousConnectionState As Global.System.Data.ConnectionState = Me.GetDataAdapter().InsertCommand.Connection.State
        If ((Me.GetDataAdapter().InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open) _
                    <> Global.System.Data.ConnectionState.Open) Then
            Me.GetDataAdapter().InsertCommand.Connection.Open()
        End If
        Try
            Dim returnValue As Integer = Me.GetDataAdapter().InsertCommand.ExecuteNonQuery
            Return returnValue
        Finally
            If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                Me.GetDataAdapter().InsertCommand.Connection.Close()
            End If
        End Try
    End Function

    <Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, True), _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Function UpdateRecord( _
                ByVal strTableName As String, _
                ByVal strRecordName As String, _
                ByVal dteDateTime As Date, _
                ByVal lngNumber As Global.System.Nullable(Of Date), _
                ByVal lngOldLanguageElement As Global.System.Nullable(Of Integer), _
                ByVal Original_lngAuditUID As Integer, _
                ByVal Original_strTableName As String, _
                ByVal Original_strRecordName As String, _
                ByVal Original_dteDateTime As Date, _
                ByVal Original_lngNumber As Global.System.Nullable(Of Date), _
                ByVal Original_lngOldLanguageElement As Global.System.Nullable(Of Integer), _
                ByVal Select_lngAuditUID As Integer) As Integer
        If (strTableName Is Nothing) Then
            Throw New Global.System.ArgumentNullException("strTableName")
        Else
            Me.GetDataAdapter().UpdateCommand.Parameters(0).Value = CType(strTableName, String)
        End If
        If (strRecordName Is Nothing) Then
            Throw New Global.System.ArgumentNullException("strRecordName")
        Else
            Me.GetDataAdapter().UpdateCommand.Parameters(1).Value = CType(strRecordName, String)
        End If
        Me.GetDataAdapter().UpdateCommand.Parameters(2).Value = CType(dteDateTime, Date)
        If (lngNumber.HasValue = True) Then
            Me.GetDataAdapter().UpdateCommand.Parameters(3).Value = CType(lngNumber.Value, Date)
        Else
            Me.GetDataAdapter().UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
        End If
        If (lngOldLanguageElement.HasValue = True) Then
            Me.GetDataAdapter().UpdateCommand.Parameters(4).Value = CType(lngOldLanguageElement.Value, Integer)
        Else
            Me.GetDataAdapter().UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
        End If
        Me.GetDataAdapter().UpdateCommand.Parameters(5).Value = CType(Original_lngAuditUID, Integer)
        If (Original_strTableName Is Nothing) Then
            Throw New Global.System.ArgumentNullException("Original_strTableName")
        Else
            Me.GetDataAdapter().UpdateCommand.Parameters(6).Value = CType(Original_strTableName, String)
        End If
        If (Original_strRecordName Is Nothing) Then
            Throw New Global.System.ArgumentNullException("Original_strRecordName")
        Else
            Me.GetDataAdapter().UpdateCommand.Parameters(7).Value = CType(Original_strRecordName, String)
        End If
        Me.GetDataAdapter().UpdateCommand.Parameters(8).Value = CType(Original_dteDateTime, Date)
        If (Original_lngNumber.HasValue = True) Then
            Me.GetDataAdapter().UpdateCommand.Parameters(9).Value = CType(0, Object)
            Me.GetDataAdapter().UpdateCommand.Parameters(10).Value = CType(Original_lngNumber.Value, Date)
        Else
            Me.GetDataAdapter().UpdateCommand.Parameters(9).Value = CType(1, Object)
            Me.GetDataAdapter().UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
        End If
        If (Original_lngOldLanguageElement.HasValue = True) Then
            Me.GetDataAdapter().UpdateCommand.Parameters(11).Value = CType(0, Object)
            Me.GetDataAdapter().UpdateCommand.Parameters(12).Value = CType(Original_lngOldLanguageElement.Value, Integer)
        Else
            Me.GetDataAdapter().UpdateCommand.Parameters(11).Value = CType(1, Object)
            Me.GetDataAdapter().UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
        End If
        Me.GetDataAdapter().UpdateCommand.Parameters(13).Value = CType(Select_lngAuditUID, Integer)
        Dim previousConnectionState As Global.System.Data.ConnectionState = Me.GetDataAdapter().UpdateCommand.Connection.State
        If ((Me.GetDataAdapter().UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open) _
                    <> Global.System.Data.ConnectionState.Open) Then
            Me.GetDataAdapter().UpdateCommand.Connection.Open()
        End If
        Try
            Dim returnValue As Integer = Me.GetDataAdapter().UpdateCommand.ExecuteNonQuery
            Return returnValue
        Finally
            If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                Me.GetDataAdapter().UpdateCommand.Connection.Close()
            End If
        End Try
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, True), _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
    Public Function UpdateRecordWithoutKey( _
                ByVal strTableName As String, _
                ByVal strRecordName As String, _
                ByVal dteDateTime As Date, _
                ByVal lngNumber As Global.System.Nullable(Of Date), _
                ByVal lngOldLanguageElement As Global.System.Nullable(Of Integer), _
                ByVal Original_lngAuditUID As Integer, _
                ByVal Original_strTableName As String, _
                ByVal Original_strRecordName As String, _
                ByVal Original_dteDateTime As Date, _
                ByVal Original_lngNumber As Global.System.Nullable(Of Date), _
                ByVal Original_lngOldLanguageElement As Global.System.Nullable(Of Integer)) As Integer
        Return Me.UpdateRecord(strTableName, strRecordName, dteDateTime, lngNumber, lngOldLanguageElement, Original_lngAuditUID, Original_strTableName, Original_strRecordName, Original_dteDateTime, Original_lngNumber, Original_lngOldLanguageElement, Original_lngAuditUID)
    End Function
End Class
