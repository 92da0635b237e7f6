Option Strict Off
Option Explicit On

'''<summary>
'''Represents the connection and commands used to retrieve and save data.
'''</summary>
<Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
 Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
    ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.ComponentModel.DataObjectAttribute(true),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Public NotInheritable Class TableAdapter40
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
    
    Protected Friend Function GetAdapter() As Global.System.Data.SqlClient.SqlDataAdapter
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
        If ((Not (Me.GetAdapter()) Is Nothing)  _
                    AndAlso (Not (Me.GetAdapter().DeleteCommand) Is Nothing)) Then
            Me.GetAdapter().DeleteCommand.Transaction = Me._transaction
        End If
        If ((Not (Me.GetAdapter()) Is Nothing)  _
                    AndAlso (Not (Me.GetAdapter().InsertCommand) Is Nothing)) Then
            Me.GetAdapter().InsertCommand.Transaction = Me._transaction
        End If
        If ((Not (Me.GetAdapter()) Is Nothing)  _
                    AndAlso (Not (Me.GetAdapter().UpdateCommand) Is Nothing)) Then
            Me.GetAdapter().UpdateCommand.Transaction = Me._transaction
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
        tableMapping.DataSetTable = ResourceStrings.ars(639749831)
        tableMapping.ColumnMappings.Add(ResourceStrings.ars(639697209), ResourceStrings.ars(639697209))
        tableMapping.ColumnMappings.Add(ResourceStrings.ars(639757560), ResourceStrings.ars(639757560))
        tableMapping.ColumnMappings.Add(ResourceStrings.ars(639746179), ResourceStrings.ars(639746179))
        tableMapping.ColumnMappings.Add(ResourceStrings.ars(639697192), ResourceStrings.ars(639697192))
        tableMapping.ColumnMappings.Add(ResourceStrings.ars(639697241), ResourceStrings.ars(639697241))
        tableMapping.ColumnMappings.Add(ResourceStrings.ars(639697220), ResourceStrings.ars(639697220))
        tableMapping.ColumnMappings.Add(ResourceStrings.ars(639697265), ResourceStrings.ars(639697265))
        tableMapping.ColumnMappings.Add(ResourceStrings.ars(639697308), ResourceStrings.ars(639697308))
        tableMapping.ColumnMappings.Add(ResourceStrings.ars(639697290), ResourceStrings.ars(639697290))
        tableMapping.ColumnMappings.Add(ResourceStrings.ars(639697329), ResourceStrings.ars(639697329))
        tableMapping.ColumnMappings.Add(ResourceStrings.ars(639697370), ResourceStrings.ars(639697370))
        Me._adapter.TableMappings.Add(tableMapping)
        Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
        Me._adapter.DeleteCommand.Connection = Me.GetConnection()
        Me._adapter.DeleteCommand.CommandText = ResourceStrings.ars(639662700)
        Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639659626), Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), ResourceStrings.ars(639697209), Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639663125), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), ResourceStrings.ars(639757560), Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639663162), Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), ResourceStrings.ars(639757560), Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639663193), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), ResourceStrings.ars(639746179), Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639663230), Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), ResourceStrings.ars(639746179), Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639663261), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), ResourceStrings.ars(639697192), Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639663238), Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), ResourceStrings.ars(639697192), Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639663273), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), ResourceStrings.ars(639697241), Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639663308), Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), ResourceStrings.ars(639697241), Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639663345), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), ResourceStrings.ars(639697220), Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639663894), Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), ResourceStrings.ars(639697220), Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639663925), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), ResourceStrings.ars(639697265), Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639663960), Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), ResourceStrings.ars(639697265), Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639663997), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), ResourceStrings.ars(639697308), Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639663971), Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), ResourceStrings.ars(639697308), Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639664003), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), ResourceStrings.ars(639697290), Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639664034), Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), ResourceStrings.ars(639697290), Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639664067), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), ResourceStrings.ars(639697329), Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639663644), Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), ResourceStrings.ars(639697329), Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639663679), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), ResourceStrings.ars(639697370), Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639663651), Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), ResourceStrings.ars(639697370), Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
        Me._adapter.InsertCommand.Connection = Me.GetConnection()
        Me._adapter.InsertCommand.CommandText = ResourceStrings.ars(639663681)
        Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639660454), Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), ResourceStrings.ars(639757560), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639660492), Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), ResourceStrings.ars(639746179), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639660538), Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), ResourceStrings.ars(639697192), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639660516), Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), ResourceStrings.ars(639697241), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639660048), Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), ResourceStrings.ars(639697220), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639660094), Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), ResourceStrings.ars(639697265), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639660074), Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), ResourceStrings.ars(639697308), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639660113), Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), ResourceStrings.ars(639697290), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639660153), Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), ResourceStrings.ars(639697329), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639660131), Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), ResourceStrings.ars(639697370), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
        Me._adapter.UpdateCommand.Connection = Me.GetConnection()
        Me._adapter.UpdateCommand.CommandText = ResourceStrings.ars(639660168)
        Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639660454), Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), ResourceStrings.ars(639757560), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639660492), Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), ResourceStrings.ars(639746179), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639660538), Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), ResourceStrings.ars(639697192), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639660516), Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), ResourceStrings.ars(639697241), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639660048), Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), ResourceStrings.ars(639697220), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639660094), Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), ResourceStrings.ars(639697265), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639660074), Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), ResourceStrings.ars(639697308), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639660113), Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), ResourceStrings.ars(639697290), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639660153), Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), ResourceStrings.ars(639697329), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639660131), Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), ResourceStrings.ars(639697370), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639659626), Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), ResourceStrings.ars(639697209), Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639663125), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), ResourceStrings.ars(639757560), Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639663162), Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), ResourceStrings.ars(639757560), Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639663193), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), ResourceStrings.ars(639746179), Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639663230), Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), ResourceStrings.ars(639746179), Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639663261), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), ResourceStrings.ars(639697192), Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639663238), Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), ResourceStrings.ars(639697192), Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639663273), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), ResourceStrings.ars(639697241), Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639663308), Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), ResourceStrings.ars(639697241), Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639663345), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), ResourceStrings.ars(639697220), Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639663894), Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), ResourceStrings.ars(639697220), Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639663925), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), ResourceStrings.ars(639697265), Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639663960), Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), ResourceStrings.ars(639697265), Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639663997), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), ResourceStrings.ars(639697308), Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639663971), Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), ResourceStrings.ars(639697308), Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639664003), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), ResourceStrings.ars(639697290), Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639664034), Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), ResourceStrings.ars(639697290), Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639664067), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), ResourceStrings.ars(639697329), Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639663644), Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), ResourceStrings.ars(639697329), Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639663679), Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), ResourceStrings.ars(639697370), Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639663651), Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), ResourceStrings.ars(639697370), Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter(ResourceStrings.ars(639656405), Global.System.Data.SqlDbType.SmallInt, 2, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), ResourceStrings.ars(639697209), Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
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
        Me._commandCollection(0).CommandText = ResourceStrings.ars(639660799)
        Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
    End Sub
    
    <Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Function Fill6(ByVal dataTable As Global.NorlaZo.dsAdapters.ConfigDataTable) As Integer
        Me.GetAdapter().SelectCommand = Me.GetCommands()(0)
        If (Me.GetClearBeforeFill() = true) Then
            dataTable.Clear
        End If
        Dim returnValue As Integer = Me.GetAdapter().Fill(dataTable)
        Return returnValue
    End Function
    
    <Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
    Public Function GetData() As Global.NorlaZo.dsAdapters.ConfigDataTable
        Me.GetAdapter().SelectCommand = Me.GetCommands()(0)
        Dim dataTable As Global.NorlaZo.dsAdapters.ConfigDataTable = New Global.NorlaZo.dsAdapters.ConfigDataTable()
        Me.GetAdapter().Fill(dataTable)
        Return dataTable
    End Function
    
    <Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Function UpdateTable(ByVal dataTable As Global.NorlaZo.dsAdapters.ConfigDataTable) As Integer
        Return Me.GetAdapter().Update(dataTable)
    End Function
    
    <Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Function UpdateDataSet(ByVal dataSet As Global.NorlaZo.dsAdapters) As Integer
        Return Me.GetAdapter().Update(dataSet, ResourceStrings.ars(639749831))
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Function UpdateRow(ByVal dataRow As Global.System.Data.DataRow) As Integer
        Return Me.GetAdapter().Update(New Global.System.Data.DataRow() {dataRow})
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Function UpdateRows(ByVal dataRows() As Global.System.Data.DataRow) As Integer
        Return Me.GetAdapter().Update(dataRows)
    End Function
    
    <Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Function Delete(ByVal Original_Key As Short, ByVal Original_Text1 As String, ByVal Original_Text2 As String, ByVal Original_Flag1 As Global.System.Nullable(Of Boolean), ByVal Original_Flag2 As Global.System.Nullable(Of Boolean), ByVal Original_Flag3 As Global.System.Nullable(Of Boolean), ByVal Original_Flag4 As Global.System.Nullable(Of Boolean), ByVal Original_Flag5 As Global.System.Nullable(Of Boolean), ByVal Original_Number As Global.System.Nullable(Of Byte), ByVal Original_Text3 As String, ByVal Original_Flag6 As Global.System.Nullable(Of Boolean)) As Integer
        Me.GetAdapter().DeleteCommand.Parameters(0).Value = CType(Original_Key,Short)
        If (Original_Text1 Is Nothing) Then
            Me.GetAdapter().DeleteCommand.Parameters(1).Value = CType(1,Object)
            Me.GetAdapter().DeleteCommand.Parameters(2).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().DeleteCommand.Parameters(1).Value = CType(0,Object)
            Me.GetAdapter().DeleteCommand.Parameters(2).Value = CType(Original_Text1,String)
        End If
        If (Original_Text2 Is Nothing) Then
            Me.GetAdapter().DeleteCommand.Parameters(3).Value = CType(1,Object)
            Me.GetAdapter().DeleteCommand.Parameters(4).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().DeleteCommand.Parameters(3).Value = CType(0,Object)
            Me.GetAdapter().DeleteCommand.Parameters(4).Value = CType(Original_Text2,String)
        End If
        If (Original_Flag1.HasValue = true) Then
            Me.GetAdapter().DeleteCommand.Parameters(5).Value = CType(0,Object)
            Me.GetAdapter().DeleteCommand.Parameters(6).Value = CType(Original_Flag1.Value,Boolean)
        Else
            Me.GetAdapter().DeleteCommand.Parameters(5).Value = CType(1,Object)
            Me.GetAdapter().DeleteCommand.Parameters(6).Value = Global.System.DBNull.Value
        End If
        If (Original_Flag2.HasValue = true) Then
            Me.GetAdapter().DeleteCommand.Parameters(7).Value = CType(0,Object)
            Me.GetAdapter().DeleteCommand.Parameters(8).Value = CType(Original_Flag2.Value,Boolean)
        Else
            Me.GetAdapter().DeleteCommand.Parameters(7).Value = CType(1,Object)
            Me.GetAdapter().DeleteCommand.Parameters(8).Value = Global.System.DBNull.Value
        End If
        If (Original_Flag3.HasValue = true) Then
            Me.GetAdapter().DeleteCommand.Parameters(9).Value = CType(0,Object)
            Me.GetAdapter().DeleteCommand.Parameters(10).Value = CType(Original_Flag3.Value,Boolean)
        Else
            Me.GetAdapter().DeleteCommand.Parameters(9).Value = CType(1,Object)
            Me.GetAdapter().DeleteCommand.Parameters(10).Value = Global.System.DBNull.Value
        End If
        If (Original_Flag4.HasValue = true) Then
            Me.GetAdapter().DeleteCommand.Parameters(11).Value = CType(0,Object)
            Me.GetAdapter().DeleteCommand.Parameters(12).Value = CType(Original_Flag4.Value,Boolean)
        Else
            Me.GetAdapter().DeleteCommand.Parameters(11).Value = CType(1,Object)
            Me.GetAdapter().DeleteCommand.Parameters(12).Value = Global.System.DBNull.Value
        End If
        If (Original_Flag5.HasValue = true) Then
            Me.GetAdapter().DeleteCommand.Parameters(13).Value = CType(0,Object)
            Me.GetAdapter().DeleteCommand.Parameters(14).Value = CType(Original_Flag5.Value,Boolean)
        Else
            Me.GetAdapter().DeleteCommand.Parameters(13).Value = CType(1,Object)
            Me.GetAdapter().DeleteCommand.Parameters(14).Value = Global.System.DBNull.Value
        End If
        If (Original_Number.HasValue = true) Then
            Me.GetAdapter().DeleteCommand.Parameters(15).Value = CType(0,Object)
            Me.GetAdapter().DeleteCommand.Parameters(16).Value = CType(Original_Number.Value,Byte)
        Else
            Me.GetAdapter().DeleteCommand.Parameters(15).Value = CType(1,Object)
            Me.GetAdapter().DeleteCommand.Parameters(16).Value = Global.System.DBNull.Value
        End If
        If (Original_Text3 Is Nothing) Then
            Me.GetAdapter().DeleteCommand.Parameters(17).Value = CType(1,Object)
            Me.GetAdapter().DeleteCommand.Parameters(18).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().DeleteCommand.Parameters(17).Value = CType(0,Object)
            Me.GetAdapter().DeleteCommand.Parameters(18).Value = CType(Original_Text3,String)
        End If
        If (Original_Flag6.HasValue = true) Then
            Me.GetAdapter().DeleteCommand.Parameters(19).Value = CType(0,Object)
            Me.GetAdapter().DeleteCommand.Parameters(20).Value = CType(Original_Flag6.Value,Boolean)
        Else
            Me.GetAdapter().DeleteCommand.Parameters(19).Value = CType(1,Object)
            Me.GetAdapter().DeleteCommand.Parameters(20).Value = Global.System.DBNull.Value
        End If
        Dim previousConnectionState As Global.System.Data.ConnectionState = Me.GetAdapter().DeleteCommand.Connection.State
        If ((Me.GetAdapter().DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                    <> Global.System.Data.ConnectionState.Open) Then
            Me.GetAdapter().DeleteCommand.Connection.Open
        End If
        Try 
            Dim returnValue As Integer = Me.GetAdapter().DeleteCommand.ExecuteNonQuery
            Return returnValue
        Finally
            If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                Me.GetAdapter().DeleteCommand.Connection.Close
            End If
        End Try
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
    Public Function Insert(ByVal Text1 As String, ByVal Text2 As String, ByVal Flag1 As Global.System.Nullable(Of Boolean), ByVal Flag2 As Global.System.Nullable(Of Boolean), ByVal Flag3 As Global.System.Nullable(Of Boolean), ByVal Flag4 As Global.System.Nullable(Of Boolean), ByVal Flag5 As Global.System.Nullable(Of Boolean), ByVal Number As Global.System.Nullable(Of Byte), ByVal Text3 As String, ByVal Flag6 As Global.System.Nullable(Of Boolean)) As Integer
        If (Text1 Is Nothing) Then
            Me.GetAdapter().InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().InsertCommand.Parameters(0).Value = CType(Text1,String)
        End If
        If (Text2 Is Nothing) Then
            Me.GetAdapter().InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().InsertCommand.Parameters(1).Value = CType(Text2,String)
        End If
        If (Flag1.HasValue = true) Then
            Me.GetAdapter().InsertCommand.Parameters(2).Value = CType(Flag1.Value,Boolean)
        Else
            Me.GetAdapter().InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
        End If
        If (Flag2.HasValue = true) Then
            Me.GetAdapter().InsertCommand.Parameters(3).Value = CType(Flag2.Value,Boolean)
        Else
            Me.GetAdapter().InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
        End If
        If (Flag3.HasValue = true) Then
            Me.GetAdapter().InsertCommand.Parameters(4).Value = CType(Flag3.Value,Boolean)
        Else
            Me.GetAdapter().InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
        End If
        If (Flag4.HasValue = true) Then
            Me.GetAdapter().InsertCommand.Parameters(5).Value = CType(Flag4.Value,Boolean)
        Else
            Me.GetAdapter().InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
        End If
        If (Flag5.HasValue = true) Then
            Me.GetAdapter().InsertCommand.Parameters(6).Value = CType(Flag5.Value,Boolean)
        Else
            Me.GetAdapter().InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
        End If
        If (Number.HasValue = true) Then
            Me.GetAdapter().InsertCommand.Parameters(7).Value = CType(Number.Value,Byte)
        Else
            Me.GetAdapter().InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
        End If
        If (Text3 Is Nothing) Then
            Me.GetAdapter().InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().InsertCommand.Parameters(8).Value = CType(Text3,String)
        End If
        If (Flag6.HasValue = true) Then
            Me.GetAdapter().InsertCommand.Parameters(9).Value = CType(Flag6.Value,Boolean)
        Else
            Me.GetAdapter().InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
        End If
        Dim previousConnectionState As Global.System.Data.ConnectionState = Me.GetAdapter().InsertCommand.Connection.State
        If ((Me.GetAdapter().InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                    <> Global.System.Data.ConnectionState.Open) Then
            Me.GetAdapter().InsertCommand.Connection.Open
        End If
        Try 
            Dim returnValue As Integer = Me.GetAdapter().InsertCommand.ExecuteNonQuery
            Return returnValue
        Finally
            If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                Me.GetAdapter().InsertCommand.Connection.Close
            End If
        End Try
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Overloads Function UpdateRecord(ByVal Text1 As String, ByVal Text2 As String, ByVal Flag1 As Global.System.Nullable(Of Boolean), ByVal Flag2 As Global.System.Nullable(Of Boolean), ByVal Flag3 As Global.System.Nullable(Of Boolean), ByVal Flag4 As Global.System.Nullable(Of Boolean), ByVal Flag5 As Global.System.Nullable(Of Boolean), ByVal Number As Global.System.Nullable(Of Byte), ByVal Text3 As String, ByVal Flag6 As Global.System.Nullable(Of Boolean), ByVal Original_Key As Short, ByVal Original_Text1 As String, ByVal Original_Text2 As String, ByVal Original_Flag1 As Global.System.Nullable(Of Boolean), ByVal Original_Flag2 As Global.System.Nullable(Of Boolean), ByVal Original_Flag3 As Global.System.Nullable(Of Boolean), ByVal Original_Flag4 As Global.System.Nullable(Of Boolean), ByVal Original_Flag5 As Global.System.Nullable(Of Boolean), ByVal Original_Number As Global.System.Nullable(Of Byte), ByVal Original_Text3 As String, ByVal Original_Flag6 As Global.System.Nullable(Of Boolean), ByVal Key As Short) As Integer
        If (Text1 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(0).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(0).Value = CType(Text1,String)
        End If
        If (Text2 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(1).Value = CType(Text2,String)
        End If
        If (Flag1.HasValue = true) Then
            Me.GetAdapter().UpdateCommand.Parameters(2).Value = CType(Flag1.Value,Boolean)
        Else
            Me.GetAdapter().UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
        End If
        If (Flag2.HasValue = true) Then
            Me.GetAdapter().UpdateCommand.Parameters(3).Value = CType(Flag2.Value,Boolean)
        Else
            Me.GetAdapter().UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
        End If
        If (Flag3.HasValue = true) Then
            Me.GetAdapter().UpdateCommand.Parameters(4).Value = CType(Flag3.Value,Boolean)
        Else
            Me.GetAdapter().UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
        End If
        If (Flag4.HasValue = true) Then
            Me.GetAdapter().UpdateCommand.Parameters(5).Value = CType(Flag4.Value,Boolean)
        Else
            Me.GetAdapter().UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
        End If
        If (Flag5.HasValue = true) Then
            Me.GetAdapter().UpdateCommand.Parameters(6).Value = CType(Flag5.Value,Boolean)
        Else
            Me.GetAdapter().UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
        End If
        If (Number.HasValue = true) Then
            Me.GetAdapter().UpdateCommand.Parameters(7).Value = CType(Number.Value,Byte)
        Else
            Me.GetAdapter().UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
        End If
        If (Text3 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(8).Value = CType(Text3,String)
        End If
        If (Flag6.HasValue = true) Then
            Me.GetAdapter().UpdateCommand.Parameters(9).Value = CType(Flag6.Value,Boolean)
        Else
            Me.GetAdapter().UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
        End If
        Me.GetAdapter().UpdateCommand.Parameters(10).Value = CType(Original_Key,Short)
        If (Original_Text1 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(11).Value = CType(1,Object)
            Me.GetAdapter().UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(11).Value = CType(0,Object)
            Me.GetAdapter().UpdateCommand.Parameters(12).Value = CType(Original_Text1,String)
        End If
        If (Original_Text2 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(13).Value = CType(1,Object)
            Me.GetAdapter().UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(13).Value = CType(0,Object)
            Me.GetAdapter().UpdateCommand.Parameters(14).Value = CType(Original_Text2,String)
        End If
        If (Original_Flag1.HasValue = true) Then
            Me.GetAdapter().UpdateCommand.Parameters(15).Value = CType(0,Object)
            Me.GetAdapter().UpdateCommand.Parameters(16).Value = CType(Original_Flag1.Value,Boolean)
        Else
            Me.GetAdapter().UpdateCommand.Parameters(15).Value = CType(1,Object)
            Me.GetAdapter().UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
        End If
        If (Original_Flag2.HasValue = true) Then
            Me.GetAdapter().UpdateCommand.Parameters(17).Value = CType(0,Object)
            Me.GetAdapter().UpdateCommand.Parameters(18).Value = CType(Original_Flag2.Value,Boolean)
        Else
            Me.GetAdapter().UpdateCommand.Parameters(17).Value = CType(1,Object)
            Me.GetAdapter().UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
        End If
        If (Original_Flag3.HasValue = true) Then
            Me.GetAdapter().UpdateCommand.Parameters(19).Value = CType(0,Object)
            Me.GetAdapter().UpdateCommand.Parameters(20).Value = CType(Original_Flag3.Value,Boolean)
        Else
            Me.GetAdapter().UpdateCommand.Parameters(19).Value = CType(1,Object)
            Me.GetAdapter().UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
        End If
        If (Original_Flag4.HasValue = true) Then
            Me.GetAdapter().UpdateCommand.Parameters(21).Value = CType(0,Object)
            Me.GetAdapter().UpdateCommand.Parameters(22).Value = CType(Original_Flag4.Value,Boolean)
        Else
            Me.GetAdapter().UpdateCommand.Parameters(21).Value = CType(1,Object)
            Me.GetAdapter().UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
        End If
        If (Original_Flag5.HasValue = true) Then
            Me.GetAdapter().UpdateCommand.Parameters(23).Value = CType(0,Object)
            Me.GetAdapter().UpdateCommand.Parameters(24).Value = CType(Original_Flag5.Value,Boolean)
        Else
            Me.GetAdapter().UpdateCommand.Parameters(23).Value = CType(1,Object)
            Me.GetAdapter().UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
        End If
        If (Original_Number.HasValue = true) Then
            Me.GetAdapter().UpdateCommand.Parameters(25).Value = CType(0,Object)
            Me.GetAdapter().UpdateCommand.Parameters(26).Value = CType(Original_Number.Value,Byte)
        Else
            Me.GetAdapter().UpdateCommand.Parameters(25).Value = CType(1,Object)
            Me.GetAdapter().UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
        End If
        If (Original_Text3 Is Nothing) Then
            Me.GetAdapter().UpdateCommand.Parameters(27).Value = CType(1,Object)
            Me.GetAdapter().UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter().UpdateCommand.Parameters(27).Value = CType(0,Object)
            Me.GetAdapter().UpdateCommand.Parameters(28).Value = CType(Original_Text3,String)
        End If
        If (Original_Flag6.HasValue = true) Then
            Me.GetAdapter().UpdateCommand.Parameters(29).Value = CType(0,Object)
            Me.GetAdapter().UpdateCommand.Parameters(30).Value = CType(Original_Flag6.Value,Boolean)
        Else
            Me.GetAdapter().UpdateCommand.Parameters(29).Value = CType(1,Object)
            Me.GetAdapter().UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
        End If
        Me.GetAdapter().UpdateCommand.Parameters(31).Value = CType(Key,Short)
        Dim previousConnectionState As Global.System.Data.ConnectionState = Me.GetAdapter().UpdateCommand.Connection.State
        If ((Me.GetAdapter().UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                    <> Global.System.Data.ConnectionState.Open) Then
            Me.GetAdapter().UpdateCommand.Connection.Open
        End If
        Try 
            Dim returnValue As Integer = Me.GetAdapter().UpdateCommand.ExecuteNonQuery
            Return returnValue
        Finally
            If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                Me.GetAdapter().UpdateCommand.Connection.Close
            End If
        End Try
    End Function
    
    <Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Overloads Function UpdateRecord(ByVal Text1 As String, ByVal Text2 As String, ByVal Flag1 As Global.System.Nullable(Of Boolean), ByVal Flag2 As Global.System.Nullable(Of Boolean), ByVal Flag3 As Global.System.Nullable(Of Boolean), ByVal Flag4 As Global.System.Nullable(Of Boolean), ByVal Flag5 As Global.System.Nullable(Of Boolean), ByVal Number As Global.System.Nullable(Of Byte), ByVal Text3 As String, ByVal Flag6 As Global.System.Nullable(Of Boolean), ByVal Original_Key As Short, ByVal Original_Text1 As String, ByVal Original_Text2 As String, ByVal Original_Flag1 As Global.System.Nullable(Of Boolean), ByVal Original_Flag2 As Global.System.Nullable(Of Boolean), ByVal Original_Flag3 As Global.System.Nullable(Of Boolean), ByVal Original_Flag4 As Global.System.Nullable(Of Boolean), ByVal Original_Flag5 As Global.System.Nullable(Of Boolean), ByVal Original_Number As Global.System.Nullable(Of Byte), ByVal Original_Text3 As String, ByVal Original_Flag6 As Global.System.Nullable(Of Boolean)) As Integer
        Return Me.UpdateRecord(Text1, Text2, Flag1, Flag2, Flag3, Flag4, Flag5, Number, Text3, Flag6, Original_Key, Original_Text1, Original_Text2, Original_Flag1, Original_Flag2, Original_Flag3, Original_Flag4, Original_Flag5, Original_Number, Original_Text3, Original_Flag6, Original_Key)
    End Function
End Class
