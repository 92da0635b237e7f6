Option Strict Off
Option Explicit On

Imports System.Data.SqlClient
Imports System.Data.Common

'''<summary>
'''Represents the connection and commands used to retrieve and save data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.ComponentModel.DataObjectAttribute(true),  _
 Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
    ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
Public NotInheritable Class RecordTableAdapter15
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
        If (Not (Me.GetAdapter.InsertCommand) Is Nothing) Then
            Me.GetAdapter.InsertCommand.Connection = value
        End If
        If (Not (Me.GetAdapter.DeleteCommand) Is Nothing) Then
            Me.GetAdapter.DeleteCommand.Connection = value
        End If
        If (Not (Me.GetAdapter.UpdateCommand) Is Nothing) Then
            Me.GetAdapter.UpdateCommand.Connection = value
        End If
        Dim i As Integer = 0
        Do While (i < Me.GetCommands.Length)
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
        tableMapping.SourceTable = "Table"
        tableMapping.DataSetTable = "fr"
        tableMapping.ColumnMappings.Add("fr_089_Id", "fr_089_Id")
        tableMapping.ColumnMappings.Add("fr_089_Lang_fk", "fr_089_Lang_fk")
        tableMapping.ColumnMappings.Add("fr_089_Value", "fr_089_Value")
        tableMapping.ColumnMappings.Add("fr_089_Live_fk", "fr_089_Live_fk")
        tableMapping.ColumnMappings.Add("fr_089_Key_fk", "fr_089_Key_fk")
        tableMapping.ColumnMappings.Add("fr_089_Class", "fr_089_Class")
        tableMapping.ColumnMappings.Add("fr_089_Field_fk", "fr_089_Field_fk")
        tableMapping.ColumnMappings.Add("fr_089_ModifyUser", "fr_089_ModifyUser")
        tableMapping.ColumnMappings.Add("fr_089_ModifyDate", "fr_089_ModifyDate")
        tableMapping.ColumnMappings.Add("fr_089_Default", "fr_089_Default")
        tableMapping.ColumnMappings.Add("fr_089_Active", "fr_089_Active")
        Me._adapter.TableMappings.Add(tableMapping)
        Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
        Me._adapter.DeleteCommand.Connection = Me.GetConnection
        Me._adapter.DeleteCommand.CommandText = "DELETE FROM [fr] WHERE (([fr_089_Id] = @Original_fr_089_Id) AND ((@IsNull_fr_089"& _ 
            "_Lang_fk = 1 AND [fr_089_Lang_fk] IS NULL) OR ([fr_089_Lang_fk] = @Original_fr_0"& _ 
            "89_Lang_fk)) AND ((@IsNull_fr_089_Value = 1 AND [fr_089_Value] IS NULL) OR ([fr_"& _ 
            "089_Value] = @Original_fr_089_Value)) AND ((@IsNull_fr_089_Live_fk = 1 AND [fr_0"& _ 
            "89_Live_fk] IS NULL) OR ([fr_089_Live_fk] = @Original_fr_089_Live_fk)) AND ((@Is"& _ 
            "Null_fr_089_Key_fk = 1 AND [fr_089_Key_fk] IS NULL) OR ([fr_089_Key_fk] = @Origi"& _ 
            "nal_fr_089_Key_fk)) AND ((@IsNull_fr_089_Class = 1 AND [fr_089_Class] IS NULL) O"& _ 
            "R ([fr_089_Class] = @Original_fr_089_Class)) AND ((@IsNull_fr_089_Field_fk = 1 A"& _ 
            "ND [fr_089_Field_fk] IS NULL) OR ([fr_089_Field_fk] = @Original_fr_089_Field_fk)"& _ 
            ") AND ((@IsNull_fr_089_ModifyUser = 1 AND [fr_089_ModifyUser] IS NULL) OR ([fr_0"& _ 
            "89_ModifyUser] = @Original_fr_089_ModifyUser)) AND ((@IsNull_fr_089_ModifyDate "& _ 
            "= 1 AND [fr_089_ModifyDate] IS NULL) OR ([fr_089_ModifyDate] = @Original_fr_089_"& _ 
            "ModifyDate)) AND ((@IsNull_fr_089_Default = 1 AND [fr_089_Default] IS NULL) OR (["& _ 
            "fr_089_Default] = @Original_fr_089_Default)) AND ((@IsNull_fr_089_Active = 1 AND"& _ 
            " [fr_089_Active] IS NULL) OR ([fr_089_Active] = @Original_fr_089_Active)))"
        Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_fr_089_Id", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fr_089_Id", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_fr_089_Lang_fk", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fr_089_Lang_fk", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_fr_089_Lang_fk", Global.System.Data.SqlDbType.BigInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fr_089_Lang_fk", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_fr_089_Value", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fr_089_Value", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_fr_089_Value", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fr_089_Value", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_fr_089_Live_fk", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fr_089_Live_fk", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_fr_089_Live_fk", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fr_089_Live_fk", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_fr_089_Key_fk", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fr_089_Key_fk", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_fr_089_Key_fk", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fr_089_Key_fk", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_fr_089_Class", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fr_089_Class", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_fr_089_Class", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fr_089_Class", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_fr_089_Field_fk", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fr_089_Field_fk", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_fr_089_Field_fk", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fr_089_Field_fk", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_fr_089_ModifyUser", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fr_089_ModifyUser", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_fr_089_ModifyUser", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fr_089_ModifyUser", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_fr_089_ModifyDate", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fr_089_ModifyDate", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_fr_089_ModifyDate", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fr_089_ModifyDate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_fr_089_Default", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fr_089_Default", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_fr_089_Default", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fr_089_Default", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_fr_089_Active", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fr_089_Active", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_fr_089_Active", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fr_089_Active", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
        Me._adapter.InsertCommand.Connection = Me.GetConnection
        Me._adapter.InsertCommand.CommandText = "INSERT INTO [fr] ([fr_089_Lang_fk], [fr_089_Value], [fr_089_Live_fk], [fr_089_Key"& _ 
            "_fk], [fr_089_Class], [fr_089_Field_fk], [fr_089_ModifyUser], [fr_089_ModifyDate"& _ 
            "], [fr_089_Default], [fr_089_Active]) VALUES (@fr_089_Lang_fk, @fr_089_Value, @f"& _ 
            "r_089_Live_fk, @fr_089_Key_fk, @fr_089_Class, @fr_089_Field_fk, @fr_089_ModifyUs"& _ 
            "er, @fr_089_ModifyDate, @fr_089_Default, @fr_089_Active); SELECT fr_089_Id, fr_089_L"& _ 
            "ang_fk, fr_089_Value, fr_089_Live_fk, fr_089_Key_fk, fr_089_Class, fr_089_Field_fk"& _ 
            ", fr_089_ModifyUser, fr_089_ModifyDate, fr_089_Default, fr_089_Active FROM fr WHE"& _ 
            "RE (fr_089_Id = SCOPE_IDENTITY())"
        Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@fr_089_Lang_fk", Global.System.Data.SqlDbType.BigInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fr_089_Lang_fk", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@fr_089_Value", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fr_089_Value", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@fr_089_Live_fk", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fr_089_Live_fk", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@fr_089_Key_fk", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fr_089_Key_fk", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@fr_089_Class", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fr_089_Class", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@fr_089_Field_fk", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fr_089_Field_fk", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@fr_089_ModifyUser", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fr_089_ModifyUser", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@fr_089_ModifyDate", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fr_089_ModifyDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@fr_089_Default", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fr_089_Default", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@fr_089_Active", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fr_089_Active", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
        Me._adapter.UpdateCommand.Connection = Me.GetConnection
        Me._adapter.UpdateCommand.CommandText = "UPDATE [fr] SET [fr_089_Lang_fk] = @fr_089_Lang_fk, [fr_089_Value] = @fr_089_Valu"& _ 
            "e, [fr_089_Live_fk] = @fr_089_Live_fk, [fr_089_Key_fk] = @fr_089_Key_fk, [fr_089"& _ 
            "_Class] = @fr_089_Class, [fr_089_Field_fk] = @fr_089_Field_fk, [fr_089_ModifyUse"& _ 
            "r] = @fr_089_ModifyUser, [fr_089_ModifyDate] = @fr_089_ModifyDate, [fr_089_Defau"& _ 
            "lt] = @fr_089_Default, [fr_089_Active] = @fr_089_Active WHERE (([fr_089_Id] = @O"& _ 
            "riginal_fr_089_Id) AND ((@IsNull_fr_089_Lang_fk = 1 AND [fr_089_Lang_fk] IS NULL"& _ 
            ") OR ([fr_089_Lang_fk] = @Original_fr_089_Lang_fk)) AND ((@IsNull_fr_089_Value ="& _ 
            " 1 AND [fr_089_Value] IS NULL) OR ([fr_089_Value] = @Original_fr_089_Value)) AND "& _ 
            "((@IsNull_fr_089_Live_fk = 1 AND [fr_089_Live_fk] IS NULL) OR ([fr_089_Live_fk] "& _ 
            "= @Original_fr_089_Live_fk)) AND ((@IsNull_fr_089_Key_fk = 1 AND [fr_089_Key_fk]"& _ 
            " IS NULL) OR ([fr_089_Key_fk] = @Original_fr_089_Key_fk)) AND ((@IsNull_fr_089_C"& _ 
            "lass = 1 AND [fr_089_Class] IS NULL) OR ([fr_089_Class] = @Original_fr_089_Class"& _ 
            ")) AND ((@IsNull_fr_089_Field_fk = 1 AND [fr_089_Field_fk] IS NULL) OR ([fr_089_"& _ 
            "Field_fk] = @Original_fr_089_Field_fk)) AND ((@IsNull_fr_089_ModifyUser = 1 AND "& _ 
            "[fr_089_ModifyUser] IS NULL) OR ([fr_089_ModifyUser] = @Original_fr_089_ModifyUs"& _ 
            "er)) AND ((@IsNull_fr_089_ModifyDate = 1 AND [fr_089_ModifyDate] IS NULL) OR ([f"& _ 
            "r_089_ModifyDate] = @Original_fr_089_ModifyDate)) AND ((@IsNull_fr_089_Default = "& _ 
            "1 AND [fr_089_Default] IS NULL) OR ([fr_089_Default] = @Original_fr_089_Default)"& _ 
            ") AND ((@IsNull_fr_089_Active = 1 AND [fr_089_Active] IS NULL) OR ([fr_089_Activ"& _ 
            "e] = @Original_fr_089_Active))); SELECT fr_089_Id, fr_089_Lang_fk, fr_089_Value,"& _ 
            " fr_089_Live_fk, fr_089_Key_fk, fr_089_Class, fr_089_Field_fk, fr_089_ModifyUser"& _ 
            ", fr_089_ModifyDate, fr_089_Default, fr_089_Active FROM fr WHERE (fr_089_Id = @f"& _ 
            "r_089_Id)"
        Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@fr_089_Lang_fk", Global.System.Data.SqlDbType.BigInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fr_089_Lang_fk", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@fr_089_Value", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fr_089_Value", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@fr_089_Live_fk", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fr_089_Live_fk", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@fr_089_Key_fk", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fr_089_Key_fk", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@fr_089_Class", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fr_089_Class", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@fr_089_Field_fk", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fr_089_Field_fk", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@fr_089_ModifyUser", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fr_089_ModifyUser", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@fr_089_ModifyDate", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fr_089_ModifyDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@fr_089_Default", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fr_089_Default", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@fr_089_Active", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fr_089_Active", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_fr_089_Id", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fr_089_Id", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_fr_089_Lang_fk", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fr_089_Lang_fk", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_fr_089_Lang_fk", Global.System.Data.SqlDbType.BigInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fr_089_Lang_fk", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_fr_089_Value", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fr_089_Value", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_fr_089_Value", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fr_089_Value", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_fr_089_Live_fk", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fr_089_Live_fk", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_fr_089_Live_fk", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fr_089_Live_fk", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_fr_089_Key_fk", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fr_089_Key_fk", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_fr_089_Key_fk", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fr_089_Key_fk", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_fr_089_Class", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fr_089_Class", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_fr_089_Class", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fr_089_Class", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_fr_089_Field_fk", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fr_089_Field_fk", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_fr_089_Field_fk", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fr_089_Field_fk", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_fr_089_ModifyUser", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fr_089_ModifyUser", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_fr_089_ModifyUser", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fr_089_ModifyUser", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_fr_089_ModifyDate", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fr_089_ModifyDate", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_fr_089_ModifyDate", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fr_089_ModifyDate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_fr_089_Default", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fr_089_Default", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_fr_089_Default", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fr_089_Default", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_fr_089_Active", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fr_089_Active", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_fr_089_Active", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "fr_089_Active", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@fr_089_Id", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "fr_089_Id", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitConnection()
        Me._connection = New Global.System.Data.SqlClient.SqlConnection()
        Me._connection.ConnectionString = My.MySettings.Default.norleviaSQLConnectionString1
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitCommandCollection()
        Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
        Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
        Me._commandCollection(0).Connection = Me.GetConnection
        Me._commandCollection(0).CommandText = "SELECT fr_089_Id, fr_089_Lang_fk, fr_089_Value, fr_089_Live_fk, fr_089_Key_fk, fr_"& _ 
            "089_Class, fr_089_Field_fk, fr_089_ModifyUser, fr_089_ModifyDate, fr_089_Default"& _ 
            ", fr_089_Active FROM fr"
        Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
    Public Function Fill19(ByVal dataTable As NorlaZo.dsAdapters.ResultDataTable) As Integer
        Me.GetAdapter.SelectCommand = Me.GetCommands()(0)
        If (Me.GetClearBeforeFill = true) Then
            dataTable.Clear
        End If
        Dim returnValue As Integer = Me.GetAdapter.Fill(dataTable)
        Return returnValue
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
    Public Function GetData() As NorlaZo.dsAdapters.ResultDataTable
        Me.GetAdapter.SelectCommand = Me.GetCommands()(0)
        Dim dataTable As NorlaZo.dsAdapters.ResultDataTable = New NorlaZo.dsAdapters.ResultDataTable()
        Me.GetAdapter.Fill(dataTable)
        Return dataTable
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Function UpdateTable(ByVal dataTable As NorlaZo.dsAdapters.ResultDataTable) As Integer
        Return Me.GetAdapter.Update(dataTable)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Function UpdateDataSet(ByVal dataSet As NorlaZo.dsAdapters) As Integer
        Return Me.GetAdapter.Update(dataSet, "fr")
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Function UpdateRow(ByVal dataRow As Global.System.Data.DataRow) As Integer
        Return Me.GetAdapter.Update(New Global.System.Data.DataRow() {dataRow})
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Function UpdateRows(ByVal dataRows() As Global.System.Data.DataRow) As Integer
        Return Me.GetAdapter.Update(dataRows)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
    Public Function Delete(ByVal Original_fr_089_Id As Integer, ByVal Original_fr_089_Lang_fk As Global.System.Nullable(Of Long), ByVal Original_fr_089_Value As String, ByVal Original_fr_089_Live_fk As Global.System.Nullable(Of Integer), ByVal Original_fr_089_Key_fk As String, ByVal Original_fr_089_Class As Global.System.Nullable(Of Short), ByVal Original_fr_089_Field_fk As Global.System.Nullable(Of Integer), ByVal Original_fr_089_ModifyUser As Global.System.Nullable(Of Integer), ByVal Original_fr_089_ModifyDate As Global.System.Nullable(Of Boolean), ByVal Original_fr_089_Default As String, ByVal Original_fr_089_Active As Global.System.Nullable(Of Boolean)) As Integer
        Me.GetAdapter.DeleteCommand.Parameters(0).Value = CType(Original_fr_089_Id,Integer)
        If (Original_fr_089_Lang_fk.HasValue = true) Then
            Me.GetAdapter.DeleteCommand.Parameters(1).Value = CType(0,Object)
            Me.GetAdapter.DeleteCommand.Parameters(2).Value = CType(Original_fr_089_Lang_fk.Value,Long)
        Else
            Me.GetAdapter.DeleteCommand.Parameters(1).Value = CType(1,Object)
            Me.GetAdapter.DeleteCommand.Parameters(2).Value = Global.System.DBNull.Value
        End If
        If (Original_fr_089_Value Is Nothing) Then
            Me.GetAdapter.DeleteCommand.Parameters(3).Value = CType(1,Object)
            Me.GetAdapter.DeleteCommand.Parameters(4).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter.DeleteCommand.Parameters(3).Value = CType(0,Object)
            Me.GetAdapter.DeleteCommand.Parameters(4).Value = CType(Original_fr_089_Value,String)
        End If
        If (Original_fr_089_Live_fk.HasValue = true) Then
            Me.GetAdapter.DeleteCommand.Parameters(5).Value = CType(0,Object)
            Me.GetAdapter.DeleteCommand.Parameters(6).Value = CType(Original_fr_089_Live_fk.Value,Integer)
        Else
            Me.GetAdapter.DeleteCommand.Parameters(5).Value = CType(1,Object)
            Me.GetAdapter.DeleteCommand.Parameters(6).Value = Global.System.DBNull.Value
        End If
        If (Original_fr_089_Key_fk Is Nothing) Then
            Me.GetAdapter.DeleteCommand.Parameters(7).Value = CType(1,Object)
            Me.GetAdapter.DeleteCommand.Parameters(8).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter.DeleteCommand.Parameters(7).Value = CType(0,Object)
            Me.GetAdapter.DeleteCommand.Parameters(8).Value = CType(Original_fr_089_Key_fk,String)
        End If
        If (Original_fr_089_Class.HasValue = true) Then
            Me.GetAdapter.DeleteCommand.Parameters(9).Value = CType(0,Object)
            Me.GetAdapter.DeleteCommand.Parameters(10).Value = CType(Original_fr_089_Class.Value,Short)
        Else
            Me.GetAdapter.DeleteCommand.Parameters(9).Value = CType(1,Object)
            Me.GetAdapter.DeleteCommand.Parameters(10).Value = Global.System.DBNull.Value
        End If
        If (Original_fr_089_Field_fk.HasValue = true) Then
            Me.GetAdapter.DeleteCommand.Parameters(11).Value = CType(0,Object)
            Me.GetAdapter.DeleteCommand.Parameters(12).Value = CType(Original_fr_089_Field_fk.Value,Integer)
        Else
            Me.GetAdapter.DeleteCommand.Parameters(11).Value = CType(1,Object)
            Me.GetAdapter.DeleteCommand.Parameters(12).Value = Global.System.DBNull.Value
        End If
        If (Original_fr_089_ModifyUser.HasValue = true) Then
            Me.GetAdapter.DeleteCommand.Parameters(13).Value = CType(0,Object)
            Me.GetAdapter.DeleteCommand.Parameters(14).Value = CType(Original_fr_089_ModifyUser.Value,Integer)
        Else
            Me.GetAdapter.DeleteCommand.Parameters(13).Value = CType(1,Object)
            Me.GetAdapter.DeleteCommand.Parameters(14).Value = Global.System.DBNull.Value
        End If
        If (Original_fr_089_ModifyDate.HasValue = true) Then
            Me.GetAdapter.DeleteCommand.Parameters(15).Value = CType(0,Object)
            Me.GetAdapter.DeleteCommand.Parameters(16).Value = CType(Original_fr_089_ModifyDate.Value,Boolean)
        Else
            Me.GetAdapter.DeleteCommand.Parameters(15).Value = CType(1,Object)
            Me.GetAdapter.DeleteCommand.Parameters(16).Value = Global.System.DBNull.Value
        End If
        If (Original_fr_089_Default Is Nothing) Then
            Me.GetAdapter.DeleteCommand.Parameters(17).Value = CType(1,Object)
            Me.GetAdapter.DeleteCommand.Parameters(18).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter.DeleteCommand.Parameters(17).Value = CType(0,Object)
            Me.GetAdapter.DeleteCommand.Parameters(18).Value = CType(Original_fr_089_Default,String)
        End If
        If (Original_fr_089_Active.HasValue = true) Then
            Me.GetAdapter.DeleteCommand.Parameters(19).Value = CType(0,Object)
            Me.GetAdapter.DeleteCommand.Parameters(20).Value = CType(Original_fr_089_Active.Value,Boolean)
        Else
            Me.GetAdapter.DeleteCommand.Parameters(19).Value = CType(1,Object)
            Me.GetAdapter.DeleteCommand.Parameters(20).Value = Global.System.DBNull.Value
        End If
        Dim previousConnectionState As Global.System.Data.ConnectionState = Me.GetAdapter.DeleteCommand.Connection.State
        If ((Me.GetAdapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                    <> Global.System.Data.ConnectionState.Open) Then
            Me.GetAdapter.DeleteCommand.Connection.Open
        End If
        Try 
            Dim returnValue As Integer = Me.GetAdapter.DeleteCommand.ExecuteNonQuery
            Return returnValue
        Finally
            If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                Me.GetAdapter.DeleteCommand.Connection.Close
            End If
        End Try
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
    Public Function Insert(ByVal fr_089_Lang_fk As Global.System.Nullable(Of Long), ByVal fr_089_Value As String, ByVal fr_089_Live_fk As Global.System.Nullable(Of Integer), ByVal fr_089_Key_fk As String, ByVal fr_089_Class As Global.System.Nullable(Of Short), ByVal fr_089_Field_fk As Global.System.Nullable(Of Integer), ByVal fr_089_ModifyUser As Global.System.Nullable(Of Integer), ByVal fr_089_ModifyDate As Global.System.Nullable(Of Boolean), ByVal fr_089_Default As String, ByVal fr_089_Active As Global.System.Nullable(Of Boolean)) As Integer
        If (fr_089_Lang_fk.HasValue = true) Then
            Me.GetAdapter.InsertCommand.Parameters(0).Value = CType(fr_089_Lang_fk.Value,Long)
        Else
            Me.GetAdapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
        End If
        If (fr_089_Value Is Nothing) Then
            Me.GetAdapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter.InsertCommand.Parameters(1).Value = CType(fr_089_Value,String)
        End If
        If (fr_089_Live_fk.HasValue = true) Then
            Me.GetAdapter.InsertCommand.Parameters(2).Value = CType(fr_089_Live_fk.Value,Integer)
        Else
            Me.GetAdapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
        End If
        If (fr_089_Key_fk Is Nothing) Then
            Me.GetAdapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter.InsertCommand.Parameters(3).Value = CType(fr_089_Key_fk,String)
        End If
        If (fr_089_Class.HasValue = true) Then
            Me.GetAdapter.InsertCommand.Parameters(4).Value = CType(fr_089_Class.Value,Short)
        Else
            Me.GetAdapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
        End If
        If (fr_089_Field_fk.HasValue = true) Then
            Me.GetAdapter.InsertCommand.Parameters(5).Value = CType(fr_089_Field_fk.Value,Integer)
        Else
            Me.GetAdapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
        End If
        If (fr_089_ModifyUser.HasValue = true) Then
            Me.GetAdapter.InsertCommand.Parameters(6).Value = CType(fr_089_ModifyUser.Value,Integer)
        Else
            Me.GetAdapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
        End If
        If (fr_089_ModifyDate.HasValue = true) Then
            Me.GetAdapter.InsertCommand.Parameters(7).Value = CType(fr_089_ModifyDate.Value,Boolean)
        Else
            Me.GetAdapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
        End If
        If (fr_089_Default Is Nothing) Then
            Me.GetAdapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter.InsertCommand.Parameters(8).Value = CType(fr_089_Default,String)
        End If
        If (fr_089_Active.HasValue = true) Then
            Me.GetAdapter.InsertCommand.Parameters(9).Value = CType(fr_089_Active.Value,Boolean)
        Else
            Me.GetAdapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
        End If
        Dim previousConnectionState As Global.System.Data.ConnectionState = Me.GetAdapter.InsertCommand.Connection.State
        If ((Me.GetAdapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                    <> Global.System.Data.ConnectionState.Open) Then
            Me.GetAdapter.InsertCommand.Connection.Open
        End If
        Try 
            Dim returnValue As Integer = Me.GetAdapter.InsertCommand.ExecuteNonQuery
            Return returnValue
        Finally
            If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                Me.GetAdapter.InsertCommand.Connection.Close
            End If
        End Try
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
    Public Function UpdateRecordWithOriginal(ByVal fr_089_Lang_fk As Global.System.Nullable(Of Long), ByVal fr_089_Value As String, ByVal fr_089_Live_fk As Global.System.Nullable(Of Integer), ByVal fr_089_Key_fk As String, ByVal fr_089_Class As Global.System.Nullable(Of Short), ByVal fr_089_Field_fk As Global.System.Nullable(Of Integer), ByVal fr_089_ModifyUser As Global.System.Nullable(Of Integer), ByVal fr_089_ModifyDate As Global.System.Nullable(Of Boolean), ByVal fr_089_Default As String, ByVal fr_089_Active As Global.System.Nullable(Of Boolean), ByVal Original_fr_089_Id As Integer, ByVal Original_fr_089_Lang_fk As Global.System.Nullable(Of Long), ByVal Original_fr_089_Value As String, ByVal Original_fr_089_Live_fk As Global.System.Nullable(Of Integer), ByVal Original_fr_089_Key_fk As String, ByVal Original_fr_089_Class As Global.System.Nullable(Of Short), ByVal Original_fr_089_Field_fk As Global.System.Nullable(Of Integer), ByVal Original_fr_089_ModifyUser As Global.System.Nullable(Of Integer), ByVal Original_fr_089_ModifyDate As Global.System.Nullable(Of Boolean), ByVal Original_fr_089_Default As String, ByVal Original_fr_089_Active As Global.System.Nullable(Of Boolean), ByVal Select_fr_089_Id As Integer) As Integer
        If (fr_089_Lang_fk.HasValue = true) Then
            Me.GetAdapter.UpdateCommand.Parameters(0).Value = CType(fr_089_Lang_fk.Value,Long)
        Else
            Me.GetAdapter.UpdateCommand.Parameters(0).Value = Global.System.DBNull.Value
        End If
        If (fr_089_Value Is Nothing) Then
            Me.GetAdapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter.UpdateCommand.Parameters(1).Value = CType(fr_089_Value,String)
        End If
        If (fr_089_Live_fk.HasValue = true) Then
            Me.GetAdapter.UpdateCommand.Parameters(2).Value = CType(fr_089_Live_fk.Value,Integer)
        Else
            Me.GetAdapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
        End If
        If (fr_089_Key_fk Is Nothing) Then
            Me.GetAdapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter.UpdateCommand.Parameters(3).Value = CType(fr_089_Key_fk,String)
        End If
        If (fr_089_Class.HasValue = true) Then
            Me.GetAdapter.UpdateCommand.Parameters(4).Value = CType(fr_089_Class.Value,Short)
        Else
            Me.GetAdapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
        End If
        If (fr_089_Field_fk.HasValue = true) Then
            Me.GetAdapter.UpdateCommand.Parameters(5).Value = CType(fr_089_Field_fk.Value,Integer)
        Else
            Me.GetAdapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
        End If
        If (fr_089_ModifyUser.HasValue = true) Then
            Me.GetAdapter.UpdateCommand.Parameters(6).Value = CType(fr_089_ModifyUser.Value,Integer)
        Else
            Me.GetAdapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
        End If
        If (fr_089_ModifyDate.HasValue = true) Then
            Me.GetAdapter.UpdateCommand.Parameters(7).Value = CType(fr_089_ModifyDate.Value,Boolean)
        Else
            Me.GetAdapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
        End If
        If (fr_089_Default Is Nothing) Then
            Me.GetAdapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter.UpdateCommand.Parameters(8).Value = CType(fr_089_Default,String)
        End If
        If (fr_089_Active.HasValue = true) Then
            Me.GetAdapter.UpdateCommand.Parameters(9).Value = CType(fr_089_Active.Value,Boolean)
        Else
            Me.GetAdapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
        End If
        Me.GetAdapter.UpdateCommand.Parameters(10).Value = CType(Original_fr_089_Id,Integer)
        If (Original_fr_089_Lang_fk.HasValue = true) Then
            Me.GetAdapter.UpdateCommand.Parameters(11).Value = CType(0,Object)
            Me.GetAdapter.UpdateCommand.Parameters(12).Value = CType(Original_fr_089_Lang_fk.Value,Long)
        Else
            Me.GetAdapter.UpdateCommand.Parameters(11).Value = CType(1,Object)
            Me.GetAdapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
        End If
        If (Original_fr_089_Value Is Nothing) Then
            Me.GetAdapter.UpdateCommand.Parameters(13).Value = CType(1,Object)
            Me.GetAdapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter.UpdateCommand.Parameters(13).Value = CType(0,Object)
            Me.GetAdapter.UpdateCommand.Parameters(14).Value = CType(Original_fr_089_Value,String)
        End If
        If (Original_fr_089_Live_fk.HasValue = true) Then
            Me.GetAdapter.UpdateCommand.Parameters(15).Value = CType(0,Object)
            Me.GetAdapter.UpdateCommand.Parameters(16).Value = CType(Original_fr_089_Live_fk.Value,Integer)
        Else
            Me.GetAdapter.UpdateCommand.Parameters(15).Value = CType(1,Object)
            Me.GetAdapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
        End If
        If (Original_fr_089_Key_fk Is Nothing) Then
            Me.GetAdapter.UpdateCommand.Parameters(17).Value = CType(1,Object)
            Me.GetAdapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter.UpdateCommand.Parameters(17).Value = CType(0,Object)
            Me.GetAdapter.UpdateCommand.Parameters(18).Value = CType(Original_fr_089_Key_fk,String)
        End If
        If (Original_fr_089_Class.HasValue = true) Then
            Me.GetAdapter.UpdateCommand.Parameters(19).Value = CType(0,Object)
            Me.GetAdapter.UpdateCommand.Parameters(20).Value = CType(Original_fr_089_Class.Value,Short)
        Else
            Me.GetAdapter.UpdateCommand.Parameters(19).Value = CType(1,Object)
            Me.GetAdapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
        End If
        If (Original_fr_089_Field_fk.HasValue = true) Then
            Me.GetAdapter.UpdateCommand.Parameters(21).Value = CType(0,Object)
            Me.GetAdapter.UpdateCommand.Parameters(22).Value = CType(Original_fr_089_Field_fk.Value,Integer)
        Else
            Me.GetAdapter.UpdateCommand.Parameters(21).Value = CType(1,Object)
            Me.GetAdapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
        End If
        If (Original_fr_089_ModifyUser.HasValue = true) Then
            Me.GetAdapter.UpdateCommand.Parameters(23).Value = CType(0,Object)
            Me.GetAdapter.UpdateCommand.Parameters(24).Value = CType(Original_fr_089_ModifyUser.Value,Integer)
        Else
            Me.GetAdapter.UpdateCommand.Parameters(23).Value = CType(1,Object)
            Me.GetAdapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
        End If
        If (Original_fr_089_ModifyDate.HasValue = true) Then
            Me.GetAdapter.UpdateCommand.Parameters(25).Value = CType(0,Object)
            Me.GetAdapter.UpdateCommand.Parameters(26).Value = CType(Original_fr_089_ModifyDate.Value,Boolean)
        Else
            Me.GetAdapter.UpdateCommand.Parameters(25).Value = CType(1,Object)
            Me.GetAdapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
        End If
        If (Original_fr_089_Default Is Nothing) Then
            Me.GetAdapter.UpdateCommand.Parameters(27).Value = CType(1,Object)
            Me.GetAdapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter.UpdateCommand.Parameters(27).Value = CType(0,Object)
            Me.GetAdapter.UpdateCommand.Parameters(28).Value = CType(Original_fr_089_Default,String)
        End If
        If (Original_fr_089_Active.HasValue = true) Then
            Me.GetAdapter.UpdateCommand.Parameters(29).Value = CType(0,Object)
            Me.GetAdapter.UpdateCommand.Parameters(30).Value = CType(Original_fr_089_Active.Value,Boolean)
        Else
            Me.GetAdapter.UpdateCommand.Parameters(29).Value = CType(1,Object)
            Me.GetAdapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
        End If
        Me.GetAdapter.UpdateCommand.Parameters(31).Value = CType(Select_fr_089_Id,Integer)
        Dim previousConnectionState As Global.System.Data.ConnectionState = Me.GetAdapter.UpdateCommand.Connection.State
        If ((Me.GetAdapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                    <> Global.System.Data.ConnectionState.Open) Then
            Me.GetAdapter.UpdateCommand.Connection.Open
        End If
        Try 
            Dim returnValue As Integer = Me.GetAdapter.UpdateCommand.ExecuteNonQuery
            Return returnValue
        Finally
            If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                Me.GetAdapter.UpdateCommand.Connection.Close
            End If
        End Try
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
    Public Function UpdateRecord(ByVal fr_089_Lang_fk As Global.System.Nullable(Of Long), ByVal fr_089_Value As String, ByVal fr_089_Live_fk As Global.System.Nullable(Of Integer), ByVal fr_089_Key_fk As String, ByVal fr_089_Class As Global.System.Nullable(Of Short), ByVal fr_089_Field_fk As Global.System.Nullable(Of Integer), ByVal fr_089_ModifyUser As Global.System.Nullable(Of Integer), ByVal fr_089_ModifyDate As Global.System.Nullable(Of Boolean), ByVal fr_089_Default As String, ByVal fr_089_Active As Global.System.Nullable(Of Boolean), ByVal Original_fr_089_Id As Integer, ByVal Original_fr_089_Lang_fk As Global.System.Nullable(Of Long), ByVal Original_fr_089_Value As String, ByVal Original_fr_089_Live_fk As Global.System.Nullable(Of Integer), ByVal Original_fr_089_Key_fk As String, ByVal Original_fr_089_Class As Global.System.Nullable(Of Short), ByVal Original_fr_089_Field_fk As Global.System.Nullable(Of Integer), ByVal Original_fr_089_ModifyUser As Global.System.Nullable(Of Integer), ByVal Original_fr_089_ModifyDate As Global.System.Nullable(Of Boolean), ByVal Original_fr_089_Default As String, ByVal Original_fr_089_Active As Global.System.Nullable(Of Boolean)) As Integer
        Return Me.UpdateRecordWithOriginal(fr_089_Lang_fk, fr_089_Value, fr_089_Live_fk, fr_089_Key_fk, fr_089_Class, fr_089_Field_fk, fr_089_ModifyUser, fr_089_ModifyDate, fr_089_Default, fr_089_Active, Original_fr_089_Id, Original_fr_089_Lang_fk, Original_fr_089_Value, Original_fr_089_Live_fk, Original_fr_089_Key_fk, Original_fr_089_Class, Original_fr_089_Field_fk, Original_fr_089_ModifyUser, Original_fr_089_ModifyDate, Original_fr_089_Default, Original_fr_089_Active, Original_fr_089_Id)
    End Function
End Class
