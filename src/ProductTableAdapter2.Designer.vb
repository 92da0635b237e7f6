Option Strict Off
Option Explicit On

<System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
 System.ComponentModel.DataObjectAttribute(true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
    ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
 System.ComponentModel.ToolboxItem(true)>  _
Public NotInheritable Class ProductTableAdapter2
    Inherits System.ComponentModel.Component
    
    Private WithEvents _adapter As System.Data.SqlClient.SqlDataAdapter
    
    Private _connection As System.Data.SqlClient.SqlConnection
    
    Private _transaction As System.Data.SqlClient.SqlTransaction
    
    Private _commandCollection() As System.Data.SqlClient.SqlCommand
    
    Private _clearBeforeFill As Boolean
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.SetClearBeforeFill(true)
    End Sub
    
    Protected Friend Function GetAdapter() As System.Data.SqlClient.SqlDataAdapter
        If (Me._adapter Is Nothing) Then
            Me.InitAdapter
        End If
        Return Me._adapter
    End Function
    
    Friend Function GetConnection() As System.Data.SqlClient.SqlConnection
        If (Me._connection Is Nothing) Then
            Me.InitConnection
        End If
        Return Me._connection
    End Function
    
    Friend Sub SetConnection(ByVal connection As System.Data.SqlClient.SqlConnection)
        Me._connection = connection
        If (Not (Me.GetAdapter.InsertCommand) Is Nothing) Then
            Me.GetAdapter.InsertCommand.Connection = connection
        End If
        If (Not (Me.GetAdapter.DeleteCommand) Is Nothing) Then
            Me.GetAdapter.DeleteCommand.Connection = connection
        End If
        If (Not (Me.GetAdapter.UpdateCommand) Is Nothing) Then
            Me.GetAdapter.UpdateCommand.Connection = connection
        End If
        Dim i As Integer = 0
        Do While (i < Me.GetCommands.Length)
            If (Not (Me.GetCommands()(i)) Is Nothing) Then
                CType(Me.GetCommands()(i),System.Data.SqlClient.SqlCommand).Connection = connection
            End If
            i = (i + 1)
        Loop
    End Sub
    
    Friend Function GetTransaction() As System.Data.SqlClient.SqlTransaction
        Return Me._transaction
    End Function
    
    Friend Sub SetTransaction(ByVal transaction As System.Data.SqlClient.SqlTransaction)
        Me._transaction = transaction
        Dim i As Integer = 0
        Do While (i < Me.GetCommands.Length)
            Me.GetCommands()(i).Transaction = Me._transaction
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
    
    Protected Function GetCommands() As System.Data.SqlClient.SqlCommand()
        If (Me._commandCollection Is Nothing) Then
            Me.InitCommandCollection
        End If
        Return Me._commandCollection
    End Function
    
    Public Function GetClearBeforeFill() As Boolean
        Return Me._clearBeforeFill
    End Function
    
    Public Sub SetClearBeforeFill(ByVal clearBeforeFill As Boolean)
        Me._clearBeforeFill = clearBeforeFill
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitAdapter()
        Me._adapter = New System.Data.SqlClient.SqlDataAdapter
        Dim tableMapping As System.Data.Common.DataTableMapping = New System.Data.Common.DataTableMapping
        tableMapping.SourceTable = ResourceStrings.GetString(639731039)
        tableMapping.DataSetTable = ResourceStrings.GetString(639746674)
        tableMapping.ColumnMappings.Add(ResourceStrings.GetString(639751431), ResourceStrings.GetString(639751431))
        tableMapping.ColumnMappings.Add(ResourceStrings.GetString(639751460), ResourceStrings.GetString(639751460))
        tableMapping.ColumnMappings.Add(ResourceStrings.GetString(639751514), ResourceStrings.GetString(639751514))
        tableMapping.ColumnMappings.Add(ResourceStrings.GetString(639751497), ResourceStrings.GetString(639751497))
        tableMapping.ColumnMappings.Add(ResourceStrings.GetString(639699865), ResourceStrings.GetString(639699865))
        tableMapping.ColumnMappings.Add(ResourceStrings.GetString(639699847), ResourceStrings.GetString(639699847))
        tableMapping.ColumnMappings.Add(ResourceStrings.GetString(639699885), ResourceStrings.GetString(639699885))
        tableMapping.ColumnMappings.Add(ResourceStrings.GetString(639699930), ResourceStrings.GetString(639699930))
        tableMapping.ColumnMappings.Add(ResourceStrings.GetString(639699909), ResourceStrings.GetString(639699909))
        tableMapping.ColumnMappings.Add(ResourceStrings.GetString(639699957), ResourceStrings.GetString(639699957))
        Me._adapter.TableMappings.Add(tableMapping)
        Me._adapter.DeleteCommand = New System.Data.SqlClient.SqlCommand
        Me._adapter.DeleteCommand.Connection = Me.GetConnection
        Me._adapter.DeleteCommand.CommandText = ResourceStrings.GetString(639650399)
        Me._adapter.DeleteCommand.CommandType = System.Data.CommandType.Text
        Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639651241), System.Data.SqlDbType.Char, 0, System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639751431), System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639651278), System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639751460), System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639651318), System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639751514), System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639650845), System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639751514), System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639650822), System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639751497), System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639650859), System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639751497), System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639650890), System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639699865), System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639650920), System.Data.SqlDbType.Real, 0, System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639699865), System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639650952), System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639699847), System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639650990), System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639699847), System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639651022), System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639699885), System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639651059), System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639699885), System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639651602), System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639699930), System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639651637), System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639699930), System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639651674), System.Data.SqlDbType.TinyInt, 0, System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639699909), System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639651708), System.Data.SqlDbType.BigInt, 0, System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639699957), System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand = New System.Data.SqlClient.SqlCommand
        Me._adapter.InsertCommand.Connection = Me.GetConnection
        Me._adapter.InsertCommand.CommandText = ResourceStrings.GetString(639651690)
        Me._adapter.InsertCommand.CommandType = System.Data.CommandType.Text
        Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639651523), System.Data.SqlDbType.Char, 0, System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639751431), System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639651567), System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639751460), System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639648030), System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639751514), System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639648014), System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639751497), System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639648052), System.Data.SqlDbType.Real, 0, System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639699865), System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639648035), System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639699847), System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639648074), System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639699885), System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639648112), System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639699930), System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639648156), System.Data.SqlDbType.TinyInt, 0, System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639699909), System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand = New System.Data.SqlClient.SqlCommand
        Me._adapter.UpdateCommand.Connection = Me.GetConnection
        Me._adapter.UpdateCommand.CommandText = ResourceStrings.GetString(639648141)
        Me._adapter.UpdateCommand.CommandType = System.Data.CommandType.Text
        Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639651523), System.Data.SqlDbType.Char, 0, System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639751431), System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639651567), System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639751460), System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639648030), System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639751514), System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639648014), System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639751497), System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639648052), System.Data.SqlDbType.Real, 0, System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639699865), System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639648035), System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639699847), System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639648074), System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639699885), System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639648112), System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639699930), System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639648156), System.Data.SqlDbType.TinyInt, 0, System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639699909), System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639651241), System.Data.SqlDbType.Char, 0, System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639751431), System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639651278), System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639751460), System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639651318), System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639751514), System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639650845), System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639751514), System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639650822), System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639751497), System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639650859), System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639751497), System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639650890), System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639699865), System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639650920), System.Data.SqlDbType.Real, 0, System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639699865), System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639650952), System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639699847), System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639650990), System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639699847), System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639651022), System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639699885), System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639651059), System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639699885), System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639651602), System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639699930), System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639651637), System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639699930), System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639651674), System.Data.SqlDbType.TinyInt, 0, System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639699909), System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639651708), System.Data.SqlDbType.BigInt, 0, System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639699957), System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitConnection()
        Me._connection = New System.Data.SqlClient.SqlConnection
        Me._connection.ConnectionString = My.MySettings.Default.norleviaSQLConnectionString
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitCommandCollection()
        Me._commandCollection = New System.Data.SqlClient.SqlCommand(0) {}
        Me._commandCollection(0) = New System.Data.SqlClient.SqlCommand
        Me._commandCollection(0).Connection = Me.GetConnection
        Me._commandCollection(0).CommandText = ResourceStrings.GetString(639648679)
        Me._commandCollection(0).CommandType = System.Data.CommandType.Text
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Fill, true)>  _
    Public Overloads Function FillTable(ByVal dataTable As NorlaZo.dsAdapters.ProductTable) As Integer
        Me.GetAdapter.SelectCommand = Me.GetCommands()(0)
        If (Me.GetClearBeforeFill = true) Then
            dataTable.Clear
        End If
        Dim returnValue As Integer = Me.GetAdapter.Fill(dataTable)
        Return returnValue
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.[Select], true)>  _
    Public Overloads Function GetData() As NorlaZo.dsAdapters.ProductTable
        Me.GetAdapter.SelectCommand = Me.GetCommands()(0)
        Dim dataTable As NorlaZo.dsAdapters.ProductTable = New NorlaZo.dsAdapters.ProductTable
        Me.GetAdapter.Fill(dataTable)
        Return dataTable
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Overloads Function UpdateTable(ByVal dataTable As NorlaZo.dsAdapters.ProductTable) As Integer
        Return Me.GetAdapter.Update(dataTable)
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Overloads Function UpdateDataSet(ByVal dataSet As NorlaZo.dsAdapters) As Integer
        Return Me.GetAdapter.Update(dataSet, ResourceStrings.GetString(639746674))
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Overloads Function UpdateRow(ByVal dataRow As System.Data.DataRow) As Integer
        Return Me.GetAdapter.Update(New System.Data.DataRow() {dataRow})
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Overloads Function UpdateRows(ByVal dataRows() As System.Data.DataRow) As Integer
        Return Me.GetAdapter.Update(dataRows)
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Delete, true)>  _
    Public Overloads Function DeleteItem(ByVal Original_Currency_Code As String, ByVal Original_Currency_Name As String, ByVal Original_Currency_Symbol As String, ByVal Original_Currency_Ordering As String, ByVal Original_Currency_Number As System.Nullable(Of Single), ByVal Original_Currency_DecimalPlaces As String, ByVal Original_Currency_ExchangeRate As String, ByVal Original_Currency_InUse As String, ByVal Original_Currency_Default As Byte, ByVal Original_Currency_LastEditedBy_113 As Long) As Integer
        If (Original_Currency_Code Is Nothing) Then
            Throw New System.ArgumentNullException(ResourceStrings.GetString(639648266))
        Else
            Me.GetAdapter.DeleteCommand.Parameters(0).Value = CType(Original_Currency_Code,String)
        End If
        If (Original_Currency_Name Is Nothing) Then
            Throw New System.ArgumentNullException(ResourceStrings.GetString(639648302))
        Else
            Me.GetAdapter.DeleteCommand.Parameters(1).Value = CType(Original_Currency_Name,String)
        End If
        If (Original_Currency_Symbol Is Nothing) Then
            Me.GetAdapter.DeleteCommand.Parameters(2).Value = CType(1,Object)
            Me.GetAdapter.DeleteCommand.Parameters(3).Value = System.DBNull.Value
        Else
            Me.GetAdapter.DeleteCommand.Parameters(2).Value = CType(0,Object)
            Me.GetAdapter.DeleteCommand.Parameters(3).Value = CType(Original_Currency_Symbol,String)
        End If
        If (Original_Currency_Ordering Is Nothing) Then
            Me.GetAdapter.DeleteCommand.Parameters(4).Value = CType(1,Object)
            Me.GetAdapter.DeleteCommand.Parameters(5).Value = System.DBNull.Value
        Else
            Me.GetAdapter.DeleteCommand.Parameters(4).Value = CType(0,Object)
            Me.GetAdapter.DeleteCommand.Parameters(5).Value = CType(Original_Currency_Ordering,String)
        End If
        If (Original_Currency_Number.HasValue = true) Then
            Me.GetAdapter.DeleteCommand.Parameters(6).Value = CType(0,Object)
            Me.GetAdapter.DeleteCommand.Parameters(7).Value = CType(Original_Currency_Number.Value,Single)
        Else
            Me.GetAdapter.DeleteCommand.Parameters(6).Value = CType(1,Object)
            Me.GetAdapter.DeleteCommand.Parameters(7).Value = System.DBNull.Value
        End If
        If (Original_Currency_DecimalPlaces Is Nothing) Then
            Me.GetAdapter.DeleteCommand.Parameters(8).Value = CType(1,Object)
            Me.GetAdapter.DeleteCommand.Parameters(9).Value = System.DBNull.Value
        Else
            Me.GetAdapter.DeleteCommand.Parameters(8).Value = CType(0,Object)
            Me.GetAdapter.DeleteCommand.Parameters(9).Value = CType(Original_Currency_DecimalPlaces,String)
        End If
        If (Original_Currency_ExchangeRate Is Nothing) Then
            Me.GetAdapter.DeleteCommand.Parameters(10).Value = CType(1,Object)
            Me.GetAdapter.DeleteCommand.Parameters(11).Value = System.DBNull.Value
        Else
            Me.GetAdapter.DeleteCommand.Parameters(10).Value = CType(0,Object)
            Me.GetAdapter.DeleteCommand.Parameters(11).Value = CType(Original_Currency_ExchangeRate,String)
        End If
        If (Original_Currency_InUse Is Nothing) Then
            Me.GetAdapter.DeleteCommand.Parameters(12).Value = CType(1,Object)
            Me.GetAdapter.DeleteCommand.Parameters(13).Value = System.DBNull.Value
        Else
            Me.GetAdapter.DeleteCommand.Parameters(12).Value = CType(0,Object)
            Me.GetAdapter.DeleteCommand.Parameters(13).Value = CType(Original_Currency_InUse,String)
        End If
        Me.GetAdapter.DeleteCommand.Parameters(14).Value = CType(Original_Currency_Default,Byte)
        Me.GetAdapter.DeleteCommand.Parameters(15).Value = CType(Original_Currency_LastEditedBy_113,Long)
        Dim previousConnectionState As System.Data.ConnectionState = Me.GetAdapter.DeleteCommand.Connection.State
        If ((Me.GetAdapter.DeleteCommand.Connection.State And System.Data.ConnectionState.Open)  _
                    <> System.Data.ConnectionState.Open) Then
            Me.GetAdapter.DeleteCommand.Connection.Open
        End If
        Try 
            Dim returnValue As Integer = Me.GetAdapter.DeleteCommand.ExecuteNonQuery
            Return returnValue
        Finally
            If (previousConnectionState = System.Data.ConnectionState.Closed) Then
                Me.GetAdapter.DeleteCommand.Connection.Close
            End If
        End Try
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Insert, true)>  _
    Public Overloads Function InsertItem(ByVal Currency_Code As String, ByVal Currency_Name As String, ByVal Currency_Symbol As String, ByVal Currency_Ordering As String, ByVal Currency_Number As System.Nullable(Of Single), ByVal Currency_DecimalPlaces As String, ByVal Currency_ExchangeRate As String, ByVal Currency_InUse As String, ByVal Currency_Default As Byte) As Integer
        If (Currency_Code Is Nothing) Then
            Throw New System.ArgumentNullException(ResourceStrings.GetString(639751431))
        Else
            Me.GetAdapter.InsertCommand.Parameters(0).Value = CType(Currency_Code,String)
        End If
        If (Currency_Name Is Nothing) Then
            Throw New System.ArgumentNullException(ResourceStrings.GetString(639751460))
        Else
            Me.GetAdapter.InsertCommand.Parameters(1).Value = CType(Currency_Name,String)
        End If
        If (Currency_Symbol Is Nothing) Then
            Me.GetAdapter.InsertCommand.Parameters(2).Value = System.DBNull.Value
        Else
            Me.GetAdapter.InsertCommand.Parameters(2).Value = CType(Currency_Symbol,String)
        End If
        If (Currency_Ordering Is Nothing) Then
            Me.GetAdapter.InsertCommand.Parameters(3).Value = System.DBNull.Value
        Else
            Me.GetAdapter.InsertCommand.Parameters(3).Value = CType(Currency_Ordering,String)
        End If
        If (Currency_Number.HasValue = true) Then
            Me.GetAdapter.InsertCommand.Parameters(4).Value = CType(Currency_Number.Value,Single)
        Else
            Me.GetAdapter.InsertCommand.Parameters(4).Value = System.DBNull.Value
        End If
        If (Currency_DecimalPlaces Is Nothing) Then
            Me.GetAdapter.InsertCommand.Parameters(5).Value = System.DBNull.Value
        Else
            Me.GetAdapter.InsertCommand.Parameters(5).Value = CType(Currency_DecimalPlaces,String)
        End If
        If (Currency_ExchangeRate Is Nothing) Then
            Me.GetAdapter.InsertCommand.Parameters(6).Value = System.DBNull.Value
        Else
            Me.GetAdapter.InsertCommand.Parameters(6).Value = CType(Currency_ExchangeRate,String)
        End If
        If (Currency_InUse Is Nothing) Then
            Me.GetAdapter.InsertCommand.Parameters(7).Value = System.DBNull.Value
        Else
            Me.GetAdapter.InsertCommand.Parameters(7).Value = CType(Currency_InUse,String)
        End If
        Me.GetAdapter.InsertCommand.Parameters(8).Value = CType(Currency_Default,Byte)
        Dim previousConnectionState As System.Data.ConnectionState = Me.GetAdapter.InsertCommand.Connection.State
        If ((Me.GetAdapter.InsertCommand.Connection.State And System.Data.ConnectionState.Open)  _
                    <> System.Data.ConnectionState.Open) Then
            Me.GetAdapter.InsertCommand.Connection.Open
        End If
        Try 
            Dim returnValue As Integer = Me.GetAdapter.InsertCommand.ExecuteNonQuery
            Return returnValue
        Finally
            If (previousConnectionState = System.Data.ConnectionState.Closed) Then
                Me.GetAdapter.InsertCommand.Connection.Close
            End If
        End Try
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Update, true)>  _
    Public Overloads Function UpdateItem(ByVal Currency_Code As String, ByVal Currency_Name As String, ByVal Currency_Symbol As String, ByVal Currency_Ordering As String, ByVal Currency_Number As System.Nullable(Of Single), ByVal Currency_DecimalPlaces As String, ByVal Currency_ExchangeRate As String, ByVal Currency_InUse As String, ByVal Currency_Default As Byte, ByVal Original_Currency_Code As String, ByVal Original_Currency_Name As String, ByVal Original_Currency_Symbol As String, ByVal Original_Currency_Ordering As String, ByVal Original_Currency_Number As System.Nullable(Of Single), ByVal Original_Currency_DecimalPlaces As String, ByVal Original_Currency_ExchangeRate As String, ByVal Original_Currency_InUse As String, ByVal Original_Currency_Default As Byte, ByVal Original_Currency_LastEditedBy_113 As Long) As Integer
        If (Currency_Code Is Nothing) Then
            Throw New System.ArgumentNullException(ResourceStrings.GetString(639751431))
        Else
            Me.GetAdapter.UpdateCommand.Parameters(0).Value = CType(Currency_Code,String)
        End If
        If (Currency_Name Is Nothing) Then
            Throw New System.ArgumentNullException(ResourceStrings.GetString(639751460))
        Else
            Me.GetAdapter.UpdateCommand.Parameters(1).Value = CType(Currency_Name,String)
        End If
        If (Currency_Symbol Is Nothing) Then
            Me.GetAdapter.UpdateCommand.Parameters(2).Value = System.DBNull.Value
        Else
            Me.GetAdapter.UpdateCommand.Parameters(2).Value = CType(Currency_Symbol,String)
        End If
        If (Currency_Ordering Is Nothing) Then
            Me.GetAdapter.UpdateCommand.Parameters(3).Value = System.DBNull.Value
        Else
            Me.GetAdapter.UpdateCommand.Parameters(3).Value = CType(Currency_Ordering,String)
        End If
        If (Currency_Number.HasValue = true) Then
            Me.GetAdapter.UpdateCommand.Parameters(4).Value = CType(Currency_Number.Value,Single)
        Else
            Me.GetAdapter.UpdateCommand.Parameters(4).Value = System.DBNull.Value
        End If
        If (Currency_DecimalPlaces Is Nothing) Then
            Me.GetAdapter.UpdateCommand.Parameters(5).Value = System.DBNull.Value
        Else
            Me.GetAdapter.UpdateCommand.Parameters(5).Value = CType(Currency_DecimalPlaces,String)
        End If
        If (Currency_ExchangeRate Is Nothing) Then
            Me.GetAdapter.UpdateCommand.Parameters(6).Value = System.DBNull.Value
        Else
            Me.GetAdapter.UpdateCommand.Parameters(6).Value = CType(Currency_ExchangeRate,String)
        End If
        If (Currency_InUse Is Nothing) Then
            Me.GetAdapter.UpdateCommand.Parameters(7).Value = System.DBNull.Value
        Else
            Me.GetAdapter.UpdateCommand.Parameters(7).Value = CType(Currency_InUse,String)
        End If
        Me.GetAdapter.UpdateCommand.Parameters(8).Value = CType(Currency_Default,Byte)
        If (Original_Currency_Code Is Nothing) Then
            Throw New System.ArgumentNullException(ResourceStrings.GetString(639648266))
        Else
            Me.GetAdapter.UpdateCommand.Parameters(9).Value = CType(Original_Currency_Code,String)
        End If
        If (Original_Currency_Name Is Nothing) Then
            Throw New System.ArgumentNullException(ResourceStrings.GetString(639648302))
        Else
            Me.GetAdapter.UpdateCommand.Parameters(10).Value = CType(Original_Currency_Name,String)
        End If
        If (Original_Currency_Symbol Is Nothing) Then
            Me.GetAdapter.UpdateCommand.Parameters(11).Value = CType(1,Object)
            Me.GetAdapter.UpdateCommand.Parameters(12).Value = System.DBNull.Value
        Else
            Me.GetAdapter.UpdateCommand.Parameters(11).Value = CType(0,Object)
            Me.GetAdapter.UpdateCommand.Parameters(12).Value = CType(Original_Currency_Symbol,String)
        End If
        If (Original_Currency_Ordering Is Nothing) Then
            Me.GetAdapter.UpdateCommand.Parameters(13).Value = CType(1,Object)
            Me.GetAdapter.UpdateCommand.Parameters(14).Value = System.DBNull.Value
        Else
            Me.GetAdapter.UpdateCommand.Parameters(13).Value = CType(0,Object)
            Me.GetAdapter.UpdateCommand.Parameters(14).Value = CType(Original_Currency_Ordering,String)
        End If
        If (Original_Currency_Number.HasValue = true) Then
            Me.GetAdapter.UpdateCommand.Parameters(15).Value = CType(0,Object)
            Me.GetAdapter.UpdateCommand.Parameters(16).Value = CType(Original_Currency_Number.Value,Single)
        Else
            Me.GetAdapter.UpdateCommand.Parameters(15).Value = CType(1,Object)
            Me.GetAdapter.UpdateCommand.Parameters(16).Value = System.DBNull.Value
        End If
        If (Original_Currency_DecimalPlaces Is Nothing) Then
            Me.GetAdapter.UpdateCommand.Parameters(17).Value = CType(1,Object)
            Me.GetAdapter.UpdateCommand.Parameters(18).Value = System.DBNull.Value
        Else
            Me.GetAdapter.UpdateCommand.Parameters(17).Value = CType(0,Object)
            Me.GetAdapter.UpdateCommand.Parameters(18).Value = CType(Original_Currency_DecimalPlaces,String)
        End If
        If (Original_Currency_ExchangeRate Is Nothing) Then
            Me.GetAdapter.UpdateCommand.Parameters(19).Value = CType(1,Object)
            Me.GetAdapter.UpdateCommand.Parameters(20).Value = System.DBNull.Value
        Else
            Me.GetAdapter.UpdateCommand.Parameters(19).Value = CType(0,Object)
            Me.GetAdapter.UpdateCommand.Parameters(20).Value = CType(Original_Currency_ExchangeRate,String)
        End If
        If (Original_Currency_InUse Is Nothing) Then
            Me.GetAdapter.UpdateCommand.Parameters(21).Value = CType(1,Object)
            Me.GetAdapter.UpdateCommand.Parameters(22).Value = System.DBNull.Value
        Else
            Me.GetAdapter.UpdateCommand.Parameters(21).Value = CType(0,Object)
            Me.GetAdapter.UpdateCommand.Parameters(22).Value = CType(Original_Currency_InUse,String)
        End If
        Me.GetAdapter.UpdateCommand.Parameters(23).Value = CType(Original_Currency_Default,Byte)
        Me.GetAdapter.UpdateCommand.Parameters(24).Value = CType(Original_Currency_LastEditedBy_113,Long)
        Dim previousConnectionState As System.Data.ConnectionState = Me.GetAdapter.UpdateCommand.Connection.State
        If ((Me.GetAdapter.UpdateCommand.Connection.State And System.Data.ConnectionState.Open)  _
                    <> System.Data.ConnectionState.Open) Then
            Me.GetAdapter.UpdateCommand.Connection.Open
        End If
        Dim returnValue As Integer
        Try 
            returnValue = Me.GetAdapter.UpdateCommand.ExecuteNonQuery
        Finally
            If (previousConnectionState = System.Data.ConnectionState.Closed) Then
                Me.GetAdapter.UpdateCommand.Connection.Close
            End If
        End Try
        Return returnValue
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Update, true)>  _
    Public Overloads Function UpdateItemWithKey(ByVal Currency_Symbol As String, ByVal Currency_Ordering As String, ByVal Currency_Number As System.Nullable(Of Single), ByVal Currency_DecimalPlaces As String, ByVal Currency_ExchangeRate As String, ByVal Currency_InUse As String, ByVal Original_Currency_Code As String, ByVal Original_Currency_Name As String, ByVal Original_Currency_Symbol As String, ByVal Original_Currency_Ordering As String, ByVal Original_Currency_Number As System.Nullable(Of Single), ByVal Original_Currency_DecimalPlaces As String, ByVal Original_Currency_ExchangeRate As String, ByVal Original_Currency_InUse As String, ByVal Original_Currency_Default As Byte, ByVal Original_Currency_LastEditedBy_113 As Long) As Integer
        Return Me.UpdateItem(Original_Currency_Code, Original_Currency_Name, Currency_Symbol, Currency_Ordering, Currency_Number, Currency_DecimalPlaces, Currency_ExchangeRate, Currency_InUse, Original_Currency_Default, Original_Currency_Code, Original_Currency_Name, Original_Currency_Symbol, Original_Currency_Ordering, Original_Currency_Number, Original_Currency_DecimalPlaces, Original_Currency_ExchangeRate, Original_Currency_InUse, Original_Currency_Default, Original_Currency_LastEditedBy_113)
    End Function
End Class
