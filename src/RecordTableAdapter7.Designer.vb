'''<summary>
'''Represents the connection and commands used to retrieve and save data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.ComponentModel.DataObjectAttribute(true),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
    ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")>  _
Public NotInheritable Class RecordTableAdapter7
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
    
    Protected Friend Function AdapterInstance() As Global.System.Data.SqlClient.SqlDataAdapter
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
        If (Not (Me.AdapterInstance().InsertCommand) Is Nothing) Then
            Me.AdapterInstance().InsertCommand.Connection = value
        End If
        If (Not (Me.AdapterInstance().DeleteCommand) Is Nothing) Then
            Me.AdapterInstance().DeleteCommand.Connection = value
        End If
        If (Not (Me.AdapterInstance().UpdateCommand) Is Nothing) Then
            Me.AdapterInstance().UpdateCommand.Connection = value
        End If
        Dim i As Integer = 0
        Do While (i < Me.GetCommands().Length)
            If (Not (Me.GetCommands()(i)) Is Nothing) Then
                Me.GetCommands()(i).Connection = value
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
        If ((Not (Me.AdapterInstance()) Is Nothing)  _
                    AndAlso (Not (Me.AdapterInstance().DeleteCommand) Is Nothing)) Then
            Me.AdapterInstance().DeleteCommand.Transaction = Me._transaction
        End If
        If ((Not (Me.AdapterInstance()) Is Nothing)  _
                    AndAlso (Not (Me.AdapterInstance().InsertCommand) Is Nothing)) Then
            Me.AdapterInstance().InsertCommand.Transaction = Me._transaction
        End If
        If ((Not (Me.AdapterInstance()) Is Nothing)  _
                    AndAlso (Not (Me.AdapterInstance().UpdateCommand) Is Nothing)) Then
            Me.AdapterInstance().UpdateCommand.Transaction = Me._transaction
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
        Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
        Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
        tableMapping.SourceTable = ResourceStrings.ars(639731039)
        tableMapping.DataSetTable = ResourceStrings.ars(639746635)
        tableMapping.ColumnMappings.Add(ResourceStrings.ars(639700524), ResourceStrings.ars(639700524))
        tableMapping.ColumnMappings.Add(ResourceStrings.ars(639700515), ResourceStrings.ars(639700515))
        tableMapping.ColumnMappings.Add(ResourceStrings.ars(639700546), ResourceStrings.ars(639700546))
        tableMapping.ColumnMappings.Add(ResourceStrings.ars(639700594), ResourceStrings.ars(639700594))
        tableMapping.ColumnMappings.Add(ResourceStrings.ars(639700637), ResourceStrings.ars(639700637))
        tableMapping.ColumnMappings.Add(ResourceStrings.ars(639700619), ResourceStrings.ars(639700619))
        tableMapping.ColumnMappings.Add(ResourceStrings.ars(639700657), ResourceStrings.ars(639700657))
        tableMapping.ColumnMappings.Add(ResourceStrings.ars(639700703), ResourceStrings.ars(639700703))
        tableMapping.ColumnMappings.Add(ResourceStrings.ars(639700678), ResourceStrings.ars(639700678))
        tableMapping.ColumnMappings.Add(ResourceStrings.ars(639700717), ResourceStrings.ars(639700717))
        Me._adapter.TableMappings.Add(tableMapping)
        Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
        Me._adapter.DeleteCommand.Connection = Me.GetConnection()
        Me._adapter.DeleteCommand.CommandText = ResourceStrings.ars(639656866)
        Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639657286), Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.ars(639700524), Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639657327), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.ars(639700515), Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639657350), Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.ars(639700515), Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639657439), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.ars(639700546), Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639657415), Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.ars(639700546), Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639657449), Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.ars(639700594), Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639656974), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.ars(639700637), Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639657004), Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.ars(639700637), Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639657036), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.ars(639700619), Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639657074), Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.ars(639700619), Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639657106), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.ars(639700657), Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639657136), Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.ars(639700657), Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639657168), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.ars(639700703), Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639657207), Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.ars(639700703), Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639657744), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.ars(639700678), Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639657783), Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.ars(639700678), Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639657808), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.ars(639700717), Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639657844), Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.ars(639700717), Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
        Me._adapter.InsertCommand.Connection = Me.GetConnection()
        Me._adapter.InsertCommand.CommandText = ResourceStrings.ars(639657882)
        Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639657720), Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.ars(639700524), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639657704), Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.ars(639700515), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639662344), Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.ars(639700546), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639662393), Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.ars(639700594), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639662373), Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.ars(639700637), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639662412), Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.ars(639700619), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639662459), Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.ars(639700657), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639662434), Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.ars(639700703), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639662474), Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.ars(639700678), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639662514), Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.ars(639700717), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
        Me._adapter.UpdateCommand.Connection = Me.GetConnection()
        Me._adapter.UpdateCommand.CommandText = ResourceStrings.ars(639662559)
        Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639657720), Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.ars(639700524), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639657704), Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.ars(639700515), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639662344), Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.ars(639700546), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639662393), Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.ars(639700594), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639662373), Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.ars(639700637), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639662412), Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.ars(639700619), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639662459), Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.ars(639700657), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639662434), Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.ars(639700703), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639662474), Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.ars(639700678), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639662514), Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.ars(639700717), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639657286), Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.ars(639700524), Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639657327), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.ars(639700515), Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639657350), Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.ars(639700515), Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639657439), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.ars(639700546), Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639657415), Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.ars(639700546), Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639657449), Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.ars(639700594), Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639656974), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.ars(639700637), Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639657004), Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.ars(639700637), Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639657036), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.ars(639700619), Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639657074), Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.ars(639700619), Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639657106), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.ars(639700657), Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639657136), Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.ars(639700657), Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639657168), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.ars(639700703), Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639657207), Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.ars(639700703), Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639657744), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.ars(639700678), Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639657783), Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.ars(639700678), Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639657808), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.ars(639700717), Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639657844), Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.ars(639700717), Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitConnection()
        Me._connection = New Global.System.Data.SqlClient.SqlConnection()
        Me._connection.ConnectionString = My.MySettings.Default.norleviaSQLConnectionString
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitCommandCollection()
        Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
        Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
        Me._commandCollection(0).Connection = Me.GetConnection()
        Me._commandCollection(0).CommandText = ResourceStrings.ars(639662618)
        Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Function Fill5(ByVal dataTable As NorlaZo.dsAdapters.EntityDataTable) As Integer
        Me.AdapterInstance().SelectCommand = Me.GetCommands()(0)
        If (Me.GetClearBeforeFill() = true) Then
            dataTable.Clear
        End If
        Dim returnValue As Integer = Me.AdapterInstance().Fill(dataTable)
        Return returnValue
    End Function
    
    <Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
    Public Function GetData() As NorlaZo.dsAdapters.EntityDataTable
        Me.AdapterInstance().SelectCommand = Me.GetCommands()(0)
        Dim dataTable As NorlaZo.dsAdapters.EntityDataTable = New NorlaZo.dsAdapters.EntityDataTable()
        Me.AdapterInstance().Fill(dataTable)
        Return dataTable
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Function UpdateTable(ByVal dataTable As NorlaZo.dsAdapters.EntityDataTable) As Integer
        Return Me.AdapterInstance().Update(dataTable)
    End Function
    
    <Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Function UpdateDataSet(ByVal dataSet As NorlaZo.dsAdapters) As Integer
        Return Me.AdapterInstance().Update(dataSet, ResourceStrings.ars(639746635))
    End Function
    
    <Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Function UpdateRow(ByVal dataRow As Global.System.Data.DataRow) As Integer
        Return Me.AdapterInstance().Update(New Global.System.Data.DataRow() {dataRow})
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Function UpdateRows(ByVal dataRows() As Global.System.Data.DataRow) As Integer
        Return Me.AdapterInstance().Update(dataRows)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Function Delete(ByVal original_ID As String, ByVal original_MasterPhrase As String, ByVal original_TranEng As String, ByVal original_LastEdit As String, ByVal original_LastEditValue As String, ByVal original_DateEdited As String, ByVal original_EditedBy As String, ByVal original_TimeStamp As Global.System.Nullable(Of Single), ByVal original_zz_Notes As String, ByVal original_zz_Completed As Global.System.Nullable(Of Boolean)) As Integer
        If (original_ID Is Nothing) Then
            Throw New Global.System.ArgumentNullException(ResourceStrings.ars(639662624))
        Else
            Me.AdapterInstance().DeleteCommand.Parameters(0).Value = CType(original_ID,String)
        End If
        If (original_MasterPhrase Is Nothing) Then
            Me.AdapterInstance().DeleteCommand.Parameters(1).Value = CType(1,Object)
            Me.AdapterInstance().DeleteCommand.Parameters(2).Value = Global.System.DBNull.Value
        Else
            Me.AdapterInstance().DeleteCommand.Parameters(1).Value = CType(0,Object)
            Me.AdapterInstance().DeleteCommand.Parameters(2).Value = CType(original_MasterPhrase,String)
        End If
        If (original_TranEng Is Nothing) Then
            Me.AdapterInstance().DeleteCommand.Parameters(3).Value = CType(1,Object)
            Me.AdapterInstance().DeleteCommand.Parameters(4).Value = Global.System.DBNull.Value
        Else
            Me.AdapterInstance().DeleteCommand.Parameters(3).Value = CType(0,Object)
            Me.AdapterInstance().DeleteCommand.Parameters(4).Value = CType(original_TranEng,String)
        End If
        If (original_LastEdit Is Nothing) Then
            Throw New Global.System.ArgumentNullException(ResourceStrings.ars(639662664))
        Else
            Me.AdapterInstance().DeleteCommand.Parameters(5).Value = CType(original_LastEdit,String)
        End If
        If (original_LastEditValue Is Nothing) Then
            Me.AdapterInstance().DeleteCommand.Parameters(6).Value = CType(1,Object)
            Me.AdapterInstance().DeleteCommand.Parameters(7).Value = Global.System.DBNull.Value
        Else
            Me.AdapterInstance().DeleteCommand.Parameters(6).Value = CType(0,Object)
            Me.AdapterInstance().DeleteCommand.Parameters(7).Value = CType(original_LastEditValue,String)
        End If
        If (original_DateEdited Is Nothing) Then
            Me.AdapterInstance().DeleteCommand.Parameters(8).Value = CType(1,Object)
            Me.AdapterInstance().DeleteCommand.Parameters(9).Value = Global.System.DBNull.Value
        Else
            Me.AdapterInstance().DeleteCommand.Parameters(8).Value = CType(0,Object)
            Me.AdapterInstance().DeleteCommand.Parameters(9).Value = CType(original_DateEdited,String)
        End If
        If (original_EditedBy Is Nothing) Then
            Me.AdapterInstance().DeleteCommand.Parameters(10).Value = CType(1,Object)
            Me.AdapterInstance().DeleteCommand.Parameters(11).Value = Global.System.DBNull.Value
        Else
            Me.AdapterInstance().DeleteCommand.Parameters(10).Value = CType(0,Object)
            Me.AdapterInstance().DeleteCommand.Parameters(11).Value = CType(original_EditedBy,String)
        End If
        If (original_TimeStamp.HasValue = true) Then
            Me.AdapterInstance().DeleteCommand.Parameters(12).Value = CType(0,Object)
            Me.AdapterInstance().DeleteCommand.Parameters(13).Value = CType(original_TimeStamp.Value,Single)
        Else
            Me.AdapterInstance().DeleteCommand.Parameters(12).Value = CType(1,Object)
            Me.AdapterInstance().DeleteCommand.Parameters(13).Value = Global.System.DBNull.Value
        End If
        If (original_zz_Notes Is Nothing) Then
            Me.AdapterInstance().DeleteCommand.Parameters(14).Value = CType(1,Object)
            Me.AdapterInstance().DeleteCommand.Parameters(15).Value = Global.System.DBNull.Value
        Else
            Me.AdapterInstance().DeleteCommand.Parameters(14).Value = CType(0,Object)
            Me.AdapterInstance().DeleteCommand.Parameters(15).Value = CType(original_zz_Notes,String)
        End If
        If (original_zz_Completed.HasValue = true) Then
            Me.AdapterInstance().DeleteCommand.Parameters(16).Value = CType(0,Object)
            Me.AdapterInstance().DeleteCommand.Parameters(17).Value = CType(original_zz_Completed.Value,Boolean)
        Else
            Me.AdapterInstance().DeleteCommand.Parameters(16).Value = CType(1,Object)
            Me.AdapterInstance().DeleteCommand.Parameters(17).Value = Global.System.DBNull.Value
        End If
        Dim previousConnectionState As Global.System.Data.ConnectionState = Me.AdapterInstance().DeleteCommand.Connection.State
        If ((Me.AdapterInstance().DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                    <> Global.System.Data.ConnectionState.Open) Then
            Me.AdapterInstance().DeleteCommand.Connection.Open
        End If
        Try 
            Dim returnValue As Integer = Me.AdapterInstance().DeleteCommand.ExecuteNonQuery
            Return returnValue
        Finally
            If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                Me.AdapterInstance().DeleteCommand.Connection.Close
            End If
        End Try
    End Function
    
    <Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Function Insert(ByVal ID As String, ByVal MasterPhrase As String, ByVal TranEng As String, ByVal LastEdit As String, ByVal LastEditValue As String, ByVal DateEdited As String, ByVal EditedBy As String, ByVal TimeStamp As Global.System.Nullable(Of Single), ByVal zz_Notes As String, ByVal zz_Completed As Global.System.Nullable(Of Boolean)) As Integer
        If (ID Is Nothing) Then
            Throw New Global.System.ArgumentNullException(ResourceStrings.ars(639700524))
        Else
            Me.AdapterInstance().InsertCommand.Parameters(0).Value = CType(ID,String)
        End If
        If (MasterPhrase Is Nothing) Then
            Me.AdapterInstance().InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
        Else
            Me.AdapterInstance().InsertCommand.Parameters(1).Value = CType(MasterPhrase,String)
        End If
        If (TranEng Is Nothing) Then
            Me.AdapterInstance().InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
        Else
            Me.AdapterInstance().InsertCommand.Parameters(2).Value = CType(TranEng,String)
        End If
        If (LastEdit Is Nothing) Then
            Throw New Global.System.ArgumentNullException(ResourceStrings.ars(639700594))
        Else
            Me.AdapterInstance().InsertCommand.Parameters(3).Value = CType(LastEdit,String)
        End If
        If (LastEditValue Is Nothing) Then
            Me.AdapterInstance().InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
        Else
            Me.AdapterInstance().InsertCommand.Parameters(4).Value = CType(LastEditValue,String)
        End If
        If (DateEdited Is Nothing) Then
            Me.AdapterInstance().InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
        Else
            Me.AdapterInstance().InsertCommand.Parameters(5).Value = CType(DateEdited,String)
        End If
        If (EditedBy Is Nothing) Then
            Me.AdapterInstance().InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
        Else
            Me.AdapterInstance().InsertCommand.Parameters(6).Value = CType(EditedBy,String)
        End If
        If (TimeStamp.HasValue = true) Then
            Me.AdapterInstance().InsertCommand.Parameters(7).Value = CType(TimeStamp.Value,Single)
        Else
            Me.AdapterInstance().InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
        End If
        If (zz_Notes Is Nothing) Then
            Me.AdapterInstance().InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
        Else
            Me.AdapterInstance().InsertCommand.Parameters(8).Value = CType(zz_Notes,String)
        End If
        If (zz_Completed.HasValue = true) Then
            Me.AdapterInstance().InsertCommand.Parameters(9).Value = CType(zz_Completed.Value,Boolean)
        Else
            Me.AdapterInstance().InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
        End If
        Dim previousConnectionState As Global.System.Data.ConnectionState = Me.AdapterInstance().InsertCommand.Connection.State
        If ((Me.AdapterInstance().InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                    <> Global.System.Data.ConnectionState.Open) Then
            Me.AdapterInstance().InsertCommand.Connection.Open
        End If
        Try 
            Dim returnValue As Integer = Me.AdapterInstance().InsertCommand.ExecuteNonQuery
            Return returnValue
        Finally
            If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                Me.AdapterInstance().InsertCommand.Connection.Close
            End If
        End Try
    End Function
    
    <Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Function UpdateRecord(ByVal ID As String, ByVal MasterPhrase As String, ByVal TranEng As String, ByVal LastEdit As String, ByVal LastEditValue As String, ByVal DateEdited As String, ByVal EditedBy As String, ByVal TimeStamp As Global.System.Nullable(Of Single), ByVal zz_Notes As String, ByVal zz_Completed As Global.System.Nullable(Of Boolean), ByVal Original_ID As String, ByVal Original_MasterPhrase As String, ByVal Original_TranEng As String, ByVal Original_LastEdit As String, ByVal Original_LastEditValue As String, ByVal Original_DateEdited As String, ByVal Original_EditedBy As String, ByVal Original_TimeStamp As Global.System.Nullable(Of Single), ByVal Original_zz_Notes As String, ByVal Original_zz_Completed As Global.System.Nullable(Of Boolean)) As Integer
        If (ID Is Nothing) Then
            Throw New Global.System.ArgumentNullException(ResourceStrings.ars(639700524))
        Else
            Me.AdapterInstance().UpdateCommand.Parameters(0).Value = CType(ID,String)
        End If
        If (MasterPhrase Is Nothing) Then
            Me.AdapterInstance().UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
        Else
            Me.AdapterInstance().UpdateCommand.Parameters(1).Value = CType(MasterPhrase,String)
        End If
        If (TranEng Is Nothing) Then
            Me.AdapterInstance().UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
        Else
            Me.AdapterInstance().UpdateCommand.Parameters(2).Value = CType(TranEng,String)
        End If
        If (LastEdit Is Nothing) Then
            Throw New Global.System.ArgumentNullException(ResourceStrings.ars(639700594))
        Else
            Me.AdapterInstance().UpdateCommand.Parameters(3).Value = CType(LastEdit,String)
        End If
        If (LastEditValue Is Nothing) Then
            Me.AdapterInstance().UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
        Else
            Me.AdapterInstance().UpdateCommand.Parameters(4).Value = CType(LastEditValue,String)
        End If
        If (DateEdited Is Nothing) Then
            Me.AdapterInstance().UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
        Else
            Me.AdapterInstance().UpdateCommand.Parameters(5).Value = CType(DateEdited,String)
        End If
        If (EditedBy Is Nothing) Then
            Me.AdapterInstance().UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
        Else
            Me.AdapterInstance().UpdateCommand.Parameters(6).Value = CType(EditedBy,String)
        End If
        If (TimeStamp.HasValue = true) Then
            Me.AdapterInstance().UpdateCommand.Parameters(7).Value = CType(TimeStamp.Value,Single)
        Else
            Me.AdapterInstance().UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
        End If
        If (zz_Notes Is Nothing) Then
            Me.AdapterInstance().UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
        Else
            Me.AdapterInstance().UpdateCommand.Parameters(8).Value = CType(zz_Notes,String)
        End If
        If (zz_Completed.HasValue = true) Then
            Me.AdapterInstance().UpdateCommand.Parameters(9).Value = CType(zz_Completed.Value,Boolean)
        Else
            Me.AdapterInstance().UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
        End If
        If (Original_ID Is Nothing) Then
            Throw New Global.System.ArgumentNullException(ResourceStrings.ars(639662624))
        Else
            Me.AdapterInstance().UpdateCommand.Parameters(10).Value = CType(Original_ID,String)
        End If
        If (Original_MasterPhrase Is Nothing) Then
            Me.AdapterInstance().UpdateCommand.Parameters(11).Value = CType(1,Object)
            Me.AdapterInstance().UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
        Else
            Me.AdapterInstance().UpdateCommand.Parameters(11).Value = CType(0,Object)
            Me.AdapterInstance().UpdateCommand.Parameters(12).Value = CType(Original_MasterPhrase,String)
        End If
        If (Original_TranEng Is Nothing) Then
            Me.AdapterInstance().UpdateCommand.Parameters(13).Value = CType(1,Object)
            Me.AdapterInstance().UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
        Else
            Me.AdapterInstance().UpdateCommand.Parameters(13).Value = CType(0,Object)
            Me.AdapterInstance().UpdateCommand.Parameters(14).Value = CType(Original_TranEng,String)
        End If
        If (Original_LastEdit Is Nothing) Then
            Throw New Global.System.ArgumentNullException(ResourceStrings.ars(639662664))
        Else
            Me.AdapterInstance().UpdateCommand.Parameters(15).Value = CType(Original_LastEdit,String)
        End If
        If (Original_LastEditValue Is Nothing) Then
            Me.AdapterInstance().UpdateCommand.Parameters(16).Value = CType(1,Object)
            Me.AdapterInstance().UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
        Else
            Me.AdapterInstance().UpdateCommand.Parameters(16).Value = CType(0,Object)
            Me.AdapterInstance().UpdateCommand.Parameters(17).Value = CType(Original_LastEditValue,String)
        End If
        If (Original_DateEdited Is Nothing) Then
            Me.AdapterInstance().UpdateCommand.Parameters(18).Value = CType(1,Object)
            Me.AdapterInstance().UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
        Else
            Me.AdapterInstance().UpdateCommand.Parameters(18).Value = CType(0,Object)
            Me.AdapterInstance().UpdateCommand.Parameters(19).Value = CType(Original_DateEdited,String)
        End If
        If (Original_EditedBy Is Nothing) Then
            Me.AdapterInstance().UpdateCommand.Parameters(20).Value = CType(1,Object)
            Me.AdapterInstance().UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
        Else
            Me.AdapterInstance().UpdateCommand.Parameters(20).Value = CType(0,Object)
            Me.AdapterInstance().UpdateCommand.Parameters(21).Value = CType(Original_EditedBy,String)
        End If
        If (Original_TimeStamp.HasValue = true) Then
            Me.AdapterInstance().UpdateCommand.Parameters(22).Value = CType(0,Object)
            Me.AdapterInstance().UpdateCommand.Parameters(23).Value = CType(Original_TimeStamp.Value,Single)
        Else
            Me.AdapterInstance().UpdateCommand.Parameters(22).Value = CType(1,Object)
            Me.AdapterInstance().UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
        End If
        If (Original_zz_Notes Is Nothing) Then
            Me.AdapterInstance().UpdateCommand.Parameters(24).Value = CType(1,Object)
            Me.AdapterInstance().UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
        Else
            Me.AdapterInstance().UpdateCommand.Parameters(24).Value = CType(0,Object)
            Me.AdapterInstance().UpdateCommand.Parameters(25).Value = CType(Original_zz_Notes,String)
        End If
        If (Original_zz_Completed.HasValue = true) Then
            Me.AdapterInstance().UpdateCommand.Parameters(26).Value = CType(0,Object)
            Me.AdapterInstance().UpdateCommand.Parameters(27).Value = CType(Original_zz_Completed.Value,Boolean)
        Else
            Me.AdapterInstance().UpdateCommand.Parameters(26).Value = CType(1,Object)
            Me.AdapterInstance().UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
        End If
        Dim previousConnectionState As Global.System.Data.ConnectionState = Me.AdapterInstance().UpdateCommand.Connection.State
        If ((Me.AdapterInstance().UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                    <> Global.System.Data.ConnectionState.Open) Then
            Me.AdapterInstance().UpdateCommand.Connection.Open
        End If
        Try 
            Dim returnValue As Integer = Me.AdapterInstance().UpdateCommand.ExecuteNonQuery
            Return returnValue
        Finally
            If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                Me.AdapterInstance().UpdateCommand.Connection.Close
            End If
        End Try
    End Function
    
    <Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Function UpdateRecordReordered(ByVal MasterPhrase As String, ByVal TranEng As String, ByVal LastEdit As String, ByVal LastEditValue As String, ByVal DateEdited As String, ByVal EditedBy As String, ByVal TimeStamp As Global.System.Nullable(Of Single), ByVal zz_Notes As String, ByVal zz_Completed As Global.System.Nullable(Of Boolean), ByVal Original_ID As String, ByVal Original_MasterPhrase As String, ByVal Original_TranEng As String, ByVal Original_LastEdit As String, ByVal Original_LastEditValue As String, ByVal Original_DateEdited As String, ByVal Original_EditedBy As String, ByVal Original_TimeStamp As Global.System.Nullable(Of Single), ByVal Original_zz_Notes As String, ByVal Original_zz_Completed As Global.System.Nullable(Of Boolean)) As Integer
        Return Me.UpdateRecord(Original_ID, MasterPhrase, TranEng, LastEdit, LastEditValue, DateEdited, EditedBy, TimeStamp, zz_Notes, zz_Completed, Original_ID, Original_MasterPhrase, Original_TranEng, Original_LastEdit, Original_LastEditValue, Original_DateEdited, Original_EditedBy, Original_TimeStamp, Original_zz_Notes, Original_zz_Completed)
    End Function
End Class
