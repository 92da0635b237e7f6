Option Strict Off
Option Explicit On

'''<summary>
'''Represents the connection and commands used to retrieve and save data.
'''</summary>
<Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.ComponentModel.DataObjectAttribute(true),  _
 Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
    ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Public NotInheritable Class ProductTableAdapter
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
    
    Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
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
        Set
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
            Do While (i < Me.Commands.Length)
                If (Not (Me.Commands(i)) Is Nothing) Then
                    CType(Me.Commands(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
                End If
                i = (i + 1)
            Loop
        End Set
    End Property
    
    Friend Property Transaction() As Global.System.Data.SqlClient.SqlTransaction
        Get
            Return Me._transaction
        End Get
        Set
            Me._transaction = value
            Dim i As Integer = 0
            Do While (i < Me.Commands.Length)
                Me.Commands(i).Transaction = Me._transaction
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
        End Set
    End Property
    
    Protected ReadOnly Property Commands() As Global.System.Data.SqlClient.SqlCommand()
        Get
            If (Me._commandCollection Is Nothing) Then
                Me.InitCommandCollection
            End If
            Return Me._commandCollection
        End Get
    End Property
    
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
        tableMapping.SourceTable = ResourceStrings.GetString(639731039)
        tableMapping.DataSetTable = ResourceStrings.GetString(639761644)
        tableMapping.ColumnMappings.Add(ResourceStrings.GetString(639762203), ResourceStrings.GetString(639762203))
        tableMapping.ColumnMappings.Add(ResourceStrings.GetString(639762190), ResourceStrings.GetString(639762190))
        tableMapping.ColumnMappings.Add(ResourceStrings.GetString(639762233), ResourceStrings.GetString(639762233))
        tableMapping.ColumnMappings.Add(ResourceStrings.GetString(639762217), ResourceStrings.GetString(639762217))
        tableMapping.ColumnMappings.Add(ResourceStrings.GetString(639762263), ResourceStrings.GetString(639762263))
        tableMapping.ColumnMappings.Add(ResourceStrings.GetString(639762243), ResourceStrings.GetString(639762243))
        tableMapping.ColumnMappings.Add(ResourceStrings.GetString(639762278), ResourceStrings.GetString(639762278))
        tableMapping.ColumnMappings.Add(ResourceStrings.GetString(639762314), ResourceStrings.GetString(639762314))
        tableMapping.ColumnMappings.Add(ResourceStrings.GetString(639762357), ResourceStrings.GetString(639762357))
        tableMapping.ColumnMappings.Add(ResourceStrings.GetString(639762346), ResourceStrings.GetString(639762346))
        tableMapping.ColumnMappings.Add(ResourceStrings.GetString(639762386), ResourceStrings.GetString(639762386))
        tableMapping.ColumnMappings.Add(ResourceStrings.GetString(639762429), ResourceStrings.GetString(639762429))
        tableMapping.ColumnMappings.Add(ResourceStrings.GetString(639762418), ResourceStrings.GetString(639762418))
        tableMapping.ColumnMappings.Add(ResourceStrings.GetString(639762403), ResourceStrings.GetString(639762403))
        tableMapping.ColumnMappings.Add(ResourceStrings.GetString(639761939), ResourceStrings.GetString(639761939))
        tableMapping.ColumnMappings.Add(ResourceStrings.GetString(639761920), ResourceStrings.GetString(639761920))
        tableMapping.ColumnMappings.Add(ResourceStrings.GetString(639761975), ResourceStrings.GetString(639761975))
        tableMapping.ColumnMappings.Add(ResourceStrings.GetString(639762012), ResourceStrings.GetString(639762012))
        tableMapping.ColumnMappings.Add(ResourceStrings.GetString(639761999), ResourceStrings.GetString(639761999))
        tableMapping.ColumnMappings.Add(ResourceStrings.GetString(639762042), ResourceStrings.GetString(639762042))
        tableMapping.ColumnMappings.Add(ResourceStrings.GetString(639762078), ResourceStrings.GetString(639762078))
        tableMapping.ColumnMappings.Add(ResourceStrings.GetString(639762059), ResourceStrings.GetString(639762059))
        tableMapping.ColumnMappings.Add(ResourceStrings.GetString(639762106), ResourceStrings.GetString(639762106))
        tableMapping.ColumnMappings.Add(ResourceStrings.GetString(639762081), ResourceStrings.GetString(639762081))
        tableMapping.ColumnMappings.Add(ResourceStrings.GetString(639762127), ResourceStrings.GetString(639762127))
        tableMapping.ColumnMappings.Add(ResourceStrings.GetString(639762170), ResourceStrings.GetString(639762170))
        tableMapping.ColumnMappings.Add(ResourceStrings.GetString(639762149), ResourceStrings.GetString(639762149))
        tableMapping.ColumnMappings.Add(ResourceStrings.GetString(639758607), ResourceStrings.GetString(639758607))
        tableMapping.ColumnMappings.Add(ResourceStrings.GetString(639758641), ResourceStrings.GetString(639758641))
        tableMapping.ColumnMappings.Add(ResourceStrings.GetString(639758676), ResourceStrings.GetString(639758676))
        tableMapping.ColumnMappings.Add(ResourceStrings.GetString(639758712), ResourceStrings.GetString(639758712))
        tableMapping.ColumnMappings.Add(ResourceStrings.GetString(639758749), ResourceStrings.GetString(639758749))
        tableMapping.ColumnMappings.Add(ResourceStrings.GetString(639758721), ResourceStrings.GetString(639758721))
        tableMapping.ColumnMappings.Add(ResourceStrings.GetString(639758752), ResourceStrings.GetString(639758752))
        tableMapping.ColumnMappings.Add(ResourceStrings.GetString(639751929), ResourceStrings.GetString(639758797))
        tableMapping.ColumnMappings.Add(ResourceStrings.GetString(639758836), ResourceStrings.GetString(639758836))
        tableMapping.ColumnMappings.Add(ResourceStrings.GetString(639758819), ResourceStrings.GetString(639758819))
        tableMapping.ColumnMappings.Add(ResourceStrings.GetString(639758347), ResourceStrings.GetString(639758347))
        tableMapping.ColumnMappings.Add(ResourceStrings.GetString(639758378), ResourceStrings.GetString(639758378))
        Me._adapter.TableMappings.Add(tableMapping)
        Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
        Me._adapter.DeleteCommand.Connection = Me.Connection
        Me._adapter.DeleteCommand.CommandText = ResourceStrings.GetString(639685288)
        Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639691021), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639762203), Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639691066), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639762190), Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639691101), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639762190), Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639691074), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639762233), Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639691114), Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639762233), Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639691148), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639762217), Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639691186), Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639762217), Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639691218), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639762263), Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639691254), Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639762263), Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639690772), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639762243), Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639690807), Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639762243), Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639690828), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639762278), Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639690856), Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639762278), Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639690886), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639762314), Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639690921), Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639762314), Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639690958), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639762357), Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639691003), Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639762357), Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639690978), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639762346), Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639691522), Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639762346), Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639691612), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639762386), Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639691591), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639762386), Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639691620), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639762429), Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639691665), Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639762429), Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639691704), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639762418), Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639691681), Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639762418), Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639691716), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639762403), Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639691756), Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639762403), Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639691286), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639761939), Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639691267), Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639761939), Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639691306), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639761920), Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639691345), Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639761920), Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639691386), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639761975), Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639691423), Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639761975), Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639691454), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639762012), Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639691425), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639762012), Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639691462), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639761999), Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639691497), Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639761999), Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639692046), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639762042), Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639692074), Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639762042), Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639692096), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639762078), Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639692133), Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639762078), Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639692164), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639762059), Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639692211), Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639762059), Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639692244), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639762106), Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639692283), Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639762106), Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639691796), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639762081), Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639691834), Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639762081), Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639691866), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639762127), Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639691901), Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639762127), Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639691874), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639762170), Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639691909), Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639762170), Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639691946), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639762149), Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639691972), Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639762149), Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639692000), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639758607), Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639692546), Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639758607), Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639692638), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639758641), Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639692665), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639758641), Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639692694), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639758676), Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639692722), Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639758676), Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639692744), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639758712), Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639692773), Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639758712), Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639692348), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639758749), Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639692376), Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639758749), Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639692406), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639758721), Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639692429), Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639758721), Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639692454), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639758752), Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639692491), Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639758752), Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639692522), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639751929), Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639688971), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639751929), Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639688998), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639758836), Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639689029), Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639758836), Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639689062), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639758819), Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639689094), Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639758819), Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639689120), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639758347), Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639689215), Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639758347), Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639688720), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639758378), Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639688749), Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639758378), Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
        Me._adapter.InsertCommand.Connection = Me.Connection
        Me._adapter.InsertCommand.CommandText = ResourceStrings.GetString(639688772)
        Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639689808), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639762190), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639689852), Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639762233), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639689837), Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639762217), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639689876), Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639762263), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639689857), Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639762243), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639689893), Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639762278), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639689930), Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639762314), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639689974), Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639762357), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639689956), Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639762346), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639690509), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639762386), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639690553), Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639762429), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639690543), Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639762418), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639690585), Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639762403), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639690570), Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639761939), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639690616), Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639761920), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639690600), Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639761975), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639690646), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639762012), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639690626), Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639761999), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639690670), Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639762042), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639690707), Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639762078), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639690745), Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639762059), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639690729), Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639762106), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639690257), Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639762081), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639690296), Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639762127), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639690276), Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639762170), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639690320), Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639762149), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639690363), Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639758607), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639690398), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639758641), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639690370), Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639758676), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639690407), Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639758712), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639690437), Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639758749), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639690474), Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639758721), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639695114), Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639758752), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639695152), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639751929), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639695194), Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639758836), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639695170), Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639758819), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639695211), Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639758347), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639695243), Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639758378), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
        Me._adapter.UpdateCommand.Connection = Me.Connection
        Me._adapter.UpdateCommand.CommandText = ResourceStrings.GetString(639695273)
        Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639689808), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639762190), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639689852), Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639762233), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639689837), Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639762217), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639689876), Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639762263), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639689857), Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639762243), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639689893), Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639762278), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639689930), Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639762314), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639689974), Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639762357), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639689956), Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639762346), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639690509), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639762386), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639690553), Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639762429), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639690543), Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639762418), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639690585), Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639762403), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639690570), Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639761939), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639690616), Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639761920), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639690600), Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639761975), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639690646), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639762012), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639690626), Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639761999), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639690670), Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639762042), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639690707), Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639762078), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639690745), Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639762059), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639690729), Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639762106), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639690257), Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639762081), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639690296), Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639762127), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639690276), Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639762170), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639690320), Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639762149), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639690363), Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639758607), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639690398), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639758641), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639690370), Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639758676), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639690407), Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639758712), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639690437), Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639758749), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639690474), Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639758721), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639695114), Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639758752), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639695152), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639751929), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639695194), Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639758836), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639695170), Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639758819), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639695211), Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639758347), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639695243), Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639758378), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639691021), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639762203), Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639691066), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639762190), Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639691101), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639762190), Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639691074), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639762233), Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639691114), Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639762233), Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639691148), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639762217), Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639691186), Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639762217), Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639691218), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639762263), Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639691254), Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639762263), Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639690772), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639762243), Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639690807), Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639762243), Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639690828), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639762278), Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639690856), Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639762278), Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639690886), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639762314), Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639690921), Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639762314), Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639690958), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639762357), Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639691003), Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639762357), Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639690978), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639762346), Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639691522), Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639762346), Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639691612), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639762386), Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639691591), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639762386), Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639691620), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639762429), Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639691665), Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639762429), Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639691704), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639762418), Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639691681), Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639762418), Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639691716), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639762403), Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639691756), Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639762403), Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639691286), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639761939), Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639691267), Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639761939), Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639691306), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639761920), Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639691345), Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639761920), Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639691386), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639761975), Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639691423), Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639761975), Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639691454), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639762012), Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639691425), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639762012), Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639691462), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639761999), Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639691497), Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639761999), Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639692046), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639762042), Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639692074), Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639762042), Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639692096), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639762078), Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639692133), Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639762078), Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639692164), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639762059), Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639692211), Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639762059), Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639692244), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639762106), Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639692283), Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639762106), Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639691796), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639762081), Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639691834), Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639762081), Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639691866), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639762127), Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639691901), Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639762127), Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639691874), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639762170), Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639691909), Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639762170), Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639691946), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639762149), Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639691972), Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639762149), Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639692000), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639758607), Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639692546), Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639758607), Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639692638), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639758641), Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639692665), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639758641), Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639692694), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639758676), Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639692722), Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639758676), Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639692744), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639758712), Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639692773), Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639758712), Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639692348), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639758749), Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639692376), Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639758749), Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639692406), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639758721), Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639692429), Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639758721), Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639692454), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639758752), Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639692491), Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639758752), Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639692522), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639751929), Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639688971), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639751929), Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639688998), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639758836), Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639689029), Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639758836), Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639689062), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639758819), Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639689094), Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639758819), Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639689120), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639758347), Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639689215), Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639758347), Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639688720), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639758378), Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639688749), Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639758378), Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.GetString(639693236), Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, ResourceStrings.GetString(639762203), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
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
        Me._commandCollection(0).Connection = Me.Connection
        Me._commandCollection(0).CommandText = ResourceStrings.GetString(639693224)
        Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
    Public Function Fill3(ByVal dataTable As NorlaZo.dsAdapters.ProductDataTable) As Integer
        Me.Adapter.SelectCommand = Me.Commands(0)
        If (Me.GetClearBeforeFill = true) Then
            dataTable.Clear
        End If
        Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
        Return returnValue
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
    Public Function GetData() As NorlaZo.dsAdapters.ProductDataTable
        Me.Adapter.SelectCommand = Me.Commands(0)
        Dim dataTable As NorlaZo.dsAdapters.ProductDataTable = New NorlaZo.dsAdapters.ProductDataTable()
        Me.Adapter.Fill(dataTable)
        Return dataTable
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Function UpdateTable(ByVal dataTable As NorlaZo.dsAdapters.ProductDataTable) As Integer
        Return Me.Adapter.Update(dataTable)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Function UpdateDataSet(ByVal dataSet As NorlaZo.dsAdapters) As Integer
        Return Me.Adapter.Update(dataSet, ResourceStrings.GetString(639761644))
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
    Public Function Delete(ByVal Original_id As Integer, ByVal Original_column1 As Global.System.Nullable(Of Integer), ByVal Original_column2 As String, ByVal Original_column3 As Global.System.Nullable(Of Single), ByVal Original_column4 As Global.System.Nullable(Of Single), ByVal Original_column5 As Global.System.Nullable(Of Single), ByVal Original_column6 As Global.System.Nullable(Of Single), ByVal Original_column7 As Global.System.Nullable(Of Single), ByVal Original_column8 As Global.System.Nullable(Of Date), ByVal Original_column9 As String, ByVal Original_column10 As Global.System.Nullable(Of Integer), ByVal Original_column11 As Global.System.Nullable(Of Boolean), ByVal Original_column12 As Global.System.Nullable(Of Boolean), ByVal Original_column13 As Global.System.Nullable(Of Boolean), ByVal Original_column14 As Global.System.Nullable(Of Boolean), ByVal Original_column15 As String, ByVal Original_column16 As Global.System.Nullable(Of Date), ByVal Original_column17 As Global.System.Nullable(Of Integer), ByVal Original_column18 As String, ByVal Original_column19 As Global.System.Nullable(Of Single), ByVal Original_column20 As Global.System.Nullable(Of Boolean), ByVal Original_column21 As Global.System.Nullable(Of Single), ByVal Original_column22 As String, ByVal Original_column23 As String, ByVal Original_column24 As Global.System.Nullable(Of Byte), ByVal Original_column25 As Global.System.Nullable(Of Byte), ByVal Original_column26 As Global.System.Nullable(Of Single), ByVal Original_column27 As Global.System.Nullable(Of Byte), ByVal Original_column28 As Global.System.Nullable(Of Integer), ByVal Original_column29 As Global.System.Nullable(Of Single), ByVal Original_column30 As Global.System.Nullable(Of Boolean), ByVal Original_column31 As Global.System.Nullable(Of Single), ByVal Original_column32 As Global.System.Nullable(Of Single), ByVal Original_column33 As Global.System.Nullable(Of Single), ByVal Original_column34 As Global.System.Nullable(Of Integer), ByVal Original_column35 As String, ByVal Original_column36 As String, ByVal Original_column37 As Global.System.Nullable(Of Single), ByVal Original_column38 As String) As Integer
        Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_id,Integer)
        If (Original_column1.HasValue = true) Then
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(0,Object)
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_column1.Value,Integer)
        Else
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(1,Object)
            Me.Adapter.DeleteCommand.Parameters(2).Value = Global.System.DBNull.Value
        End If
        If (Original_column2 Is Nothing) Then
            Me.Adapter.DeleteCommand.Parameters(3).Value = CType(1,Object)
            Me.Adapter.DeleteCommand.Parameters(4).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.DeleteCommand.Parameters(3).Value = CType(0,Object)
            Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_column2,String)
        End If
        If (Original_column3.HasValue = true) Then
            Me.Adapter.DeleteCommand.Parameters(5).Value = CType(0,Object)
            Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_column3.Value,Single)
        Else
            Me.Adapter.DeleteCommand.Parameters(5).Value = CType(1,Object)
            Me.Adapter.DeleteCommand.Parameters(6).Value = Global.System.DBNull.Value
        End If
        If (Original_column4.HasValue = true) Then
            Me.Adapter.DeleteCommand.Parameters(7).Value = CType(0,Object)
            Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_column4.Value,Single)
        Else
            Me.Adapter.DeleteCommand.Parameters(7).Value = CType(1,Object)
            Me.Adapter.DeleteCommand.Parameters(8).Value = Global.System.DBNull.Value
        End If
        If (Original_column5.HasValue = true) Then
            Me.Adapter.DeleteCommand.Parameters(9).Value = CType(0,Object)
            Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_column5.Value,Single)
        Else
            Me.Adapter.DeleteCommand.Parameters(9).Value = CType(1,Object)
            Me.Adapter.DeleteCommand.Parameters(10).Value = Global.System.DBNull.Value
        End If
        If (Original_column6.HasValue = true) Then
            Me.Adapter.DeleteCommand.Parameters(11).Value = CType(0,Object)
            Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_column6.Value,Single)
        Else
            Me.Adapter.DeleteCommand.Parameters(11).Value = CType(1,Object)
            Me.Adapter.DeleteCommand.Parameters(12).Value = Global.System.DBNull.Value
        End If
        If (Original_column7.HasValue = true) Then
            Me.Adapter.DeleteCommand.Parameters(13).Value = CType(0,Object)
            Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_column7.Value,Single)
        Else
            Me.Adapter.DeleteCommand.Parameters(13).Value = CType(1,Object)
            Me.Adapter.DeleteCommand.Parameters(14).Value = Global.System.DBNull.Value
        End If
        If (Original_column8.HasValue = true) Then
            Me.Adapter.DeleteCommand.Parameters(15).Value = CType(0,Object)
            Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_column8.Value,Date)
        Else
            Me.Adapter.DeleteCommand.Parameters(15).Value = CType(1,Object)
            Me.Adapter.DeleteCommand.Parameters(16).Value = Global.System.DBNull.Value
        End If
        If (Original_column9 Is Nothing) Then
            Me.Adapter.DeleteCommand.Parameters(17).Value = CType(1,Object)
            Me.Adapter.DeleteCommand.Parameters(18).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.DeleteCommand.Parameters(17).Value = CType(0,Object)
            Me.Adapter.DeleteCommand.Parameters(18).Value = CType(Original_column9,String)
        End If
        If (Original_column10.HasValue = true) Then
            Me.Adapter.DeleteCommand.Parameters(19).Value = CType(0,Object)
            Me.Adapter.DeleteCommand.Parameters(20).Value = CType(Original_column10.Value,Integer)
        Else
            Me.Adapter.DeleteCommand.Parameters(19).Value = CType(1,Object)
            Me.Adapter.DeleteCommand.Parameters(20).Value = Global.System.DBNull.Value
        End If
        If (Original_column11.HasValue = true) Then
            Me.Adapter.DeleteCommand.Parameters(21).Value = CType(0,Object)
            Me.Adapter.DeleteCommand.Parameters(22).Value = CType(Original_column11.Value,Boolean)
        Else
            Me.Adapter.DeleteCommand.Parameters(21).Value = CType(1,Object)
            Me.Adapter.DeleteCommand.Parameters(22).Value = Global.System.DBNull.Value
        End If
        If (Original_column12.HasValue = true) Then
            Me.Adapter.DeleteCommand.Parameters(23).Value = CType(0,Object)
            Me.Adapter.DeleteCommand.Parameters(24).Value = CType(Original_column12.Value,Boolean)
        Else
            Me.Adapter.DeleteCommand.Parameters(23).Value = CType(1,Object)
            Me.Adapter.DeleteCommand.Parameters(24).Value = Global.System.DBNull.Value
        End If
        If (Original_column13.HasValue = true) Then
            Me.Adapter.DeleteCommand.Parameters(25).Value = CType(0,Object)
            Me.Adapter.DeleteCommand.Parameters(26).Value = CType(Original_column13.Value,Boolean)
        Else
            Me.Adapter.DeleteCommand.Parameters(25).Value = CType(1,Object)
            Me.Adapter.DeleteCommand.Parameters(26).Value = Global.System.DBNull.Value
        End If
        If (Original_column14.HasValue = true) Then
            Me.Adapter.DeleteCommand.Parameters(27).Value = CType(0,Object)
            Me.Adapter.DeleteCommand.Parameters(28).Value = CType(Original_column14.Value,Boolean)
        Else
            Me.Adapter.DeleteCommand.Parameters(27).Value = CType(1,Object)
            Me.Adapter.DeleteCommand.Parameters(28).Value = Global.System.DBNull.Value
        End If
        If (Original_column15 Is Nothing) Then
            Me.Adapter.DeleteCommand.Parameters(29).Value = CType(1,Object)
            Me.Adapter.DeleteCommand.Parameters(30).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.DeleteCommand.Parameters(29).Value = CType(0,Object)
            Me.Adapter.DeleteCommand.Parameters(30).Value = CType(Original_column15,String)
        End If
        If (Original_column16.HasValue = true) Then
            Me.Adapter.DeleteCommand.Parameters(31).Value = CType(0,Object)
            Me.Adapter.DeleteCommand.Parameters(32).Value = CType(Original_column16.Value,Date)
        Else
            Me.Adapter.DeleteCommand.Parameters(31).Value = CType(1,Object)
            Me.Adapter.DeleteCommand.Parameters(32).Value = Global.System.DBNull.Value
        End If
        If (Original_column17.HasValue = true) Then
            Me.Adapter.DeleteCommand.Parameters(33).Value = CType(0,Object)
            Me.Adapter.DeleteCommand.Parameters(34).Value = CType(Original_column17.Value,Integer)
        Else
            Me.Adapter.DeleteCommand.Parameters(33).Value = CType(1,Object)
            Me.Adapter.DeleteCommand.Parameters(34).Value = Global.System.DBNull.Value
        End If
        If (Original_column18 Is Nothing) Then
            Me.Adapter.DeleteCommand.Parameters(35).Value = CType(1,Object)
            Me.Adapter.DeleteCommand.Parameters(36).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.DeleteCommand.Parameters(35).Value = CType(0,Object)
            Me.Adapter.DeleteCommand.Parameters(36).Value = CType(Original_column18,String)
        End If
        If (Original_column19.HasValue = true) Then
            Me.Adapter.DeleteCommand.Parameters(37).Value = CType(0,Object)
            Me.Adapter.DeleteCommand.Parameters(38).Value = CType(Original_column19.Value,Single)
        Else
            Me.Adapter.DeleteCommand.Parameters(37).Value = CType(1,Object)
            Me.Adapter.DeleteCommand.Parameters(38).Value = Global.System.DBNull.Value
        End If
        If (Original_column20.HasValue = true) Then
            Me.Adapter.DeleteCommand.Parameters(39).Value = CType(0,Object)
            Me.Adapter.DeleteCommand.Parameters(40).Value = CType(Original_column20.Value,Boolean)
        Else
            Me.Adapter.DeleteCommand.Parameters(39).Value = CType(1,Object)
            Me.Adapter.DeleteCommand.Parameters(40).Value = Global.System.DBNull.Value
        End If
        If (Original_column21.HasValue = true) Then
            Me.Adapter.DeleteCommand.Parameters(41).Value = CType(0,Object)
            Me.Adapter.DeleteCommand.Parameters(42).Value = CType(Original_column21.Value,Single)
        Else
            Me.Adapter.DeleteCommand.Parameters(41).Value = CType(1,Object)
            Me.Adapter.DeleteCommand.Parameters(42).Value = Global.System.DBNull.Value
        End If
        If (Original_column22 Is Nothing) Then
            Me.Adapter.DeleteCommand.Parameters(43).Value = CType(1,Object)
            Me.Adapter.DeleteCommand.Parameters(44).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.DeleteCommand.Parameters(43).Value = CType(0,Object)
            Me.Adapter.DeleteCommand.Parameters(44).Value = CType(Original_column22,String)
        End If
        If (Original_column23 Is Nothing) Then
            Me.Adapter.DeleteCommand.Parameters(45).Value = CType(1,Object)
            Me.Adapter.DeleteCommand.Parameters(46).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.DeleteCommand.Parameters(45).Value = CType(0,Object)
            Me.Adapter.DeleteCommand.Parameters(46).Value = CType(Original_column23,String)
        End If
        If (Original_column24.HasValue = true) Then
            Me.Adapter.DeleteCommand.Parameters(47).Value = CType(0,Object)
            Me.Adapter.DeleteCommand.Parameters(48).Value = CType(Original_column24.Value,Byte)
        Else
            Me.Adapter.DeleteCommand.Parameters(47).Value = CType(1,Object)
            Me.Adapter.DeleteCommand.Parameters(48).Value = Global.System.DBNull.Value
        End If
        If (Original_column25.HasValue = true) Then
            Me.Adapter.DeleteCommand.Parameters(49).Value = CType(0,Object)
            Me.Adapter.DeleteCommand.Parameters(50).Value = CType(Original_column25.Value,Byte)
        Else
            Me.Adapter.DeleteCommand.Parameters(49).Value = CType(1,Object)
            Me.Adapter.DeleteCommand.Parameters(50).Value = Global.System.DBNull.Value
        End If
        If (Original_column26.HasValue = true) Then
            Me.Adapter.DeleteCommand.Parameters(51).Value = CType(0,Object)
            Me.Adapter.DeleteCommand.Parameters(52).Value = CType(Original_column26.Value,Single)
        Else
            Me.Adapter.DeleteCommand.Parameters(51).Value = CType(1,Object)
            Me.Adapter.DeleteCommand.Parameters(52).Value = Global.System.DBNull.Value
        End If
        If (Original_column27.HasValue = true) Then
            Me.Adapter.DeleteCommand.Parameters(53).Value = CType(0,Object)
            Me.Adapter.DeleteCommand.Parameters(54).Value = CType(Original_column27.Value,Byte)
        Else
            Me.Adapter.DeleteCommand.Parameters(53).Value = CType(1,Object)
            Me.Adapter.DeleteCommand.Parameters(54).Value = Global.System.DBNull.Value
        End If
        If (Original_column28.HasValue = true) Then
            Me.Adapter.DeleteCommand.Parameters(55).Value = CType(0,Object)
            Me.Adapter.DeleteCommand.Parameters(56).Value = CType(Original_column28.Value,Integer)
        Else
            Me.Adapter.DeleteCommand.Parameters(55).Value = CType(1,Object)
            Me.Adapter.DeleteCommand.Parameters(56).Value = Global.System.DBNull.Value
        End If
        If (Original_column29.HasValue = true) Then
            Me.Adapter.DeleteCommand.Parameters(57).Value = CType(0,Object)
            Me.Adapter.DeleteCommand.Parameters(58).Value = CType(Original_column29.Value,Single)
        Else
            Me.Adapter.DeleteCommand.Parameters(57).Value = CType(1,Object)
            Me.Adapter.DeleteCommand.Parameters(58).Value = Global.System.DBNull.Value
        End If
        If (Original_column30.HasValue = true) Then
            Me.Adapter.DeleteCommand.Parameters(59).Value = CType(0,Object)
            Me.Adapter.DeleteCommand.Parameters(60).Value = CType(Original_column30.Value,Boolean)
        Else
            Me.Adapter.DeleteCommand.Parameters(59).Value = CType(1,Object)
            Me.Adapter.DeleteCommand.Parameters(60).Value = Global.System.DBNull.Value
        End If
        If (Original_column31.HasValue = true) Then
            Me.Adapter.DeleteCommand.Parameters(61).Value = CType(0,Object)
            Me.Adapter.DeleteCommand.Parameters(62).Value = CType(Original_column31.Value,Single)
        Else
            Me.Adapter.DeleteCommand.Parameters(61).Value = CType(1,Object)
            Me.Adapter.DeleteCommand.Parameters(62).Value = Global.System.DBNull.Value
        End If
        If (Original_column32.HasValue = true) Then
            Me.Adapter.DeleteCommand.Parameters(63).Value = CType(0,Object)
            Me.Adapter.DeleteCommand.Parameters(64).Value = CType(Original_column32.Value,Single)
        Else
            Me.Adapter.DeleteCommand.Parameters(63).Value = CType(1,Object)
            Me.Adapter.DeleteCommand.Parameters(64).Value = Global.System.DBNull.Value
        End If
        If (Original_column33.HasValue = true) Then
            Me.Adapter.DeleteCommand.Parameters(65).Value = CType(0,Object)
            Me.Adapter.DeleteCommand.Parameters(66).Value = CType(Original_column33.Value,Single)
        Else
            Me.Adapter.DeleteCommand.Parameters(65).Value = CType(1,Object)
            Me.Adapter.DeleteCommand.Parameters(66).Value = Global.System.DBNull.Value
        End If
        If (Original_column34.HasValue = true) Then
            Me.Adapter.DeleteCommand.Parameters(67).Value = CType(0,Object)
            Me.Adapter.DeleteCommand.Parameters(68).Value = CType(Original_column34.Value,Integer)
        Else
            Me.Adapter.DeleteCommand.Parameters(67).Value = CType(1,Object)
            Me.Adapter.DeleteCommand.Parameters(68).Value = Global.System.DBNull.Value
        End If
        If (Original_column35 Is Nothing) Then
            Me.Adapter.DeleteCommand.Parameters(69).Value = CType(1,Object)
            Me.Adapter.DeleteCommand.Parameters(70).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.DeleteCommand.Parameters(69).Value = CType(0,Object)
            Me.Adapter.DeleteCommand.Parameters(70).Value = CType(Original_column35,String)
        End If
        If (Original_column36 Is Nothing) Then
            Me.Adapter.DeleteCommand.Parameters(71).Value = CType(1,Object)
            Me.Adapter.DeleteCommand.Parameters(72).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.DeleteCommand.Parameters(71).Value = CType(0,Object)
            Me.Adapter.DeleteCommand.Parameters(72).Value = CType(Original_column36,String)
        End If
        If (Original_column37.HasValue = true) Then
            Me.Adapter.DeleteCommand.Parameters(73).Value = CType(0,Object)
            Me.Adapter.DeleteCommand.Parameters(74).Value = CType(Original_column37.Value,Single)
        Else
            Me.Adapter.DeleteCommand.Parameters(73).Value = CType(1,Object)
            Me.Adapter.DeleteCommand.Parameters(74).Value = Global.System.DBNull.Value
        End If
        If (Original_column38 Is Nothing) Then
            Me.Adapter.DeleteCommand.Parameters(75).Value = CType(1,Object)
            Me.Adapter.DeleteCommand.Parameters(76).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.DeleteCommand.Parameters(75).Value = CType(0,Object)
            Me.Adapter.DeleteCommand.Parameters(76).Value = CType(Original_column38,String)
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
    Public Function Insert(ByVal column1 As Global.System.Nullable(Of Integer), ByVal column2 As String, ByVal column3 As Global.System.Nullable(Of Single), ByVal column4 As Global.System.Nullable(Of Single), ByVal column5 As Global.System.Nullable(Of Single), ByVal column6 As Global.System.Nullable(Of Single), ByVal column7 As Global.System.Nullable(Of Single), ByVal column8 As Global.System.Nullable(Of Date), ByVal column9 As String, ByVal column10 As Global.System.Nullable(Of Integer), ByVal column11 As Global.System.Nullable(Of Boolean), ByVal column12 As Global.System.Nullable(Of Boolean), ByVal column13 As Global.System.Nullable(Of Boolean), ByVal column14 As Global.System.Nullable(Of Boolean), ByVal column15 As String, ByVal column16 As Global.System.Nullable(Of Date), ByVal column17 As Global.System.Nullable(Of Integer), ByVal column18 As String, ByVal column19 As Global.System.Nullable(Of Single), ByVal column20 As Global.System.Nullable(Of Boolean), ByVal column21 As Global.System.Nullable(Of Single), ByVal column22 As String, ByVal column23 As String, ByVal column24 As Global.System.Nullable(Of Byte), ByVal column25 As Global.System.Nullable(Of Byte), ByVal column26 As Global.System.Nullable(Of Single), ByVal column27 As Global.System.Nullable(Of Byte), ByVal column28 As Global.System.Nullable(Of Integer), ByVal column29 As Global.System.Nullable(Of Single), ByVal column30 As Global.System.Nullable(Of Boolean), ByVal column31 As Global.System.Nullable(Of Single), ByVal column32 As Global.System.Nullable(Of Single), ByVal column33 As Global.System.Nullable(Of Single), ByVal column34 As Global.System.Nullable(Of Integer), ByVal column35 As String, ByVal column36 As String, ByVal column37 As Global.System.Nullable(Of Single), ByVal column38 As String) As Integer
        If (column1.HasValue = true) Then
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(column1.Value,Integer)
        Else
            Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
        End If
        If (column2 Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(column2,String)
        End If
        If (column3.HasValue = true) Then
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(column3.Value,Single)
        Else
            Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
        End If
        If (column4.HasValue = true) Then
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(column4.Value,Single)
        Else
            Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
        End If
        If (column5.HasValue = true) Then
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(column5.Value,Single)
        Else
            Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
        End If
        If (column6.HasValue = true) Then
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(column6.Value,Single)
        Else
            Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
        End If
        If (column7.HasValue = true) Then
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(column7.Value,Single)
        Else
            Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
        End If
        If (column8.HasValue = true) Then
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(column8.Value,Date)
        Else
            Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
        End If
        If (column9 Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(8).Value = CType(column9,String)
        End If
        If (column10.HasValue = true) Then
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(column10.Value,Integer)
        Else
            Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
        End If
        If (column11.HasValue = true) Then
            Me.Adapter.InsertCommand.Parameters(10).Value = CType(column11.Value,Boolean)
        Else
            Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
        End If
        If (column12.HasValue = true) Then
            Me.Adapter.InsertCommand.Parameters(11).Value = CType(column12.Value,Boolean)
        Else
            Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
        End If
        If (column13.HasValue = true) Then
            Me.Adapter.InsertCommand.Parameters(12).Value = CType(column13.Value,Boolean)
        Else
            Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
        End If
        If (column14.HasValue = true) Then
            Me.Adapter.InsertCommand.Parameters(13).Value = CType(column14.Value,Boolean)
        Else
            Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
        End If
        If (column15 Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(14).Value = CType(column15,String)
        End If
        If (column16.HasValue = true) Then
            Me.Adapter.InsertCommand.Parameters(15).Value = CType(column16.Value,Date)
        Else
            Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
        End If
        If (column17.HasValue = true) Then
            Me.Adapter.InsertCommand.Parameters(16).Value = CType(column17.Value,Integer)
        Else
            Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
        End If
        If (column18 Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(17).Value = CType(column18,String)
        End If
        If (column19.HasValue = true) Then
            Me.Adapter.InsertCommand.Parameters(18).Value = CType(column19.Value,Single)
        Else
            Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
        End If
        If (column20.HasValue = true) Then
            Me.Adapter.InsertCommand.Parameters(19).Value = CType(column20.Value,Boolean)
        Else
            Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
        End If
        If (column21.HasValue = true) Then
            Me.Adapter.InsertCommand.Parameters(20).Value = CType(column21.Value,Single)
        Else
            Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
        End If
        If (column22 Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(21).Value = CType(column22,String)
        End If
        If (column23 Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(22).Value = CType(column23,String)
        End If
        If (column24.HasValue = true) Then
            Me.Adapter.InsertCommand.Parameters(23).Value = CType(column24.Value,Byte)
        Else
            Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
        End If
        If (column25.HasValue = true) Then
            Me.Adapter.InsertCommand.Parameters(24).Value = CType(column25.Value,Byte)
        Else
            Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
        End If
        If (column26.HasValue = true) Then
            Me.Adapter.InsertCommand.Parameters(25).Value = CType(column26.Value,Single)
        Else
            Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
        End If
        If (column27.HasValue = true) Then
            Me.Adapter.InsertCommand.Parameters(26).Value = CType(column27.Value,Byte)
        Else
            Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
        End If
        If (column28.HasValue = true) Then
            Me.Adapter.InsertCommand.Parameters(27).Value = CType(column28.Value,Integer)
        Else
            Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
        End If
        If (column29.HasValue = true) Then
            Me.Adapter.InsertCommand.Parameters(28).Value = CType(column29.Value,Single)
        Else
            Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
        End If
        If (column30.HasValue = true) Then
            Me.Adapter.InsertCommand.Parameters(29).Value = CType(column30.Value,Boolean)
        Else
            Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
        End If
        If (column31.HasValue = true) Then
            Me.Adapter.InsertCommand.Parameters(30).Value = CType(column31.Value,Single)
        Else
            Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
        End If
        If (column32.HasValue = true) Then
            Me.Adapter.InsertCommand.Parameters(31).Value = CType(column32.Value,Single)
        Else
            Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
        End If
        If (column33.HasValue = true) Then
            Me.Adapter.InsertCommand.Parameters(32).Value = CType(column33.Value,Single)
        Else
            Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
        End If
        If (column34.HasValue = true) Then
            Me.Adapter.InsertCommand.Parameters(33).Value = CType(column34.Value,Integer)
        Else
            Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
        End If
        If (column35 Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(34).Value = CType(column35,String)
        End If
        If (column36 Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(35).Value = CType(column36,String)
        End If
        If (column37.HasValue = true) Then
            Me.Adapter.InsertCommand.Parameters(36).Value = CType(column37.Value,Single)
        Else
            Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
        End If
        If (column38 Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(37).Value = CType(column38,String)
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
    Public Function UpdateWithOriginalValues(ByVal column1 As Global.System.Nullable(Of Integer), ByVal column2 As String, ByVal column3 As Global.System.Nullable(Of Single), ByVal column4 As Global.System.Nullable(Of Single), ByVal column5 As Global.System.Nullable(Of Single), ByVal column6 As Global.System.Nullable(Of Single), ByVal column7 As Global.System.Nullable(Of Single), ByVal column8 As Global.System.Nullable(Of Date), ByVal column9 As String, ByVal column10 As Global.System.Nullable(Of Integer), ByVal column11 As Global.System.Nullable(Of Boolean), ByVal column12 As Global.System.Nullable(Of Boolean), ByVal column13 As Global.System.Nullable(Of Boolean), ByVal column14 As Global.System.Nullable(Of Boolean), ByVal column15 As String, ByVal column16 As Global.System.Nullable(Of Date), ByVal column17 As Global.System.Nullable(Of Integer), ByVal column18 As String, ByVal column19 As Global.System.Nullable(Of Single), ByVal column20 As Global.System.Nullable(Of Boolean), ByVal column21 As Global.System.Nullable(Of Single), ByVal column22 As String, ByVal column23 As String, ByVal column24 As Global.System.Nullable(Of Byte), ByVal column25 As Global.System.Nullable(Of Byte), ByVal column26 As Global.System.Nullable(Of Single), ByVal column27 As Global.System.Nullable(Of Byte), ByVal column28 As Global.System.Nullable(Of Integer), ByVal column29 As Global.System.Nullable(Of Single), ByVal column30 As Global.System.Nullable(Of Boolean), ByVal column31 As Global.System.Nullable(Of Single), ByVal column32 As Global.System.Nullable(Of Single), ByVal column33 As Global.System.Nullable(Of Single), ByVal column34 As Global.System.Nullable(Of Integer), ByVal column35 As String, ByVal column36 As String, ByVal column37 As Global.System.Nullable(Of Single), ByVal column38 As String, ByVal Original_id As Integer, ByVal Original_column1 As Global.System.Nullable(Of Integer), ByVal Original_column2 As String, ByVal Original_column3 As Global.System.Nullable(Of Single), ByVal Original_column4 As Global.System.Nullable(Of Single), ByVal Original_column5 As Global.System.Nullable(Of Single), ByVal Original_column6 As Global.System.Nullable(Of Single), ByVal Original_column7 As Global.System.Nullable(Of Single), ByVal Original_column8 As Global.System.Nullable(Of Date), ByVal Original_column9 As String, ByVal Original_column10 As Global.System.Nullable(Of Integer), ByVal Original_column11 As Global.System.Nullable(Of Boolean), ByVal Original_column12 As Global.System.Nullable(Of Boolean), ByVal Original_column13 As Global.System.Nullable(Of Boolean), ByVal Original_column14 As Global.System.Nullable(Of Boolean), ByVal Original_column15 As String, ByVal Original_column16 As Global.System.Nullable(Of Date), ByVal Original_column17 As Global.System.Nullable(Of Integer), ByVal Original_column18 As String, ByVal Original_column19 As Global.System.Nullable(Of Single), ByVal Original_column20 As Global.System.Nullable(Of Boolean), ByVal Original_column21 As Global.System.Nullable(Of Single), ByVal Original_column22 As String, ByVal Original_column23 As String, ByVal Original_column24 As Global.System.Nullable(Of Byte), ByVal Original_column25 As Global.System.Nullable(Of Byte), ByVal Original_column26 As Global.System.Nullable(Of Single), ByVal Original_column27 As Global.System.Nullable(Of Byte), ByVal Original_column28 As Global.System.Nullable(Of Integer), ByVal Original_column29 As Global.System.Nullable(Of Single), ByVal Original_column30 As Global.System.Nullable(Of Boolean), ByVal Original_column31 As Global.System.Nullable(Of Single), ByVal Original_column32 As Global.System.Nullable(Of Single), ByVal Original_column33 As Global.System.Nullable(Of Single), ByVal Original_column34 As Global.System.Nullable(Of Integer), ByVal Original_column35 As String, ByVal Original_column36 As String, ByVal Original_column37 As Global.System.Nullable(Of Single), ByVal Original_column38 As String, ByVal id As Integer) As Integer
        If (column1.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(column1.Value,Integer)
        Else
            Me.Adapter.UpdateCommand.Parameters(0).Value = Global.System.DBNull.Value
        End If
        If (column2 Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(column2,String)
        End If
        If (column3.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(column3.Value,Single)
        Else
            Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
        End If
        If (column4.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(column4.Value,Single)
        Else
            Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
        End If
        If (column5.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(column5.Value,Single)
        Else
            Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
        End If
        If (column6.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(column6.Value,Single)
        Else
            Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
        End If
        If (column7.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(column7.Value,Single)
        Else
            Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
        End If
        If (column8.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(column8.Value,Date)
        Else
            Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
        End If
        If (column9 Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(column9,String)
        End If
        If (column10.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(column10.Value,Integer)
        Else
            Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
        End If
        If (column11.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(column11.Value,Boolean)
        Else
            Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
        End If
        If (column12.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(column12.Value,Boolean)
        Else
            Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
        End If
        If (column13.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(column13.Value,Boolean)
        Else
            Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
        End If
        If (column14.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(column14.Value,Boolean)
        Else
            Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
        End If
        If (column15 Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(column15,String)
        End If
        If (column16.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(column16.Value,Date)
        Else
            Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
        End If
        If (column17.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(column17.Value,Integer)
        Else
            Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
        End If
        If (column18 Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(17).Value = CType(column18,String)
        End If
        If (column19.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(column19.Value,Single)
        Else
            Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
        End If
        If (column20.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(column20.Value,Boolean)
        Else
            Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
        End If
        If (column21.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(column21.Value,Single)
        Else
            Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
        End If
        If (column22 Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(column22,String)
        End If
        If (column23 Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(column23,String)
        End If
        If (column24.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(23).Value = CType(column24.Value,Byte)
        Else
            Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
        End If
        If (column25.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(24).Value = CType(column25.Value,Byte)
        Else
            Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
        End If
        If (column26.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(25).Value = CType(column26.Value,Single)
        Else
            Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
        End If
        If (column27.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(26).Value = CType(column27.Value,Byte)
        Else
            Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
        End If
        If (column28.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(27).Value = CType(column28.Value,Integer)
        Else
            Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
        End If
        If (column29.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(28).Value = CType(column29.Value,Single)
        Else
            Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
        End If
        If (column30.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(29).Value = CType(column30.Value,Boolean)
        Else
            Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
        End If
        If (column31.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(30).Value = CType(column31.Value,Single)
        Else
            Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
        End If
        If (column32.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(31).Value = CType(column32.Value,Single)
        Else
            Me.Adapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
        End If
        If (column33.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(32).Value = CType(column33.Value,Single)
        Else
            Me.Adapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
        End If
        If (column34.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(33).Value = CType(column34.Value,Integer)
        Else
            Me.Adapter.UpdateCommand.Parameters(33).Value = Global.System.DBNull.Value
        End If
        If (column35 Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(34).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(34).Value = CType(column35,String)
        End If
        If (column36 Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(35).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(35).Value = CType(column36,String)
        End If
        If (column37.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(36).Value = CType(column37.Value,Single)
        Else
            Me.Adapter.UpdateCommand.Parameters(36).Value = Global.System.DBNull.Value
        End If
        If (column38 Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(37).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(37).Value = CType(column38,String)
        End If
        Me.Adapter.UpdateCommand.Parameters(38).Value = CType(Original_id,Integer)
        If (Original_column1.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(39).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(40).Value = CType(Original_column1.Value,Integer)
        Else
            Me.Adapter.UpdateCommand.Parameters(39).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(40).Value = Global.System.DBNull.Value
        End If
        If (Original_column2 Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(41).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(42).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(41).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(42).Value = CType(Original_column2,String)
        End If
        If (Original_column3.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(43).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(44).Value = CType(Original_column3.Value,Single)
        Else
            Me.Adapter.UpdateCommand.Parameters(43).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(44).Value = Global.System.DBNull.Value
        End If
        If (Original_column4.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(45).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(46).Value = CType(Original_column4.Value,Single)
        Else
            Me.Adapter.UpdateCommand.Parameters(45).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(46).Value = Global.System.DBNull.Value
        End If
        If (Original_column5.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(47).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(48).Value = CType(Original_column5.Value,Single)
        Else
            Me.Adapter.UpdateCommand.Parameters(47).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(48).Value = Global.System.DBNull.Value
        End If
        If (Original_column6.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(49).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(50).Value = CType(Original_column6.Value,Single)
        Else
            Me.Adapter.UpdateCommand.Parameters(49).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(50).Value = Global.System.DBNull.Value
        End If
        If (Original_column7.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(51).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(52).Value = CType(Original_column7.Value,Single)
        Else
            Me.Adapter.UpdateCommand.Parameters(51).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(52).Value = Global.System.DBNull.Value
        End If
        If (Original_column8.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(53).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(54).Value = CType(Original_column8.Value,Date)
        Else
            Me.Adapter.UpdateCommand.Parameters(53).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(54).Value = Global.System.DBNull.Value
        End If
        If (Original_column9 Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(55).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(56).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(55).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(56).Value = CType(Original_column9,String)
        End If
        If (Original_column10.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(57).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(58).Value = CType(Original_column10.Value,Integer)
        Else
            Me.Adapter.UpdateCommand.Parameters(57).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(58).Value = Global.System.DBNull.Value
        End If
        If (Original_column11.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(59).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(60).Value = CType(Original_column11.Value,Boolean)
        Else
            Me.Adapter.UpdateCommand.Parameters(59).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(60).Value = Global.System.DBNull.Value
        End If
        If (Original_column12.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(61).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(62).Value = CType(Original_column12.Value,Boolean)
        Else
            Me.Adapter.UpdateCommand.Parameters(61).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(62).Value = Global.System.DBNull.Value
        End If
        If (Original_column13.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(63).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(64).Value = CType(Original_column13.Value,Boolean)
        Else
            Me.Adapter.UpdateCommand.Parameters(63).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(64).Value = Global.System.DBNull.Value
        End If
        If (Original_column14.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(65).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(66).Value = CType(Original_column14.Value,Boolean)
        Else
            Me.Adapter.UpdateCommand.Parameters(65).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(66).Value = Global.System.DBNull.Value
        End If
        If (Original_column15 Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(67).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(68).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(67).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(68).Value = CType(Original_column15,String)
        End If
        If (Original_column16.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(69).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(70).Value = CType(Original_column16.Value,Date)
        Else
            Me.Adapter.UpdateCommand.Parameters(69).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(70).Value = Global.System.DBNull.Value
        End If
        If (Original_column17.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(71).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(72).Value = CType(Original_column17.Value,Integer)
        Else
            Me.Adapter.UpdateCommand.Parameters(71).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(72).Value = Global.System.DBNull.Value
        End If
        If (Original_column18 Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(73).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(74).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(73).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(74).Value = CType(Original_column18,String)
        End If
        If (Original_column19.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(75).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(76).Value = CType(Original_column19.Value,Single)
        Else
            Me.Adapter.UpdateCommand.Parameters(75).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(76).Value = Global.System.DBNull.Value
        End If
        If (Original_column20.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(77).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(78).Value = CType(Original_column20.Value,Boolean)
        Else
            Me.Adapter.UpdateCommand.Parameters(77).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(78).Value = Global.System.DBNull.Value
        End If
        If (Original_column21.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(79).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(80).Value = CType(Original_column21.Value,Single)
        Else
            Me.Adapter.UpdateCommand.Parameters(79).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(80).Value = Global.System.DBNull.Value
        End If
        If (Original_column22 Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(81).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(82).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(81).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(82).Value = CType(Original_column22,String)
        End If
        If (Original_column23 Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(83).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(84).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(83).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(84).Value = CType(Original_column23,String)
        End If
        If (Original_column24.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(85).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(86).Value = CType(Original_column24.Value,Byte)
        Else
            Me.Adapter.UpdateCommand.Parameters(85).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(86).Value = Global.System.DBNull.Value
        End If
        If (Original_column25.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(87).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(88).Value = CType(Original_column25.Value,Byte)
        Else
            Me.Adapter.UpdateCommand.Parameters(87).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(88).Value = Global.System.DBNull.Value
        End If
        If (Original_column26.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(89).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(90).Value = CType(Original_column26.Value,Single)
        Else
            Me.Adapter.UpdateCommand.Parameters(89).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(90).Value = Global.System.DBNull.Value
        End If
        If (Original_column27.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(91).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(92).Value = CType(Original_column27.Value,Byte)
        Else
            Me.Adapter.UpdateCommand.Parameters(91).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(92).Value = Global.System.DBNull.Value
        End If
        If (Original_column28.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(93).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(94).Value = CType(Original_column28.Value,Integer)
        Else
            Me.Adapter.UpdateCommand.Parameters(93).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(94).Value = Global.System.DBNull.Value
        End If
        If (Original_column29.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(95).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(96).Value = CType(Original_column29.Value,Single)
        Else
            Me.Adapter.UpdateCommand.Parameters(95).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(96).Value = Global.System.DBNull.Value
        End If
        If (Original_column30.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(97).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(98).Value = CType(Original_column30.Value,Boolean)
        Else
            Me.Adapter.UpdateCommand.Parameters(97).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(98).Value = Global.System.DBNull.Value
        End If
        If (Original_column31.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(99).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(100).Value = CType(Original_column31.Value,Single)
        Else
            Me.Adapter.UpdateCommand.Parameters(99).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(100).Value = Global.System.DBNull.Value
        End If
        If (Original_column32.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(101).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(102).Value = CType(Original_column32.Value,Single)
        Else
            Me.Adapter.UpdateCommand.Parameters(101).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(102).Value = Global.System.DBNull.Value
        End If
        If (Original_column33.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(103).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(104).Value = CType(Original_column33.Value,Single)
        Else
            Me.Adapter.UpdateCommand.Parameters(103).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(104).Value = Global.System.DBNull.Value
        End If
        If (Original_column34.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(105).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(106).Value = CType(Original_column34.Value,Integer)
        Else
            Me.Adapter.UpdateCommand.Parameters(105).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(106).Value = Global.System.DBNull.Value
        End If
        If (Original_column35 Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(107).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(108).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(107).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(108).Value = CType(Original_column35,String)
        End If
        If (Original_column36 Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(109).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(110).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(109).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(110).Value = CType(Original_column36,String)
        End If
        If (Original_column37.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(111).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(112).Value = CType(Original_column37.Value,Single)
        Else
            Me.Adapter.UpdateCommand.Parameters(111).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(112).Value = Global.System.DBNull.Value
        End If
        If (Original_column38 Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(113).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(114).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(113).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(114).Value = CType(Original_column38,String)
        End If
        Me.Adapter.UpdateCommand.Parameters(115).Value = CType(id,Integer)
        Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
        If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                    <> Global.System.Data.ConnectionState.Open) Then
            Me.Adapter.UpdateCommand.Connection.Open
        End If
        Try 
            Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
            Return returnValue
        Finally
            If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                Me.Adapter.UpdateCommand.Connection.Close
            End If
        End Try
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
    Public Function Update2(ByVal column1 As Global.System.Nullable(Of Integer), ByVal column2 As String, ByVal column3 As Global.System.Nullable(Of Single), ByVal column4 As Global.System.Nullable(Of Single), ByVal column5 As Global.System.Nullable(Of Single), ByVal column6 As Global.System.Nullable(Of Single), ByVal column7 As Global.System.Nullable(Of Single), ByVal column8 As Global.System.Nullable(Of Date), ByVal column9 As String, ByVal column10 As Global.System.Nullable(Of Integer), ByVal column11 As Global.System.Nullable(Of Boolean), ByVal column12 As Global.System.Nullable(Of Boolean), ByVal column13 As Global.System.Nullable(Of Boolean), ByVal column14 As Global.System.Nullable(Of Boolean), ByVal column15 As String, ByVal column16 As Global.System.Nullable(Of Date), ByVal column17 As Global.System.Nullable(Of Integer), ByVal column18 As String, ByVal column19 As Global.System.Nullable(Of Single), ByVal column20 As Global.System.Nullable(Of Boolean), ByVal column21 As Global.System.Nullable(Of Single), ByVal column22 As String, ByVal column23 As String, ByVal column24 As Global.System.Nullable(Of Byte), ByVal column25 As Global.System.Nullable(Of Byte), ByVal column26 As Global.System.Nullable(Of Single), ByVal column27 As Global.System.Nullable(Of Byte), ByVal column28 As Global.System.Nullable(Of Integer), ByVal column29 As Global.System.Nullable(Of Single), ByVal column30 As Global.System.Nullable(Of Boolean), ByVal column31 As Global.System.Nullable(Of Single), ByVal column32 As Global.System.Nullable(Of Single), ByVal column33 As Global.System.Nullable(Of Single), ByVal column34 As Global.System.Nullable(Of Integer), ByVal column35 As String, ByVal column36 As String, ByVal column37 As Global.System.Nullable(Of Single), ByVal column38 As String, ByVal Original_id As Integer, ByVal Original_column1 As Global.System.Nullable(Of Integer), ByVal Original_column2 As String, ByVal Original_column3 As Global.System.Nullable(Of Single), ByVal Original_column4 As Global.System.Nullable(Of Single), ByVal Original_column5 As Global.System.Nullable(Of Single), ByVal Original_column6 As Global.System.Nullable(Of Single), ByVal Original_column7 As Global.System.Nullable(Of Single), ByVal Original_column8 As Global.System.Nullable(Of Date), ByVal Original_column9 As String, ByVal Original_column10 As Global.System.Nullable(Of Integer), ByVal Original_column11 As Global.System.Nullable(Of Boolean), ByVal Original_column12 As Global.System.Nullable(Of Boolean), ByVal Original_column13 As Global.System.Nullable(Of Boolean), ByVal Original_column14 As Global.System.Nullable(Of Boolean), ByVal Original_column15 As String, ByVal Original_column16 As Global.System.Nullable(Of Date), ByVal Original_column17 As Global.System.Nullable(Of Integer), ByVal Original_column18 As String, ByVal Original_column19 As Global.System.Nullable(Of Single), ByVal Original_column20 As Global.System.Nullable(Of Boolean), ByVal Original_column21 As Global.System.Nullable(Of Single), ByVal Original_column22 As String, ByVal Original_column23 As String, ByVal Original_column24 As Global.System.Nullable(Of Byte), ByVal Original_column25 As Global.System.Nullable(Of Byte), ByVal Original_column26 As Global.System.Nullable(Of Single), ByVal Original_column27 As Global.System.Nullable(Of Byte), ByVal Original_column28 As Global.System.Nullable(Of Integer), ByVal Original_column29 As Global.System.Nullable(Of Single), ByVal Original_column30 As Global.System.Nullable(Of Boolean), ByVal Original_column31 As Global.System.Nullable(Of Single), ByVal Original_column32 As Global.System.Nullable(Of Single), ByVal Original_column33 As Global.System.Nullable(Of Single), ByVal Original_column34 As Global.System.Nullable(Of Integer), ByVal Original_column35 As String, ByVal Original_column36 As String, ByVal Original_column37 As Global.System.Nullable(Of Single), ByVal Original_column38 As String) As Integer
        Return Me.UpdateWithOriginalValues(column1, column2, column3, column4, column5, column6, column7, column8, column9, column10, column11, column12, column13, column14, column15, column16, column17, column18, column19, column20, column21, column22, column23, column24, column25, column26, column27, column28, column29, column30, column31, column32, column33, column34, column35, column36, column37, column38, Original_id, Original_column1, Original_column2, Original_column3, Original_column4, Original_column5, Original_column6, Original_column7, Original_column8, Original_column9, Original_column10, Original_column11, Original_column12, Original_column13, Original_column14, Original_column15, Original_column16, Original_column17, Original_column18, Original_column19, Original_column20, Original_column21, Original_column22, Original_column23, Original_column24, Original_column25, Original_column26, Original_column27, Original_column28, Original_column29, Original_column30, Original_column31, Original_column32, Original_column33, Original_column34, Original_column35, Original_column36, Original_column37, Original_column38, Original_id)
    End Function
End Class
