Option Strict Off
Option Explicit On

'''<summary>
'''Represents the connection and commands used to retrieve and save data.
'''</summary>
<Global.System.ComponentModel.ToolboxItem(True), _
 Global.System.ComponentModel.DataObjectAttribute(True), _
 Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner" & _
    ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"), _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
Public NotInheritable Class RecordTableAdapter19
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
        If (Not (Me.GetAdapter()) Is Nothing) Then
            If (Not (Me.GetAdapter().DeleteCommand) Is Nothing) Then
                Me.GetAdapter().DeleteCommand.Transaction = Me._transaction
            End If
            If (Not (Me.GetAdapter().InsertCommand) Is Nothing) Then
                Me.GetAdapter().InsertCommand.Transaction = Me._transaction
            End If
            If (Not (Me.GetAdapter().UpdateCommand) Is Nothing) Then
                Me.GetAdapter().UpdateCommand.Transaction = Me._transaction
            End If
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
        tableMapping.SourceTable = "tblNorleviaProductTaxRate"
        tableMapping.DataSetTable = "tblNorleviaProductTaxRate"
        tableMapping.ColumnMappings.Add("ProdtaxratePROD_ID", "ProdtaxratePROD_ID")
        tableMapping.ColumnMappings.Add("ProdtaxratePRTXR_ID", "ProdtaxratePRTXR_ID")
        tableMapping.ColumnMappings.Add("ProdtaxrateTaxable", "ProdtaxrateTaxable")
        Me._adapter.TableMappings.Add(tableMapping)
        Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
        Me._adapter.DeleteCommand.Connection = Me.GetConnection()
        Me._adapter.DeleteCommand.CommandText = "DELETE FROM [tblNorleviaProductTaxRate] WHERE (([ProdtaxratePROD_ID] = @Original_" & _
            "ProdtaxratePROD_ID) AND ((@Original_ProdtaxratePRTXR_ID = 1 AND [ProdtaxratePRTXR_ID] IS NULL) OR ([ProdtaxratePRTXR_ID] = @Original_ProdtaxrateTaxable))" & _
            " AND ((@Original_ProdtaxrateTaxable1 = 1 AND [ProdtaxrateTaxable] IS NULL) OR ([ProdtaxrateTaxable] = @Original_ProdtaxrateTaxable2)))"
        Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ProdtaxratePROD_ID", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ProdtaxratePROD_ID", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ProdtaxratePRTXR_ID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ProdtaxratePRTXR_ID", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ProdtaxrateTaxable", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ProdtaxratePRTXR_ID", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ProdtaxrateTaxable1", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ProdtaxrateTaxable", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ProdtaxrateTaxable2", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ProdtaxrateTaxable", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
        Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
        Me._adapter.InsertCommand.Connection = Me.GetConnection()
        Me._adapter.InsertCommand.CommandText = "INSERT INTO [tblNorleviaProductTaxRate] ([ProdtaxratePRTXR_ID], [ProdtaxrateTaxabl" & _
            "e]) VALUES (@ProdtaxratePRTXR_ID, @ProdtaxrateTaxable)"
        Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProdtaxratePRTXR_ID", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ProdtaxratePRTXR_ID", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProdtaxrateTaxable", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ProdtaxrateTaxable", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
        Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
        Me._adapter.UpdateCommand.Connection = Me.GetConnection()
        Me._adapter.UpdateCommand.CommandText = "UPDATE [tblNorleviaProductTaxRate] SET [ProdtaxratePRTXR_ID] = @ProdtaxratePRTXR_I" & _
            "D, [ProdtaxrateTaxable] = @ProdtaxrateTaxable WHERE (([ProdtaxratePROD_ID] = @Or" & _
            "iginal_ProdtaxratePROD_ID) AND ((@Original_ProdtaxratePRTXR_ID = 1 AND [ProdtaxratePRTXR_ID] IS NULL) OR ([ProdtaxratePRTXR_ID] = @Original_ProdtaxrateTaxable" & _
            ")) AND ((@Original_ProdtaxrateTaxable1 = 1 AND [ProdtaxrateTaxable] IS NULL) OR ([ProdtaxrateTaxable] = @Original_ProdtaxrateTaxable2)))"
        Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProdtaxratePRTXR_ID", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ProdtaxratePRTXR_ID", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProdtaxrateTaxable", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ProdtaxrateTaxable", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ProdtaxratePROD_ID", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ProdtaxratePROD_ID", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ProdtaxratePRTXR_ID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ProdtaxratePRTXR_ID", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ProdtaxrateTaxable", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ProdtaxratePRTXR_ID", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ProdtaxrateTaxable1", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ProdtaxrateTaxable", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ProdtaxrateTaxable2", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ProdtaxrateTaxable", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ProdtaxratePROD_ID1", Global.System.Data.SqlDbType.SmallInt, 2, Global.System.Data.ParameterDirection.Input, 0, 0, "ProdtaxratePROD_ID", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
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
        Me._commandCollection(0).CommandText = "SELECT ProdtaxratePROD_ID, ProdtaxratePRTXR_ID, ProdtaxrateTaxable FROM dbo.tblKa" & _
            "rtrisProductTaxRate"
        Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, True)> _
    Public Overloads Function Fill24(ByVal dataTable As Global.NorlaZo.dsAdapters.RecordDataTable10) As Integer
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
    Public Overloads Function GetData() As Global.NorlaZo.dsAdapters.RecordDataTable10
        Me.GetAdapter().SelectCommand = Me.GetCommands()(0)
        Dim dataTable As Global.NorlaZo.dsAdapters.RecordDataTable10 = New Global.NorlaZo.dsAdapters.RecordDataTable10()
        Me.GetAdapter().Fill(dataTable)
        Return dataTable
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
    Public Overloads Function UpdateTable(ByVal dataTable As Global.NorlaZo.dsAdapters.RecordDataTable10) As Integer
        Return Me.GetAdapter().Update(dataTable)
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
    Public Overloads Function UpdateDataSet(ByVal dataSet As Global.NorlaZo.dsAdapters) As Integer
        Return Me.GetAdapter().Update(dataSet, "tblNorleviaProductTaxRate")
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
    Public Overloads Function Delete(ByVal Original_ProdtaxratePROD_ID As Short, ByVal Original_ProdtaxratePRTXR_ID As Global.System.Nullable(Of Single), ByVal Original_ProdtaxrateTaxable As Global.System.Nullable(Of Boolean)) As Integer
        Me.GetAdapter().DeleteCommand.Parameters(0).Value = CType(Original_ProdtaxratePROD_ID, Short)
        If (Original_ProdtaxratePRTXR_ID.HasValue = True) Then
            Me.GetAdapter().DeleteCommand.Parameters(1).Value = CType(0, Object)
            Me.GetAdapter().DeleteCommand.Parameters(2).Value = CType(Original_ProdtaxratePRTXR_ID.Value, Single)
        Else
            Me.GetAdapter().DeleteCommand.Parameters(1).Value = CType(1, Object)
            Me.GetAdapter().DeleteCommand.Parameters(2).Value = Global.System.DBNull.Value
        End If
        If (Original_ProdtaxrateTaxable.HasValue = True) Then
            Me.GetAdapter().DeleteCommand.Parameters(3).Value = CType(0, Object)
            Me.GetAdapter().DeleteCommand.Parameters(4).Value = CType(Original_ProdtaxrateTaxable.Value, Boolean)
        Else
            Me.GetAdapter().DeleteCommand.Parameters(3).Value = CType(1, Object)
            Me.GetAdapter().DeleteCommand.Parameters(4).Value = Global.System.DBNull.Value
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
    Public Overloads Function Insert(ByVal ProdtaxratePRTXR_ID As Global.System.Nullable(Of Single), ByVal ProdtaxrateTaxable As Global.System.Nullable(Of Boolean)) As Integer
        If (ProdtaxratePRTXR_ID.HasValue = True) Then
            Me.GetAdapter().InsertCommand.Parameters(0).Value = CType(ProdtaxratePRTXR_ID.Value, Single)
        Else
            Me.GetAdapter().InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
        End If
        If (ProdtaxrateTaxable.HasValue = True) Then
            Me.GetAdapter().InsertCommand.Parameters(1).Value = CType(ProdtaxrateTaxable.Value, Boolean)
        Else
            Me.GetAdapter().InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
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
    Public Overloads Function UpdateRecord(ByVal ProdtaxratePRTXR_ID As Global.System.Nullable(Of Single), ByVal ProdtaxrateTaxable As Global.System.Nullable(Of Boolean), ByVal Original_ProdtaxratePROD_ID As Short, ByVal Original_ProdtaxratePRTXR_ID As Global.System.Nullable(Of Single), ByVal Original_ProdtaxrateTaxable As Global.System.Nullable(Of Boolean), ByVal Original_ProdtaxratePROD_ID1 As Short) As Integer
        If (ProdtaxratePRTXR_ID.HasValue = True) Then
            Me.GetAdapter().UpdateCommand.Parameters(0).Value = CType(ProdtaxratePRTXR_ID.Value, Single)
        Else
            Me.GetAdapter().UpdateCommand.Parameters(0).Value = Global.System.DBNull.Value
        End If
        If (ProdtaxrateTaxable.HasValue = True) Then
            Me.GetAdapter().UpdateCommand.Parameters(1).Value = CType(ProdtaxrateTaxable.Value, Boolean)
        Else
            Me.GetAdapter().UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
        End If
        Me.GetAdapter().UpdateCommand.Parameters(2).Value = CType(Original_ProdtaxratePROD_ID, Short)
        If (Original_ProdtaxratePRTXR_ID.HasValue = True) Then
            Me.GetAdapter().UpdateCommand.Parameters(3).Value = CType(0, Object)
            Me.GetAdapter().UpdateCommand.Parameters(4).Value = CType(Original_ProdtaxratePRTXR_ID.Value, Single)
        Else
            Me.GetAdapter().UpdateCommand.Parameters(3).Value = CType(1, Object)
            Me.GetAdapter().UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
        End If
        If (Original_ProdtaxrateTaxable.HasValue = True) Then
            Me.GetAdapter().UpdateCommand.Parameters(5).Value = CType(0, Object)
            Me.GetAdapter().UpdateCommand.Parameters(6).Value = CType(Original_ProdtaxrateTaxable.Value, Boolean)
        Else
            Me.GetAdapter().UpdateCommand.Parameters(5).Value = CType(1, Object)
            Me.GetAdapter().UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
        End If
        Me.GetAdapter().UpdateCommand.Parameters(7).Value = CType(Original_ProdtaxratePROD_ID1, Short)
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
    Public Overloads Function UpdateByKey(ByVal ProdtaxratePRTXR_ID As Global.System.Nullable(Of Single), ByVal ProdtaxrateTaxable As Global.System.Nullable(Of Boolean), ByVal Original_ProdtaxratePROD_ID As Short, ByVal Original_ProdtaxratePRTXR_ID As Global.System.Nullable(Of Single), ByVal Original_ProdtaxrateTaxable As Global.System.Nullable(Of Boolean)) As Integer
        Return Me.UpdateRecord(ProdtaxratePRTXR_ID, ProdtaxrateTaxable, Original_ProdtaxratePROD_ID, Original_ProdtaxratePRTXR_ID, Original_ProdtaxrateTaxable, Original_ProdtaxratePROD_ID)
    End Function
End Class
