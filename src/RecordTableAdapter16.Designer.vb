'''<summary>
'''Represents the connection and commands used to retrieve and save data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"), _
 Global.System.ComponentModel.DataObjectAttribute(True), _
 Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner" & _
    ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"), _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
 Global.System.ComponentModel.ToolboxItem(True)> _
Public NotInheritable Class RecordTableAdapter16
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

    Friend Function Connection() As Global.System.Data.SqlClient.SqlConnection
        If (Me._connection Is Nothing) Then
            Me.InitConnection()
        End If
        Return Me._connection
    End Function

    Friend Sub SetConnection(ByVal value As Global.System.Data.SqlClient.SqlConnection)
        Me._connection = value
        If (Not (Me.Adapter().InsertCommand) Is Nothing) Then
            Me.Adapter().InsertCommand.Connection = value
        End If
        If (Not (Me.Adapter().DeleteCommand) Is Nothing) Then
            Me.Adapter().DeleteCommand.Connection = value
        End If
        If (Not (Me.Adapter().UpdateCommand) Is Nothing) Then
            Me.Adapter().UpdateCommand.Connection = value
        End If
        Dim i As Integer = 0
        Do While (i < Me.Commands().Length)
            If (Not (Me.Commands()(i)) Is Nothing) Then
                CType(Me.Commands()(i), Global.System.Data.SqlClient.SqlCommand).Connection = value
            End If
            i = (i + 1)
        Loop
    End Sub

    Friend Function Transaction() As Global.System.Data.SqlClient.SqlTransaction
        Return Me._transaction
    End Function

    Friend Sub SetTransaction(ByVal value As Global.System.Data.SqlClient.SqlTransaction)
        Me._transaction = value
        Dim i As Integer = 0
        Do While (i < Me.Commands().Length)
            Me.Commands()(i).Transaction = Me._transaction
            i = (i + 1)
        Loop
        If ((Not (Me.Adapter()) Is Nothing) _
                    AndAlso (Not (Me.Adapter().DeleteCommand) Is Nothing)) Then
            Me.Adapter().DeleteCommand.Transaction = Me._transaction
        End If
        If ((Not (Me.Adapter()) Is Nothing) _
                    AndAlso (Not (Me.Adapter().InsertCommand) Is Nothing)) Then
            Me.Adapter().InsertCommand.Transaction = Me._transaction
        End If
        If ((Not (Me.Adapter()) Is Nothing) _
                    AndAlso (Not (Me.Adapter().UpdateCommand) Is Nothing)) Then
            Me.Adapter().UpdateCommand.Transaction = Me._transaction
        End If
    End Sub

    Protected Function Commands() As Global.System.Data.SqlClient.SqlCommand()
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
        tableMapping.SourceTable = "tblNorleviaProducts"
        tableMapping.DataSetTable = "tblNorleviaProducts"
        tableMapping.ColumnMappings.Add("pr_ID", "pr_ID")
        tableMapping.ColumnMappings.Add("pr_TimeCreated", "pr_TimeCreated")
        tableMapping.ColumnMappings.Add("pr_TimeStamp", "pr_TimeStamp")
        Me._adapter.TableMappings.Add(tableMapping)
        Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
        Me._adapter.DeleteCommand.Connection = Me.Connection()
        Me._adapter.DeleteCommand.CommandText = "DELETE FROM [tblNorleviaProducts] WHERE (([pr_ID] = @Original_pr_ID) AND ((@IsNull" & _
            "_pr_TimeCreated = 1 AND [pr_TimeCreated] IS NULL) OR ([pr_TimeCreated] = @Origin" & _
            "al_pr_TimeCreated)) AND ((@IsNull_pr_TimeStamp = 1 AND [pr_TimeStamp] IS NULL) O" & _
            "R ([pr_TimeStamp] = @Original_pr_TimeStamp)))"
        Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_pr_ID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pr_ID", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_pr_TimeCreated", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pr_TimeCreated", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_pr_TimeCreated", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pr_TimeCreated", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_pr_TimeStamp", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pr_TimeStamp", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_pr_TimeStamp", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pr_TimeStamp", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
        Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
        Me._adapter.InsertCommand.Connection = Me.Connection()
        Me._adapter.InsertCommand.CommandText = "INSERT INTO [tblNorleviaProducts] ([pr_TimeCreated], [pr_TimeStamp]) VALUES (@pr_T" & _
            "imeCreated, @pr_TimeStamp); SELECT pr_ID, pr_TimeCreated, pr_TimeStamp FROM tblKa" & _
            "rtrisProducts WHERE (pr_ID = SCOPE_IDENTITY())"
        Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@pr_TimeCreated", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pr_TimeCreated", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@pr_TimeStamp", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pr_TimeStamp", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
        Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
        Me._adapter.UpdateCommand.Connection = Me.Connection()
        Me._adapter.UpdateCommand.CommandText = "UPDATE [tblNorleviaProducts] SET [pr_TimeCreated] = @pr_TimeCreated, [pr_TimeStamp" & _
            "] = @pr_TimeStamp WHERE (([pr_ID] = @Original_pr_ID) AND ((@IsNull_pr_TimeCreat" & _
            "ed = 1 AND [pr_TimeCreated] IS NULL) OR ([pr_TimeCreated] = @Original_pr_TimeCre" & _
            "ated)) AND ((@IsNull_pr_TimeStamp = 1 AND [pr_TimeStamp] IS NULL) OR ([pr_TimeSt" & _
            "amp] = @Original_pr_TimeStamp))); SELECT pr_ID, pr_TimeCreated, pr_TimeStamp FRO" & _
            "M tblNorleviaProducts WHERE (pr_ID = @pr_ID)"
        Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@pr_TimeCreated", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pr_TimeCreated", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@pr_TimeStamp", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pr_TimeStamp", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_pr_ID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pr_ID", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_pr_TimeCreated", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pr_TimeCreated", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_pr_TimeCreated", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pr_TimeCreated", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_pr_TimeStamp", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pr_TimeStamp", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_pr_TimeStamp", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pr_TimeStamp", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@pr_ID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "pr_ID", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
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
        Me._commandCollection(0).Connection = Me.Connection()
        Me._commandCollection(0).CommandText = "SELECT pr_ID, pr_TimeCreated, pr_TimeStamp FROM dbo.tblNorleviaProducts"
        Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
    End Sub

    <Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, True), _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Function Fill21(ByVal dataTable As NorlaZo.dsAdapters.ItemTable2) As Integer
        Me.Adapter().SelectCommand = Me.Commands()(0)
        If (Me.GetClearBeforeFill() = True) Then
            dataTable.Clear()
        End If
        Dim returnValue As Integer = Me.Adapter().Fill(dataTable)
        Return returnValue
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], True)> _
    Public Function GetData() As NorlaZo.dsAdapters.ItemTable2
        Me.Adapter().SelectCommand = Me.Commands()(0)
        Dim dataTable As NorlaZo.dsAdapters.ItemTable2 = New NorlaZo.dsAdapters.ItemTable2()
        Me.Adapter().Fill(dataTable)
        Return dataTable
    End Function

    <Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Function Update29(ByVal dataTable As NorlaZo.dsAdapters.ItemTable2) As Integer
        Return Me.Adapter().Update(dataTable)
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
    Public Function UpdateAll(ByVal dataSet As NorlaZo.dsAdapters) As Integer
        Return Me.Adapter().Update(dataSet, "tblNorleviaProducts")
    End Function

    <Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Function UpdateRow(ByVal dataRow As Global.System.Data.DataRow) As Integer
        Return Me.Adapter().Update(New Global.System.Data.DataRow() {dataRow})
    End Function

    <Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Function UpdateRows(ByVal dataRows() As Global.System.Data.DataRow) As Integer
        Return Me.Adapter().Update(dataRows)
    End Function

    <Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, True), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Function Delete(ByVal Original_pr_ID As Integer, ByVal Original_pr_TimeCreated As Global.System.Nullable(Of Date), ByVal Original_pr_TimeStamp As Global.System.Nullable(Of Integer)) As Integer
        Me.Adapter().DeleteCommand.Parameters(0).Value = CType(Original_pr_ID, Integer)
        If (Original_pr_TimeCreated.HasValue = True) Then
            Me.Adapter().DeleteCommand.Parameters(1).Value = CType(0, Object)
            Me.Adapter().DeleteCommand.Parameters(2).Value = CType(Original_pr_TimeCreated.Value, Date)
        Else
            Me.Adapter().DeleteCommand.Parameters(1).Value = CType(1, Object)
            Me.Adapter().DeleteCommand.Parameters(2).Value = Global.System.DBNull.Value
        End If
        If (Original_pr_TimeStamp.HasValue = True) Then
            Me.Adapter().DeleteCommand.Parameters(3).Value = CType(0, Object)
            Me.Adapter().DeleteCommand.Parameters(4).Value = CType(Original_pr_TimeStamp.Value, Integer)
        Else
            Me.Adapter().DeleteCommand.Parameters(3).Value = CType(1, Object)
            Me.Adapter().DeleteCommand.Parameters(4).Value = Global.System.DBNull.Value
        End If
        Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter().DeleteCommand.Connection.State
        If ((Me.Adapter().DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open) _
                    <> Global.System.Data.ConnectionState.Open) Then
            Me.Adapter().DeleteCommand.Connection.Open()
        End If
        Try
            Dim returnValue As Integer = Me.Adapter().DeleteCommand.ExecuteNonQuery
            Return returnValue
        Finally
            If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                Me.Adapter().DeleteCommand.Connection.Close()
            End If
        End Try
    End Function

    <Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, True), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
    Public Function Insert(ByVal pr_TimeCreated As Global.System.Nullable(Of Date), ByVal pr_TimeStamp As Global.System.Nullable(Of Integer)) As Integer
        If (pr_TimeCreated.HasValue = True) Then
            Me.Adapter().InsertCommand.Parameters(0).Value = CType(pr_TimeCreated.Value, Date)
        Else
            Me.Adapter().InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
        End If
        If (pr_TimeStamp.HasValue = True) Then
            Me.Adapter().InsertCommand.Parameters(1).Value = CType(pr_TimeStamp.Value, Integer)
        Else
            Me.Adapter().InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
        End If
        Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter().InsertCommand.Connection.State
        If ((Me.Adapter().InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open) _
                    <> Global.System.Data.ConnectionState.Open) Then
            Me.Adapter().InsertCommand.Connection.Open()
        End If
        Try
            Dim returnValue As Integer = Me.Adapter().InsertCommand.ExecuteNonQuery
            Return returnValue
        Finally
            If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                Me.Adapter().InsertCommand.Connection.Close()
            End If
        End Try
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, True)> _
    Public Overloads Function Update(ByVal pr_TimeCreated As Global.System.Nullable(Of Date), ByVal pr_TimeStamp As Global.System.Nullable(Of Integer), ByVal Original_pr_ID As Integer, ByVal Original_pr_TimeCreated As Global.System.Nullable(Of Date), ByVal Original_pr_TimeStamp As Global.System.Nullable(Of Integer), ByVal pr_ID As Integer) As Integer
        If (pr_TimeCreated.HasValue = True) Then
            Me.Adapter().UpdateCommand.Parameters(0).Value = CType(pr_TimeCreated.Value, Date)
        Else
            Me.Adapter().UpdateCommand.Parameters(0).Value = Global.System.DBNull.Value
        End If
        If (pr_TimeStamp.HasValue = True) Then
            Me.Adapter().UpdateCommand.Parameters(1).Value = CType(pr_TimeStamp.Value, Integer)
        Else
            Me.Adapter().UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
        End If
        Me.Adapter().UpdateCommand.Parameters(2).Value = CType(Original_pr_ID, Integer)
        If (Original_pr_TimeCreated.HasValue = True) Then
            Me.Adapter().UpdateCommand.Parameters(3).Value = CType(0, Object)
            Me.Adapter().UpdateCommand.Parameters(4).Value = CType(Original_pr_TimeCreated.Value, Date)
        Else
            Me.Adapter().UpdateCommand.Parameters(3).Value = CType(1, Object)
            Me.Adapter().UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
        End If
        If (Original_pr_TimeStamp.HasValue = True) Then
            Me.Adapter().UpdateCommand.Parameters(5).Value = CType(0, Object)
            Me.Adapter().UpdateCommand.Parameters(6).Value = CType(Original_pr_TimeStamp.Value, Integer)
        Else
            Me.Adapter().UpdateCommand.Parameters(5).Value = CType(1, Object)
            Me.Adapter().UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
        End If
        Me.Adapter().UpdateCommand.Parameters(7).Value = CType(pr_ID, Integer)
        Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter().UpdateCommand.Connection.State
        If ((Me.Adapter().UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open) _
                    <> Global.System.Data.ConnectionState.Open) Then
            Me.Adapter().UpdateCommand.Connection.Open()
        End If
        Try
            Dim returnValue As Integer = Me.Adapter().UpdateCommand.ExecuteNonQuery
            Return returnValue
        Finally
            If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                Me.Adapter().UpdateCommand.Connection.Close()
            End If
        End Try
    End Function

    <Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, True)> _
    Public Overloads Function Update(ByVal pr_TimeCreated As Global.System.Nullable(Of Date), ByVal pr_TimeStamp As Global.System.Nullable(Of Integer), ByVal Original_pr_ID As Integer, ByVal Original_pr_TimeCreated As Global.System.Nullable(Of Date), ByVal Original_pr_TimeStamp As Global.System.Nullable(Of Integer)) As Integer
        Return Me.Update(pr_TimeCreated, pr_TimeStamp, Original_pr_ID, Original_pr_TimeCreated, Original_pr_TimeStamp, Original_pr_ID)
    End Function
End Class
