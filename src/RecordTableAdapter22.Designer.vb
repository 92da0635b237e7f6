Option Strict Off
Option Explicit On

'''<summary>
'''Represents the connection and commands used to retrieve and save data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.ComponentModel.DataObjectAttribute(true),  _
 Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
Public NotInheritable Class RecordTableAdapter22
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
    
    Protected Friend Function GetDataAdapter() As Global.System.Data.SqlClient.SqlDataAdapter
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
        If (Not (Me.GetDataAdapter().InsertCommand) Is Nothing) Then
            Me.GetDataAdapter().InsertCommand.Connection = value
        End If
        If (Not (Me.GetDataAdapter().DeleteCommand) Is Nothing) Then
            Me.GetDataAdapter().DeleteCommand.Connection = value
        End If
        If (Not (Me.GetDataAdapter().UpdateCommand) Is Nothing) Then
            Me.GetDataAdapter().UpdateCommand.Connection = value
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
        If ((Not (Me.GetDataAdapter()) Is Nothing)  _
                    AndAlso (Not (Me.GetDataAdapter().DeleteCommand) Is Nothing)) Then
            Me.GetDataAdapter().DeleteCommand.Transaction = Me._transaction
        End If
        If ((Not (Me.GetDataAdapter()) Is Nothing)  _
                    AndAlso (Not (Me.GetDataAdapter().InsertCommand) Is Nothing)) Then
            Me.GetDataAdapter().InsertCommand.Transaction = Me._transaction
        End If
        If ((Not (Me.GetDataAdapter()) Is Nothing)  _
                    AndAlso (Not (Me.GetDataAdapter().UpdateCommand) Is Nothing)) Then
            Me.GetDataAdapter().UpdateCommand.Transaction = Me._transaction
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
        tableMapping.SourceTable = "ProductImages"
        tableMapping.DataSetTable = "Products"
        tableMapping.ColumnMappings.Add("PRD_ID", "PRD_ID")
        tableMapping.ColumnMappings.Add("PRD_SPECIFICATIONID", "PRD_SPECIFICATIONID")
        tableMapping.ColumnMappings.Add("PRD_REFURL", "PRD_REFURL")
        tableMapping.ColumnMappings.Add("PRD_MANUFACTURERURL", "PRD_MANUFACTURERURL")
        tableMapping.ColumnMappings.Add("PRD_ESD", "PRD_ESD")
        tableMapping.ColumnMappings.Add("PRD_ESDDAYS", "PRD_ESDDAYS")
        tableMapping.ColumnMappings.Add("PRD_RRP", "PRD_RRP")
        tableMapping.ColumnMappings.Add("PRD_DEFAULTWGT", "PRD_DEFAULTWGT")
        Me._adapter.TableMappings.Add(tableMapping)
        Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
        Me._adapter.DeleteCommand.Connection = Me.GetConnection()
        Me._adapter.DeleteCommand.CommandText = "DELETE FROM [tblNorleviaProducts] WHERE (([PRD_ID] = @Original_PRD_ID) AND ((@IsN"& _ 
            "ull_PRD_SPECIFICATIONID = 1 AND [PRD_SPECIFICATIONID] IS NULL) OR ([PRD_SPECIFIC"& _ 
            "ATIONID] = @Original_PRD_SPECIFICATIONID)) AND ((@IsNull_PRD_REFURL = 1 AND [PRD"& _ 
            "_REFURL] IS NULL) OR ([PRD_REFURL] = @Original_PRD_REFURL)) AND ((@IsNull_PRD_MA"& _ 
            "NUFACTURERURL = 1 AND [PRD_MANUFACTURERURL] IS NULL) OR ([PRD_MANUFACTURERURL] ="& _ 
            " @Original_PRD_MANUFACTURERURL)) AND ((@IsNull_PRD_ESD = 1 AND [PRD_ESD] IS NULL"& _ 
            ") OR ([PRD_ESD] = @Original_PRD_ESD)) AND ((@IsNull_PRD_ESDDAYS = 1 AND [PRD_ESD"& _ 
            "DAYS] IS NULL) OR ([PRD_ESDDAYS] = @Original_PRD_ESDDAYS)) AND ((@IsNull_PRD_RRP"& _ 
            " = 1 AND [PRD_RRP] IS NULL) OR ([PRD_RRP] = @Original_PRD_RRP)) AND ((@IsNull_PR"& _ 
            "D_DEFAULTWGT = 1 AND [PRD_DEFAULTWGT] IS NULL) OR ([PRD_DEFAULTWGT] = @Original_"& _ 
            "PRD_DEFAULTWGT)))"
        Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PRD_ID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PRD_ID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_PRD_SPECIFICATIONID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PRD_SPECIFICATIONID", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PRD_SPECIFICATIONID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PRD_SPECIFICATIONID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_PRD_REFURL", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PRD_REFURL", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PRD_REFURL", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PRD_REFURL", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_PRD_MANUFACTURERURL", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PRD_MANUFACTURERURL", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PRD_MANUFACTURERURL", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PRD_MANUFACTURERURL", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_PRD_ESD", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PRD_ESD", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PRD_ESD", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PRD_ESD", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_PRD_ESDDAYS", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PRD_ESDDAYS", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PRD_ESDDAYS", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PRD_ESDDAYS", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_PRD_RRP", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PRD_RRP", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PRD_RRP", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PRD_RRP", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_PRD_DEFAULTWGT", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PRD_DEFAULTWGT", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PRD_DEFAULTWGT", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PRD_DEFAULTWGT", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
        Me._adapter.InsertCommand.Connection = Me.GetConnection()
        Me._adapter.InsertCommand.CommandText = "INSERT INTO [tblNorleviaProducts] ([PRD_SPECIFICATIONID], [PRD_REFURL], [PRD_MANUF"& _ 
            "ACTURERURL], [PRD_ESD], [PRD_ESDDAYS], [PRD_RRP], [PRD_DEFAULTWGT]) VALUES (@PRD"& _ 
            "_SPECIFICATIONID, @PRD_REFURL, @PRD_MANUFACTURERURL, @PRD_ESD, "& _ 
            "@PRD_ESDDAYS, @PRD_RRP, @PRD_DEFAULTWGT)"
        Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PRD_SPECIFICATIONID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PRD_SPECIFICATIONID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PRD_REFURL", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PRD_REFURL", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PRD_MANUFACTURERURL", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PRD_MANUFACTURERURL", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PRD_ESD", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PRD_ESD", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PRD_ESDDAYS", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PRD_ESDDAYS", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PRD_RRP", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PRD_RRP", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PRD_DEFAULTWGT", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PRD_DEFAULTWGT", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
        Me._adapter.UpdateCommand.Connection = Me.GetConnection()
        Me._adapter.UpdateCommand.CommandText = "UPDATE [tblNorleviaProducts] SET [PRD_SPECIFICATIONID] = @PRD_SPECIFICATIONID, [PR"& _ 
            "D_REFURL] = @PRD_REFURL, [PRD_MANUFACTURERURL] = @PRD_MANUFACTURERURL, [PRD_ESD]"& _ 
            " = @PRD_ESD, [PRD_ESDDAYS] = @PRD_ESDDAYS, [PRD_RRP] = @PRD_RRP, [PRD_DEFAULTWGT"& _ 
            "] = @PRD_DEFAULTWGT WHERE (([PRD_ID] = @Origin"& _ 
            "al_PRD_ID) AND ((@IsNull_PRD_SPECIFICATIONID = 1 AND [PRD_SPECIFICATIONID] IS NUL"& _ 
            "L) OR ([PRD_SPECIFICATIONID] = @Original_PRD_SPECIFICATIONID)) AND ((@IsNull_PRD_"& _ 
            "REFURL = 1 AND [PRD_REFURL] IS NULL) OR ([PRD_REFURL] = @Original_PRD_REFURL)) A"& _ 
            "ND ((@IsNull_PRD_MANUFACTURERURL = 1 AND [PRD_MANUFACTURERURL] IS NULL) OR ([PRD"& _ 
            "_MANUFACTURERURL] = @Original_PRD_MANUFACTURERURL)) AND ((@IsNull_PRD_ESD = 1 AN"& _ 
            "D [PRD_ESD] IS NULL) OR ([PRD_ESD] = @Original_PRD_ESD)) AND ((@IsNull_PRD_ESDDA"& _ 
            "YS = 1 AND [PRD_ESDDAYS] IS NULL) OR ([PRD_ESDDAYS] = @Original_PRD_ESDDAYS)) AN"& _ 
            "D ((@IsNull_PRD_RRP = 1 AND [PRD_RRP] IS NULL) OR ([PRD_RRP] = @Original_PRD_RRP"& _ 
            ")) AND ((@IsNull_PRD_DEFAULTWGT = 1 AND [PRD_DEFAULTWGT] IS NULL) OR ([PRD_DEFAUL"& _ 
            "TWGT] = @Original_PRD_DEFAULTWGT)))"& _ 
            "; SELECT PRD_ID, PRD_SPECIFICATIONID, PRD_REFURL, PRD_MANUFACTURERURL, PRD_ESD, "& _ 
            "PRD_ESDDAYS, PRD_RRP, PRD_DEFAULTWGT FROM tblNorleviaProducts WHER"& _ 
            "E (PRD_ID = @Select_PRD_ID)"
        Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PRD_SPECIFICATIONID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PRD_SPECIFICATIONID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PRD_REFURL", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PRD_REFURL", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PRD_MANUFACTURERURL", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PRD_MANUFACTURERURL", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PRD_ESD", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PRD_ESD", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PRD_ESDDAYS", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PRD_ESDDAYS", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PRD_RRP", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PRD_RRP", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PRD_DEFAULTWGT", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PRD_DEFAULTWGT", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PRD_ID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PRD_ID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_PRD_SPECIFICATIONID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PRD_SPECIFICATIONID", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PRD_SPECIFICATIONID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PRD_SPECIFICATIONID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_PRD_REFURL", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PRD_REFURL", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PRD_REFURL", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PRD_REFURL", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_PRD_MANUFACTURERURL", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PRD_MANUFACTURERURL", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PRD_MANUFACTURERURL", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PRD_MANUFACTURERURL", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_PRD_ESD", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PRD_ESD", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PRD_ESD", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PRD_ESD", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_PRD_ESDDAYS", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PRD_ESDDAYS", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PRD_ESDDAYS", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PRD_ESDDAYS", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_PRD_RRP", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PRD_RRP", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PRD_RRP", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PRD_RRP", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_PRD_DEFAULTWGT", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PRD_DEFAULTWGT", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PRD_DEFAULTWGT", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PRD_DEFAULTWGT", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Select_PRD_ID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "PRD_ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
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
        Me._commandCollection(0).CommandText = "SELECT PRD_ID, PRD_SPECIFICATIONID, PRD_REFURL, PRD_MANUFACTURERURL, PRD_ESD, PR"& _ 
            "D_ESDDAYS, PRD_RRP, PRD_DEFAULTWGT FROM tblNorleviaProducts"
        Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
    Public Function FillTable(ByVal dataTable As NorlaZo.dsAdapters.RecordDataTable12) As Integer
        Me.GetDataAdapter().SelectCommand = Me.GetCommands()(0)
        If (Me.GetClearBeforeFill() = true) Then
            dataTable.Clear
        End If
        Dim returnValue As Integer = Me.GetDataAdapter().Fill(dataTable)
        Return returnValue
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
    Public Function GetData() As NorlaZo.dsAdapters.RecordDataTable12
        Me.GetDataAdapter().SelectCommand = Me.GetCommands()(0)
        Dim dataTable As NorlaZo.dsAdapters.RecordDataTable12 = New NorlaZo.dsAdapters.RecordDataTable12()
        Me.GetDataAdapter().Fill(dataTable)
        Return dataTable
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Function UpdateTable(ByVal dataTable As NorlaZo.dsAdapters.RecordDataTable12) As Integer
        Return Me.GetDataAdapter().Update(dataTable)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Function UpdateDataSet(ByVal dataSet As NorlaZo.dsAdapters) As Integer
        Return Me.GetDataAdapter().Update(dataSet, "Products")
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Function UpdateRow(ByVal dataRow As Global.System.Data.DataRow) As Integer
        Return Me.GetDataAdapter().Update(New Global.System.Data.DataRow() {dataRow})
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Function UpdateRows(ByVal dataRows() As Global.System.Data.DataRow) As Integer
        Return Me.GetDataAdapter().Update(dataRows)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
    Public Function DeleteRecord(ByVal Original_PRD_ID As Integer, ByVal Original_PRD_SPECIFICATIONID As Global.System.Nullable(Of Integer), ByVal Original_PRD_REFURL As String, ByVal Original_PRD_MANUFACTURERURL As String, ByVal Original_PRD_ESD As Global.System.Nullable(Of Short), ByVal Original_PRD_ESDDAYS As Global.System.Nullable(Of Single), ByVal Original_PRD_RRP As Global.System.Nullable(Of Single), ByVal Original_PRD_DEFAULTWGT As String) As Integer
        Me.GetDataAdapter().DeleteCommand.Parameters(0).Value = CType(Original_PRD_ID,Integer)
        If (Original_PRD_SPECIFICATIONID.HasValue = true) Then
            Me.GetDataAdapter().DeleteCommand.Parameters(1).Value = CType(0,Object)
            Me.GetDataAdapter().DeleteCommand.Parameters(2).Value = CType(Original_PRD_SPECIFICATIONID.Value,Integer)
        Else
            Me.GetDataAdapter().DeleteCommand.Parameters(1).Value = CType(1,Object)
            Me.GetDataAdapter().DeleteCommand.Parameters(2).Value = Global.System.DBNull.Value
        End If
        If (Original_PRD_REFURL Is Nothing) Then
            Me.GetDataAdapter().DeleteCommand.Parameters(3).Value = CType(1,Object)
            Me.GetDataAdapter().DeleteCommand.Parameters(4).Value = Global.System.DBNull.Value
        Else
            Me.GetDataAdapter().DeleteCommand.Parameters(3).Value = CType(0,Object)
            Me.GetDataAdapter().DeleteCommand.Parameters(4).Value = CType(Original_PRD_REFURL,String)
        End If
        If (Original_PRD_MANUFACTURERURL Is Nothing) Then
            Me.GetDataAdapter().DeleteCommand.Parameters(5).Value = CType(1,Object)
            Me.GetDataAdapter().DeleteCommand.Parameters(6).Value = Global.System.DBNull.Value
        Else
            Me.GetDataAdapter().DeleteCommand.Parameters(5).Value = CType(0,Object)
            Me.GetDataAdapter().DeleteCommand.Parameters(6).Value = CType(Original_PRD_MANUFACTURERURL,String)
        End If
        If (Original_PRD_ESD.HasValue = true) Then
            Me.GetDataAdapter().DeleteCommand.Parameters(7).Value = CType(0,Object)
            Me.GetDataAdapter().DeleteCommand.Parameters(8).Value = CType(Original_PRD_ESD.Value,Short)
        Else
            Me.GetDataAdapter().DeleteCommand.Parameters(7).Value = CType(1,Object)
            Me.GetDataAdapter().DeleteCommand.Parameters(8).Value = Global.System.DBNull.Value
        End If
        If (Original_PRD_ESDDAYS.HasValue = true) Then
            Me.GetDataAdapter().DeleteCommand.Parameters(9).Value = CType(0,Object)
            Me.GetDataAdapter().DeleteCommand.Parameters(10).Value = CType(Original_PRD_ESDDAYS.Value,Single)
        Else
            Me.GetDataAdapter().DeleteCommand.Parameters(9).Value = CType(1,Object)
            Me.GetDataAdapter().DeleteCommand.Parameters(10).Value = Global.System.DBNull.Value
        End If
        If (Original_PRD_RRP.HasValue = true) Then
            Me.GetDataAdapter().DeleteCommand.Parameters(11).Value = CType(0,Object)
            Me.GetDataAdapter().DeleteCommand.Parameters(12).Value = CType(Original_PRD_RRP.Value,Single)
        Else
            Me.GetDataAdapter().DeleteCommand.Parameters(11).Value = CType(1,Object)
            Me.GetDataAdapter().DeleteCommand.Parameters(12).Value = Global.System.DBNull.Value
        End If
        If (Original_PRD_DEFAULTWGT Is Nothing) Then
            Me.GetDataAdapter().DeleteCommand.Parameters(13).Value = CType(1,Object)
            Me.GetDataAdapter().DeleteCommand.Parameters(14).Value = Global.System.DBNull.Value
        Else
            Me.GetDataAdapter().DeleteCommand.Parameters(13).Value = CType(0,Object)
            Me.GetDataAdapter().DeleteCommand.Parameters(14).Value = CType(Original_PRD_DEFAULTWGT,String)
        End If
        Dim previousConnectionState As Global.System.Data.ConnectionState = Me.GetDataAdapter().DeleteCommand.Connection.State
        If ((Me.GetDataAdapter().DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                    <> Global.System.Data.ConnectionState.Open) Then
            Me.GetDataAdapter().DeleteCommand.Connection.Open
        End If
        Try 
            Dim returnValue As Integer = Me.GetDataAdapter().DeleteCommand.ExecuteNonQuery
            Return returnValue
        Finally
            If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                Me.GetDataAdapter().DeleteCommand.Connection.Close
            End If
        End Try
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
    Public Function InsertRecord(ByVal PRD_SPECIFICATIONID As Global.System.Nullable(Of Integer), ByVal PRD_REFURL As String, ByVal PRD_MANUFACTURERURL As String, ByVal PRD_ESD As Global.System.Nullable(Of Short), ByVal PRD_ESDDAYS As Global.System.Nullable(Of Single), ByVal PRD_RRP As Global.System.Nullable(Of Single), ByVal PRD_DEFAULTWGT As String) As Integer
        If (PRD_SPECIFICATIONID.HasValue = true) Then
            Me.GetDataAdapter().InsertCommand.Parameters(0).Value = CType(PRD_SPECIFICATIONID.Value,Integer)
        Else
            Me.GetDataAdapter().InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
        End If
        If (PRD_REFURL Is Nothing) Then
            Me.GetDataAdapter().InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
        Else
            Me.GetDataAdapter().InsertCommand.Parameters(1).Value = CType(PRD_REFURL,String)
        End If
        If (PRD_MANUFACTURERURL Is Nothing) Then
            Me.GetDataAdapter().InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
        Else
            Me.GetDataAdapter().InsertCommand.Parameters(2).Value = CType(PRD_MANUFACTURERURL,String)
        End If
        If (PRD_ESD.HasValue = true) Then
            Me.GetDataAdapter().InsertCommand.Parameters(3).Value = CType(PRD_ESD.Value,Short)
        Else
            Me.GetDataAdapter().InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
        End If
        If (PRD_ESDDAYS.HasValue = true) Then
            Me.GetDataAdapter().InsertCommand.Parameters(4).Value = CType(PRD_ESDDAYS.Value,Single)
        Else
            Me.GetDataAdapter().InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
        End If
        If (PRD_RRP.HasValue = true) Then
            Me.GetDataAdapter().InsertCommand.Parameters(5).Value = CType(PRD_RRP.Value,Single)
        Else
            Me.GetDataAdapter().InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
        End If
        If (PRD_DEFAULTWGT Is Nothing) Then
            Me.GetDataAdapter().InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
        Else
            Me.GetDataAdapter().InsertCommand.Parameters(6).Value = CType(PRD_DEFAULTWGT,String)
        End If
        Dim previousConnectionState As Global.System.Data.ConnectionState = Me.GetDataAdapter().InsertCommand.Connection.State
        If ((Me.GetDataAdapter().InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                    <> Global.System.Data.ConnectionState.Open) Then
            Me.GetDataAdapter().InsertCommand.Connection.Open
        End If
        Try 
            Dim returnValue As Integer = Me.GetDataAdapter().InsertCommand.ExecuteNonQuery
            Return returnValue
        Finally
            If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                Me.GetDataAdapter().InsertCommand.Connection.Close
            End If
        End Try
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
    Public Function UpdateRecord(ByVal PRD_SPECIFICATIONID As Global.System.Nullable(Of Integer), ByVal PRD_REFURL As String, ByVal PRD_MANUFACTURERURL As String, ByVal PRD_ESD As Global.System.Nullable(Of Short), ByVal PRD_ESDDAYS As Global.System.Nullable(Of Single), ByVal PRD_RRP As Global.System.Nullable(Of Single), ByVal PRD_DEFAULTWGT As String, ByVal Original_PRD_ID As Integer, ByVal Original_PRD_SPECIFICATIONID As Global.System.Nullable(Of Integer), ByVal Original_PRD_REFURL As String, ByVal Original_PRD_MANUFACTURERURL As String, ByVal Original_PRD_ESD As Global.System.Nullable(Of Short), ByVal Original_PRD_ESDDAYS As Global.System.Nullable(Of Single), ByVal Original_PRD_RRP As Global.System.Nullable(Of Single), ByVal Original_PRD_DEFAULTWGT As String, ByVal Select_PRD_ID As Integer) As Integer
        If (PRD_SPECIFICATIONID.HasValue = true) Then
            Me.GetDataAdapter().UpdateCommand.Parameters(0).Value = CType(PRD_SPECIFICATIONID.Value,Integer)
        Else
            Me.GetDataAdapter().UpdateCommand.Parameters(0).Value = Global.System.DBNull.Value
        End If
        If (PRD_REFURL Is Nothing) Then
            Me.GetDataAdapter().UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
        Else
            Me.GetDataAdapter().UpdateCommand.Parameters(1).Value = CType(PRD_REFURL,String)
        End If
        If (PRD_MANUFACTURERURL Is Nothing) Then
            Me.GetDataAdapter().UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
        Else
            Me.GetDataAdapter().UpdateCommand.Parameters(2).Value = CType(PRD_MANUFACTURERURL,String)
        End If
        If (PRD_ESD.HasValue = true) Then
            Me.GetDataAdapter().UpdateCommand.Parameters(3).Value = CType(PRD_ESD.Value,Short)
        Else
            Me.GetDataAdapter().UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
        End If
        If (PRD_ESDDAYS.HasValue = true) Then
            Me.GetDataAdapter().UpdateCommand.Parameters(4).Value = CType(PRD_ESDDAYS.Value,Single)
        Else
            Me.GetDataAdapter().UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
        End If
        If (PRD_RRP.HasValue = true) Then
            Me.GetDataAdapter().UpdateCommand.Parameters(5).Value = CType(PRD_RRP.Value,Single)
        Else
            Me.GetDataAdapter().UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
        End If
        If (PRD_DEFAULTWGT Is Nothing) Then
            Me.GetDataAdapter().UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
        Else
            Me.GetDataAdapter().UpdateCommand.Parameters(6).Value = CType(PRD_DEFAULTWGT,String)
        End If
        Me.GetDataAdapter().UpdateCommand.Parameters(7).Value = CType(Original_PRD_ID,Integer)
        If (Original_PRD_SPECIFICATIONID.HasValue = true) Then
            Me.GetDataAdapter().UpdateCommand.Parameters(8).Value = CType(0,Object)
            Me.GetDataAdapter().UpdateCommand.Parameters(9).Value = CType(Original_PRD_SPECIFICATIONID.Value,Integer)
        Else
            Me.GetDataAdapter().UpdateCommand.Parameters(8).Value = CType(1,Object)
            Me.GetDataAdapter().UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
        End If
        If (Original_PRD_REFURL Is Nothing) Then
            Me.GetDataAdapter().UpdateCommand.Parameters(10).Value = CType(1,Object)
            Me.GetDataAdapter().UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
        Else
            Me.GetDataAdapter().UpdateCommand.Parameters(10).Value = CType(0,Object)
            Me.GetDataAdapter().UpdateCommand.Parameters(11).Value = CType(Original_PRD_REFURL,String)
        End If
        If (Original_PRD_MANUFACTURERURL Is Nothing) Then
            Me.GetDataAdapter().UpdateCommand.Parameters(12).Value = CType(1,Object)
            Me.GetDataAdapter().UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
        Else
            Me.GetDataAdapter().UpdateCommand.Parameters(12).Value = CType(0,Object)
            Me.GetDataAdapter().UpdateCommand.Parameters(13).Value = CType(Original_PRD_MANUFACTURERURL,String)
        End If
        If (Original_PRD_ESD.HasValue = true) Then
            Me.GetDataAdapter().UpdateCommand.Parameters(14).Value = CType(0,Object)
            Me.GetDataAdapter().UpdateCommand.Parameters(15).Value = CType(Original_PRD_ESD.Value,Short)
        Else
            Me.GetDataAdapter().UpdateCommand.Parameters(14).Value = CType(1,Object)
            Me.GetDataAdapter().UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
        End If
        If (Original_PRD_ESDDAYS.HasValue = true) Then
            Me.GetDataAdapter().UpdateCommand.Parameters(16).Value = CType(0,Object)
            Me.GetDataAdapter().UpdateCommand.Parameters(17).Value = CType(Original_PRD_ESDDAYS.Value,Single)
        Else
            Me.GetDataAdapter().UpdateCommand.Parameters(16).Value = CType(1,Object)
            Me.GetDataAdapter().UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
        End If
        If (Original_PRD_RRP.HasValue = true) Then
            Me.GetDataAdapter().UpdateCommand.Parameters(18).Value = CType(0,Object)
            Me.GetDataAdapter().UpdateCommand.Parameters(19).Value = CType(Original_PRD_RRP.Value,Single)
        Else
            Me.GetDataAdapter().UpdateCommand.Parameters(18).Value = CType(1,Object)
            Me.GetDataAdapter().UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
        End If
        If (Original_PRD_DEFAULTWGT Is Nothing) Then
            Me.GetDataAdapter().UpdateCommand.Parameters(20).Value = CType(1,Object)
            Me.GetDataAdapter().UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
        Else
            Me.GetDataAdapter().UpdateCommand.Parameters(20).Value = CType(0,Object)
            Me.GetDataAdapter().UpdateCommand.Parameters(21).Value = CType(Original_PRD_DEFAULTWGT,String)
        End If
        Me.GetDataAdapter().UpdateCommand.Parameters(22).Value = CType(Select_PRD_ID,Integer)
        Dim previousConnectionState As Global.System.Data.ConnectionState = Me.GetDataAdapter().UpdateCommand.Connection.State
        If ((Me.GetDataAdapter().UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                    <> Global.System.Data.ConnectionState.Open) Then
            Me.GetDataAdapter().UpdateCommand.Connection.Open
        End If
        Try 
            Dim returnValue As Integer = Me.GetDataAdapter().UpdateCommand.ExecuteNonQuery
            Return returnValue
        Finally
            If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                Me.GetDataAdapter().UpdateCommand.Connection.Close
            End If
        End Try
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
    Public Function UpdateRecordCompact(ByVal PRD_SPECIFICATIONID As Global.System.Nullable(Of Integer), ByVal PRD_REFURL As String, ByVal PRD_MANUFACTURERURL As String, ByVal PRD_ESD As Global.System.Nullable(Of Short), ByVal PRD_ESDDAYS As Global.System.Nullable(Of Single), ByVal PRD_RRP As Global.System.Nullable(Of Single), ByVal PRD_DEFAULTWGT As String, ByVal Original_PRD_ID As Integer, ByVal Original_PRD_SPECIFICATIONID As Global.System.Nullable(Of Integer), ByVal Original_PRD_REFURL As String, ByVal Original_PRD_MANUFACTURERURL As String, ByVal Original_PRD_ESD As Global.System.Nullable(Of Short), ByVal Original_PRD_ESDDAYS As Global.System.Nullable(Of Single), ByVal Original_PRD_RRP As Global.System.Nullable(Of Single), ByVal Original_PRD_DEFAULTWGT As String) As Integer
        Return Me.UpdateRecord(PRD_SPECIFICATIONID, PRD_REFURL, PRD_MANUFACTURERURL, PRD_ESD, PRD_ESDDAYS, PRD_RRP, PRD_DEFAULTWGT, Original_PRD_ID, Original_PRD_SPECIFICATIONID, Original_PRD_REFURL, Original_PRD_MANUFACTURERURL, Original_PRD_ESD, Original_PRD_ESDDAYS, Original_PRD_RRP, Original_PRD_DEFAULTWGT, Original_PRD_ID)
    End Function
End Class
