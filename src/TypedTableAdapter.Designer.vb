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
Public NotInheritable Class TypedTableAdapter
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
    
    Protected Friend Function Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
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
        If ((Not (Me.Adapter) Is Nothing)  _
                    AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
            Me.Adapter.DeleteCommand.Transaction = Me._transaction
        End If
        If ((Not (Me.Adapter) Is Nothing)  _
                    AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
            Me.Adapter.InsertCommand.Transaction = Me._transaction
        End If
        If ((Not (Me.Adapter) Is Nothing)  _
                    AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
            Me.Adapter.UpdateCommand.Transaction = Me._transaction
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
        tableMapping.DataSetTable = "NorleviaJobs"
        tableMapping.ColumnMappings.Add("IDM07", "IDM07")
        tableMapping.ColumnMappings.Add("Lg_IDM102", "Lg_IDM102")
        tableMapping.ColumnMappings.Add("Sh_IDM102", "Sh_IDM102")
        tableMapping.ColumnMappings.Add("Lg_IDM101", "Lg_IDM101")
        Me._adapter.TableMappings.Add(tableMapping)
        Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand
        Me._adapter.DeleteCommand.Connection = Me.GetConnection()
        Me._adapter.DeleteCommand.CommandText = "DELETE FROM [NorleviaJobs] WHERE (([IDM07] = @Original_IDM07) AND ((@IsNull_Lg_ID"& _ 
            "M102 = 1 AND [Lg_IDM102] IS NULL) OR ([Lg_IDM102] = @Original_Lg_IDM102)) AND (("& _ 
            "@IsNull_Sh_IDM102 = 1 AND [Sh_IDM102] IS NULL) OR ([Sh_IDM102] = @Original_Sh_ID"& _ 
            "M102)))"
        Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IDM07", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IDM07", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Lg_IDM102", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Lg_IDM102", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Lg_IDM102", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Lg_IDM102", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Sh_IDM102", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Sh_IDM102", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Sh_IDM102", Global.System.Data.SqlDbType.BigInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Sh_IDM102", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Last_Run", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Lg_IDM101", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Last_Run", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Lg_IDM101", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand
        Me._adapter.InsertCommand.Connection = Me.GetConnection()
        Me._adapter.InsertCommand.CommandText = "INSERT INTO [NorleviaJobs] ([IDM07], [Lg_IDM102], [Lg_IDM101]) VALUES (@IDM07, @Lg"& _ 
            "_IDM102, @Lg_IDM101)"
        Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IDM07", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IDM07", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Lg_IDM102", Global.System.Data.SqlDbType.BigInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Lg_IDM102", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Lg_IDM101", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Lg_IDM101", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand
        Me._adapter.UpdateCommand.Connection = Me.GetConnection()
        Me._adapter.UpdateCommand.CommandText = "UPDATE [NorleviaJobs] SET [IDM07] = @IDM07, [Lg_IDM102] = @Lg_IDM102, [Lg_IDM101] "& _ 
            "= @Lg_IDM101 WHERE (([IDM07] = @Original_IDM07) AND (("& _ 
            "@IsNull_Lg_IDM102 = 1 AND [Lg_IDM102] IS NULL) OR ([Lg_IDM102] = @Original_Lg_ID"& _ 
            "M102)) AND ((@IsNull_Sh_IDM102 = 1 AND [Sh_IDM102] IS NULL) OR ([Sh_IDM102] = @Or"& _ 
            "iginal_Sh_IDM102)))"
        Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IDM07", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IDM07", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Lg_IDM102", Global.System.Data.SqlDbType.BigInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Lg_IDM102", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Lg_IDM101", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Lg_IDM101", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IDM07", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IDM07", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Lg_IDM102", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Lg_IDM102", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Lg_IDM102", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Lg_IDM102", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Sh_IDM102", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Sh_IDM102", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Sh_IDM102", Global.System.Data.SqlDbType.BigInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Sh_IDM102", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Last_Run", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Lg_IDM101", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Last_Run", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Lg_IDM101", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IDS2_CFL", Global.System.Data.SqlDbType.SmallInt, 2, Global.System.Data.ParameterDirection.Input, 0, 0, "IDM07", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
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
        Me._commandCollection(0).CommandText = "SELECT IDM07, Lg_IDM102, Sh_IDM102, Lg_IDM101 FROM NorleviaJobs"
        Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
    Public Function Fill13(ByVal dataTable As Global.NorlaZo.dsAdapters.RecordDataTable4) As Integer
        Me.Adapter.SelectCommand = Me.GetCommands()(0)
        If (Me.GetClearBeforeFill() = true) Then
            dataTable.Clear
        End If
        Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
        Return returnValue
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
    Public Function GetData() As Global.NorlaZo.dsAdapters.RecordDataTable4
        Me.Adapter.SelectCommand = Me.GetCommands()(0)
        Dim dataTable As Global.NorlaZo.dsAdapters.RecordDataTable4 = New Global.NorlaZo.dsAdapters.RecordDataTable4
        Me.Adapter.Fill(dataTable)
        Return dataTable
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Function UpdateTable(ByVal dataTable As Global.NorlaZo.dsAdapters.RecordDataTable4) As Integer
        Return Me.Adapter.Update(dataTable)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Function UpdateDataSet(ByVal dataSet As Global.NorlaZo.dsAdapters) As Integer
        Return Me.Adapter.Update(dataSet, "NorleviaJobs")
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Function UpdateRow(ByVal dataRow As Global.System.Data.DataRow) As Integer
        Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Function UpdateRows(ByVal dataRows() As Global.System.Data.DataRow) As Integer
        Return Me.Adapter.Update(dataRows)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
    Public Function Delete(ByVal Original_IDM07 As Short, ByVal Original_Lg_IDM102 As Global.System.Nullable(Of Short), ByVal Original_Sh_IDM102 As Global.System.Nullable(Of Long), ByVal Original_Last_Run As Global.System.Nullable(Of Single)) As Integer
        Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_IDM07,Short)
        If (Original_Lg_IDM102.HasValue = true) Then
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(0,Object)
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_Lg_IDM102.Value,Short)
        Else
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(1,Object)
            Me.Adapter.DeleteCommand.Parameters(2).Value = Global.System.DBNull.Value
        End If
        If (Original_Sh_IDM102.HasValue = true) Then
            Me.Adapter.DeleteCommand.Parameters(3).Value = CType(0,Object)
            Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_Sh_IDM102.Value,Long)
        Else
            Me.Adapter.DeleteCommand.Parameters(3).Value = CType(1,Object)
            Me.Adapter.DeleteCommand.Parameters(4).Value = Global.System.DBNull.Value
        End If
        If (Original_Last_Run.HasValue = true) Then
            Me.Adapter.DeleteCommand.Parameters(5).Value = CType(0,Object)
            Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_Last_Run.Value,Single)
        Else
            Me.Adapter.DeleteCommand.Parameters(5).Value = CType(1,Object)
            Me.Adapter.DeleteCommand.Parameters(6).Value = Global.System.DBNull.Value
        End If
        Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
        If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                    <> Global.System.Data.ConnectionState.Open) Then
            Me.Adapter.DeleteCommand.Connection.Open
        End If
        Try 
            Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
            Return returnValue
        Finally
            If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                Me.Adapter.DeleteCommand.Connection.Close
            End If
        End Try
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
    Public Function Insert(ByVal IDM07 As Global.System.Nullable(Of Short), ByVal Lg_IDM102 As Global.System.Nullable(Of Long), ByVal Lg_IDM101 As Global.System.Nullable(Of Single)) As Integer
        If (IDM07.HasValue = true) Then
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(IDM07.Value,Short)
        Else
            Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
        End If
        If (Lg_IDM102.HasValue = true) Then
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(Lg_IDM102.Value,Long)
        Else
            Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
        End If
        If (Lg_IDM101.HasValue = true) Then
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(Lg_IDM101.Value,Single)
        Else
            Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
        End If
        Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
        If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                    <> Global.System.Data.ConnectionState.Open) Then
            Me.Adapter.InsertCommand.Connection.Open
        End If
        Try 
            Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
            Return returnValue
        Finally
            If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                Me.Adapter.InsertCommand.Connection.Close
            End If
        End Try
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
    Public Function UpdateFull(ByVal IDM07 As Global.System.Nullable(Of Short), ByVal Lg_IDM102 As Global.System.Nullable(Of Long), ByVal Lg_IDM101 As Global.System.Nullable(Of Single), ByVal Original_IDM07 As Short, ByVal Original_Lg_IDM102 As Global.System.Nullable(Of Short), ByVal Original_Sh_IDM102 As Global.System.Nullable(Of Long), ByVal Original_Last_Run As Global.System.Nullable(Of Single), ByVal Original_IDS2_CFL As Short) As Integer
        If (IDM07.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(IDM07.Value,Short)
        Else
            Me.Adapter.UpdateCommand.Parameters(0).Value = Global.System.DBNull.Value
        End If
        If (Lg_IDM102.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Lg_IDM102.Value,Long)
        Else
            Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
        End If
        If (Lg_IDM101.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Lg_IDM101.Value,Single)
        Else
            Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
        End If
        Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Original_IDM07,Short)
        If (Original_Lg_IDM102.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Original_Lg_IDM102.Value,Short)
        Else
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
        End If
        If (Original_Sh_IDM102.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Original_Sh_IDM102.Value,Long)
        Else
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
        End If
        If (Original_Last_Run.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Original_Last_Run.Value,Single)
        Else
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
        End If
        Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Original_IDS2_CFL,Short)
        Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
        If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                    <> Global.System.Data.ConnectionState.Open) Then
            Me.Adapter.UpdateCommand.Connection.Open
        End If
        Dim returnValue As Integer
        Try 
            returnValue = Me.Adapter.UpdateCommand.ExecuteNonQuery
        Finally
            If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                Me.Adapter.UpdateCommand.Connection.Close
            End If
        End Try
        Return returnValue
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
    Public Function UpdateBasic(ByVal IDM07 As Global.System.Nullable(Of Short), ByVal Lg_IDM102 As Global.System.Nullable(Of Long), ByVal Lg_IDM101 As Global.System.Nullable(Of Single), ByVal Original_IDM07 As Short, ByVal Original_Lg_IDM102 As Global.System.Nullable(Of Short), ByVal Original_Sh_IDM102 As Global.System.Nullable(Of Long), ByVal Original_Last_Run As Global.System.Nullable(Of Single)) As Integer
        Return Me.UpdateFull(IDM07, Lg_IDM102, Lg_IDM101, Original_IDM07, Original_Lg_IDM102, Original_Sh_IDM102, Original_Last_Run, Original_IDM07)
    End Function
End Class
