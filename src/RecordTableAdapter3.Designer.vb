Option Strict Off
Option Explicit On

'''<summary>
'''Represents the connection and commands used to retrieve and save data.
'''</summary>
<Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
 Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
    ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
 Global.System.ComponentModel.DataObjectAttribute(true)>  _
Public NotInheritable Class RecordTableAdapter3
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
        If (Not (Me.GetInitializedAdapter().InsertCommand) Is Nothing) Then
            Me.GetInitializedAdapter().InsertCommand.Connection = value
        End If
        If (Not (Me.GetInitializedAdapter().DeleteCommand) Is Nothing) Then
            Me.GetInitializedAdapter().DeleteCommand.Connection = value
        End If
        If (Not (Me.GetInitializedAdapter().UpdateCommand) Is Nothing) Then
            Me.GetInitializedAdapter().UpdateCommand.Connection = value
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
        If ((Not (Me.GetInitializedAdapter()) Is Nothing)  _
                    AndAlso (Not (Me.GetInitializedAdapter().DeleteCommand) Is Nothing)) Then
            Me.GetInitializedAdapter().DeleteCommand.Transaction = Me._transaction
        End If
        If ((Not (Me.GetInitializedAdapter()) Is Nothing)  _
                    AndAlso (Not (Me.GetInitializedAdapter().InsertCommand) Is Nothing)) Then
            Me.GetInitializedAdapter().InsertCommand.Transaction = Me._transaction
        End If
        If ((Not (Me.GetInitializedAdapter()) Is Nothing)  _
                    AndAlso (Not (Me.GetInitializedAdapter().UpdateCommand) Is Nothing)) Then
            Me.GetInitializedAdapter().UpdateCommand.Transaction = Me._transaction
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
        tableMapping.SourceTable = "tblNorleviaLog"
        tableMapping.DataSetTable = "tblNorleviaLog"
        tableMapping.ColumnMappings.Add("lgLogID", "lgLogID")
        tableMapping.ColumnMappings.Add("lgLogMessage", "lgLogMessage")
        tableMapping.ColumnMappings.Add("lgLogGroup", "lgLogGroup")
        tableMapping.ColumnMappings.Add("lgLogRelatedID", "lgLogRelatedID")
        tableMapping.ColumnMappings.Add("lgLogRelatedType", "lgLogRelatedType")
        tableMapping.ColumnMappings.Add("lgIIsDebug", "lgIIsDebug")
        Me._adapter.TableMappings.Add(tableMapping)
        Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand
        Me._adapter.DeleteCommand.Connection = Me.GetConnection
        Me._adapter.DeleteCommand.CommandText = "DELETE FROM [tblNorleviaLog] WHERE (([lgLogID] = @Original_lgLogID) AND ([lgLogMe"& _ 
            "ssage] = @Original_lgLogMessage) AND ([lgLogGroup] = @Original_lgLogGroup) AND ("& _ 
            "([lgLogRelatedID] = @Original_lgLogRelatedID) OR ([lgLogRelatedID] IS NULL AND @"& _ 
            "Original_lgLogRelatedID IS NULL)) AND ([lgLogDate] = @Original_lgLogDate) AND (("& _ 
            "[lgLogRelatedType] = @Original_lgLogRelatedType) OR ([lgLogRelatedType] IS NULL "& _ 
            "AND @Original_lgLogRelatedType IS NULL)) AND ([lgIIsDebug] = @Original_lgIIsDebu"& _ 
            "g OR [lgIIsDebug] IS NULL AND @Original_lgIIsDebug IS NULL))"
        Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_lgLogID", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lgLogID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_lgLogMessage", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lgLogMessage", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_lgLogGroup", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lgLogGroup", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_lgLogRelatedID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lgLogRelatedID", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_lgLogDate", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lgLogDate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_lgLogRelatedType", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lgLogRelatedType", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_lgLogRelatedType1", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lgLogRelatedType", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_lgIIsDebug", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lgIIsDebug", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_lgIIsDebug1", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lgIIsDebug", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand
        Me._adapter.InsertCommand.Connection = Me.GetConnection
        Me._adapter.InsertCommand.CommandText = "INSERT INTO [tblNorleviaLog] ([lgLogMessage], [lgLogGroup], [lgLogDate], [lgLogRel"& _ 
            "atedID], [lgLogRelatedType], [lgIIsDebug]) VALUES (@lgLogMessage, @lgLogGroup, @"& _ 
            "lgLogDate, @lgLogRelatedID, @lgLogRelatedType, @lgIIsDebug)"
        Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@lgLogMessage", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lgLogMessage", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@lgLogGroup", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lgLogGroup", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@lgLogDate", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lgLogDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@lgLogRelatedID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lgLogRelatedID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@lgLogRelatedType", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lgLogRelatedType", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@lgIIsDebug", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lgIIsDebug", Global.System.Data.DataRowVersion.Current, false, Global.System.DBNull.Value, "", "", ""))
        Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand
        Me._adapter.UpdateCommand.Connection = Me.GetConnection
        Me._adapter.UpdateCommand.CommandText = "UPDATE [tblNorleviaLog] SET [lgLogMessage] = @lgLogMessage, [lgLogGroup] = @lgLogG"& _ 
            "roup, [lgLogDate] = @lgLogDate, [lgLogRelatedID] = @lgLogRelatedID, [lgLogRelate"& _ 
            "dType] = @lgLogRelatedType, [lgIIsDebug] = @lgIIsDebug WHERE (([lgLogID] = @Orig"& _ 
            "inal_lgLogID) AND ([lgLogMessage] = @Original_lgLogMessage) AND ([lgLogGroup] = "& _ 
            "@Original_lgLogGroup) AND (([lgLogRelatedID] = @Original_lgLogRelatedID) OR ([lg"& _ 
            "LogRelatedID] IS NULL AND @Original_lgLogRelatedID IS NULL)) AND ([lgLogDate] = "& _ 
            "@Original_lgLogDate) AND (([lgLogRelatedType] = @Original_lgLogRelatedType) OR (["& _ 
            "lgLogRelatedType] IS NULL AND @Original_lgLogRelatedType IS NULL)) AND ([lgIIsDe"& _ 
            "bug] = @Original_lgIIsDebug OR [lgIIsDebug] IS NULL AND @Original_lgIIsDebug IS "& _ 
            "NULL)); SELECT lgLogID, lgLogMessage, lgLogDate, lgLogGroup, lgLogRelatedID, lgL"& _ 
            "ogRelatedType, lgIIsDebug FROM tblNorleviaLog WHERE (lgLogID = @Select_Paramater)"& _ 
            ""
        Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@lgLogMessage", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lgLogMessage", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@lgLogGroup", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lgLogGroup", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@lgLogDate", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lgLogDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@lgLogRelatedID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lgLogRelatedID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@lgLogRelatedType", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lgLogRelatedType", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_lgLogID", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lgLogID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_lgLogMessage", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lgLogMessage", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_lgLogGroup", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lgLogGroup", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_lgLogRelatedID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lgLogRelatedID", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_lgLogDate", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lgLogDate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_lgLogRelatedType", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lgLogRelatedType", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_lgLogRelatedType1", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lgLogRelatedType", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_lgIIsDebug", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lgIIsDebug", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_lgIIsDebug1", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lgIIsDebug", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Select_Paramater", Global.System.Data.SqlDbType.SmallInt, 2, Global.System.Data.ParameterDirection.Input, 0, 0, "lgLogID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@lgIIsDebug", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lgIIsDebug", Global.System.Data.DataRowVersion.Current, false, Global.System.DBNull.Value, "", "", ""))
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
        Me._commandCollection(0).CommandText = "SELECT lgLogID, lgLogMessage, lgLogDate, lgLogGroup, lgLogRelatedID, lgLogRelated"& _ 
            "Type, lgIIsDebug FROM tblNorleviaLog"
        Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
    End Sub
    
    <Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Function Fill(ByVal dataTable As Global.NorlaZo.dsAdapters.ir) As Integer
        Me.GetInitializedAdapter().SelectCommand = Me.GetCommands()(0)
        If (Me.GetClearBeforeFill() = true) Then
            dataTable.Clear
        End If
        Dim returnValue As Integer = Me.GetInitializedAdapter().Fill(dataTable)
        Return returnValue
    End Function
    
    <Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
    Public Function GetData() As Global.NorlaZo.dsAdapters.ir
        Me.GetInitializedAdapter().SelectCommand = Me.GetCommands()(0)
        Dim dataTable As Global.NorlaZo.dsAdapters.ir = New Global.NorlaZo.dsAdapters.ir
        Me.GetInitializedAdapter().Fill(dataTable)
        Return dataTable
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Function UpdateTable(ByVal dataTable As Global.NorlaZo.dsAdapters.ir) As Integer
        Return Me.GetInitializedAdapter().Update(dataTable)
    End Function
    
    <Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Function UpdateDataSet(ByVal dataSet As Global.NorlaZo.dsAdapters) As Integer
        Return Me.GetInitializedAdapter().Update(dataSet, "tblNorleviaLog")
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Function UpdateRow(ByVal dataRow As Global.System.Data.DataRow) As Integer
        Return Me.GetInitializedAdapter().Update(New Global.System.Data.DataRow() {dataRow})
    End Function
    
    <Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Function UpdateRows(ByVal dataRows() As Global.System.Data.DataRow) As Integer
        Return Me.GetInitializedAdapter().Update(dataRows)
    End Function
    
    <Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Function Delete(ByVal Original_lgLogID As Short, ByVal Original_lgLogMessage As String, ByVal Original_lgLogGroup As Short, ByVal Original_lgLogRelatedID As Global.System.Nullable(Of Integer), ByVal Original_lgLogDate As Global.System.Nullable(Of Date), ByVal Original_lgLogRelatedType As Global.System.Nullable(Of Integer)) As Integer
        Me.GetInitializedAdapter().DeleteCommand.Parameters(0).Value = CType(Original_lgLogID,Short)
        If (Original_lgLogMessage Is Nothing) Then
            Throw New Global.System.ArgumentNullException("Original_lgLogMessage")
        Else
            Me.GetInitializedAdapter().DeleteCommand.Parameters(1).Value = CType(Original_lgLogMessage,String)
        End If
        Me.GetInitializedAdapter().DeleteCommand.Parameters(2).Value = CType(Original_lgLogGroup,Short)
        If (Original_lgLogRelatedID.HasValue = true) Then
            Me.GetInitializedAdapter().DeleteCommand.Parameters(3).Value = CType(Original_lgLogRelatedID.Value,Integer)
        Else
            Me.GetInitializedAdapter().DeleteCommand.Parameters(3).Value = Global.System.DBNull.Value
        End If
        If (Original_lgLogDate.HasValue = true) Then
            Me.GetInitializedAdapter().DeleteCommand.Parameters(4).Value = CType(Original_lgLogDate.Value,Date)
        Else
            Me.GetInitializedAdapter().DeleteCommand.Parameters(4).Value = Global.System.DBNull.Value
        End If
        If (Original_lgLogRelatedType.HasValue = true) Then
            Me.GetInitializedAdapter().DeleteCommand.Parameters(5).Value = CType(Original_lgLogRelatedType.Value,Integer)
        Else
            Me.GetInitializedAdapter().DeleteCommand.Parameters(5).Value = Global.System.DBNull.Value
        End If
        Dim previousConnectionState As Global.System.Data.ConnectionState = Me.GetInitializedAdapter().DeleteCommand.Connection.State
        If ((Me.GetInitializedAdapter().DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                    <> Global.System.Data.ConnectionState.Open) Then
            Me.GetInitializedAdapter().DeleteCommand.Connection.Open
        End If
        Try 
            Dim returnValue As Integer = Me.GetInitializedAdapter().DeleteCommand.ExecuteNonQuery
            Return returnValue
        Finally
            If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                Me.GetInitializedAdapter().DeleteCommand.Connection.Close
            End If
        End Try
    End Function
    
    <Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Function Insert(ByVal lgLogMessage As String, ByVal lgLogGroup As Short, ByVal lgLogDate As Global.System.Nullable(Of Date), ByVal lgLogRelatedID As Global.System.Nullable(Of Integer), ByVal lgLogRelatedType As Global.System.Nullable(Of Integer)) As Integer
        If (lgLogMessage Is Nothing) Then
            Throw New Global.System.ArgumentNullException("lgLogMessage")
        Else
            Me.GetInitializedAdapter().InsertCommand.Parameters(0).Value = CType(lgLogMessage,String)
        End If
        Me.GetInitializedAdapter().InsertCommand.Parameters(1).Value = CType(lgLogGroup,Short)
        If (lgLogDate.HasValue = true) Then
            Me.GetInitializedAdapter().InsertCommand.Parameters(2).Value = CType(lgLogDate.Value,Date)
        Else
            Me.GetInitializedAdapter().InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
        End If
        If (lgLogRelatedID.HasValue = true) Then
            Me.GetInitializedAdapter().InsertCommand.Parameters(3).Value = CType(lgLogRelatedID.Value,Integer)
        Else
            Me.GetInitializedAdapter().InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
        End If
        If (lgLogRelatedType.HasValue = true) Then
            Me.GetInitializedAdapter().InsertCommand.Parameters(4).Value = CType(lgLogRelatedType.Value,Integer)
        Else
            Me.GetInitializedAdapter().InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
        End If
        Dim previousConnectionState As Global.System.Data.ConnectionState = Me.GetInitializedAdapter().InsertCommand.Connection.State
        If ((Me.GetInitializedAdapter().InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                    <> Global.System.Data.ConnectionState.Open) Then
            Me.GetInitializedAdapter().InsertCommand.Connection.Open
        End If
        Try 
            Dim returnValue As Integer = Me.GetInitializedAdapter().InsertCommand.ExecuteNonQuery
            Return returnValue
        Finally
            If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                Me.GetInitializedAdapter().InsertCommand.Connection.Close
            End If
        End Try
    End Function
    
    <Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Function UpdateRecord(ByVal lgLogMessage As String, ByVal lgLogGroup As Short, ByVal lgLogDate As Global.System.Nullable(Of Date), ByVal lgLogRelatedID As Global.System.Nullable(Of Integer), ByVal lgLogRelatedType As Global.System.Nullable(Of Integer), ByVal Original_lgLogID As Short, ByVal Original_lgLogMessage As String, ByVal Original_lgLogGroup As Short, ByVal Original_lgLogRelatedID As Global.System.Nullable(Of Integer), ByVal Original_lgLogDate As Global.System.Nullable(Of Date), ByVal Original_lgLogRelatedType As Global.System.Nullable(Of Integer), ByVal Select_Paramater As Short) As Integer
        If (lgLogMessage Is Nothing) Then
            Throw New Global.System.ArgumentNullException("lgLogMessage")
        Else
            Me.GetInitializedAdapter().UpdateCommand.Parameters(0).Value = CType(lgLogMessage,String)
        End If
        Me.GetInitializedAdapter().UpdateCommand.Parameters(1).Value = CType(lgLogGroup,Short)
        If (lgLogDate.HasValue = true) Then
            Me.GetInitializedAdapter().UpdateCommand.Parameters(2).Value = CType(lgLogDate.Value,Date)
        Else
            Me.GetInitializedAdapter().UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
        End If
        If (lgLogRelatedID.HasValue = true) Then
            Me.GetInitializedAdapter().UpdateCommand.Parameters(3).Value = CType(lgLogRelatedID.Value,Integer)
        Else
            Me.GetInitializedAdapter().UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
        End If
        If (lgLogRelatedType.HasValue = true) Then
            Me.GetInitializedAdapter().UpdateCommand.Parameters(4).Value = CType(lgLogRelatedType.Value,Integer)
        Else
            Me.GetInitializedAdapter().UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
        End If
        Me.GetInitializedAdapter().UpdateCommand.Parameters(5).Value = CType(Original_lgLogID,Short)
        If (Original_lgLogMessage Is Nothing) Then
            Throw New Global.System.ArgumentNullException("Original_lgLogMessage")
        Else
            Me.GetInitializedAdapter().UpdateCommand.Parameters(6).Value = CType(Original_lgLogMessage,String)
        End If
        Me.GetInitializedAdapter().UpdateCommand.Parameters(7).Value = CType(Original_lgLogGroup,Short)
        If (Original_lgLogRelatedID.HasValue = true) Then
            Me.GetInitializedAdapter().UpdateCommand.Parameters(8).Value = CType(Original_lgLogRelatedID.Value,Integer)
        Else
            Me.GetInitializedAdapter().UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
        End If
        If (Original_lgLogDate.HasValue = true) Then
            Me.GetInitializedAdapter().UpdateCommand.Parameters(9).Value = CType(Original_lgLogDate.Value,Date)
        Else
            Me.GetInitializedAdapter().UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
        End If
        If (Original_lgLogRelatedType.HasValue = true) Then
            Me.GetInitializedAdapter().UpdateCommand.Parameters(10).Value = CType(Original_lgLogRelatedType.Value,Integer)
        Else
            Me.GetInitializedAdapter().UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
        End If
        Me.GetInitializedAdapter().UpdateCommand.Parameters(14).Value = CType(Select_Paramater,Short)
        Dim previousConnectionState As Global.System.Data.ConnectionState = Me.GetInitializedAdapter().UpdateCommand.Connection.State
        If ((Me.GetInitializedAdapter().UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                    <> Global.System.Data.ConnectionState.Open) Then
            Me.GetInitializedAdapter().UpdateCommand.Connection.Open
        End If
        Try 
            Dim returnValue As Integer = Me.GetInitializedAdapter().UpdateCommand.ExecuteNonQuery
            Return returnValue
        Finally
            If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                Me.GetInitializedAdapter().UpdateCommand.Connection.Close
            End If
        End Try
    End Function
    
    <Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Function UpdateRecordByKey(ByVal lgLogMessage As String, ByVal lgLogGroup As Short, ByVal lgLogDate As Global.System.Nullable(Of Date), ByVal lgLogRelatedID As Global.System.Nullable(Of Integer), ByVal lgLogRelatedType As Global.System.Nullable(Of Integer), ByVal Original_lgLogID As Short, ByVal Original_lgLogMessage As String, ByVal Original_lgLogGroup As Short, ByVal Original_lgLogRelatedID As Global.System.Nullable(Of Integer), ByVal Original_lgLogDate As Global.System.Nullable(Of Date), ByVal Original_lgLogRelatedType As Global.System.Nullable(Of Integer)) As Integer
        Return Me.UpdateRecord(lgLogMessage, lgLogGroup, lgLogDate, lgLogRelatedID, lgLogRelatedType, Original_lgLogID, Original_lgLogMessage, Original_lgLogGroup, Original_lgLogRelatedID, Original_lgLogDate, Original_lgLogRelatedType, Original_lgLogID)
    End Function
End Class
