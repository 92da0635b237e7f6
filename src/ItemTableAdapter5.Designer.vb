Option Strict Off
Option Explicit On

'''<summary>
'''Represents the connection and commands used to retrieve and save data.
'''</summary>
<Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
    ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
 Global.System.ComponentModel.DataObjectAttribute(true)>  _
Public NotInheritable Class ItemTableAdapter5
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
    
    Protected Friend ReadOnly Property DataAdapter() As Global.System.Data.SqlClient.SqlDataAdapter
        Get
            If (IsNothing(Me._adapter) = true) Then
                Me.InitAdapter
            End If
            Return Me._adapter
        End Get
    End Property
    
    Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
        Get
            If (IsNothing(Me._connection) = true) Then
                Me.InitConnection
            End If
            Return Me._connection
        End Get
        Set
            Me._connection = value
            If (IsNothing(Me.DataAdapter.InsertCommand) = false) Then
                Me.DataAdapter.InsertCommand.Connection = value
            End If
            If (IsNothing(Me.DataAdapter.DeleteCommand) = false) Then
                Me.DataAdapter.DeleteCommand.Connection = value
            End If
            If (IsNothing(Me.DataAdapter.UpdateCommand) = false) Then
                Me.DataAdapter.UpdateCommand.Connection = value
            End If
            Dim i As Integer = 0
            Do While (i < Me.Commands.Length)
                If (IsNothing(Me.Commands(i)) = false) Then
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
            If ((IsNothing(Me.DataAdapter) = false)  _
                        AndAlso (IsNothing(Me.DataAdapter.DeleteCommand) = false)) Then
                Me.DataAdapter.DeleteCommand.Transaction = Me._transaction
            End If
            If ((IsNothing(Me.DataAdapter) = false)  _
                        AndAlso (IsNothing(Me.DataAdapter.InsertCommand) = false)) Then
                Me.DataAdapter.InsertCommand.Transaction = Me._transaction
            End If
            If ((IsNothing(Me.DataAdapter) = false)  _
                        AndAlso (IsNothing(Me.DataAdapter.UpdateCommand) = false)) Then
                Me.DataAdapter.UpdateCommand.Transaction = Me._transaction
            End If
        End Set
    End Property
    
    Protected ReadOnly Property Commands() As Global.System.Data.SqlClient.SqlCommand()
        Get
            If (IsNothing(Me._commandCollection) = true) Then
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
        tableMapping.SourceTable = "Table"
        tableMapping.DataSetTable = "tblNorleviaLinks"
        tableMapping.ColumnMappings.Add("lnk_ID", "lnk_ID")
        tableMapping.ColumnMappings.Add("lnk_intSystemCode", "lnk_intSystemCode")
        tableMapping.ColumnMappings.Add("lnk_intForeignID", "lnk_intForeignID")
        tableMapping.ColumnMappings.Add("lnk_intLangID", "lnk_intLangID")
        tableMapping.ColumnMappings.Add("lnk_nvrShortUrl", "lnk_nvrShortUrl")
        tableMapping.ColumnMappings.Add("lnk_nvrRealUrl", "lnk_nvrRealUrl")
        tableMapping.ColumnMappings.Add("lnk_nvrDataArguments", "lnk_nvrDataArguments")
        tableMapping.ColumnMappings.Add("lnk_nvrArgumentsDescription", "lnk_nvrArgumentsDescription")
        tableMapping.ColumnMappings.Add("lnk_nvrTitle", "lnk_nvrTitle")
        tableMapping.ColumnMappings.Add("lnk_bitDefaultPage", "lnk_bitDefaultPage")
        tableMapping.ColumnMappings.Add("lnk_bitShowMenus", "lnk_bitShowMenus")
        tableMapping.ColumnMappings.Add("lnk_intMasterStyleID", "lnk_intMasterStyleID")
        tableMapping.ColumnMappings.Add("lnk_dtmDateTime", "lnk_dtmDateTime")
        Me._adapter.TableMappings.Add(tableMapping)
        Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
        Me._adapter.DeleteCommand.Connection = Me.Connection
        Me._adapter.DeleteCommand.CommandText = "DELETE FROM [tblNorleviaLinks] WHERE (([lnk_ID] = @Original_lnk_ID)"& _ 
            " AND ((@IsNull_lnk_intSystemCode = 1 AND [lnk_intSystemCode] IS NULL) OR ([lnk_intSystemCode] = @Original_lnk_intSystemCode))"& _ 
            " AND ((@IsNull_lnk_intForeignID = 1 AND [lnk_intForeignID] IS NULL) OR ([lnk_intForeignID] = @Original_lnk_intForeignID))"& _ 
            " AND ((@IsNull_lnk_intLangID = 1 AND [lnk_intLangID] IS NULL) OR ([lnk_intLangID] = @Original_lnk_intLangID))"& _ 
            " AND ((@IsNull_lnk_nvrShortUrl = 1 AND [lnk_nvrShortUrl] IS NULL) OR ([lnk_nvrShortUrl] = @Original_lnk_nvrShortUrl))"& _ 
            " AND ((@IsNull_lnk_nvrRealUrl = 1 AND [lnk_nvrRealUrl] IS NULL) OR ([lnk_nvrRealUrl] = @Original_lnk_nvrRealUrl))"& _ 
            " AND ((@IsNull_lnk_nvrDataArguments = 1 AND [lnk_nvrDataArguments] IS NULL) OR ([lnk_nvrDataArguments] = @Original_lnk_nvrDataArguments))"& _ 
            " AND ((@IsNull_lnk_nvrArgumentsDescription = 1 AND [lnk_nvrArgumentsDescription] IS NULL) OR ([lnk_nvrArgumentsDescription] = @Original_lnk_nvrArgumentsDescription))"& _ 
            " AND ((@IsNull_lnk_nvrTitle = 1 AND [lnk_nvrTitle] IS NULL) OR ([lnk_nvrTitle] = @Original_lnk_nvrTitle))"& _ 
            " AND ((@IsNull_lnk_bitDefaultPage = 1 AND [lnk_bitDefaultPage] IS NULL) OR ([lnk_bitDefaultPage] = @Original_lnk_bitDefaultPage))"& _ 
            " AND ((@IsNull_lnk_bitShowMenus = 1 AND [lnk_bitShowMenus] IS NULL) OR ([lnk_bitShowMenus] = @Original_lnk_bitShowMenus))"& _ 
            " AND ((@IsNull_lnk_intMasterStyleID = 1 AND [lnk_intMasterStyleID] IS NULL) OR ([lnk_intMasterStyleID] = @Original_lnk_intMasterStyleID))"& _ 
            " AND ((@IsNull_lnk_dtmDateTime = 1 AND [lnk_dtmDateTime] IS NULL) OR ([lnk_dtmDateTime] = @Original_lnk_dtmDateTime)))"
        Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_lnk_ID", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lnk_ID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_lnk_intSystemCode", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lnk_intSystemCode", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_lnk_intSystemCode", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lnk_intSystemCode", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_lnk_intForeignID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lnk_intForeignID", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_lnk_intForeignID", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lnk_intForeignID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_lnk_intLangID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lnk_intLangID", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_lnk_intLangID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lnk_intLangID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_lnk_nvrShortUrl", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lnk_nvrShortUrl", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_lnk_nvrShortUrl", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lnk_nvrShortUrl", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_lnk_nvrRealUrl", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lnk_nvrRealUrl", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_lnk_nvrRealUrl", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lnk_nvrRealUrl", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_lnk_nvrDataArguments", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lnk_nvrDataArguments", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_lnk_nvrDataArguments", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lnk_nvrDataArguments", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_lnk_nvrArgumentsDescription", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lnk_nvrArgumentsDescription", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_lnk_nvrArgumentsDescription", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lnk_nvrArgumentsDescription", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_lnk_nvrTitle", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lnk_nvrTitle", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_lnk_nvrTitle", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lnk_nvrTitle", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_lnk_bitDefaultPage", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lnk_bitDefaultPage", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_lnk_bitDefaultPage", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lnk_bitDefaultPage", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_lnk_bitShowMenus", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lnk_bitShowMenus", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_lnk_bitShowMenus", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lnk_bitShowMenus", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_lnk_intMasterStyleID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lnk_intMasterStyleID", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_lnk_intMasterStyleID", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lnk_intMasterStyleID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_lnk_dtmDateTime", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lnk_dtmDateTime", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_lnk_dtmDateTime", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lnk_dtmDateTime", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
        Me._adapter.InsertCommand.Connection = Me.Connection
        Me._adapter.InsertCommand.CommandText = "INSERT INTO [tblNorleviaLinks] ([lnk_intSystemCode], [lnk_intForeignID], [lnk_intLa"& _ 
            "ngID], [lnk_nvrShortUrl], [lnk_nvrRealUrl], [lnk_nvrDataArguments], [lnk_nvrArgu"& _ 
            "mentsDescription], [lnk_nvrTitle], [lnk_bitDefaultPage], [lnk_bitShowMenus], [ln"& _ 
            "k_intMasterStyleID], [lnk_dtmDateTime]) VALUES (@lnk_intSystemCode, @lnk_intFore"& _ 
            "ignID, @lnk_intLangID, @lnk_nvrShortUrl, @lnk_nvrRealUrl, @lnk_nvrDataArguments,"& _ 
            " @lnk_nvrArgumentsDescription, @lnk_nvrTitle, @lnk_bitDefaultPage, @lnk_bitShowM"& _ 
            "enus, @lnk_intMasterStyleID, @lnk_dtmDateTime)"
        Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@lnk_intSystemCode", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lnk_intSystemCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@lnk_intForeignID", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lnk_intForeignID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@lnk_intLangID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lnk_intLangID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@lnk_nvrShortUrl", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lnk_nvrShortUrl", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@lnk_nvrRealUrl", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lnk_nvrRealUrl", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@lnk_nvrDataArguments", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lnk_nvrDataArguments", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@lnk_nvrArgumentsDescription", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lnk_nvrArgumentsDescription", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@lnk_nvrTitle", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lnk_nvrTitle", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@lnk_bitDefaultPage", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lnk_bitDefaultPage", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@lnk_bitShowMenus", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lnk_bitShowMenus", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@lnk_intMasterStyleID", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lnk_intMasterStyleID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@lnk_dtmDateTime", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lnk_dtmDateTime", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
        Me._adapter.UpdateCommand.Connection = Me.Connection
        Me._adapter.UpdateCommand.CommandText = "UPDATE [tblNorleviaLinks] SET [lnk_intSystemCode] = @lnk_intSystemCode, [lnk_intFo"& _ 
            "reignID] = @lnk_intForeignID, [lnk_intLangID] = @lnk_intLangID, [lnk_nvrShortUrl"& _ 
            "] = @lnk_nvrShortUrl, [lnk_nvrRealUrl] = @lnk_nvrRealUrl, [lnk_nvrDataArguments"& _ 
            "] = @lnk_nvrDataArguments, [lnk_nvrArgumentsDescription] = @lnk_nvrArgumentsDesc"& _ 
            "ription, [lnk_nvrTitle] = @lnk_nvrTitle, [lnk_bitDefaultPage] = @lnk_bitDefaultPa"& _ 
            "ge, [lnk_bitShowMenus] = @lnk_bitShowMenus, [lnk_intMasterStyleID] = @lnk_intMas"& _ 
            "terStyleID, [lnk_dtmDateTime] = @lnk_dtmDateTime WHERE (([lnk_ID] = @Original_lnk_ID)"& _ 
            " AND ((@IsNull_lnk_intSystemCode = 1 AND [lnk_intSystemCode] IS NULL) OR ([lnk_intSystemCode] = @Original_lnk_intSystemCode))"& _ 
            " AND ((@IsNull_lnk_intForeignID = 1 AND [lnk_intForeignID] IS NULL) OR ([lnk_intForeignID] = @Original_lnk_intForeignID))"& _ 
            " AND ((@IsNull_lnk_intLangID = 1 AND [lnk_intLangID] IS NULL) OR ([lnk_intLangID] = @Original_lnk_intLangID))"& _ 
            " AND ((@IsNull_lnk_nvrShortUrl = 1 AND [lnk_nvrShortUrl] IS NULL) OR ([lnk_nvrShortUrl] = @Original_lnk_nvrShortUrl))"& _ 
            " AND ((@IsNull_lnk_nvrRealUrl = 1 AND [lnk_nvrRealUrl] IS NULL) OR ([lnk_nvrRealUrl] = @Original_lnk_nvrRealUrl))"& _ 
            " AND ((@IsNull_lnk_nvrDataArguments = 1 AND [lnk_nvrDataArguments] IS NULL) OR ([lnk_nvrDataArguments] = @Original_lnk_nvrDataArguments))"& _ 
            " AND ((@IsNull_lnk_nvrArgumentsDescription = 1 AND [lnk_nvrArgumentsDescription] IS NULL) OR ([lnk_nvrArgumentsDescription] = @Original_lnk_nvrArgumentsDescription))"& _ 
            " AND ((@IsNull_lnk_nvrTitle = 1 AND [lnk_nvrTitle] IS NULL) OR ([lnk_nvrTitle] = @Original_lnk_nvrTitle))"& _ 
            " AND ((@IsNull_lnk_bitDefaultPage = 1 AND [lnk_bitDefaultPage] IS NULL) OR ([lnk_bitDefaultPage] = @Original_lnk_bitDefaultPage))"& _ 
            " AND ((@IsNull_lnk_bitShowMenus = 1 AND [lnk_bitShowMenus] IS NULL) OR ([lnk_bitShowMenus] = @Original_lnk_bitShowMenus))"& _ 
            " AND ((@IsNull_lnk_intMasterStyleID = 1 AND [lnk_intMasterStyleID] IS NULL) OR ([lnk_intMasterStyleID] = @Original_lnk_intMasterStyleID))"& _ 
            " AND ((@IsNull_lnk_dtmDateTime = 1 AND [lnk_dtmDateTime] IS NULL) OR ([lnk_dtmDateTime] = @Original_lnk_dtmDateTime)))"
        Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@lnk_intSystemCode", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lnk_intSystemCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@lnk_intForeignID", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lnk_intForeignID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@lnk_intLangID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lnk_intLangID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@lnk_nvrShortUrl", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lnk_nvrShortUrl", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@lnk_nvrRealUrl", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lnk_nvrRealUrl", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@lnk_nvrDataArguments", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lnk_nvrDataArguments", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@lnk_nvrArgumentsDescription", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lnk_nvrArgumentsDescription", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@lnk_nvrTitle", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lnk_nvrTitle", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@lnk_bitDefaultPage", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lnk_bitDefaultPage", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@lnk_bitShowMenus", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lnk_bitShowMenus", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@lnk_intMasterStyleID", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lnk_intMasterStyleID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@lnk_dtmDateTime", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lnk_dtmDateTime", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_lnk_ID", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lnk_ID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_lnk_intSystemCode", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lnk_intSystemCode", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_lnk_intSystemCode", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lnk_intSystemCode", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_lnk_intForeignID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lnk_intForeignID", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_lnk_intForeignID", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lnk_intForeignID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_lnk_intLangID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lnk_intLangID", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_lnk_intLangID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lnk_intLangID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_lnk_nvrShortUrl", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lnk_nvrShortUrl", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_lnk_nvrShortUrl", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lnk_nvrShortUrl", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_lnk_nvrRealUrl", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lnk_nvrRealUrl", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_lnk_nvrRealUrl", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lnk_nvrRealUrl", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_lnk_nvrDataArguments", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lnk_nvrDataArguments", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_lnk_nvrDataArguments", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lnk_nvrDataArguments", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_lnk_nvrArgumentsDescription", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lnk_nvrArgumentsDescription", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_lnk_nvrArgumentsDescription", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lnk_nvrArgumentsDescription", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_lnk_nvrTitle", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lnk_nvrTitle", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_lnk_nvrTitle", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lnk_nvrTitle", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_lnk_bitDefaultPage", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lnk_bitDefaultPage", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_lnk_bitDefaultPage", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lnk_bitDefaultPage", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_lnk_bitShowMenus", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lnk_bitShowMenus", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_lnk_bitShowMenus", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lnk_bitShowMenus", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_lnk_intMasterStyleID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lnk_intMasterStyleID", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_lnk_intMasterStyleID", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lnk_intMasterStyleID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_lnk_dtmDateTime", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lnk_dtmDateTime", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_lnk_dtmDateTime", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lnk_dtmDateTime", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@lnk_ID", Global.System.Data.SqlDbType.SmallInt, 2, Global.System.Data.ParameterDirection.Input, 0, 0, "lnk_ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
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
        Me._commandCollection(0).CommandText = "SELECT lnk_ID, lnk_intSystemCode, lnk_intForeignID, lnk_intLangID, lnk_nvrShortUr"& _ 
            "l, lnk_nvrRealUrl, lnk_nvrDataArguments, lnk_nvrArgumentsDescription, lnk_nvrTit"& _ 
            "le, lnk_bitDefaultPage, lnk_bitShowMenus, lnk_intMasterStyleID, lnk_dtmDateTime "& _ 
            "FROM tblNorleviaLinks"
        Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
    End Sub
    
    <Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Function Fill26(ByVal dataTable As NorlaZo.dsAdapters.ItemDataTable3) As Integer
        Me.DataAdapter.SelectCommand = Me.Commands(0)
        If (Me.GetClearBeforeFill = true) Then
            dataTable.Clear
        End If
        Dim returnValue As Integer = Me.DataAdapter.Fill(dataTable)
        Return returnValue
    End Function
    
    <Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Function GetData() As NorlaZo.dsAdapters.ItemDataTable3
        Me.DataAdapter.SelectCommand = Me.Commands(0)
        Dim dataTable As NorlaZo.dsAdapters.ItemDataTable3 = New NorlaZo.dsAdapters.ItemDataTable3()
        Me.DataAdapter.Fill(dataTable)
        Return dataTable
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Function Update30(ByVal dataTable As NorlaZo.dsAdapters.ItemDataTable3) As Integer
        Return Me.DataAdapter.Update(dataTable)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Function Update33(ByVal dataSet As NorlaZo.dsAdapters) As Integer
        Return Me.DataAdapter.Update(dataSet, "tblNorleviaLinks")
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Function Update32(ByVal dataRow As Global.System.Data.DataRow) As Integer
        Return Me.DataAdapter.Update(New Global.System.Data.DataRow() {dataRow})
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Function UpdateRows(ByVal dataRows() As Global.System.Data.DataRow) As Integer
        Return Me.DataAdapter.Update(dataRows)
    End Function
    
    <Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Function Delete(ByVal Original__lnk_ID As Short, ByVal Original__lnk_intSystemCode As Global.System.Nullable(Of Integer), ByVal Original__lnk_intForeignID As Global.System.Nullable(Of Byte), ByVal Original__lnk_intLangID As Global.System.Nullable(Of Integer), ByVal Original__lnk_nvrShortUrl As String, ByVal Original__lnk_nvrRealUrl As String, ByVal Original__lnk_nvrDataArguments As Global.System.Nullable(Of Byte), ByVal Original__lnk_nvrArgumentsDescription As String, ByVal Original__lnk_nvrTitle As String, ByVal Original__lnk_bitDefaultPage As String, ByVal Original__lnk_bitShowMenus As Global.System.Nullable(Of Date), ByVal Original__lnk_intMasterStyleID As Global.System.Nullable(Of Date), ByVal Original__lnk_dtmDateTime As String) As Integer
        Me.DataAdapter.DeleteCommand.Parameters(0).Value = CType(Original__lnk_ID,Short)
        If (Original__lnk_intSystemCode.HasValue = true) Then
            Me.DataAdapter.DeleteCommand.Parameters(1).Value = CType(0,Object)
            Me.DataAdapter.DeleteCommand.Parameters(2).Value = CType(Original__lnk_intSystemCode.Value,Integer)
        Else
            Me.DataAdapter.DeleteCommand.Parameters(1).Value = CType(1,Object)
            Me.DataAdapter.DeleteCommand.Parameters(2).Value = Global.System.DBNull.Value
        End If
        If (Original__lnk_intForeignID.HasValue = true) Then
            Me.DataAdapter.DeleteCommand.Parameters(3).Value = CType(0,Object)
            Me.DataAdapter.DeleteCommand.Parameters(4).Value = CType(Original__lnk_intForeignID.Value,Byte)
        Else
            Me.DataAdapter.DeleteCommand.Parameters(3).Value = CType(1,Object)
            Me.DataAdapter.DeleteCommand.Parameters(4).Value = Global.System.DBNull.Value
        End If
        If (Original__lnk_intLangID.HasValue = true) Then
            Me.DataAdapter.DeleteCommand.Parameters(5).Value = CType(0,Object)
            Me.DataAdapter.DeleteCommand.Parameters(6).Value = CType(Original__lnk_intLangID.Value,Integer)
        Else
            Me.DataAdapter.DeleteCommand.Parameters(5).Value = CType(1,Object)
            Me.DataAdapter.DeleteCommand.Parameters(6).Value = Global.System.DBNull.Value
        End If
        If (Original__lnk_nvrShortUrl Is Nothing) Then
            Me.DataAdapter.DeleteCommand.Parameters(7).Value = CType(1,Object)
            Me.DataAdapter.DeleteCommand.Parameters(8).Value = Global.System.DBNull.Value
        Else
            Me.DataAdapter.DeleteCommand.Parameters(7).Value = CType(0,Object)
            Me.DataAdapter.DeleteCommand.Parameters(8).Value = CType(Original__lnk_nvrShortUrl,String)
        End If
        If (Original__lnk_nvrRealUrl Is Nothing) Then
            Me.DataAdapter.DeleteCommand.Parameters(9).Value = CType(1,Object)
            Me.DataAdapter.DeleteCommand.Parameters(10).Value = Global.System.DBNull.Value
        Else
            Me.DataAdapter.DeleteCommand.Parameters(9).Value = CType(0,Object)
            Me.DataAdapter.DeleteCommand.Parameters(10).Value = CType(Original__lnk_nvrRealUrl,String)
        End If
        If (Original__lnk_nvrDataArguments.HasValue = true) Then
            Me.DataAdapter.DeleteCommand.Parameters(11).Value = CType(0,Object)
            Me.DataAdapter.DeleteCommand.Parameters(12).Value = CType(Original__lnk_nvrDataArguments.Value,Byte)
        Else
            Me.DataAdapter.DeleteCommand.Parameters(11).Value = CType(1,Object)
            Me.DataAdapter.DeleteCommand.Parameters(12).Value = Global.System.DBNull.Value
        End If
        If (Original__lnk_nvrArgumentsDescription Is Nothing) Then
            Me.DataAdapter.DeleteCommand.Parameters(13).Value = CType(1,Object)
            Me.DataAdapter.DeleteCommand.Parameters(14).Value = Global.System.DBNull.Value
        Else
            Me.DataAdapter.DeleteCommand.Parameters(13).Value = CType(0,Object)
            Me.DataAdapter.DeleteCommand.Parameters(14).Value = CType(Original__lnk_nvrArgumentsDescription,String)
        End If
        If (Original__lnk_nvrTitle Is Nothing) Then
            Me.DataAdapter.DeleteCommand.Parameters(15).Value = CType(1,Object)
            Me.DataAdapter.DeleteCommand.Parameters(16).Value = Global.System.DBNull.Value
        Else
            Me.DataAdapter.DeleteCommand.Parameters(15).Value = CType(0,Object)
            Me.DataAdapter.DeleteCommand.Parameters(16).Value = CType(Original__lnk_nvrTitle,String)
        End If
        If (Original__lnk_bitDefaultPage Is Nothing) Then
            Me.DataAdapter.DeleteCommand.Parameters(17).Value = CType(1,Object)
            Me.DataAdapter.DeleteCommand.Parameters(18).Value = Global.System.DBNull.Value
        Else
            Me.DataAdapter.DeleteCommand.Parameters(17).Value = CType(0,Object)
            Me.DataAdapter.DeleteCommand.Parameters(18).Value = CType(Original__lnk_bitDefaultPage,String)
        End If
        If (Original__lnk_bitShowMenus.HasValue = true) Then
            Me.DataAdapter.DeleteCommand.Parameters(19).Value = CType(0,Object)
            Me.DataAdapter.DeleteCommand.Parameters(20).Value = CType(Original__lnk_bitShowMenus.Value,Date)
        Else
            Me.DataAdapter.DeleteCommand.Parameters(19).Value = CType(1,Object)
            Me.DataAdapter.DeleteCommand.Parameters(20).Value = Global.System.DBNull.Value
        End If
        If (Original__lnk_intMasterStyleID.HasValue = true) Then
            Me.DataAdapter.DeleteCommand.Parameters(21).Value = CType(0,Object)
            Me.DataAdapter.DeleteCommand.Parameters(22).Value = CType(Original__lnk_intMasterStyleID.Value,Date)
        Else
            Me.DataAdapter.DeleteCommand.Parameters(21).Value = CType(1,Object)
            Me.DataAdapter.DeleteCommand.Parameters(22).Value = Global.System.DBNull.Value
        End If
        If (Original__lnk_dtmDateTime Is Nothing) Then
            Me.DataAdapter.DeleteCommand.Parameters(23).Value = CType(1,Object)
            Me.DataAdapter.DeleteCommand.Parameters(24).Value = Global.System.DBNull.Value
        Else
            Me.DataAdapter.DeleteCommand.Parameters(23).Value = CType(0,Object)
            Me.DataAdapter.DeleteCommand.Parameters(24).Value = CType(Original__lnk_dtmDateTime,String)
        End If
        Dim previousConnectionState As Global.System.Data.ConnectionState = Me.DataAdapter.DeleteCommand.Connection.State
        If ((Me.DataAdapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                    <> Global.System.Data.ConnectionState.Open) Then
            Me.DataAdapter.DeleteCommand.Connection.Open
        End If
        Try 
            Dim returnValue As Integer = Me.DataAdapter.DeleteCommand.ExecuteNonQuery
            Return returnValue
        Finally
            If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                Me.DataAdapter.DeleteCommand.Connection.Close
            End If
        End Try
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Function Insert(ByVal _lnk_intSystemCode As Global.System.Nullable(Of Integer), ByVal _lnk_intForeignID As Global.System.Nullable(Of Byte), ByVal _lnk_intLangID As Global.System.Nullable(Of Integer), ByVal _lnk_nvrShortUrl As String, ByVal _lnk_nvrRealUrl As String, ByVal _lnk_nvrDataArguments As Global.System.Nullable(Of Byte), ByVal _lnk_nvrArgumentsDescription As String, ByVal _lnk_nvrTitle As String, ByVal _lnk_bitDefaultPage As String, ByVal _lnk_bitShowMenus As Global.System.Nullable(Of Date), ByVal _lnk_intMasterStyleID As Global.System.Nullable(Of Date), ByVal _lnk_dtmDateTime As String) As Integer
        If (_lnk_intSystemCode.HasValue = true) Then
            Me.DataAdapter.InsertCommand.Parameters(0).Value = CType(_lnk_intSystemCode.Value,Integer)
        Else
            Me.DataAdapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
        End If
        If (_lnk_intForeignID.HasValue = true) Then
            Me.DataAdapter.InsertCommand.Parameters(1).Value = CType(_lnk_intForeignID.Value,Byte)
        Else
            Me.DataAdapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
        End If
        If (_lnk_intLangID.HasValue = true) Then
            Me.DataAdapter.InsertCommand.Parameters(2).Value = CType(_lnk_intLangID.Value,Integer)
        Else
            Me.DataAdapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
        End If
        If (_lnk_nvrShortUrl Is Nothing) Then
            Me.DataAdapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
        Else
            Me.DataAdapter.InsertCommand.Parameters(3).Value = CType(_lnk_nvrShortUrl,String)
        End If
        If (_lnk_nvrRealUrl Is Nothing) Then
            Me.DataAdapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
        Else
            Me.DataAdapter.InsertCommand.Parameters(4).Value = CType(_lnk_nvrRealUrl,String)
        End If
        If (_lnk_nvrDataArguments.HasValue = true) Then
            Me.DataAdapter.InsertCommand.Parameters(5).Value = CType(_lnk_nvrDataArguments.Value,Byte)
        Else
            Me.DataAdapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
        End If
        If (_lnk_nvrArgumentsDescription Is Nothing) Then
            Me.DataAdapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
        Else
            Me.DataAdapter.InsertCommand.Parameters(6).Value = CType(_lnk_nvrArgumentsDescription,String)
        End If
        If (_lnk_nvrTitle Is Nothing) Then
            Me.DataAdapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
        Else
            Me.DataAdapter.InsertCommand.Parameters(7).Value = CType(_lnk_nvrTitle,String)
        End If
        If (_lnk_bitDefaultPage Is Nothing) Then
            Me.DataAdapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
        Else
            Me.DataAdapter.InsertCommand.Parameters(8).Value = CType(_lnk_bitDefaultPage,String)
        End If
        If (_lnk_bitShowMenus.HasValue = true) Then
            Me.DataAdapter.InsertCommand.Parameters(9).Value = CType(_lnk_bitShowMenus.Value,Date)
        Else
            Me.DataAdapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
        End If
        If (_lnk_intMasterStyleID.HasValue = true) Then
            Me.DataAdapter.InsertCommand.Parameters(10).Value = CType(_lnk_intMasterStyleID.Value,Date)
        Else
            Me.DataAdapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
        End If
        If (_lnk_dtmDateTime Is Nothing) Then
            Me.DataAdapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
        Else
            Me.DataAdapter.InsertCommand.Parameters(11).Value = CType(_lnk_dtmDateTime,String)
        End If
        Dim previousConnectionState As Global.System.Data.ConnectionState = Me.DataAdapter.InsertCommand.Connection.State
        If ((Me.DataAdapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                    <> Global.System.Data.ConnectionState.Open) Then
            Me.DataAdapter.InsertCommand.Connection.Open
        End If
        Try 
            Dim returnValue As Integer = Me.DataAdapter.InsertCommand.ExecuteNonQuery
            Return returnValue
        Finally
            If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                Me.DataAdapter.InsertCommand.Connection.Close
            End If
        End Try
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
    Public Function Update(ByVal _lnk_intSystemCode As Global.System.Nullable(Of Integer), ByVal _lnk_intForeignID As Global.System.Nullable(Of Byte), ByVal _lnk_intLangID As Global.System.Nullable(Of Integer), ByVal _lnk_nvrShortUrl As String, ByVal _lnk_nvrRealUrl As String, ByVal _lnk_nvrDataArguments As Global.System.Nullable(Of Byte), ByVal _lnk_nvrArgumentsDescription As String, ByVal _lnk_nvrTitle As String, ByVal _lnk_bitDefaultPage As String, ByVal _lnk_bitShowMenus As Global.System.Nullable(Of Date), ByVal _lnk_intMasterStyleID As Global.System.Nullable(Of Date), ByVal _lnk_dtmDateTime As String, ByVal Original__lnk_ID As Short, ByVal Original__lnk_intSystemCode As Global.System.Nullable(Of Integer), ByVal Original__lnk_intForeignID As Global.System.Nullable(Of Byte), ByVal Original__lnk_intLangID As Global.System.Nullable(Of Integer), ByVal Original__lnk_nvrShortUrl As String, ByVal Original__lnk_nvrRealUrl As String, ByVal Original__lnk_nvrDataArguments As Global.System.Nullable(Of Byte), ByVal Original__lnk_nvrArgumentsDescription As String, ByVal Original__lnk_nvrTitle As String, ByVal Original__lnk_bitDefaultPage As String, ByVal Original__lnk_bitShowMenus As Global.System.Nullable(Of Date), ByVal Original__lnk_intMasterStyleID As Global.System.Nullable(Of Date), ByVal Original__lnk_dtmDateTime As String, ByVal _lnk_ID As Short) As Integer
        If (_lnk_intSystemCode.HasValue = true) Then
            Me.DataAdapter.UpdateCommand.Parameters(0).Value = CType(_lnk_intSystemCode.Value,Integer)
        Else
            Me.DataAdapter.UpdateCommand.Parameters(0).Value = Global.System.DBNull.Value
        End If
        If (_lnk_intForeignID.HasValue = true) Then
            Me.DataAdapter.UpdateCommand.Parameters(1).Value = CType(_lnk_intForeignID.Value,Byte)
        Else
            Me.DataAdapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
        End If
        If (_lnk_intLangID.HasValue = true) Then
            Me.DataAdapter.UpdateCommand.Parameters(2).Value = CType(_lnk_intLangID.Value,Integer)
        Else
            Me.DataAdapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
        End If
        If (_lnk_nvrShortUrl Is Nothing) Then
            Me.DataAdapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
        Else
            Me.DataAdapter.UpdateCommand.Parameters(3).Value = CType(_lnk_nvrShortUrl,String)
        End If
        If (_lnk_nvrRealUrl Is Nothing) Then
            Me.DataAdapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
        Else
            Me.DataAdapter.UpdateCommand.Parameters(4).Value = CType(_lnk_nvrRealUrl,String)
        End If
        If (_lnk_nvrDataArguments.HasValue = true) Then
            Me.DataAdapter.UpdateCommand.Parameters(5).Value = CType(_lnk_nvrDataArguments.Value,Byte)
        Else
            Me.DataAdapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
        End If
        If (_lnk_nvrArgumentsDescription Is Nothing) Then
            Me.DataAdapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
        Else
            Me.DataAdapter.UpdateCommand.Parameters(6).Value = CType(_lnk_nvrArgumentsDescription,String)
        End If
        If (_lnk_nvrTitle Is Nothing) Then
            Me.DataAdapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
        Else
            Me.DataAdapter.UpdateCommand.Parameters(7).Value = CType(_lnk_nvrTitle,String)
        End If
        If (_lnk_bitDefaultPage Is Nothing) Then
            Me.DataAdapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
        Else
            Me.DataAdapter.UpdateCommand.Parameters(8).Value = CType(_lnk_bitDefaultPage,String)
        End If
        If (_lnk_bitShowMenus.HasValue = true) Then
            Me.DataAdapter.UpdateCommand.Parameters(9).Value = CType(_lnk_bitShowMenus.Value,Date)
        Else
            Me.DataAdapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
        End If
        If (_lnk_intMasterStyleID.HasValue = true) Then
            Me.DataAdapter.UpdateCommand.Parameters(10).Value = CType(_lnk_intMasterStyleID.Value,Date)
        Else
            Me.DataAdapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
        End If
        If (_lnk_dtmDateTime Is Nothing) Then
            Me.DataAdapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
        Else
            Me.DataAdapter.UpdateCommand.Parameters(11).Value = CType(_lnk_dtmDateTime,String)
        End If
        Me.DataAdapter.UpdateCommand.Parameters(12).Value = CType(Original__lnk_ID,Short)
        If (Original__lnk_intSystemCode.HasValue = true) Then
            Me.DataAdapter.UpdateCommand.Parameters(13).Value = CType(0,Object)
            Me.DataAdapter.UpdateCommand.Parameters(14).Value = CType(Original__lnk_intSystemCode.Value,Integer)
        Else
            Me.DataAdapter.UpdateCommand.Parameters(13).Value = CType(1,Object)
            Me.DataAdapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
        End If
        If (Original__lnk_intForeignID.HasValue = true) Then
            Me.DataAdapter.UpdateCommand.Parameters(15).Value = CType(0,Object)
            Me.DataAdapter.UpdateCommand.Parameters(16).Value = CType(Original__lnk_intForeignID.Value,Byte)
        Else
            Me.DataAdapter.UpdateCommand.Parameters(15).Value = CType(1,Object)
            Me.DataAdapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
        End If
        If (Original__lnk_intLangID.HasValue = true) Then
            Me.DataAdapter.UpdateCommand.Parameters(17).Value = CType(0,Object)
            Me.DataAdapter.UpdateCommand.Parameters(18).Value = CType(Original__lnk_intLangID.Value,Integer)
        Else
            Me.DataAdapter.UpdateCommand.Parameters(17).Value = CType(1,Object)
            Me.DataAdapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
        End If
        If (Original__lnk_nvrShortUrl Is Nothing) Then
            Me.DataAdapter.UpdateCommand.Parameters(19).Value = CType(1,Object)
            Me.DataAdapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
        Else
            Me.DataAdapter.UpdateCommand.Parameters(19).Value = CType(0,Object)
            Me.DataAdapter.UpdateCommand.Parameters(20).Value = CType(Original__lnk_nvrShortUrl,String)
        End If
        If (Original__lnk_nvrRealUrl Is Nothing) Then
            Me.DataAdapter.UpdateCommand.Parameters(21).Value = CType(1,Object)
            Me.DataAdapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
        Else
            Me.DataAdapter.UpdateCommand.Parameters(21).Value = CType(0,Object)
            Me.DataAdapter.UpdateCommand.Parameters(22).Value = CType(Original__lnk_nvrRealUrl,String)
        End If
        If (Original__lnk_nvrDataArguments.HasValue = true) Then
            Me.DataAdapter.UpdateCommand.Parameters(23).Value = CType(0,Object)
            Me.DataAdapter.UpdateCommand.Parameters(24).Value = CType(Original__lnk_nvrDataArguments.Value,Byte)
        Else
            Me.DataAdapter.UpdateCommand.Parameters(23).Value = CType(1,Object)
            Me.DataAdapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
        End If
        If (Original__lnk_nvrArgumentsDescription Is Nothing) Then
            Me.DataAdapter.UpdateCommand.Parameters(25).Value = CType(1,Object)
            Me.DataAdapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
        Else
            Me.DataAdapter.UpdateCommand.Parameters(25).Value = CType(0,Object)
            Me.DataAdapter.UpdateCommand.Parameters(26).Value = CType(Original__lnk_nvrArgumentsDescription,String)
        End If
        If (Original__lnk_nvrTitle Is Nothing) Then
            Me.DataAdapter.UpdateCommand.Parameters(27).Value = CType(1,Object)
            Me.DataAdapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
        Else
            Me.DataAdapter.UpdateCommand.Parameters(27).Value = CType(0,Object)
            Me.DataAdapter.UpdateCommand.Parameters(28).Value = CType(Original__lnk_nvrTitle,String)
        End If
        If (Original__lnk_bitDefaultPage Is Nothing) Then
            Me.DataAdapter.UpdateCommand.Parameters(29).Value = CType(1,Object)
            Me.DataAdapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
        Else
            Me.DataAdapter.UpdateCommand.Parameters(29).Value = CType(0,Object)
            Me.DataAdapter.UpdateCommand.Parameters(30).Value = CType(Original__lnk_bitDefaultPage,String)
        End If
        If (Original__lnk_bitShowMenus.HasValue = true) Then
            Me.DataAdapter.UpdateCommand.Parameters(31).Value = CType(0,Object)
            Me.DataAdapter.UpdateCommand.Parameters(32).Value = CType(Original__lnk_bitShowMenus.Value,Date)
        Else
            Me.DataAdapter.UpdateCommand.Parameters(31).Value = CType(1,Object)
            Me.DataAdapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
        End If
        If (Original__lnk_intMasterStyleID.HasValue = true) Then
            Me.DataAdapter.UpdateCommand.Parameters(33).Value = CType(0,Object)
            Me.DataAdapter.UpdateCommand.Parameters(34).Value = CType(Original__lnk_intMasterStyleID.Value,Date)
        Else
            Me.DataAdapter.UpdateCommand.Parameters(33).Value = CType(1,Object)
            Me.DataAdapter.UpdateCommand.Parameters(34).Value = Global.System.DBNull.Value
        End If
        If (Original__lnk_dtmDateTime Is Nothing) Then
            Me.DataAdapter.UpdateCommand.Parameters(35).Value = CType(1,Object)
            Me.DataAdapter.UpdateCommand.Parameters(36).Value = Global.System.DBNull.Value
        Else
            Me.DataAdapter.UpdateCommand.Parameters(35).Value = CType(0,Object)
            Me.DataAdapter.UpdateCommand.Parameters(36).Value = CType(Original__lnk_dtmDateTime,String)
        End If
        Me.DataAdapter.UpdateCommand.Parameters(37).Value = CType(_lnk_ID,Short)
        Dim previousConnectionState As Global.System.Data.ConnectionState = Me.DataAdapter.UpdateCommand.Connection.State
        If ((Me.DataAdapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                    <> Global.System.Data.ConnectionState.Open) Then
            Me.DataAdapter.UpdateCommand.Connection.Open
        End If
        Try 
            Dim returnValue As Integer = Me.DataAdapter.UpdateCommand.ExecuteNonQuery
            Return returnValue
        Finally
            If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                Me.DataAdapter.UpdateCommand.Connection.Close
            End If
        End Try
    End Function
    
    <Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
    Public Function Update31(ByVal _lnk_intSystemCode As Global.System.Nullable(Of Integer), ByVal _lnk_intForeignID As Global.System.Nullable(Of Byte), ByVal _lnk_intLangID As Global.System.Nullable(Of Integer), ByVal _lnk_nvrShortUrl As String, ByVal _lnk_nvrRealUrl As String, ByVal _lnk_nvrDataArguments As Global.System.Nullable(Of Byte), ByVal _lnk_nvrArgumentsDescription As String, ByVal _lnk_nvrTitle As String, ByVal _lnk_bitDefaultPage As String, ByVal _lnk_bitShowMenus As Global.System.Nullable(Of Date), ByVal _lnk_intMasterStyleID As Global.System.Nullable(Of Date), ByVal _lnk_dtmDateTime As String, ByVal Original__lnk_ID As Short, ByVal Original__lnk_intSystemCode As Global.System.Nullable(Of Integer), ByVal Original__lnk_intForeignID As Global.System.Nullable(Of Byte), ByVal Original__lnk_intLangID As Global.System.Nullable(Of Integer), ByVal Original__lnk_nvrShortUrl As String, ByVal Original__lnk_nvrRealUrl As String, ByVal Original__lnk_nvrDataArguments As Global.System.Nullable(Of Byte), ByVal Original__lnk_nvrArgumentsDescription As String, ByVal Original__lnk_nvrTitle As String, ByVal Original__lnk_bitDefaultPage As String, ByVal Original__lnk_bitShowMenus As Global.System.Nullable(Of Date), ByVal Original__lnk_intMasterStyleID As Global.System.Nullable(Of Date), ByVal Original__lnk_dtmDateTime As String) As Integer
        Return Me.Update(_lnk_intSystemCode, _lnk_intForeignID, _lnk_intLangID, _lnk_nvrShortUrl, _lnk_nvrRealUrl, _lnk_nvrDataArguments, _lnk_nvrArgumentsDescription, _lnk_nvrTitle, _lnk_bitDefaultPage, _lnk_bitShowMenus, _lnk_intMasterStyleID, _lnk_dtmDateTime, Original__lnk_ID, Original__lnk_intSystemCode, Original__lnk_intForeignID, Original__lnk_intLangID, Original__lnk_nvrShortUrl, Original__lnk_nvrRealUrl, Original__lnk_nvrDataArguments, Original__lnk_nvrArgumentsDescription, Original__lnk_nvrTitle, Original__lnk_bitDefaultPage, Original__lnk_bitShowMenus, Original__lnk_intMasterStyleID, Original__lnk_dtmDateTime, Original__lnk_ID)
    End Function
End Class
