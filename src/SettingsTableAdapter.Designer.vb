Option Strict Off
Option Explicit On

'''<summary>
'''Represents the connection and commands used to retrieve and save data.
'''</summary>
<Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.ComponentModel.DataObjectAttribute(true),  _
 Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
    ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
Public NotInheritable Class SettingsTableAdapter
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
    
    Protected Friend Function EnsureAdapter() As Global.System.Data.SqlClient.SqlDataAdapter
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
        If (Not (Me.EnsureAdapter.InsertCommand) Is Nothing) Then
            Me.EnsureAdapter.InsertCommand.Connection = value
        End If
        If (Not (Me.EnsureAdapter.DeleteCommand) Is Nothing) Then
            Me.EnsureAdapter.DeleteCommand.Connection = value
        End If
        If (Not (Me.EnsureAdapter.UpdateCommand) Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Connection = value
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
        If ((Not (Me.EnsureAdapter) Is Nothing)  _
                    AndAlso (Not (Me.EnsureAdapter.DeleteCommand) Is Nothing)) Then
            Me.EnsureAdapter.DeleteCommand.Transaction = Me._transaction
        End If
        If ((Not (Me.EnsureAdapter) Is Nothing)  _
                    AndAlso (Not (Me.EnsureAdapter.InsertCommand) Is Nothing)) Then
            Me.EnsureAdapter.InsertCommand.Transaction = Me._transaction
        End If
        If ((Not (Me.EnsureAdapter) Is Nothing)  _
                    AndAlso (Not (Me.EnsureAdapter.UpdateCommand) Is Nothing)) Then
            Me.EnsureAdapter.UpdateCommand.Transaction = Me._transaction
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
        tableMapping.SourceTable = "d"
        tableMapping.DataSetTable = "Consignments"
        tableMapping.ColumnMappings.Add("ConsID", "ConsID")
        tableMapping.ColumnMappings.Add("ConsRate", "ConsRate")
        tableMapping.ColumnMappings.Add("ConsName", "ConsName")
        Me._adapter.TableMappings.Add(tableMapping)
        Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand
        Me._adapter.DeleteCommand.Connection = Me.GetConnection
        Me._adapter.DeleteCommand.CommandText = "DELETE FROM [tblNorleviaConsignments] WHERE ([ConsID] = @Original_ConsID) AND ([C"& _ 
            "onsRate] = @Original_ConsRate) AND ((@IsNull_ConsName = 1 AND [ConsName] IS NULL"& _ 
            ") OR ([ConsName] = @Original_ConsName))"
        Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ConsID", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ConsID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ConsRate", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ConsRate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_ConsName", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ConsName", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ConsName", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ConsName", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand
        Me._adapter.InsertCommand.Connection = Me.GetConnection
        Me._adapter.InsertCommand.CommandText = "INSERT INTO [tblNorleviaConsignments] ([ConsRate], [ConsName]) VALUES (@ConsRate, "& _ 
            "@ConsName); SELECT ConsID, ConsRate, ConsName FROM tblNorleviaConsignments WHERE "& _ 
            "(ConsID = SCOPE_IDENTITY())"
        Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ConsRate", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ConsRate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ConsName", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ConsName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand
        Me._adapter.UpdateCommand.Connection = Me.GetConnection
        Me._adapter.UpdateCommand.CommandText = "UPDATE [tblNorleviaConsignments] SET [ConsRate] = @ConsRate, [ConsName] = @ConsNam"& _ 
            "e WHERE ([ConsID] = @Original_ConsID) AND ([ConsRate] = @Original_ConsRate) AND"& _ 
            " ((@IsNull_ConsName = 1 AND [ConsName] IS NULL) OR ([ConsName] = @Original_ConsN"& _ 
            "ame)); SELECT ConsID, ConsRate, ConsName FROM tblNorleviaConsignments WHERE (Cons"& _ 
            "ID = @Select_ConsID)"
        Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ConsRate", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ConsRate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ConsName", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ConsName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ConsID", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ConsID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ConsRate", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ConsRate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_ConsName", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ConsName", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ConsName", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ConsName", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Select_ConsID", Global.System.Data.SqlDbType.TinyInt, 1, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ConsID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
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
        Me._commandCollection(0).CommandText = "SELECT * FROM dbo.tblNorleviaConsignments"
        Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
    Public Overloads Function Fill14(ByVal dataTable As Global.NorlaZo.dsAdapters.SettingsDataTable2) As Integer
        Me.EnsureAdapter.SelectCommand = Me.GetCommands(0)
        If (Me.GetClearBeforeFill = true) Then
            dataTable.Clear
        End If
        Dim returnValue As Integer = Me.EnsureAdapter.Fill(dataTable)
        Return returnValue
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
    Public Overloads Function GetData() As Global.NorlaZo.dsAdapters.SettingsDataTable2
        Me.EnsureAdapter.SelectCommand = Me.GetCommands(0)
        Dim dataTable As Global.NorlaZo.dsAdapters.SettingsDataTable2 = New Global.NorlaZo.dsAdapters.SettingsDataTable2
        Me.EnsureAdapter.Fill(dataTable)
        Return dataTable
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Overloads Function UpdateTable(ByVal dataTable As Global.NorlaZo.dsAdapters.SettingsDataTable2) As Integer
        Return Me.EnsureAdapter.Update(dataTable)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Overloads Function UpdateDataSet(ByVal dataSet As Global.NorlaZo.dsAdapters) As Integer
        Return Me.EnsureAdapter.Update(dataSet, "Consignments")
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Overloads Function UpdateRow(ByVal dataRow As Global.System.Data.DataRow) As Integer
        Return Me.EnsureAdapter.Update(New Global.System.Data.DataRow() {dataRow})
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Overloads Function UpdateRows(ByVal dataRows() As Global.System.Data.DataRow) As Integer
        Return Me.EnsureAdapter.Update(dataRows)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
    Public Overloads Function Delete(ByVal Original_ConsID As Byte, ByVal Original_ConsRate As Single, ByVal Original_ConsName As String) As Integer
        Me.EnsureAdapter.DeleteCommand.Parameters(0).Value = CType(Original_ConsID,Byte)
        Me.EnsureAdapter.DeleteCommand.Parameters(1).Value = CType(Original_ConsRate,Single)
        If (Original_ConsName Is Nothing) Then
            Me.EnsureAdapter.DeleteCommand.Parameters(2).Value = CType(1,Object)
            Me.EnsureAdapter.DeleteCommand.Parameters(3).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.DeleteCommand.Parameters(2).Value = CType(0,Object)
            Me.EnsureAdapter.DeleteCommand.Parameters(3).Value = CType(Original_ConsName,String)
        End If
        Dim previousConnectionState As Global.System.Data.ConnectionState = Me.EnsureAdapter.DeleteCommand.Connection.State
        If ((Me.EnsureAdapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                    <> Global.System.Data.ConnectionState.Open) Then
            Me.EnsureAdapter.DeleteCommand.Connection.Open
        End If
        Try 
            Dim returnValue As Integer = Me.EnsureAdapter.DeleteCommand.ExecuteNonQuery
            Return returnValue
        Finally
            If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                Me.EnsureAdapter.DeleteCommand.Connection.Close
            End If
        End Try
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
    Public Overloads Function Insert(ByVal ConsRate As Single, ByVal ConsName As String) As Integer
        Me.EnsureAdapter.InsertCommand.Parameters(0).Value = CType(ConsRate,Single)
        If (ConsName Is Nothing) Then
            Me.EnsureAdapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.InsertCommand.Parameters(1).Value = CType(ConsName,String)
        End If
        Dim previousConnectionState As Global.System.Data.ConnectionState = Me.EnsureAdapter.InsertCommand.Connection.State
        If ((Me.EnsureAdapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                    <> Global.System.Data.ConnectionState.Open) Then
            Me.EnsureAdapter.InsertCommand.Connection.Open
        End If
        Try 
            Dim returnValue As Integer = Me.EnsureAdapter.InsertCommand.ExecuteNonQuery
            Return returnValue
        Finally
            If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                Me.EnsureAdapter.InsertCommand.Connection.Close
            End If
        End Try
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
    Public Overloads Function UpdateRecord(ByVal ConsRate As Single, ByVal ConsName As String, ByVal Original_ConsID As Byte, ByVal Original_ConsRate As Single, ByVal Original_ConsName As String, ByVal Select_ConsID As Byte) As Integer
        Me.EnsureAdapter.UpdateCommand.Parameters(0).Value = CType(ConsRate,Single)
        If (ConsName Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(1).Value = CType(ConsName,String)
        End If
        Me.EnsureAdapter.UpdateCommand.Parameters(2).Value = CType(Original_ConsID,Byte)
        Me.EnsureAdapter.UpdateCommand.Parameters(3).Value = CType(Original_ConsRate,Single)
        If (Original_ConsName Is Nothing) Then
            Me.EnsureAdapter.UpdateCommand.Parameters(4).Value = CType(1,Object)
            Me.EnsureAdapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
        Else
            Me.EnsureAdapter.UpdateCommand.Parameters(4).Value = CType(0,Object)
            Me.EnsureAdapter.UpdateCommand.Parameters(5).Value = CType(Original_ConsName,String)
        End If
        Me.EnsureAdapter.UpdateCommand.Parameters(6).Value = CType(Select_ConsID,Byte)
        Dim previousConnectionState As Global.System.Data.ConnectionState = Me.EnsureAdapter.UpdateCommand.Connection.State
        If ((Me.EnsureAdapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                    <> Global.System.Data.ConnectionState.Open) Then
            Me.EnsureAdapter.UpdateCommand.Connection.Open
        End If
        Try 
            Dim returnValue As Integer = Me.EnsureAdapter.UpdateCommand.ExecuteNonQuery
            Return returnValue
        Finally
            If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                Me.EnsureAdapter.UpdateCommand.Connection.Close
            End If
        End Try
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
    Public Overloads Function UpdateRecordShort(ByVal ConsRate As Single, ByVal ConsName As String, ByVal Original_ConsID As Byte, ByVal Original_ConsRate As Single, ByVal Original_ConsName As String) As Integer
        Return Me.UpdateRecord(ConsRate, ConsName, Original_ConsID, Original_ConsRate, Original_ConsName, Original_ConsID)
    End Function
End Class
