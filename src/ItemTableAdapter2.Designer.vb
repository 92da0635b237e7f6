'''<summary>
'''Represents the connection and commands used to retrieve and save data.
'''</summary>
<Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
    ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
 Global.System.ComponentModel.DataObjectAttribute(true),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Public NotInheritable Class ItemTableAdapter2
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
    
    Public Function IsClearBeforeFill() As Boolean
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
        tableMapping.DataSetTable = "epColumn"
        tableMapping.ColumnMappings.Add("epcol_PriKey", "epcol_PriKey")
        tableMapping.ColumnMappings.Add("epcol_epsec_ID", "epcol_epsec_ID")
        tableMapping.ColumnMappings.Add("epcol_Order", "epcol_Order")
        tableMapping.ColumnMappings.Add("epcol_Width", "epcol_Width")
        tableMapping.ColumnMappings.Add("epcol_Type", "epcol_Type")
        tableMapping.ColumnMappings.Add("epcol_ValidationType", "epcol_ValidationType")
        tableMapping.ColumnMappings.Add("epcol_Min", "epcol_Min")
        tableMapping.ColumnMappings.Add("epcol_Max", "epcol_Max")
        tableMapping.ColumnMappings.Add("epcol_Default_Text", "epcol_Default_Text")
        tableMapping.ColumnMappings.Add("epcol_Default_Int", "epcol_Default_Int")
        tableMapping.ColumnMappings.Add("epcol_Default_Real", "epcol_Default_Real")
        tableMapping.ColumnMappings.Add("epcol_Regex", "epcol_Regex")
        tableMapping.ColumnMappings.Add("epcol_Required", "epcol_Required")
        tableMapping.ColumnMappings.Add("epcol_Frontend_en", "epcol_Frontend_en")
        tableMapping.ColumnMappings.Add("epcol_Frontend_ln_0", "epcol_Frontend_ln_0")
        tableMapping.ColumnMappings.Add("epcol_Frontend_ln_1", "epcol_Frontend_ln_1")
        tableMapping.ColumnMappings.Add("epcol_Backend_en", "epcol_Backend_en")
        tableMapping.ColumnMappings.Add("epcol_Backend_ln_0", "epcol_Backend_ln_0")
        tableMapping.ColumnMappings.Add("epcol_Backend_ln_1", "epcol_Backend_ln_1")
        Me._adapter.TableMappings.Add(tableMapping)
        Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
        Me._adapter.DeleteCommand.Connection = Me.Connection
        Me._adapter.DeleteCommand.CommandText = "DELETE FROM [tbl_Norlevia_EPColumn] WHERE (([epcol_PriKey] = @Original_epcol_PriKey) AND "& _ 
            "((@IsNull_epcol_epsec_ID = 1 AND [epcol_epsec_ID] IS NULL) OR ([epcol_epsec_ID] = @Original_epcol_epsec_ID)) AND "& _ 
            "((@IsNull_epcol_Order = 1 AND [epcol_Order] IS NULL) OR ([epcol_Order] = @Original_epcol_Order)) AND "& _ 
            "((@IsNull_epcol_Width = 1 AND [epcol_Width] IS NULL) OR ([epcol_Width] = @Original_epcol_Width)) AND "& _ 
            "((@IsNull_epcol_Type = 1 AND [epcol_Type] IS NULL) OR ([epcol_Type] = @Original_epcol_Type)) AND "& _ 
            "([epcol_ValidationType] = @Original_epcol_ValidationType) AND ([epcol_Min] = @Original_epcol_Min) AND "& _ 
            "([epcol_Max] = @Original_epcol_Max) AND ([epcol_Default_Text] = @Original_epcol_Default_Text) AND "& _ 
            "([epcol_Default_Int] = @Original_epcol_Default_Int) AND "& _ 
            "((@IsNull_epcol_Default_Real = 1 AND [epcol_Default_Real] IS NULL) OR ([epcol_Default_Real] = @Original_epcol_Default_Real)) AND "& _ 
            "((@IsNull_epcol_Regex = 1 AND [epcol_Regex] IS NULL) OR ([epcol_Regex] = @Original_epcol_Regex)) AND "& _ 
            "([epcol_Required] = @Original_epcol_Required) AND ([epcol_Frontend_en] = @Original_epcol_Frontend_en) AND "& _ 
            "((@IsNull_epcol_Frontend_ln_0 = 1 AND [epcol_Frontend_ln_0] IS NULL) OR ([epcol_Frontend_ln_0] = @Original_epcol_Frontend_ln_0)) AND "& _ 
            "((@IsNull_epcol_Frontend_ln_1 = 1 AND [epcol_Frontend_ln_1] IS NULL) OR ([epcol_Frontend_ln_1] = @Original_epcol_Frontend_ln_1)) AND "& _ 
            "([epcol_Backend_en] = @Original_epcol_Backend_en) AND "& _ 
            "((@IsNull_epcol_Backend_ln_0 = 1 AND [epcol_Backend_ln_0] IS NULL) OR ([epcol_Backend_ln_0] = @Original_epcol_Backend_ln_0)) AND "& _ 
            "([epcol_Backend_ln_1] = @Original_epcol_Backend_ln_1))"
        Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_epcol_PriKey", Global.System.Data.SqlDbType.BigInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "epcol_PriKey", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_epcol_epsec_ID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "epcol_epsec_ID", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_epcol_epsec_ID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "epcol_epsec_ID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_epcol_Order", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "epcol_Order", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_epcol_Order", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "epcol_Order", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_epcol_Width", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "epcol_Width", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_epcol_Width", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "epcol_Width", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_epcol_Type", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "epcol_Type", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_epcol_Type", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "epcol_Type", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_epcol_ValidationType", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "epcol_ValidationType", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_epcol_Min", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "epcol_Min", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_epcol_Max", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "epcol_Max", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_epcol_Default_Text", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "epcol_Default_Text", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_epcol_Default_Int", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "epcol_Default_Int", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_epcol_Default_Real", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "epcol_Default_Real", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_epcol_Default_Real", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "epcol_Default_Real", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_epcol_Regex", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "epcol_Regex", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_epcol_Regex", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "epcol_Regex", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_epcol_Required", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "epcol_Required", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_epcol_Frontend_en", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "epcol_Frontend_en", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_epcol_Frontend_ln_0", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "epcol_Frontend_ln_0", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_epcol_Frontend_ln_0", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "epcol_Frontend_ln_0", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_epcol_Frontend_ln_1", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "epcol_Frontend_ln_1", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_epcol_Frontend_ln_1", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "epcol_Frontend_ln_1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_epcol_Backend_en", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "epcol_Backend_en", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_epcol_Backend_ln_0", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "epcol_Backend_ln_0", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_epcol_Backend_ln_0", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "epcol_Backend_ln_0", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_epcol_Backend_ln_1", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "epcol_Backend_ln_1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
        Me._adapter.InsertCommand.Connection = Me.Connection
        Me._adapter.InsertCommand.CommandText = "INSERT INTO [tbl_Norlevia_EPColumn] ([epcol_epsec_ID], [epcol_Order], [epcol_Width"& _ 
            "], [epcol_Type], [epcol_ValidationType], [epcol_Min], [epcol_Max], [epcol_Defaul"& _ 
            "t_Text], [epcol_Default_Int], [epcol_Default_Real], [epcol_Regex], [epcol_Requir"& _ 
            "ed], [epcol_Frontend_en], [epcol_Frontend_ln_0], [epcol_Frontend_ln_1], [epcol_B"& _ 
            "ackend_en], [epcol_Backend_ln_0], [epcol_Backend_ln_1]) VALUES (@epcol_epsec_ID, "& _ 
            "@epcol_Order, @epcol_Width, @epcol_Type, @epcol_ValidationType, @epcol_Min, @epc"& _ 
            "ol_Max, @epcol_Default_Text, @epcol_Default_Int, @epcol_Default_Real, @epcol_Reg"& _ 
            "ex, @epcol_Required, @epcol_Frontend_en, @epcol_Frontend_ln_0, @epcol_Frontend_l"& _ 
            "n_1, @epcol_Backend_en, @epcol_Backend_ln_0, @epcol_Backend_ln_1)"
        Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@epcol_epsec_ID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "epcol_epsec_ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@epcol_Order", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "epcol_Order", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@epcol_Width", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "epcol_Width", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@epcol_Type", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "epcol_Type", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@epcol_ValidationType", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "epcol_ValidationType", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@epcol_Min", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "epcol_Min", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@epcol_Max", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "epcol_Max", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@epcol_Default_Text", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "epcol_Default_Text", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@epcol_Default_Int", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "epcol_Default_Int", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@epcol_Default_Real", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "epcol_Default_Real", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@epcol_Regex", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "epcol_Regex", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@epcol_Required", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "epcol_Required", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@epcol_Frontend_en", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "epcol_Frontend_en", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@epcol_Frontend_ln_0", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "epcol_Frontend_ln_0", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@epcol_Frontend_ln_1", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "epcol_Frontend_ln_1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@epcol_Backend_en", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "epcol_Backend_en", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@epcol_Backend_ln_0", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "epcol_Backend_ln_0", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@epcol_Backend_ln_1", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "epcol_Backend_ln_1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
        Me._adapter.UpdateCommand.Connection = Me.Connection
        Me._adapter.UpdateCommand.CommandText = "UPDATE [tbl_Norlevia_EPColumn] SET [epcol_epsec_ID] = @epcol_epsec_ID, [epcol_Ord"& _ 
            "er] = @epcol_Order, [epcol_Width] = @epcol_Width, [epcol_Type] = @epcol_Type, [e"& _ 
            "pcol_ValidationType] = @epcol_ValidationType, [epcol_Min] = @epcol_Min, [epcol_M"& _ 
            "ax] = @epcol_Max, [epcol_Default_Text] = @epcol_Default_Text, [epcol_Default_Int"& _ 
            "] = @epcol_Default_Int, [epcol_Default_Real] = @epcol_Default_Real, [epcol_Regex"& _ 
            "] = @epcol_Regex, [epcol_Required] = @epcol_Required, [epcol_Frontend_en] = @epc"& _ 
            "ol_Frontend_en, [epcol_Frontend_ln_0] = @epcol_Frontend_ln_0, [epcol_Frontend_ln"& _ 
            "_1] = @epcol_Frontend_ln_1, [epcol_Backend_en] = @epcol_Backend_en, [epcol_Backe"& _ 
            "nd_ln_0] = @epcol_Backend_ln_0, [epcol_Backend_ln_1] = @epcol_Backend_ln_1 "& _ 
            "WHERE (([epcol_PriKey] = @Original_epcol_PriKey) AND "& _ 
            "((@IsNull_epcol_epsec_ID = 1 AND [epcol_epsec_ID] IS NULL) OR ([epcol_epsec_ID] = @Original_epcol_epsec_ID)) AND "& _ 
            "((@IsNull_epcol_Order = 1 AND [epcol_Order] IS NULL) OR ([epcol_Order] = @Original_epcol_Order)) AND "& _ 
            "((@IsNull_epcol_Width = 1 AND [epcol_Width] IS NULL) OR ([epcol_Width] = @Original_epcol_Width)) AND "& _ 
            "((@IsNull_epcol_Type = 1 AND [epcol_Type] IS NULL) OR ([epcol_Type] = @Original_epcol_Type)) AND "& _ 
            "([epcol_ValidationType] = @Original_epcol_ValidationType) AND ([epcol_Min] = @Original_epcol_Min) AND "& _ 
            "([epcol_Max] = @Original_epcol_Max) AND ([epcol_Default_Text] = @Original_epcol_Default_Text) AND "& _ 
            "([epcol_Default_Int] = @Original_epcol_Default_Int) AND "& _ 
            "((@IsNull_epcol_Default_Real = 1 AND [epcol_Default_Real] IS NULL) OR ([epcol_Default_Real] = @Original_epcol_Default_Real)) AND "& _ 
            "((@IsNull_epcol_Regex = 1 AND [epcol_Regex] IS NULL) OR ([epcol_Regex] = @Original_epcol_Regex)) AND "& _ 
            "([epcol_Required] = @Original_epcol_Required) AND ([epcol_Frontend_en] = @Original_epcol_Frontend_en) AND "& _ 
            "((@IsNull_epcol_Frontend_ln_0 = 1 AND [epcol_Frontend_ln_0] IS NULL) OR ([epcol_Frontend_ln_0] = @Original_epcol_Frontend_ln_0)) AND "& _ 
            "((@IsNull_epcol_Frontend_ln_1 = 1 AND [epcol_Frontend_ln_1] IS NULL) OR ([epcol_Frontend_ln_1] = @Original_epcol_Frontend_ln_1)) AND "& _ 
            "([epcol_Backend_en] = @Original_epcol_Backend_en) AND "& _ 
            "((@IsNull_epcol_Backend_ln_0 = 1 AND [epcol_Backend_ln_0] IS NULL) OR ([epcol_Backend_ln_0] = @Original_epcol_Backend_ln_0)) AND "& _ 
            "([epcol_Backend_ln_1] = @Original_epcol_Backend_ln_1));SEL"& _ 
            "ECT epcol_PriKey, epcol_epsec_ID, epcol_Order, epcol_Width, epcol_Type, epcol_Va"& _ 
            "lidationType, epcol_Min, epcol_Max, epcol_Default_Text, epcol_Default_Int, epcol"& _ 
            "_Default_Real, epcol_Regex, epcol_Required, epcol_Frontend_en, epcol_Frontend_ln"& _ 
            "_0, epcol_Frontend_ln_1, epcol_Backend_en, epcol_Backend_ln_0, epcol_Backend_ln_"& _ 
            "1 FROM tbl_Norlevia_EPColumn WHERE (epcol_PriKey = @epcol_PriKey)"
        Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@epcol_epsec_ID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "epcol_epsec_ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@epcol_Order", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "epcol_Order", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@epcol_Width", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "epcol_Width", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@epcol_Type", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "epcol_Type", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@epcol_ValidationType", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "epcol_ValidationType", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@epcol_Min", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "epcol_Min", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@epcol_Max", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "epcol_Max", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@epcol_Default_Text", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "epcol_Default_Text", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@epcol_Default_Int", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "epcol_Default_Int", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@epcol_Default_Real", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "epcol_Default_Real", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@epcol_Regex", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "epcol_Regex", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@epcol_Required", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "epcol_Required", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@epcol_Frontend_en", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "epcol_Frontend_en", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@epcol_Frontend_ln_0", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "epcol_Frontend_ln_0", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@epcol_Frontend_ln_1", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "epcol_Frontend_ln_1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@epcol_Backend_en", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "epcol_Backend_en", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@epcol_Backend_ln_0", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "epcol_Backend_ln_0", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@epcol_Backend_ln_1", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "epcol_Backend_ln_1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_epcol_PriKey", Global.System.Data.SqlDbType.BigInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "epcol_PriKey", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_epcol_epsec_ID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "epcol_epsec_ID", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_epcol_epsec_ID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "epcol_epsec_ID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_epcol_Order", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "epcol_Order", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_epcol_Order", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "epcol_Order", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_epcol_Width", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "epcol_Width", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_epcol_Width", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "epcol_Width", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_epcol_Type", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "epcol_Type", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_epcol_Type", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "epcol_Type", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_epcol_ValidationType", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "epcol_ValidationType", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_epcol_Min", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "epcol_Min", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_epcol_Max", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "epcol_Max", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_epcol_Default_Text", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "epcol_Default_Text", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_epcol_Default_Int", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "epcol_Default_Int", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_epcol_Default_Real", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "epcol_Default_Real", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_epcol_Default_Real", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "epcol_Default_Real", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_epcol_Regex", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "epcol_Regex", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_epcol_Regex", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "epcol_Regex", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_epcol_Required", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "epcol_Required", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_epcol_Frontend_en", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "epcol_Frontend_en", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_epcol_Frontend_ln_0", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "epcol_Frontend_ln_0", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_epcol_Frontend_ln_0", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "epcol_Frontend_ln_0", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_epcol_Frontend_ln_1", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "epcol_Frontend_ln_1", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_epcol_Frontend_ln_1", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "epcol_Frontend_ln_1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_epcol_Backend_en", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "epcol_Backend_en", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_epcol_Backend_ln_0", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "epcol_Backend_ln_0", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_epcol_Backend_ln_0", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "epcol_Backend_ln_0", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_epcol_Backend_ln_1", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "epcol_Backend_ln_1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@epcol_PriKey", Global.System.Data.SqlDbType.BigInt, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "epcol_PriKey", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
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
        Me._commandCollection(0).CommandText = "SELECT epcol_PriKey, epcol_epsec_ID, epcol_Order, epcol_Width, epcol_Type, epcol"& _ 
            "_ValidationType, epcol_Min, epcol_Max, epcol_Default_Text, epcol_Default_Int, ep"& _ 
            "col_Default_Real, epcol_Regex, epcol_Required, epcol_Frontend_en, epcol_Frontend"& _ 
            "_ln_0, epcol_Frontend_ln_1, epcol_Backend_en, epcol_Backend_ln_0, epcol_Backend_"& _ 
            "ln_1 FROM tbl_Norlevia_EPColumn"
        Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
    End Sub
    
    <Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Function Fill12(ByVal dataTable As Global.NorlaZo.dsAdapters.ItemTable) As Integer
        Me.Adapter.SelectCommand = Me.Commands(0)
        If (Me.IsClearBeforeFill = true) Then
            dataTable.Clear
        End If
        Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
        Return returnValue
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Function GetData() As Global.NorlaZo.dsAdapters.ItemTable
        Me.Adapter.SelectCommand = Me.Commands(0)
        Dim dataTable As Global.NorlaZo.dsAdapters.ItemTable = New Global.NorlaZo.dsAdapters.ItemTable()
        Me.Adapter.Fill(dataTable)
        Return dataTable
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Function Update16(ByVal dataTable As Global.NorlaZo.dsAdapters.ItemTable) As Integer
        Return Me.Adapter.Update(dataTable)
    End Function
    
    <Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Function Update14(ByVal dataSet As Global.NorlaZo.dsAdapters) As Integer
        Return Me.Adapter.Update(dataSet, "epColumn")
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Function Update17(ByVal dataRow As Global.System.Data.DataRow) As Integer
        Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
        Return Me.Adapter.Update(dataRows)
    End Function
    
    <Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Function Delete(ByVal Original_epcol_PriKey As Long, ByVal Original_epcol_epsec_ID As String, ByVal Original_epcol_Order As Global.System.Nullable(Of Integer), ByVal Original_epcol_Width As Global.System.Nullable(Of Single), ByVal Original_epcol_Type As Global.System.Nullable(Of Byte), ByVal Original_epcol_ValidationType As Single, ByVal Original_epcol_Min As Byte, ByVal Original_epcol_Max As Short, ByVal Original_epcol_Default_Text As Short, ByVal Original_epcol_Default_Int As Boolean, ByVal Original_epcol_Default_Real As String, ByVal Original_epcol_Regex As String, ByVal Original_epcol_Required As Byte, ByVal Original_epcol_Frontend_en As Single, ByVal Original_epcol_Frontend_ln_0 As String, ByVal Original_epcol_Frontend_ln_1 As Global.System.Nullable(Of Short), ByVal Original_epcol_Backend_en As String, ByVal Original_epcol_Backend_ln_0 As String, ByVal Original_epcol_Backend_ln_1 As Single) As Integer
        Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_epcol_PriKey,Long)
        If (Original_epcol_epsec_ID Is Nothing) Then
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(1,Object)
            Me.Adapter.DeleteCommand.Parameters(2).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(0,Object)
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_epcol_epsec_ID,String)
        End If
        If (Original_epcol_Order.HasValue = true) Then
            Me.Adapter.DeleteCommand.Parameters(3).Value = CType(0,Object)
            Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_epcol_Order.Value,Integer)
        Else
            Me.Adapter.DeleteCommand.Parameters(3).Value = CType(1,Object)
            Me.Adapter.DeleteCommand.Parameters(4).Value = Global.System.DBNull.Value
        End If
        If (Original_epcol_Width.HasValue = true) Then
            Me.Adapter.DeleteCommand.Parameters(5).Value = CType(0,Object)
            Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_epcol_Width.Value,Single)
        Else
            Me.Adapter.DeleteCommand.Parameters(5).Value = CType(1,Object)
            Me.Adapter.DeleteCommand.Parameters(6).Value = Global.System.DBNull.Value
        End If
        If (Original_epcol_Type.HasValue = true) Then
            Me.Adapter.DeleteCommand.Parameters(7).Value = CType(0,Object)
            Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_epcol_Type.Value,Byte)
        Else
            Me.Adapter.DeleteCommand.Parameters(7).Value = CType(1,Object)
            Me.Adapter.DeleteCommand.Parameters(8).Value = Global.System.DBNull.Value
        End If
        Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_epcol_ValidationType,Single)
        Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_epcol_Min,Byte)
        Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_epcol_Max,Short)
        Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_epcol_Default_Text,Short)
        Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_epcol_Default_Int,Boolean)
        If (Original_epcol_Default_Real Is Nothing) Then
            Me.Adapter.DeleteCommand.Parameters(14).Value = CType(1,Object)
            Me.Adapter.DeleteCommand.Parameters(15).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.DeleteCommand.Parameters(14).Value = CType(0,Object)
            Me.Adapter.DeleteCommand.Parameters(15).Value = CType(Original_epcol_Default_Real,String)
        End If
        If (Original_epcol_Regex Is Nothing) Then
            Me.Adapter.DeleteCommand.Parameters(16).Value = CType(1,Object)
            Me.Adapter.DeleteCommand.Parameters(17).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.DeleteCommand.Parameters(16).Value = CType(0,Object)
            Me.Adapter.DeleteCommand.Parameters(17).Value = CType(Original_epcol_Regex,String)
        End If
        Me.Adapter.DeleteCommand.Parameters(18).Value = CType(Original_epcol_Required,Byte)
        Me.Adapter.DeleteCommand.Parameters(19).Value = CType(Original_epcol_Frontend_en,Single)
        If (Original_epcol_Frontend_ln_0 Is Nothing) Then
            Me.Adapter.DeleteCommand.Parameters(20).Value = CType(1,Object)
            Me.Adapter.DeleteCommand.Parameters(21).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.DeleteCommand.Parameters(20).Value = CType(0,Object)
            Me.Adapter.DeleteCommand.Parameters(21).Value = CType(Original_epcol_Frontend_ln_0,String)
        End If
        If (Original_epcol_Frontend_ln_1.HasValue = true) Then
            Me.Adapter.DeleteCommand.Parameters(22).Value = CType(0,Object)
            Me.Adapter.DeleteCommand.Parameters(23).Value = CType(Original_epcol_Frontend_ln_1.Value,Short)
        Else
            Me.Adapter.DeleteCommand.Parameters(22).Value = CType(1,Object)
            Me.Adapter.DeleteCommand.Parameters(23).Value = Global.System.DBNull.Value
        End If
        If (Original_epcol_Backend_en Is Nothing) Then
            Throw New Global.System.ArgumentNullException("Original_epcol_Backend_en")
        Else
            Me.Adapter.DeleteCommand.Parameters(24).Value = CType(Original_epcol_Backend_en,String)
        End If
        If (Original_epcol_Backend_ln_0 Is Nothing) Then
            Me.Adapter.DeleteCommand.Parameters(25).Value = CType(1,Object)
            Me.Adapter.DeleteCommand.Parameters(26).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.DeleteCommand.Parameters(25).Value = CType(0,Object)
            Me.Adapter.DeleteCommand.Parameters(26).Value = CType(Original_epcol_Backend_ln_0,String)
        End If
        Me.Adapter.DeleteCommand.Parameters(27).Value = CType(Original_epcol_Backend_ln_1,Single)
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
    Public Function Insert(ByVal epcol_epsec_ID As String, ByVal epcol_Order As Global.System.Nullable(Of Integer), ByVal epcol_Width As Global.System.Nullable(Of Single), ByVal epcol_Type As Global.System.Nullable(Of Byte), ByVal epcol_ValidationType As Single, ByVal epcol_Min As Byte, ByVal epcol_Max As Short, ByVal epcol_Default_Text As Short, ByVal epcol_Default_Int As Boolean, ByVal epcol_Default_Real As String, ByVal epcol_Regex As String, ByVal epcol_Required As Byte, ByVal epcol_Frontend_en As Single, ByVal epcol_Frontend_ln_0 As String, ByVal epcol_Frontend_ln_1 As Global.System.Nullable(Of Short), ByVal epcol_Backend_en As String, ByVal epcol_Backend_ln_0 As String, ByVal epcol_Backend_ln_1 As Single) As Integer
        If (epcol_epsec_ID Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(epcol_epsec_ID,String)
        End If
        If (epcol_Order.HasValue = true) Then
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(epcol_Order.Value,Integer)
        Else
            Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
        End If
        If (epcol_Width.HasValue = true) Then
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(epcol_Width.Value,Single)
        Else
            Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
        End If
        If (epcol_Type.HasValue = true) Then
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(epcol_Type.Value,Byte)
        Else
            Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
        End If
        Me.Adapter.InsertCommand.Parameters(4).Value = CType(epcol_ValidationType,Single)
        Me.Adapter.InsertCommand.Parameters(5).Value = CType(epcol_Min,Byte)
        Me.Adapter.InsertCommand.Parameters(6).Value = CType(epcol_Max,Short)
        Me.Adapter.InsertCommand.Parameters(7).Value = CType(epcol_Default_Text,Short)
        Me.Adapter.InsertCommand.Parameters(8).Value = CType(epcol_Default_Int,Boolean)
        If (epcol_Default_Real Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(epcol_Default_Real,String)
        End If
        If (epcol_Regex Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(10).Value = CType(epcol_Regex,String)
        End If
        Me.Adapter.InsertCommand.Parameters(11).Value = CType(epcol_Required,Byte)
        Me.Adapter.InsertCommand.Parameters(12).Value = CType(epcol_Frontend_en,Single)
        If (epcol_Frontend_ln_0 Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(13).Value = CType(epcol_Frontend_ln_0,String)
        End If
        If (epcol_Frontend_ln_1.HasValue = true) Then
            Me.Adapter.InsertCommand.Parameters(14).Value = CType(epcol_Frontend_ln_1.Value,Short)
        Else
            Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
        End If
        If (epcol_Backend_en Is Nothing) Then
            Throw New Global.System.ArgumentNullException("epcol_Backend_en")
        Else
            Me.Adapter.InsertCommand.Parameters(15).Value = CType(epcol_Backend_en,String)
        End If
        If (epcol_Backend_ln_0 Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(16).Value = CType(epcol_Backend_ln_0,String)
        End If
        Me.Adapter.InsertCommand.Parameters(17).Value = CType(epcol_Backend_ln_1,Single)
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
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Function Update15(ByVal epcol_epsec_ID As String, ByVal epcol_Order As Global.System.Nullable(Of Integer), ByVal epcol_Width As Global.System.Nullable(Of Single), ByVal epcol_Type As Global.System.Nullable(Of Byte), ByVal epcol_ValidationType As Single, ByVal epcol_Min As Byte, ByVal epcol_Max As Short, ByVal epcol_Default_Text As Short, ByVal epcol_Default_Int As Boolean, ByVal epcol_Default_Real As String, ByVal epcol_Regex As String, ByVal epcol_Required As Byte, ByVal epcol_Frontend_en As Single, ByVal epcol_Frontend_ln_0 As String, ByVal epcol_Frontend_ln_1 As Global.System.Nullable(Of Short), ByVal epcol_Backend_en As String, ByVal epcol_Backend_ln_0 As String, ByVal epcol_Backend_ln_1 As Single, ByVal Original_epcol_PriKey As Long, ByVal Original_epcol_epsec_ID As String, ByVal Original_epcol_Order As Global.System.Nullable(Of Integer), ByVal Original_epcol_Width As Global.System.Nullable(Of Single), ByVal Original_epcol_Type As Global.System.Nullable(Of Byte), ByVal Original_epcol_ValidationType As Single, ByVal Original_epcol_Min As Byte, ByVal Original_epcol_Max As Short, ByVal Original_epcol_Default_Text As Short, ByVal Original_epcol_Default_Int As Boolean, ByVal Original_epcol_Default_Real As String, ByVal Original_epcol_Regex As String, ByVal Original_epcol_Required As Byte, ByVal Original_epcol_Frontend_en As Single, ByVal Original_epcol_Frontend_ln_0 As String, ByVal Original_epcol_Frontend_ln_1 As Global.System.Nullable(Of Short), ByVal Original_epcol_Backend_en As String, ByVal Original_epcol_Backend_ln_0 As String, ByVal Original_epcol_Backend_ln_1 As Single, ByVal epcol_PriKey As Long) As Integer
        If (epcol_epsec_ID Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(0).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(epcol_epsec_ID,String)
        End If
        If (epcol_Order.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(epcol_Order.Value,Integer)
        Else
            Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
        End If
        If (epcol_Width.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(epcol_Width.Value,Single)
        Else
            Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
        End If
        If (epcol_Type.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(epcol_Type.Value,Byte)
        Else
            Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
        End If
        Me.Adapter.UpdateCommand.Parameters(4).Value = CType(epcol_ValidationType,Single)
        Me.Adapter.UpdateCommand.Parameters(5).Value = CType(epcol_Min,Byte)
        Me.Adapter.UpdateCommand.Parameters(6).Value = CType(epcol_Max,Short)
        Me.Adapter.UpdateCommand.Parameters(7).Value = CType(epcol_Default_Text,Short)
        Me.Adapter.UpdateCommand.Parameters(8).Value = CType(epcol_Default_Int,Boolean)
        If (epcol_Default_Real Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(epcol_Default_Real,String)
        End If
        If (epcol_Regex Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(epcol_Regex,String)
        End If
        Me.Adapter.UpdateCommand.Parameters(11).Value = CType(epcol_Required,Byte)
        Me.Adapter.UpdateCommand.Parameters(12).Value = CType(epcol_Frontend_en,Single)
        If (epcol_Frontend_ln_0 Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(epcol_Frontend_ln_0,String)
        End If
        If (epcol_Frontend_ln_1.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(epcol_Frontend_ln_1.Value,Short)
        Else
            Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
        End If
        If (epcol_Backend_en Is Nothing) Then
            Throw New Global.System.ArgumentNullException("epcol_Backend_en")
        Else
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(epcol_Backend_en,String)
        End If
        If (epcol_Backend_ln_0 Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(epcol_Backend_ln_0,String)
        End If
        Me.Adapter.UpdateCommand.Parameters(17).Value = CType(epcol_Backend_ln_1,Single)
        Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Original_epcol_PriKey,Long)
        If (Original_epcol_epsec_ID Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Original_epcol_epsec_ID,String)
        End If
        If (Original_epcol_Order.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Original_epcol_Order.Value,Integer)
        Else
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
        End If
        If (Original_epcol_Width.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(23).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Original_epcol_Width.Value,Single)
        Else
            Me.Adapter.UpdateCommand.Parameters(23).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
        End If
        If (Original_epcol_Type.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(25).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Original_epcol_Type.Value,Byte)
        Else
            Me.Adapter.UpdateCommand.Parameters(25).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
        End If
        Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Original_epcol_ValidationType,Single)
        Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Original_epcol_Min,Byte)
        Me.Adapter.UpdateCommand.Parameters(29).Value = CType(Original_epcol_Max,Short)
        Me.Adapter.UpdateCommand.Parameters(30).Value = CType(Original_epcol_Default_Text,Short)
        Me.Adapter.UpdateCommand.Parameters(31).Value = CType(Original_epcol_Default_Int,Boolean)
        If (Original_epcol_Default_Real Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(32).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(33).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(32).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(33).Value = CType(Original_epcol_Default_Real,String)
        End If
        If (Original_epcol_Regex Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(34).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(35).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(34).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(35).Value = CType(Original_epcol_Regex,String)
        End If
        Me.Adapter.UpdateCommand.Parameters(36).Value = CType(Original_epcol_Required,Byte)
        Me.Adapter.UpdateCommand.Parameters(37).Value = CType(Original_epcol_Frontend_en,Single)
        If (Original_epcol_Frontend_ln_0 Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(38).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(39).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(38).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(39).Value = CType(Original_epcol_Frontend_ln_0,String)
        End If
        If (Original_epcol_Frontend_ln_1.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(40).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(41).Value = CType(Original_epcol_Frontend_ln_1.Value,Short)
        Else
            Me.Adapter.UpdateCommand.Parameters(40).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(41).Value = Global.System.DBNull.Value
        End If
        If (Original_epcol_Backend_en Is Nothing) Then
            Throw New Global.System.ArgumentNullException("Original_epcol_Backend_en")
        Else
            Me.Adapter.UpdateCommand.Parameters(42).Value = CType(Original_epcol_Backend_en,String)
        End If
        If (Original_epcol_Backend_ln_0 Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(43).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(44).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(43).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(44).Value = CType(Original_epcol_Backend_ln_0,String)
        End If
        Me.Adapter.UpdateCommand.Parameters(45).Value = CType(Original_epcol_Backend_ln_1,Single)
        Me.Adapter.UpdateCommand.Parameters(46).Value = CType(epcol_PriKey,Long)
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
    
    <Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Function Update18(ByVal epcol_epsec_ID As String, ByVal epcol_Order As Global.System.Nullable(Of Integer), ByVal epcol_Width As Global.System.Nullable(Of Single), ByVal epcol_Type As Global.System.Nullable(Of Byte), ByVal epcol_ValidationType As Single, ByVal epcol_Min As Byte, ByVal epcol_Max As Short, ByVal epcol_Default_Text As Short, ByVal epcol_Default_Int As Boolean, ByVal epcol_Default_Real As String, ByVal epcol_Regex As String, ByVal epcol_Required As Byte, ByVal epcol_Frontend_en As Single, ByVal epcol_Frontend_ln_0 As String, ByVal epcol_Frontend_ln_1 As Global.System.Nullable(Of Short), ByVal epcol_Backend_en As String, ByVal epcol_Backend_ln_0 As String, ByVal epcol_Backend_ln_1 As Single, ByVal Original_epcol_PriKey As Long, ByVal Original_epcol_epsec_ID As String, ByVal Original_epcol_Order As Global.System.Nullable(Of Integer), ByVal Original_epcol_Width As Global.System.Nullable(Of Single), ByVal Original_epcol_Type As Global.System.Nullable(Of Byte), ByVal Original_epcol_ValidationType As Single, ByVal Original_epcol_Min As Byte, ByVal Original_epcol_Max As Short, ByVal Original_epcol_Default_Text As Short, ByVal Original_epcol_Default_Int As Boolean, ByVal Original_epcol_Default_Real As String, ByVal Original_epcol_Regex As String, ByVal Original_epcol_Required As Byte, ByVal Original_epcol_Frontend_en As Single, ByVal Original_epcol_Frontend_ln_0 As String, ByVal Original_epcol_Frontend_ln_1 As Global.System.Nullable(Of Short), ByVal Original_epcol_Backend_en As String, ByVal Original_epcol_Backend_ln_0 As String, ByVal Original_epcol_Backend_ln_1 As Single) As Integer
        Return Me.Update15(epcol_epsec_ID, epcol_Order, epcol_Width, epcol_Type, epcol_ValidationType, epcol_Min, epcol_Max, epcol_Default_Text, epcol_Default_Int, epcol_Default_Real, epcol_Regex, epcol_Required, epcol_Frontend_en, epcol_Frontend_ln_0, epcol_Frontend_ln_1, epcol_Backend_en, epcol_Backend_ln_0, epcol_Backend_ln_1, Original_epcol_PriKey, Original_epcol_epsec_ID, Original_epcol_Order, Original_epcol_Width, Original_epcol_Type, Original_epcol_ValidationType, Original_epcol_Min, Original_epcol_Max, Original_epcol_Default_Text, Original_epcol_Default_Int, Original_epcol_Default_Real, Original_epcol_Regex, Original_epcol_Required, Original_epcol_Frontend_en, Original_epcol_Frontend_ln_0, Original_epcol_Frontend_ln_1, Original_epcol_Backend_en, Original_epcol_Backend_ln_0, Original_epcol_Backend_ln_1, Original_epcol_PriKey)
    End Function
End Class
