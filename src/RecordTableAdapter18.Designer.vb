'''<summary>
'''Represents the connection and commands used to retrieve and save data.
'''</summary>
<Global.System.ComponentModel.DataObjectAttribute(True), _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
 Global.System.ComponentModel.ToolboxItem(True), _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"), _
 Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner" & _
    ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")> _
Public NotInheritable Class RecordTableAdapter18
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

    Protected Friend Function GetAdapter() As Global.System.Data.SqlClient.SqlDataAdapter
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
        If ((Not (Me.GetAdapter()) Is Nothing) _
                    AndAlso (Not (Me.GetAdapter().DeleteCommand) Is Nothing)) Then
            Me.GetAdapter().DeleteCommand.Transaction = Me._transaction
        End If
        If ((Not (Me.GetAdapter()) Is Nothing) _
                    AndAlso (Not (Me.GetAdapter().InsertCommand) Is Nothing)) Then
            Me.GetAdapter().InsertCommand.Transaction = Me._transaction
        End If
        If ((Not (Me.GetAdapter()) Is Nothing) _
                    AndAlso (Not (Me.GetAdapter().UpdateCommand) Is Nothing)) Then
            Me.GetAdapter().UpdateCommand.Transaction = Me._transaction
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
        tableMapping.DataSetTable = "LanguageProvidersProvidersData"
        tableMapping.ColumnMappings.Add("LPKP_ID", "LPKP_ID")
        tableMapping.ColumnMappings.Add("LPKP_DateCreated", "LPKP_DateCreated")
        tableMapping.ColumnMappings.Add("LPKP_DateModified", "LPKP_DateModified")
        tableMapping.ColumnMappings.Add("LPKP_Active", "LPKP_Active")
        tableMapping.ColumnMappings.Add("LPKP_IsLanguage", "LPKP_IsLanguage")
        tableMapping.ColumnMappings.Add("LPKP_SortOrder", "LPKP_SortOrder")
        Me._adapter.TableMappings.Add(tableMapping)
        Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
        Me._adapter.DeleteCommand.Connection = Me.GetConnection()
        Me._adapter.DeleteCommand.CommandText = "DELETE FROM [tblNorleviaLanguageProv_Providers]" & _
            "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHERE (" & _
            "([LPKP_ID] = @Original_LPKP_ID) AND " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "       (" & _
            "[LPKP_DateCreated] = @Original_LPKP_DateCreated) AND " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "       (" & _
            "[LPKP_DateModified] = @Original_LPKP_DateModified) AND " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "       (" & _
            "[LPKP_Active] = @Original_LPKP_Active) AND (@IsNull_LPKP_IsLanguage = 1 AND [LPKP_" & _
            "IsLanguage] IS NULL OR" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "       [LPKP_IsLanguage] = @Original_LP" & _
            "KP_IsLanguage) AND " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "       ([LPKP_SortOrder] = @Original_LPKP_" & _
            "SortOrder OR" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        @Original_LPKP_SortOrder IS NULL " & _
            "AND [LPKP_SortOrder] IS NULL))"
        Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LPKP_ID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LPKP_ID", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LPKP_DateCreated", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LPKP_DateCreated", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LPKP_DateModified", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LPKP_DateModified", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LPKP_Active", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LPKP_Active", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_LPKP_IsLanguage", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LPKP_IsLanguage", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LPKP_IsLanguage", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LPKP_IsLanguage", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_LPKP_SortOrder", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LPKP_SortOrder", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LPKP_SortOrder", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LPKP_SortOrder", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
        Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
        Me._adapter.InsertCommand.Connection = Me.GetConnection()
        Me._adapter.InsertCommand.CommandText = "INSERT INTO [tblNorleviaLanguageProv_Providers] ([LPKP_DateCreated], [LPKP_DateMod" & _
            "ified], [LPKP_Active], [LPKP_IsLanguage], [LPKP_SortOrder]) VALUES (@LPKP_DateCr" & _
            "eated, @LPKP_DateModified, @LPKP_Active, @LPKP_IsLanguage, @LPKP_SortOrder);" & _
            ""
        Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LPKP_DateCreated", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LPKP_DateCreated", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LPKP_DateModified", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LPKP_DateModified", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LPKP_Active", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LPKP_Active", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LPKP_IsLanguage", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LPKP_IsLanguage", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LPKP_SortOrder", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LPKP_SortOrder", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
        Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
        Me._adapter.UpdateCommand.Connection = Me.GetConnection()
        Me._adapter.UpdateCommand.CommandText = "UPDATE [tblNorleviaLanguageProv_Providers] SET [LPKP_DateCreated] = @LPKP_DateCrea" & _
            "ted, [LPKP_DateModified] = @LPKP_DateModified, [LPKP_Active] = @LPKP_Active, [L" & _
            "PKP_IsLanguage] = @LPKP_IsLanguage, [LPKP_SortOrder] = @LPKP_SortOrder WHERE (([L" & _
            "PKP_ID] = @Original_LPKP_ID) AND " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "       ([LPKP_DateCreated] = @Original_L" & _
            "PKP_DateCreated) AND" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "       ([LPKP_DateModified] = @Original_LPKP_D" & _
            "ateModified) AND " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "       ([LPKP_Active] = @Original_LPKP_Active)" & _
            " AND (@IsNull_LPKP_IsLanguage = 1 AND [LPKP_IsLanguage] IS NULL OR" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "       [LPKP_IsLanguage]" & _
            " = @Original_LPKP_IsLanguage) AND " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "       ([LPKP_SortOrder] = @Original_LP" & _
            "KP_SortOrder OR" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        @Original_LPKP_SortOrder IS NULL AND [L" & _
            "PKP_SortOrder] IS NULL))"
        Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LPKP_DateCreated", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LPKP_DateCreated", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LPKP_DateModified", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LPKP_DateModified", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LPKP_Active", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LPKP_Active", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LPKP_IsLanguage", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LPKP_IsLanguage", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LPKP_SortOrder", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LPKP_SortOrder", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LPKP_ID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LPKP_ID", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LPKP_DateCreated", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LPKP_DateCreated", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LPKP_DateModified", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LPKP_DateModified", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LPKP_Active", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LPKP_Active", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_LPKP_IsLanguage", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LPKP_IsLanguage", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LPKP_IsLanguage", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LPKP_IsLanguage", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_LPKP_SortOrder", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LPKP_SortOrder", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LPKP_SortOrder", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LPKP_SortOrder", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LPKP_ID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "LPKP_ID", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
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
        Me._commandCollection(0).Connection = Me.GetConnection()
        Me._commandCollection(0).CommandText = "SELECT        LPKP_ID, LPKP_DateCreated, LPKP_DateModified, LPKP_Active, LPKP_IsLang" & _
            "uage, LPKP_SortOrder FROM            tblNorleviaLanguageProv_Pro" & _
            "viders (nolock)"
        Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, True)> _
    Public Overloads Function Fill22(ByVal dataTable As NorlaZo.dsAdapters.LanguageProvidersProvidersData) As Integer
        Me.GetAdapter().SelectCommand = Me.GetCommands()(0)
        If (Me.GetClearBeforeFill() = True) Then
            dataTable.Clear()
        End If
        Dim returnValue As Integer = Me.GetAdapter().Fill(dataTable)
        Return returnValue
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], True)> _
    Public Overloads Function GetData() As NorlaZo.dsAdapters.LanguageProvidersProvidersData
        Me.GetAdapter().SelectCommand = Me.GetCommands()(0)
        Dim dataTable As NorlaZo.dsAdapters.LanguageProvidersProvidersData = New NorlaZo.dsAdapters.LanguageProvidersProvidersData()
        Me.GetAdapter().Fill(dataTable)
        Return dataTable
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
    Public Overloads Function UpdateTable(ByVal dataTable As NorlaZo.dsAdapters.LanguageProvidersProvidersData) As Integer
        Return Me.GetAdapter().Update(dataTable)
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
    Public Overloads Function UpdateDataSet(ByVal dataSet As NorlaZo.dsAdapters) As Integer
        Return Me.GetAdapter().Update(dataSet, "LanguageProvidersProvidersData")
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
    Public Overloads Function UpdateRow(ByVal dataRow As Global.System.Data.DataRow) As Integer
        Return Me.GetAdapter().Update(New Global.System.Data.DataRow() {dataRow})
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
    Public Overloads Function UpdateRows(ByVal dataRows() As Global.System.Data.DataRow) As Integer
        Return Me.GetAdapter().Update(dataRows)
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, True)> _
    Public Overloads Function Delete(ByVal Original_LPKP_ID As Integer, ByVal Original_LPKP_DateCreated As Date, ByVal Original_LPKP_DateModified As Date, ByVal Original_LPKP_Active As Boolean, ByVal Original_LPKP_IsLanguage As Global.System.Nullable(Of Short), ByVal Original_LPKP_SortOrder As Global.System.Nullable(Of Byte)) As Integer
        Me.GetAdapter().DeleteCommand.Parameters(0).Value = CType(Original_LPKP_ID, Integer)
        Me.GetAdapter().DeleteCommand.Parameters(1).Value = CType(Original_LPKP_DateCreated, Date)
        Me.GetAdapter().DeleteCommand.Parameters(2).Value = CType(Original_LPKP_DateModified, Date)
        Me.GetAdapter().DeleteCommand.Parameters(3).Value = CType(Original_LPKP_Active, Boolean)
        If (Original_LPKP_IsLanguage.HasValue = True) Then
            Me.GetAdapter().DeleteCommand.Parameters(4).Value = CType(0, Object)
            Me.GetAdapter().DeleteCommand.Parameters(5).Value = CType(Original_LPKP_IsLanguage.Value, Short)
        Else
            Me.GetAdapter().DeleteCommand.Parameters(4).Value = CType(1, Object)
            Me.GetAdapter().DeleteCommand.Parameters(5).Value = Global.System.DBNull.Value
        End If
        If (Original_LPKP_SortOrder.HasValue = True) Then
            Me.GetAdapter().DeleteCommand.Parameters(6).Value = CType(0, Object)
            Me.GetAdapter().DeleteCommand.Parameters(7).Value = CType(Original_LPKP_SortOrder.Value, Byte)
        Else
            Me.GetAdapter().DeleteCommand.Parameters(6).Value = CType(1, Object)
            Me.GetAdapter().DeleteCommand.Parameters(7).Value = Global.System.DBNull.Value
        End If
        Dim previousConnectionState As Global.System.Data.ConnectionState = Me.GetAdapter().DeleteCommand.Connection.State
        If ((Me.GetAdapter().DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open) _
                    <> Global.System.Data.ConnectionState.Open) Then
            Me.GetAdapter().DeleteCommand.Connection.Open()
        End If
        Try
            Dim returnValue As Integer = Me.GetAdapter().DeleteCommand.ExecuteNonQuery
            Return returnValue
        Finally
            If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                Me.GetAdapter().DeleteCommand.Connection.Close()
            End If
        End Try
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, True)> _
    Public Overloads Function Insert(ByVal LPKP_DateCreated As Date, ByVal LPKP_DateModified As Date, ByVal LPKP_Active As Boolean, ByVal LPKP_IsLanguage As Global.System.Nullable(Of Short), ByVal LPKP_SortOrder As Global.System.Nullable(Of Byte)) As Integer
        Me.GetAdapter().InsertCommand.Parameters(0).Value = CType(LPKP_DateCreated, Date)
        Me.GetAdapter().InsertCommand.Parameters(1).Value = CType(LPKP_DateModified, Date)
        Me.GetAdapter().InsertCommand.Parameters(2).Value = CType(LPKP_Active, Boolean)
        If (LPKP_IsLanguage.HasValue = True) Then
            Me.GetAdapter().InsertCommand.Parameters(3).Value = CType(LPKP_IsLanguage.Value, Short)
        Else
            Me.GetAdapter().InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
        End If
        If (LPKP_SortOrder.HasValue = True) Then
            Me.GetAdapter().InsertCommand.Parameters(4).Value = CType(LPKP_SortOrder.Value, Byte)
        Else
            Me.GetAdapter().InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
        End If
        Dim previousConnectionState As Global.System.Data.ConnectionState = Me.GetAdapter().InsertCommand.Connection.State
        If ((Me.GetAdapter().InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open) _
                    <> Global.System.Data.ConnectionState.Open) Then
            Me.GetAdapter().InsertCommand.Connection.Open()
        End If
        Try
            Dim returnValue As Integer = Me.GetAdapter().InsertCommand.ExecuteNonQuery
            Return returnValue
        Finally
            If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                Me.GetAdapter().InsertCommand.Connection.Close()
            End If
        End Try
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, True)> _
    Public Overloads Function UpdateWithOriginalKey(ByVal LPKP_DateCreated As Date, ByVal LPKP_DateModified As Date, ByVal LPKP_Active As Boolean, ByVal LPKP_IsLanguage As Global.System.Nullable(Of Short), ByVal LPKP_SortOrder As Global.System.Nullable(Of Byte), ByVal Original_LPKP_ID As Integer, ByVal Original_LPKP_DateCreated As Date, ByVal Original_LPKP_DateModified As Date, ByVal Original_LPKP_Active As Boolean, ByVal Original_LPKP_IsLanguage As Global.System.Nullable(Of Short), ByVal Original_LPKP_SortOrder As Global.System.Nullable(Of Byte), ByVal LPKP_ID As Integer) As Integer
        Me.GetAdapter().UpdateCommand.Parameters(0).Value = CType(LPKP_DateCreated, Date)
        Me.GetAdapter().UpdateCommand.Parameters(1).Value = CType(LPKP_DateModified, Date)
        Me.GetAdapter().UpdateCommand.Parameters(2).Value = CType(LPKP_Active, Boolean)
        If (LPKP_IsLanguage.HasValue = True) Then
            Me.GetAdapter().UpdateCommand.Parameters(3).Value = CType(LPKP_IsLanguage.Value, Short)
        Else
            Me.GetAdapter().UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
        End If
        If (LPKP_SortOrder.HasValue = True) Then
            Me.GetAdapter().UpdateCommand.Parameters(4).Value = CType(LPKP_SortOrder.Value, Byte)
        Else
            Me.GetAdapter().UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
        End If
        Me.GetAdapter().UpdateCommand.Parameters(5).Value = CType(Original_LPKP_ID, Integer)
        Me.GetAdapter().UpdateCommand.Parameters(6).Value = CType(Original_LPKP_DateCreated, Date)
        Me.GetAdapter().UpdateCommand.Parameters(7).Value = CType(Original_LPKP_DateModified, Date)
        Me.GetAdapter().UpdateCommand.Parameters(8).Value = CType(Original_LPKP_Active, Boolean)
        If (Original_LPKP_IsLanguage.HasValue = True) Then
            Me.GetAdapter().UpdateCommand.Parameters(9).Value = CType(0, Object)
            Me.GetAdapter().UpdateCommand.Parameters(10).Value = CType(Original_LPKP_IsLanguage.Value, Short)
        Else
            Me.GetAdapter().UpdateCommand.Parameters(9).Value = CType(1, Object)
            Me.GetAdapter().UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
        End If
        If (Original_LPKP_SortOrder.HasValue = True) Then
            Me.GetAdapter().UpdateCommand.Parameters(11).Value = CType(0, Object)
            Me.GetAdapter().UpdateCommand.Parameters(12).Value = CType(Original_LPKP_SortOrder.Value, Byte)
        Else
            Me.GetAdapter().UpdateCommand.Parameters(11).Value = CType(1, Object)
            Me.GetAdapter().UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
        End If
        Me.GetAdapter().UpdateCommand.Parameters(13).Value = CType(LPKP_ID, Integer)
        Dim previousConnectionState As Global.System.Data.ConnectionState = Me.GetAdapter().UpdateCommand.Connection.State
        If ((Me.GetAdapter().UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open) _
                    <> Global.System.Data.ConnectionState.Open) Then
            Me.GetAdapter().UpdateCommand.Connection.Open()
        End If
        Try
            Dim returnValue As Integer = Me.GetAdapter().UpdateCommand.ExecuteNonQuery
            Return returnValue
        Finally
            If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                Me.GetAdapter().UpdateCommand.Connection.Close()
            End If
        End Try
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, True)> _
    Public Overloads Function UpdateRecord(ByVal LPKP_DateCreated As Date, ByVal LPKP_DateModified As Date, ByVal LPKP_Active As Boolean, ByVal LPKP_IsLanguage As Global.System.Nullable(Of Short), ByVal LPKP_SortOrder As Global.System.Nullable(Of Byte), ByVal Original_LPKP_ID As Integer, ByVal Original_LPKP_DateCreated As Date, ByVal Original_LPKP_DateModified As Date, ByVal Original_LPKP_Active As Boolean, ByVal Original_LPKP_IsLanguage As Global.System.Nullable(Of Short), ByVal Original_LPKP_SortOrder As Global.System.Nullable(Of Byte)) As Integer
        Return Me.UpdateWithOriginalKey(LPKP_DateCreated, LPKP_DateModified, LPKP_Active, LPKP_IsLanguage, LPKP_SortOrder, Original_LPKP_ID, Original_LPKP_DateCreated, Original_LPKP_DateModified, Original_LPKP_Active, Original_LPKP_IsLanguage, Original_LPKP_SortOrder, Original_LPKP_ID)
    End Function
End Class
