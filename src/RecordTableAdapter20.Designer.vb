'''<summary>
'''Represents the connection and commands used to retrieve and save data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.ComponentModel.DataObjectAttribute(true),  _
 Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
    ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
Public NotInheritable Class RecordTableAdapter20
    Inherits Global.System.ComponentModel.Component
    
    Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
    
    Private _connection As Global.System.Data.SqlClient.SqlConnection
    
    Private _transaction As Global.System.Data.SqlClient.SqlTransaction
    
    Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
    
    Private _clearBeforeFill As Boolean
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.ClearBeforeFill = true
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
        Get
            If (Me._adapter Is Nothing) Then
                Me.InitAdapter
            End If
            Return Me._adapter
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
            Do While (i < Me.CommandCollection.Length)
                If (Not (Me.CommandCollection(i)) Is Nothing) Then
                    CType(Me.CommandCollection(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
                End If
                i = (i + 1)
            Loop
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Property Transaction() As Global.System.Data.SqlClient.SqlTransaction
        Get
            Return Me._transaction
        End Get
        Set
            Me._transaction = value
            Dim i As Integer = 0
            Do While (i < Me.CommandCollection.Length)
                Me.CommandCollection(i).Transaction = Me._transaction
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
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
        Get
            If (Me._commandCollection Is Nothing) Then
                Me.InitCommandCollection
            End If
            Return Me._commandCollection
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Property ClearBeforeFill() As Boolean
        Get
            Return Me._clearBeforeFill
        End Get
        Set
            Me._clearBeforeFill = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitAdapter()
        Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
        Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
        tableMapping.SourceTable = "Table"
        tableMapping.DataSetTable = "tblMLModuleParents"
        tableMapping.ColumnMappings.Add("mlmdp_id", "mlmdp_id")
        tableMapping.ColumnMappings.Add("mlmdp_moduleName_vchr", "mlmdp_moduleName_vchr")
        tableMapping.ColumnMappings.Add("mlmdp_active_bit", "mlmdp_active_bit")
        tableMapping.ColumnMappings.Add("mlmdp_orderNum_int", "mlmdp_orderNum_int")
        tableMapping.ColumnMappings.Add("mlmdp_dateTimeCreated_dtm", "mlmdp_dateTimeCreated_dtm")
        tableMapping.ColumnMappings.Add("mlmdp_dateTimeUpdated_dtm", "mlmdp_dateTimeUpdated_dtm")
        tableMapping.ColumnMappings.Add("mlmdp_cmsTabID_int", "mlmdp_cmsTabID_int")
        tableMapping.ColumnMappings.Add("mlmdp_defaultSettings_ntxt", "mlmdp_defaultSettings_ntxt")
        tableMapping.ColumnMappings.Add("mlmdp_permcode_int", "mlmdp_permcode_int")
        tableMapping.ColumnMappings.Add("mlmdp_lastUpdate_bln", "mlmdp_lastUpdate_bln")
        Me._adapter.TableMappings.Add(tableMapping)
        Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
        Me._adapter.DeleteCommand.Connection = Me.Connection
        Me._adapter.DeleteCommand.CommandText = "DELETE FROM [tblNorleviaMLModuleParents] WHERE (([mlmdp_id] = @Original_mlmdp_id)"& _ 
            " AND ((@IsNull_mlmdp_moduleName_vchr = 1 AND [mlmdp_moduleName_vchr] IS NULL) OR"& _ 
            " ([mlmdp_moduleName_vchr] = @Original_mlmdp_moduleName_vchr)) AND ((@IsNull_mlmdp"& _ 
            "_active_bit = 1 AND [mlmdp_active_bit] IS NULL) OR ([mlmdp_active_bit] = @Origin"& _ 
            "al_mlmdp_active_bit)) AND ((@IsNull_mlmdp_orderNum_int = 1 AND [mlmdp_orderNum_i"& _ 
            "nt] IS NULL) OR ([mlmdp_orderNum_int] = @Original_mlmdp_orderNum_int)) AND ((@Is"& _ 
            "Null_mlmdp_dateTimeCreated_dtm = 1 AND [mlmdp_dateTimeCreated_dtm] IS NULL) OR ("& _ 
            "[mlmdp_dateTimeCreated_dtm] = @Original_mlmdp_dateTimeCreated_dtm)) AND ((@IsNul"& _ 
            "l_mlmdp_dateTimeUpdated_dtm = 1 AND [mlmdp_dateTimeUpdated_dtm] IS NULL) OR ([ml"& _ 
            "mdp_dateTimeUpdated_dtm] = @Original_mlmdp_dateTimeUpdated_dtm)) AND ((@IsNull_m"& _ 
            "lmdp_cmsTabID_int = 1 AND [mlmdp_cmsTabID_int] IS NULL) OR ([mlmdp_cmsTabID_int"& _ 
            "] = @Original_mlmdp_cmsTabID_int)) AND ((@IsNull_mlmdp_defaultSettings_ntxt = 1 "& _ 
            "AND [mlmdp_defaultSettings_ntxt] IS NULL) OR ([mlmdp_defaultSettings_ntxt] = @Or"& _ 
            "iginal_mlmdp_defaultSettings_ntxt)) AND ((@IsNull_mlmdp_permcode_int = 1 AND [ml"& _ 
            "mdp_permcode_int] IS NULL) OR ([mlmdp_permcode_int] = @Original_mlmdp_permcode_i"& _ 
            "nt)) AND ((@IsNull_mlmdp_lastUpdate_bln = 1 AND [mlmdp_lastUpdate_bln]"& _ 
            " IS NULL) OR ([mlmdp_lastUpdate_bln] = @Original_mlmdp_lastUpdate_bln)))"
        Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_mlmdp_id", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "mlmdp_id", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_mlmdp_moduleName_vchr", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "mlmdp_moduleName_vchr", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_mlmdp_moduleName_vchr", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "mlmdp_moduleName_vchr", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_mlmdp_active_bit", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "mlmdp_active_bit", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_mlmdp_active_bit", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "mlmdp_active_bit", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_mlmdp_orderNum_int", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "mlmdp_orderNum_int", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_mlmdp_orderNum_int", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "mlmdp_orderNum_int", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_mlmdp_dateTimeCreated_dtm", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "mlmdp_dateTimeCreated_dtm", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_mlmdp_dateTimeCreated_dtm", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "mlmdp_dateTimeCreated_dtm", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_mlmdp_dateTimeUpdated_dtm", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "mlmdp_dateTimeUpdated_dtm", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_mlmdp_dateTimeUpdated_dtm", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "mlmdp_dateTimeUpdated_dtm", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_mlmdp_cmsTabID_int", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "mlmdp_cmsTabID_int", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_mlmdp_cmsTabID_int", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "mlmdp_cmsTabID_int", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_mlmdp_defaultSettings_ntxt", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "mlmdp_defaultSettings_ntxt", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_mlmdp_defaultSettings_ntxt", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "mlmdp_defaultSettings_ntxt", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_mlmdp_permcode_int", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "mlmdp_permcode_int", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_mlmdp_permcode_int", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "mlmdp_permcode_int", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_mlmdp_lastUpdate_bln", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "mlmdp_lastUpdate_bln", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_mlmdp_lastUpdate_bln", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "mlmdp_lastUpdate_bln", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
        Me._adapter.InsertCommand.Connection = Me.Connection
        Me._adapter.InsertCommand.CommandText = "INSERT INTO [tblNorleviaMLModuleParents] ([mlmdp_moduleName_vchr], [mlmdp_active_b"& _ 
            "it], [mlmdp_orderNum_int], [mlmdp_dateTimeCreated_dtm], [mlmdp_dateTimeUpdated_d"& _ 
            "tm], [mlmdp_cmsTabID_int], [mlmdp_defaultSettings_ntxt], [mlmdp_permcode_int], ["& _ 
            "mlmdp_lastUpdate_bln]) VALUES (@mlmdp_moduleName_vchr, @mlmdp_active_bit, @mlmdp"& _ 
            "_orderNum_int, @mlmdp_dateTimeCreated_dtm, @mlmdp_dateTimeUpdated_dtm, @mlmdp_cm"& _ 
            "sTabID_int, @mlmdp_defaultSettings_ntxt, @mlmdp_permcode_int, @mlmdp_lastUpdate"& _ 
            "_bln)"
        Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@mlmdp_moduleName_vchr", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "mlmdp_moduleName_vchr", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@mlmdp_active_bit", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "mlmdp_active_bit", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@mlmdp_orderNum_int", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "mlmdp_orderNum_int", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@mlmdp_dateTimeCreated_dtm", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "mlmdp_dateTimeCreated_dtm", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@mlmdp_dateTimeUpdated_dtm", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "mlmdp_dateTimeUpdated_dtm", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@mlmdp_cmsTabID_int", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "mlmdp_cmsTabID_int", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@mlmdp_defaultSettings_ntxt", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "mlmdp_defaultSettings_ntxt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@mlmdp_permcode_int", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "mlmdp_permcode_int", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@mlmdp_lastUpdate_bln", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "mlmdp_lastUpdate_bln", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
        Me._adapter.UpdateCommand.Connection = Me.Connection
        Me._adapter.UpdateCommand.CommandText = "UPDATE [tblNorleviaMLModuleParents] SET [mlmdp_moduleName_vchr] = @mlmdp_moduleNam"& _ 
            "e_vchr, [mlmdp_active_bit] = @mlmdp_active_bit, [mlmdp_orderNum_int] = @mlmdp_or"& _ 
            "derNum_int, [mlmdp_dateTimeCreated_dtm] = @mlmdp_dateTimeCreated_dtm, [mlmdp_dat"& _ 
            "eTimeUpdated_dtm] = @mlmdp_dateTimeUpdated_dtm, [mlmdp_cmsTabID_int] = @mlmdp_cm"& _ 
            "sTabID_int, [mlmdp_defaultSettings_ntxt] = @mlmdp_defaultSettings_ntxt, [mlmdp_p"& _ 
            "ermcode_int] = @mlmdp_permcode_int, [mlmdp_lastUpdate_bln] = @mlmdp_lastUpdate_b"& _ 
            "ln WHERE (([mlmdp_id] = @Original_mlmdp_id) AND ((@IsNull_mlmdp_moduleName_vchr ="& _ 
            " 1 AND [mlmdp_moduleName_vchr] IS NULL) OR ([mlmdp_moduleName_vchr] = @Original_"& _ 
            "mlmdp_moduleName_vchr)) AND ((@IsNull_mlmdp_active_bit = 1 AND [mlmdp_active_bit"& _ 
            "] IS NULL) OR ([mlmdp_active_bit] = @Original_mlmdp_active_bit)) AND ((@IsNull_m"& _ 
            "lmdp_orderNum_int = 1 AND [mlmdp_orderNum_int] IS NULL) OR ([mlmdp_orderNum_int]"& _ 
            " = @Original_mlmdp_orderNum_int)) AND ((@IsNull_mlmdp_dateTimeCreated_dtm = 1 AN"& _ 
            "D [mlmdp_dateTimeCreated_dtm] IS NULL) OR ([mlmdp_dateTimeCreated_dtm] = @Origin"& _ 
            "al_mlmdp_dateTimeCreated_dtm)) AND ((@IsNull_mlmdp_dateTimeUpdated_dtm = 1 AND [m"& _ 
            "lmdp_dateTimeUpdated_dtm] IS NULL) OR ([mlmdp_dateTimeUpdated_dtm] = @Original_m"& _ 
            "lmdp_dateTimeUpdated_dtm)) AND ((@IsNull_mlmdp_cmsTabID_int = 1 AND [mlmdp_cmsT"& _ 
            "abID_int] IS NULL) OR ([mlmdp_cmsTabID_int] = @Original_mlmdp_cmsTabID_int)) AND"& _ 
            " ((@IsNull_mlmdp_defaultSettings_ntxt = 1 AND [mlmdp_defaultSettings_ntxt] IS NU"& _ 
            "LL) OR ([mlmdp_defaultSettings_ntxt] = @Original_mlmdp_defaultSettings_ntxt)) AND"& _ 
            " ((@IsNull_mlmdp_permcode_int = 1 AND [mlmdp_permcode_int] IS NULL) OR ([mlmdp_pe"& _ 
            "rmcode_int] = @Original_mlmdp_permcode_int)) AND ((@IsNull_mlmdp_lastU"& _ 
            "pdate_bln = 1 AND [mlmdp_lastUpdate_bln] IS NULL) OR ([mlmdp_lastUpdate_bln] = @"& _ 
            "Original_mlmdp_lastUpdate_bln)))"
        Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@mlmdp_moduleName_vchr", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "mlmdp_moduleName_vchr", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@mlmdp_active_bit", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "mlmdp_active_bit", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@mlmdp_orderNum_int", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "mlmdp_orderNum_int", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@mlmdp_dateTimeCreated_dtm", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "mlmdp_dateTimeCreated_dtm", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@mlmdp_dateTimeUpdated_dtm", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "mlmdp_dateTimeUpdated_dtm", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@mlmdp_cmsTabID_int", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "mlmdp_cmsTabID_int", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@mlmdp_defaultSettings_ntxt", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "mlmdp_defaultSettings_ntxt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@mlmdp_permcode_int", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "mlmdp_permcode_int", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@mlmdp_lastUpdate_bln", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "mlmdp_lastUpdate_bln", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_mlmdp_id", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "mlmdp_id", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_mlmdp_moduleName_vchr", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "mlmdp_moduleName_vchr", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_mlmdp_moduleName_vchr", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "mlmdp_moduleName_vchr", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_mlmdp_active_bit", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "mlmdp_active_bit", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_mlmdp_active_bit", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "mlmdp_active_bit", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_mlmdp_orderNum_int", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "mlmdp_orderNum_int", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_mlmdp_orderNum_int", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "mlmdp_orderNum_int", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_mlmdp_dateTimeCreated_dtm", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "mlmdp_dateTimeCreated_dtm", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_mlmdp_dateTimeCreated_dtm", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "mlmdp_dateTimeCreated_dtm", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_mlmdp_dateTimeUpdated_dtm", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "mlmdp_dateTimeUpdated_dtm", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_mlmdp_dateTimeUpdated_dtm", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "mlmdp_dateTimeUpdated_dtm", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_mlmdp_cmsTabID_int", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "mlmdp_cmsTabID_int", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_mlmdp_cmsTabID_int", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "mlmdp_cmsTabID_int", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_mlmdp_defaultSettings_ntxt", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "mlmdp_defaultSettings_ntxt", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_mlmdp_defaultSettings_ntxt", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "mlmdp_defaultSettings_ntxt", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_mlmdp_permcode_int", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "mlmdp_permcode_int", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_mlmdp_permcode_int", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "mlmdp_permcode_int", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_mlmdp_lastUpdate_bln", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "mlmdp_lastUpdate_bln", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_mlmdp_lastUpdate_bln", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "mlmdp_lastUpdate_bln", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_mlmdp_id1", Global.System.Data.SqlDbType.SmallInt, 2, Global.System.Data.ParameterDirection.Input, 0, 0, "mlmdp_id", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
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
        Me._commandCollection(0).CommandText = "SELECT mlmdp_id, mlmdp_moduleName_vchr, mlmdp_active_bit, mlmdp_orderNum_int, mlm"& _ 
            "dp_dateTimeCreated_dtm, mlmdp_dateTimeUpdated_dtm, mlmdp_cmsTabID_int, mlmdp_def"& _ 
            "aultSettings_ntxt, mlmdp_permcode_int, mlmdp_lastUpdate_bln FROM tblNorleviaMLMod"& _ 
            "uleParents"
        Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
    Public Function Fill(ByVal dataTable As NorlaZo.dsAdapters.RecordDataTable9) As Integer
        Me.Adapter.SelectCommand = Me.CommandCollection(0)
        If (Me.ClearBeforeFill = true) Then
            dataTable.Clear
        End If
        Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
        Return returnValue
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
    Public Function GetData() As NorlaZo.dsAdapters.RecordDataTable9
        Me.Adapter.SelectCommand = Me.CommandCollection(0)
        Dim dataTable As NorlaZo.dsAdapters.RecordDataTable9 = New NorlaZo.dsAdapters.RecordDataTable9()
        Me.Adapter.Fill(dataTable)
        Return dataTable
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Overloads Function Update(ByVal dataTable As NorlaZo.dsAdapters.RecordDataTable9) As Integer
        Return Me.Adapter.Update(dataTable)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Overloads Function Update(ByVal dataSet As NorlaZo.dsAdapters) As Integer
        Return Me.Adapter.Update(dataSet, "tblMLModuleParents")
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Overloads Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
        Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Overloads Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
        Return Me.Adapter.Update(dataRows)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
    Public Function Delete(ByVal Original_mlmdp_id As Short, ByVal Original_mlmdp_moduleName_vchr As String, ByVal Original_mlmdp_active_bit As Global.System.Nullable(Of Boolean), ByVal Original_mlmdp_orderNum_int As Global.System.Nullable(Of Boolean), ByVal Original_mlmdp_dateTimeCreated_dtm As Global.System.Nullable(Of Date), ByVal Original_mlmdp_dateTimeUpdated_dtm As Global.System.Nullable(Of Date), ByVal Original_mlmdp_cmsTabID_int As Global.System.Nullable(Of Date), ByVal Original_mlmdp_defaultSettings_ntxt As Global.System.Nullable(Of Single), ByVal Original_mlmdp_permcode_int As String, ByVal Original_mlmdp_lastUpdate_bln As Global.System.Nullable(Of Boolean)) As Integer
        Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_mlmdp_id,Short)
        If (Original_mlmdp_moduleName_vchr Is Nothing) Then
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(1,Object)
            Me.Adapter.DeleteCommand.Parameters(2).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(0,Object)
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_mlmdp_moduleName_vchr,String)
        End If
        If (Original_mlmdp_active_bit.HasValue = true) Then
            Me.Adapter.DeleteCommand.Parameters(3).Value = CType(0,Object)
            Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_mlmdp_active_bit.Value,Boolean)
        Else
            Me.Adapter.DeleteCommand.Parameters(3).Value = CType(1,Object)
            Me.Adapter.DeleteCommand.Parameters(4).Value = Global.System.DBNull.Value
        End If
        If (Original_mlmdp_orderNum_int.HasValue = true) Then
            Me.Adapter.DeleteCommand.Parameters(5).Value = CType(0,Object)
            Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_mlmdp_orderNum_int.Value,Boolean)
        Else
            Me.Adapter.DeleteCommand.Parameters(5).Value = CType(1,Object)
            Me.Adapter.DeleteCommand.Parameters(6).Value = Global.System.DBNull.Value
        End If
        If (Original_mlmdp_dateTimeCreated_dtm.HasValue = true) Then
            Me.Adapter.DeleteCommand.Parameters(7).Value = CType(0,Object)
            Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_mlmdp_dateTimeCreated_dtm.Value,Date)
        Else
            Me.Adapter.DeleteCommand.Parameters(7).Value = CType(1,Object)
            Me.Adapter.DeleteCommand.Parameters(8).Value = Global.System.DBNull.Value
        End If
        If (Original_mlmdp_dateTimeUpdated_dtm.HasValue = true) Then
            Me.Adapter.DeleteCommand.Parameters(9).Value = CType(0,Object)
            Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_mlmdp_dateTimeUpdated_dtm.Value,Date)
        Else
            Me.Adapter.DeleteCommand.Parameters(9).Value = CType(1,Object)
            Me.Adapter.DeleteCommand.Parameters(10).Value = Global.System.DBNull.Value
        End If
        If (Original_mlmdp_cmsTabID_int.HasValue = true) Then
            Me.Adapter.DeleteCommand.Parameters(11).Value = CType(0,Object)
            Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_mlmdp_cmsTabID_int.Value,Date)
        Else
            Me.Adapter.DeleteCommand.Parameters(11).Value = CType(1,Object)
            Me.Adapter.DeleteCommand.Parameters(12).Value = Global.System.DBNull.Value
        End If
        If (Original_mlmdp_defaultSettings_ntxt.HasValue = true) Then
            Me.Adapter.DeleteCommand.Parameters(13).Value = CType(0,Object)
            Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_mlmdp_defaultSettings_ntxt.Value,Single)
        Else
            Me.Adapter.DeleteCommand.Parameters(13).Value = CType(1,Object)
            Me.Adapter.DeleteCommand.Parameters(14).Value = Global.System.DBNull.Value
        End If
        If (Original_mlmdp_permcode_int Is Nothing) Then
            Me.Adapter.DeleteCommand.Parameters(15).Value = CType(1,Object)
            Me.Adapter.DeleteCommand.Parameters(16).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.DeleteCommand.Parameters(15).Value = CType(0,Object)
            Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_mlmdp_permcode_int,String)
        End If
        If (Original_mlmdp_lastUpdate_bln.HasValue = true) Then
            Me.Adapter.DeleteCommand.Parameters(17).Value = CType(0,Object)
            Me.Adapter.DeleteCommand.Parameters(18).Value = CType(Original_mlmdp_lastUpdate_bln.Value,Boolean)
        Else
            Me.Adapter.DeleteCommand.Parameters(17).Value = CType(1,Object)
            Me.Adapter.DeleteCommand.Parameters(18).Value = Global.System.DBNull.Value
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
    Public Function Insert(ByVal mlmdp_moduleName_vchr As String, ByVal mlmdp_active_bit As Global.System.Nullable(Of Boolean), ByVal mlmdp_orderNum_int As Global.System.Nullable(Of Boolean), ByVal mlmdp_dateTimeCreated_dtm As Global.System.Nullable(Of Date), ByVal mlmdp_dateTimeUpdated_dtm As Global.System.Nullable(Of Date), ByVal mlmdp_cmsTabID_int As Global.System.Nullable(Of Date), ByVal mlmdp_defaultSettings_ntxt As Global.System.Nullable(Of Single), ByVal mlmdp_permcode_int As String, ByVal mlmdp_lastUpdate_bln As Global.System.Nullable(Of Boolean)) As Integer
        If (mlmdp_moduleName_vchr Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(mlmdp_moduleName_vchr,String)
        End If
        If (mlmdp_active_bit.HasValue = true) Then
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(mlmdp_active_bit.Value,Boolean)
        Else
            Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
        End If
        If (mlmdp_orderNum_int.HasValue = true) Then
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(mlmdp_orderNum_int.Value,Boolean)
        Else
            Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
        End If
        If (mlmdp_dateTimeCreated_dtm.HasValue = true) Then
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(mlmdp_dateTimeCreated_dtm.Value,Date)
        Else
            Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
        End If
        If (mlmdp_dateTimeUpdated_dtm.HasValue = true) Then
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(mlmdp_dateTimeUpdated_dtm.Value,Date)
        Else
            Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
        End If
        If (mlmdp_cmsTabID_int.HasValue = true) Then
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(mlmdp_cmsTabID_int.Value,Date)
        Else
            Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
        End If
        If (mlmdp_defaultSettings_ntxt.HasValue = true) Then
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(mlmdp_defaultSettings_ntxt.Value,Single)
        Else
            Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
        End If
        If (mlmdp_permcode_int Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(mlmdp_permcode_int,String)
        End If
        If (mlmdp_lastUpdate_bln.HasValue = true) Then
            Me.Adapter.InsertCommand.Parameters(8).Value = CType(mlmdp_lastUpdate_bln.Value,Boolean)
        Else
            Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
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
    Public Overloads Function Update(ByVal mlmdp_moduleName_vchr As String, ByVal mlmdp_active_bit As Global.System.Nullable(Of Boolean), ByVal mlmdp_orderNum_int As Global.System.Nullable(Of Boolean), ByVal mlmdp_dateTimeCreated_dtm As Global.System.Nullable(Of Date), ByVal mlmdp_dateTimeUpdated_dtm As Global.System.Nullable(Of Date), ByVal mlmdp_cmsTabID_int As Global.System.Nullable(Of Date), ByVal mlmdp_defaultSettings_ntxt As Global.System.Nullable(Of Single), ByVal mlmdp_permcode_int As String, ByVal mlmdp_lastUpdate_bln As Global.System.Nullable(Of Boolean), ByVal Original_mlmdp_id As Short, ByVal Original_mlmdp_moduleName_vchr As String, ByVal Original_mlmdp_active_bit As Global.System.Nullable(Of Boolean), ByVal Original_mlmdp_orderNum_int As Global.System.Nullable(Of Boolean), ByVal Original_mlmdp_dateTimeCreated_dtm As Global.System.Nullable(Of Date), ByVal Original_mlmdp_dateTimeUpdated_dtm As Global.System.Nullable(Of Date), ByVal Original_mlmdp_cmsTabID_int As Global.System.Nullable(Of Date), ByVal Original_mlmdp_defaultSettings_ntxt As Global.System.Nullable(Of Single), ByVal Original_mlmdp_permcode_int As String, ByVal Original_mlmdp_lastUpdate_bln As Global.System.Nullable(Of Boolean), ByVal Original_mlmdp_id1 As Short) As Integer
        If (mlmdp_moduleName_vchr Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(0).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(mlmdp_moduleName_vchr,String)
        End If
        If (mlmdp_active_bit.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(mlmdp_active_bit.Value,Boolean)
        Else
            Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
        End If
        If (mlmdp_orderNum_int.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(mlmdp_orderNum_int.Value,Boolean)
        Else
            Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
        End If
        If (mlmdp_dateTimeCreated_dtm.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(mlmdp_dateTimeCreated_dtm.Value,Date)
        Else
            Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
        End If
        If (mlmdp_dateTimeUpdated_dtm.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(mlmdp_dateTimeUpdated_dtm.Value,Date)
        Else
            Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
        End If
        If (mlmdp_cmsTabID_int.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(mlmdp_cmsTabID_int.Value,Date)
        Else
            Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
        End If
        If (mlmdp_defaultSettings_ntxt.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(mlmdp_defaultSettings_ntxt.Value,Single)
        Else
            Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
        End If
        If (mlmdp_permcode_int Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(mlmdp_permcode_int,String)
        End If
        If (mlmdp_lastUpdate_bln.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(mlmdp_lastUpdate_bln.Value,Boolean)
        Else
            Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
        End If
        Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Original_mlmdp_id,Short)
        If (Original_mlmdp_moduleName_vchr Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Original_mlmdp_moduleName_vchr,String)
        End If
        If (Original_mlmdp_active_bit.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Original_mlmdp_active_bit.Value,Boolean)
        Else
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
        End If
        If (Original_mlmdp_orderNum_int.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Original_mlmdp_orderNum_int.Value,Boolean)
        Else
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
        End If
        If (Original_mlmdp_dateTimeCreated_dtm.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Original_mlmdp_dateTimeCreated_dtm.Value,Date)
        Else
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
        End If
        If (Original_mlmdp_dateTimeUpdated_dtm.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Original_mlmdp_dateTimeUpdated_dtm.Value,Date)
        Else
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
        End If
        If (Original_mlmdp_cmsTabID_int.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Original_mlmdp_cmsTabID_int.Value,Date)
        Else
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
        End If
        If (Original_mlmdp_defaultSettings_ntxt.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Original_mlmdp_defaultSettings_ntxt.Value,Single)
        Else
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
        End If
        If (Original_mlmdp_permcode_int Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(24).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(24).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Original_mlmdp_permcode_int,String)
        End If
        If (Original_mlmdp_lastUpdate_bln.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(26).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Original_mlmdp_lastUpdate_bln.Value,Boolean)
        Else
            Me.Adapter.UpdateCommand.Parameters(26).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
        End If
        Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Original_mlmdp_id1,Short)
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
    Public Overloads Function Update(ByVal mlmdp_moduleName_vchr As String, ByVal mlmdp_active_bit As Global.System.Nullable(Of Boolean), ByVal mlmdp_orderNum_int As Global.System.Nullable(Of Boolean), ByVal mlmdp_dateTimeCreated_dtm As Global.System.Nullable(Of Date), ByVal mlmdp_dateTimeUpdated_dtm As Global.System.Nullable(Of Date), ByVal mlmdp_cmsTabID_int As Global.System.Nullable(Of Date), ByVal mlmdp_defaultSettings_ntxt As Global.System.Nullable(Of Single), ByVal mlmdp_permcode_int As String, ByVal mlmdp_lastUpdate_bln As Global.System.Nullable(Of Boolean), ByVal Original_mlmdp_id As Short, ByVal Original_mlmdp_moduleName_vchr As String, ByVal Original_mlmdp_active_bit As Global.System.Nullable(Of Boolean), ByVal Original_mlmdp_orderNum_int As Global.System.Nullable(Of Boolean), ByVal Original_mlmdp_dateTimeCreated_dtm As Global.System.Nullable(Of Date), ByVal Original_mlmdp_dateTimeUpdated_dtm As Global.System.Nullable(Of Date), ByVal Original_mlmdp_cmsTabID_int As Global.System.Nullable(Of Date), ByVal Original_mlmdp_defaultSettings_ntxt As Global.System.Nullable(Of Single), ByVal Original_mlmdp_permcode_int As String, ByVal Original_mlmdp_lastUpdate_bln As Global.System.Nullable(Of Boolean)) As Integer
        Return Me.Update(mlmdp_moduleName_vchr, mlmdp_active_bit, mlmdp_orderNum_int, mlmdp_dateTimeCreated_dtm, mlmdp_dateTimeUpdated_dtm, mlmdp_cmsTabID_int, mlmdp_defaultSettings_ntxt, mlmdp_permcode_int, mlmdp_lastUpdate_bln, Original_mlmdp_id, Original_mlmdp_moduleName_vchr, Original_mlmdp_active_bit, Original_mlmdp_orderNum_int, Original_mlmdp_dateTimeCreated_dtm, Original_mlmdp_dateTimeUpdated_dtm, Original_mlmdp_cmsTabID_int, Original_mlmdp_defaultSettings_ntxt, Original_mlmdp_permcode_int, Original_mlmdp_lastUpdate_bln, Original_mlmdp_id)
    End Function
End Class
