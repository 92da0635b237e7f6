Option Strict Off
Option Explicit On

'''<summary>
'''Represents the connection and commands used to retrieve and save data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"), _
 Global.System.ComponentModel.ToolboxItem(True), _
 Global.System.ComponentModel.DataObjectAttribute(True), _
 Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner" & _
    ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"), _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
Public NotInheritable Class RecordTableAdapter11
    Inherits Global.System.ComponentModel.Component

    Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter

    Private _connection As Global.System.Data.SqlClient.SqlConnection

    Private _transaction As Global.System.Data.SqlClient.SqlTransaction

    Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand

    Private _clearBeforeFill As Boolean

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Sub New()
        MyBase.New

        Me.ClearBeforeFill = True
    End Sub

    Protected Friend ReadOnly Property GetDataAdapter() As Global.System.Data.SqlClient.SqlDataAdapter
        Get
            If (Me._adapter Is Nothing) Then
                Me.InitAdapter
            End If
            Return Me._adapter
        End Get
    End Property

    Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
        Get
            If (Me._connection Is Nothing) Then
                Me.InitConnection
            End If
            Return Me._connection
        End Get
        Set(ByVal value As Global.System.Data.SqlClient.SqlConnection)
            Me._connection = value
            If (Not (Me.GetDataAdapter.InsertCommand) Is Nothing) Then
                Me.GetDataAdapter.InsertCommand.Connection = value
            End If
            If (Not (Me.GetDataAdapter.DeleteCommand) Is Nothing) Then
                Me.GetDataAdapter.DeleteCommand.Connection = value
            End If
            If (Not (Me.GetDataAdapter.UpdateCommand) Is Nothing) Then
                Me.GetDataAdapter.UpdateCommand.Connection = value
            End If
            Dim i As Integer = 0
            Do While (i < Me.GetCommands.Length)
                If (Not (Me.GetCommands(i)) Is Nothing) Then
                    CType(Me.GetCommands(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
                End If
                i = (i + 1)
            Loop
        End Set
    End Property

    Friend Property Transaction() As Global.System.Data.SqlClient.SqlTransaction
        Get
            Return Me._transaction
        End Get
        Set(ByVal value As Global.System.Data.SqlClient.SqlTransaction)
            Me._transaction = value
            Dim i As Integer = 0
            Do While (i < Me.GetCommands.Length)
                Me.GetCommands(i).Transaction = Me._transaction
                i = (i + 1)
            Loop
            If ((Not (Me.GetDataAdapter) Is Nothing)  _
                        AndAlso (Not (Me.GetDataAdapter.DeleteCommand) Is Nothing)) Then
                Me.GetDataAdapter.DeleteCommand.Transaction = Me._transaction
            End If
            If ((Not (Me.GetDataAdapter) Is Nothing)  _
                        AndAlso (Not (Me.GetDataAdapter.InsertCommand) Is Nothing)) Then
                Me.GetDataAdapter.InsertCommand.Transaction = Me._transaction
            End If
            If ((Not (Me.GetDataAdapter) Is Nothing)  _
                        AndAlso (Not (Me.GetDataAdapter.UpdateCommand) Is Nothing)) Then
                Me.GetDataAdapter.UpdateCommand.Transaction = Me._transaction
            End If
        End Set
    End Property

    Protected ReadOnly Property GetCommands() As Global.System.Data.SqlClient.SqlCommand()
        Get
            If (Me._commandCollection Is Nothing) Then
                Me.InitCommandCollection
            End If
            Return Me._commandCollection
        End Get
    End Property

    Public Property ClearBeforeFill() As Boolean
        Get
            Return Me._clearBeforeFill
        End Get
        Set(ByVal value As Boolean)
            Me._clearBeforeFill = value
        End Set
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub InitAdapter()
        Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
        Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
        tableMapping.SourceTable = ResourceStrings.ars(639731039)
        tableMapping.DataSetTable = ResourceStrings.ars(639703770)
        tableMapping.ColumnMappings.Add(ResourceStrings.ars(639703802), ResourceStrings.ars(639703802))
        tableMapping.ColumnMappings.Add(ResourceStrings.ars(639703790), ResourceStrings.ars(639703790))
        tableMapping.ColumnMappings.Add(ResourceStrings.ars(639704348), ResourceStrings.ars(639704348))
        Me._adapter.TableMappings.Add(tableMapping)
        Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
        Me._adapter.DeleteCommand.Connection = Me.Connection
        Me._adapter.DeleteCommand.CommandText = ResourceStrings.ars(639885209)
        Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639884908), Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), ResourceStrings.ars(639703802), Global.System.Data.DataRowVersion.Original, false, Nothing, String.Empty, String.Empty, String.Empty))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639884954), Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), ResourceStrings.ars(639703790), Global.System.Data.DataRowVersion.Original, false, Nothing, String.Empty, String.Empty, String.Empty))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639884930), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), ResourceStrings.ars(639704348), Global.System.Data.DataRowVersion.Original, true, Nothing, String.Empty, String.Empty, String.Empty))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639884960), Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), ResourceStrings.ars(639704348), Global.System.Data.DataRowVersion.Original, false, Nothing, String.Empty, String.Empty, String.Empty))
        Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
        Me._adapter.InsertCommand.Connection = Me.Connection
        Me._adapter.InsertCommand.CommandText = ResourceStrings.ars(639884992)
        Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639881642), Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), ResourceStrings.ars(639703790), Global.System.Data.DataRowVersion.Current, false, Nothing, String.Empty, String.Empty, String.Empty))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639881689), Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), ResourceStrings.ars(639704348), Global.System.Data.DataRowVersion.Current, false, Nothing, String.Empty, String.Empty, String.Empty))
        Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
        Me._adapter.UpdateCommand.Connection = Me.Connection
        Me._adapter.UpdateCommand.CommandText = ResourceStrings.ars(639881664)
        Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639881642), Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), ResourceStrings.ars(639703790), Global.System.Data.DataRowVersion.Current, false, Nothing, String.Empty, String.Empty, String.Empty))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639881689), Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), ResourceStrings.ars(639704348), Global.System.Data.DataRowVersion.Current, false, Nothing, String.Empty, String.Empty, String.Empty))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639884908), Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), ResourceStrings.ars(639703802), Global.System.Data.DataRowVersion.Original, false, Nothing, String.Empty, String.Empty, String.Empty))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639884954), Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), ResourceStrings.ars(639703790), Global.System.Data.DataRowVersion.Original, false, Nothing, String.Empty, String.Empty, String.Empty))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639884930), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), ResourceStrings.ars(639704348), Global.System.Data.DataRowVersion.Original, true, Nothing, String.Empty, String.Empty, String.Empty))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639884960), Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), ResourceStrings.ars(639704348), Global.System.Data.DataRowVersion.Original, false, Nothing, String.Empty, String.Empty, String.Empty))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639881459), Global.System.Data.SqlDbType.TinyInt, 1, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), ResourceStrings.ars(639703802), Global.System.Data.DataRowVersion.Current, false, Nothing, String.Empty, String.Empty, String.Empty))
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
        Me._commandCollection(0).Connection = Me.Connection
        Me._commandCollection(0).CommandText = ResourceStrings.ars(639881440)
        Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
    Public Function Fill15(ByVal dataTable As Global.NorlaZo.dsAdapters.RecordTable2) As Integer
        Me.GetDataAdapter.SelectCommand = Me.GetCommands(0)
        If (Me.ClearBeforeFill = true) Then
            dataTable.Clear
        End If
        Dim returnValue As Integer = Me.GetDataAdapter.Fill(dataTable)
        Return returnValue
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
    Public Function GetData() As Global.NorlaZo.dsAdapters.RecordTable2
        Me.GetDataAdapter.SelectCommand = Me.GetCommands(0)
        Dim dataTable As Global.NorlaZo.dsAdapters.RecordTable2 = New Global.NorlaZo.dsAdapters.RecordTable2()
        Me.GetDataAdapter.Fill(dataTable)
        Return dataTable
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Function Update22(ByVal dataTable As Global.NorlaZo.dsAdapters.RecordTable2) As Integer
        Return Me.GetDataAdapter.Update(dataTable)
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Overloads Function Update(ByVal dataSet As Global.NorlaZo.dsAdapters) As Integer
        Return Me.GetDataAdapter.Update(dataSet, ResourceStrings.ars(639703770))
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Overloads Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
        Return Me.GetDataAdapter.Update(New Global.System.Data.DataRow() {dataRow})
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Function Update19(ByVal dataRows() As Global.System.Data.DataRow) As Integer
        Return Me.GetDataAdapter.Update(dataRows)
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
    Public Function Delete(ByVal Original_LPK_LANGUAGE_ID As Byte, ByVal Original_LPK_LANGUAGE_CULTURE_CODE As Boolean, ByVal Original_LPK_LANGUAGE_DEFINITION_ID As Global.System.Nullable(Of Byte)) As Integer
        Me.GetDataAdapter.DeleteCommand.Parameters(0).Value = CType(Original_LPK_LANGUAGE_ID,Byte)
        Me.GetDataAdapter.DeleteCommand.Parameters(1).Value = CType(Original_LPK_LANGUAGE_CULTURE_CODE,Boolean)
        If (Original_LPK_LANGUAGE_DEFINITION_ID.HasValue = true) Then
            Me.GetDataAdapter.DeleteCommand.Parameters(2).Value = CType(0,Object)
            Me.GetDataAdapter.DeleteCommand.Parameters(3).Value = CType(Original_LPK_LANGUAGE_DEFINITION_ID.Value,Byte)
        Else
            Me.GetDataAdapter.DeleteCommand.Parameters(2).Value = CType(1,Object)
            Me.GetDataAdapter.DeleteCommand.Parameters(3).Value = Global.System.DBNull.Value
        End If
        Dim previousConnectionState As Global.System.Data.ConnectionState = Me.GetDataAdapter.DeleteCommand.Connection.State
        If ((Me.GetDataAdapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                    <> Global.System.Data.ConnectionState.Open) Then
            Me.GetDataAdapter.DeleteCommand.Connection.Open
        End If
        Try 
            Dim returnValue As Integer = Me.GetDataAdapter.DeleteCommand.ExecuteNonQuery
            Return returnValue
        Finally
            If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                Me.GetDataAdapter.DeleteCommand.Connection.Close
            End If
        End Try
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
    Public Function Insert(ByVal LPK_LANGUAGE_CULTURE_CODE As Boolean, ByVal LPK_LANGUAGE_DEFINITION_ID As Global.System.Nullable(Of Byte)) As Integer
        Me.GetDataAdapter.InsertCommand.Parameters(0).Value = CType(LPK_LANGUAGE_CULTURE_CODE,Boolean)
        If (LPK_LANGUAGE_DEFINITION_ID.HasValue = true) Then
            Me.GetDataAdapter.InsertCommand.Parameters(1).Value = CType(LPK_LANGUAGE_DEFINITION_ID.Value,Byte)
        Else
            Me.GetDataAdapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
        End If
        Dim previousConnectionState As Global.System.Data.ConnectionState = Me.GetDataAdapter.InsertCommand.Connection.State
        If ((Me.GetDataAdapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                    <> Global.System.Data.ConnectionState.Open) Then
            Me.GetDataAdapter.InsertCommand.Connection.Open
        End If
        Try 
            Dim returnValue As Integer = Me.GetDataAdapter.InsertCommand.ExecuteNonQuery
            Return returnValue
        Finally
            If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                Me.GetDataAdapter.InsertCommand.Connection.Close
            End If
        End Try
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
    Public Function Update21(ByVal LPK_LANGUAGE_CULTURE_CODE As Boolean, ByVal LPK_LANGUAGE_DEFINITION_ID As Global.System.Nullable(Of Byte), ByVal Original_LPK_LANGUAGE_ID As Byte, ByVal Original_LPK_LANGUAGE_CULTURE_CODE As Boolean, ByVal Original_LPK_LANGUAGE_DEFINITION_ID As Global.System.Nullable(Of Byte), ByVal Corresponding_LPK_LANGUAGE_ID As Byte) As Integer
        Me.GetDataAdapter.UpdateCommand.Parameters(0).Value = CType(LPK_LANGUAGE_CULTURE_CODE,Boolean)
        If (LPK_LANGUAGE_DEFINITION_ID.HasValue = true) Then
            Me.GetDataAdapter.UpdateCommand.Parameters(1).Value = CType(LPK_LANGUAGE_DEFINITION_ID.Value,Byte)
        Else
            Me.GetDataAdapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
        End If
        Me.GetDataAdapter.UpdateCommand.Parameters(2).Value = CType(Original_LPK_LANGUAGE_ID,Byte)
        Me.GetDataAdapter.UpdateCommand.Parameters(3).Value = CType(Original_LPK_LANGUAGE_CULTURE_CODE,Boolean)
        If (Original_LPK_LANGUAGE_DEFINITION_ID.HasValue = true) Then
            Me.GetDataAdapter.UpdateCommand.Parameters(4).Value = CType(0,Object)
            Me.GetDataAdapter.UpdateCommand.Parameters(5).Value = CType(Original_LPK_LANGUAGE_DEFINITION_ID.Value,Byte)
        Else
            Me.GetDataAdapter.UpdateCommand.Parameters(4).Value = CType(1,Object)
            Me.GetDataAdapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
        End If
        Me.GetDataAdapter.UpdateCommand.Parameters(6).Value = CType(Corresponding_LPK_LANGUAGE_ID,Byte)
        Dim previousConnectionState As Global.System.Data.ConnectionState = Me.GetDataAdapter.UpdateCommand.Connection.State
        If ((Me.GetDataAdapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                    <> Global.System.Data.ConnectionState.Open) Then
            Me.GetDataAdapter.UpdateCommand.Connection.Open
        End If
        Try 
            Dim returnValue As Integer = Me.GetDataAdapter.UpdateCommand.ExecuteNonQuery
            Return returnValue
        Finally
            If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                Me.GetDataAdapter.UpdateCommand.Connection.Close
            End If
        End Try
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
    Public Function Update20(ByVal LPK_LANGUAGE_CULTURE_CODE As Boolean, ByVal LPK_LANGUAGE_DEFINITION_ID As Global.System.Nullable(Of Byte), ByVal Original_LPK_LANGUAGE_ID As Byte, ByVal Original_LPK_LANGUAGE_CULTURE_CODE As Boolean, ByVal Original_LPK_LANGUAGE_DEFINITION_ID As Global.System.Nullable(Of Byte)) As Integer
        Return Me.Update21(LPK_LANGUAGE_CULTURE_CODE, LPK_LANGUAGE_DEFINITION_ID, Original_LPK_LANGUAGE_ID, Original_LPK_LANGUAGE_CULTURE_CODE, Original_LPK_LANGUAGE_DEFINITION_ID, Original_LPK_LANGUAGE_ID)
    End Function
End Class
