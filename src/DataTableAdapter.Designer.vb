'''<summary>
'''Represents the connection and commands used to retrieve and save data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.ComponentModel.DataObjectAttribute(true),  _
 Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
    ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
Public NotInheritable Class DataTableAdapter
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
        Do While (i < Me.GetCommands().Length)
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
        Do While (i < Me.GetCommands().Length)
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
        Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter
        Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping
        tableMapping.SourceTable = "Automation"
        tableMapping.DataSetTable = "tblNorleviaAutomation_Automation"
        tableMapping.ColumnMappings.Add("aut_intID", "aut_intID")
        tableMapping.ColumnMappings.Add("aut_strName", "aut_strName")
        tableMapping.ColumnMappings.Add("aut_strDescription", "aut_strDescription")
        tableMapping.ColumnMappings.Add("aut_strCategoryName", "aut_strCategoryName")
        tableMapping.ColumnMappings.Add("aut_strURL", "aut_strURL")
        tableMapping.ColumnMappings.Add("aut_dtVersionDate", "aut_dtVersionDate")
        tableMapping.ColumnMappings.Add("aut_sngVersionNumber", "aut_sngVersionNumber")
        tableMapping.ColumnMappings.Add("aut_intMechantID", "aut_intMechantID")
        tableMapping.ColumnMappings.Add("aut_intCredits", "aut_intCredits")
        tableMapping.ColumnMappings.Add("aut_strEmailAddress", "aut_strEmailAddress")
        tableMapping.ColumnMappings.Add("aut_strPassword", "aut_strPassword")
        tableMapping.ColumnMappings.Add("aut_strRequestKey", "aut_strRequestKey")
        tableMapping.ColumnMappings.Add("aut_strSetupURL", "aut_strSetupURL")
        tableMapping.ColumnMappings.Add("aut_strHTTPUsername", "aut_strHTTPUsername")
        tableMapping.ColumnMappings.Add("aut_strHTTPPassword", "aut_strHTTPPassword")
        tableMapping.ColumnMappings.Add("aut_strServerAPIPath", "aut_strServerAPIPath")
        tableMapping.ColumnMappings.Add("aut_strNorleviaAPIPath", "aut_strNorleviaAPIPath")
        tableMapping.ColumnMappings.Add("aut_intReleaseStatus", "aut_intReleaseStatus")
        tableMapping.ColumnMappings.Add("aut_bitNeedHTTPS", "aut_bitNeedHTTPS")
        tableMapping.ColumnMappings.Add("aut_intCategoryID", "aut_intCategoryID")
        tableMapping.ColumnMappings.Add("aut_bitTesting", "aut_bitTesting")
        tableMapping.ColumnMappings.Add("aut_sngPrice", "aut_sngPrice")
        tableMapping.ColumnMappings.Add("aut_intPriceType", "aut_intPriceType")
        tableMapping.ColumnMappings.Add("aut_dtDateCreated", "aut_dtDateCreated")
        tableMapping.ColumnMappings.Add("aut_strProductCode", "aut_strProductCode")
        tableMapping.ColumnMappings.Add("aut_dtLastDownload", "aut_dtLastDownload")
        tableMapping.ColumnMappings.Add("aut_strLastVersionDetected", "aut_strLastVersionDetected")
        tableMapping.ColumnMappings.Add("aut_strEULA", "aut_strEULA")
        tableMapping.ColumnMappings.Add("aut_strLatestVerString", "aut_strLatestVerString")
        tableMapping.ColumnMappings.Add("aut_bitAutoDelivery", "aut_bitAutoDelivery")
        tableMapping.ColumnMappings.Add("aut_strCustomFields", "aut_strCustomFields")
        tableMapping.ColumnMappings.Add("aut_intDefault", "aut_intDefault")
        Me._adapter.TableMappings.Add(tableMapping)
        Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand
        Me._adapter.DeleteCommand.Connection = Me.GetConnection
        Me._adapter.DeleteCommand.CommandText = "DELETE FROM [tblNorleviaAutomation_Automation] WHERE (([aut_intID] = @Original_aut_intID)"& _ 
            " AND ((@IsNull_aut_strName = 1 AND [aut_strName] IS NULL) OR ([aut_strName] = @Original_aut_strName))"& _ 
            " AND ((@IsNull_aut_strDescription = 1 AND [aut_strDescription] IS NULL) OR ([aut_strDescription] = @Original_aut_strDescription))"& _ 
            " AND ((@IsNull_aut_strCategoryName = 1 AND [aut_strCategoryName] IS NULL) OR ([aut_strCategoryName] = @Original_aut_strCategoryName))"& _ 
            " AND ((@IsNull_aut_strURL = 1 AND [aut_strURL] IS NULL) OR ([aut_strURL] = @Original_aut_strURL))"& _ 
            " AND ((@IsNull_aut_dtVersionDate = 1 AND [aut_dtVersionDate] IS NULL) OR ([aut_dtVersionDate] = @Original_aut_dtVersionDate))"& _ 
            " AND ((@IsNull_aut_sngVersionNumber = 1 AND [aut_sngVersionNumber] IS NULL) OR ([aut_sngVersionNumber] = @Original_aut_sngVersionNumber))"& _ 
            " AND ((@IsNull_aut_intMechantID = 1 AND [aut_intMechantID] IS NULL) OR ([aut_intMechantID] = @Original_aut_intMechantID))"& _ 
            " AND ((@IsNull_aut_intCredits = 1 AND [aut_intCredits] IS NULL) OR ([aut_intCredits] = @Original_aut_intCredits))"& _ 
            " AND ((@IsNull_aut_strEmailAddress = 1 AND [aut_strEmailAddress] IS NULL) OR ([aut_strEmailAddress] = @Original_aut_strEmailAddress))"& _ 
            " AND ((@IsNull_aut_strPassword = 1 AND [aut_strPassword] IS NULL) OR ([aut_strPassword] = @Original_aut_strPassword))"& _ 
            " AND ((@IsNull_aut_strRequestKey = 1 AND [aut_strRequestKey] IS NULL) OR ([aut_strRequestKey] = @Original_aut_strRequestKey))"& _ 
            " AND ((@IsNull_aut_strSetupURL = 1 AND [aut_strSetupURL] IS NULL) OR ([aut_strSetupURL] = @Original_aut_strSetupURL))"& _ 
            " AND ((@IsNull_aut_strHTTPUsername = 1 AND [aut_strHTTPUsername] IS NULL) OR ([aut_strHTTPUsername] = @Original_aut_strHTTPUsername))"& _ 
            " AND ((@IsNull_aut_strHTTPPassword = 1 AND [aut_strHTTPPassword] IS NULL) OR ([aut_strHTTPPassword] = @Original_aut_strHTTPPassword))"& _ 
            " AND ((@IsNull_aut_strServerAPIPath = 1 AND [aut_strServerAPIPath] IS NULL) OR ([aut_strServerAPIPath] = @Original_aut_strServerAPIPath))"& _ 
            " AND ((@IsNull_aut_strNorleviaAPIPath = 1 AND [aut_strNorleviaAPIPath] IS NULL) OR ([aut_strNorleviaAPIPath] = @Original_aut_strNorleviaAPIPath))"& _ 
            " AND ((@IsNull_aut_intReleaseStatus = 1 AND [aut_intReleaseStatus] IS NULL) OR ([aut_intReleaseStatus] = @Original_aut_intReleaseStatus))"& _ 
            " AND ((@IsNull_aut_bitNeedHTTPS = 1 AND [aut_bitNeedHTTPS] IS NULL) OR ([aut_bitNeedHTTPS] = @Original_aut_bitNeedHTTPS))"& _ 
            " AND ((@IsNull_aut_intCategoryID = 1 AND [aut_intCategoryID] IS NULL) OR ([aut_intCategoryID] = @Original_aut_intCategoryID))"& _ 
            " AND ((@IsNull_aut_bitTesting = 1 AND [aut_bitTesting] IS NULL) OR ([aut_bitTesting] = @Original_aut_bitTesting))"& _ 
            " AND ((@IsNull_aut_sngPrice = 1 AND [aut_sngPrice] IS NULL) OR ([aut_sngPrice] = @Original_aut_sngPrice))"& _ 
            " AND ((@IsNull_aut_intPriceType = 1 AND [aut_intPriceType] IS NULL) OR ([aut_intPriceType] = @Original_aut_intPriceType))"& _ 
            " AND ((@IsNull_aut_dtDateCreated = 1 AND [aut_dtDateCreated] IS NULL) OR ([aut_dtDateCreated] = @Original_aut_dtDateCreated))"& _ 
            " AND ((@IsNull_aut_strProductCode = 1 AND [aut_strProductCode] IS NULL) OR ([aut_strProductCode] = @Original_aut_strProductCode))"& _ 
            " AND ((@IsNull_aut_dtLastDownload = 1 AND [aut_dtLastDownload] IS NULL) OR ([aut_dtLastDownload] = @Original_aut_dtLastDownload))"& _ 
            " AND ((@IsNull_aut_strLastVersionDetected = 1 AND [aut_strLastVersionDetected] IS NULL) OR ([aut_strLastVersionDetected] = @Original_aut_strLastVersionDetected))"& _ 
            " AND ((@IsNull_aut_strEULA = 1 AND [aut_strEULA] IS NULL) OR ([aut_strEULA] = @Original_aut_strEULA))"& _ 
            " AND ((@IsNull_aut_strLatestVerString = 1 AND [aut_strLatestVerString] IS NULL) OR ([aut_strLatestVerString] = @Original_aut_strLatestVerString))"& _ 
            " AND ((@IsNull_aut_bitAutoDelivery = 1 AND [aut_bitAutoDelivery] IS NULL) OR ([aut_bitAutoDelivery] = @Original_aut_bitAutoDelivery))"& _ 
            " AND ((@IsNull_aut_strCustomFields = 1 AND [aut_strCustomFields] IS NULL) OR ([aut_strCustomFields] = @Original_aut_strCustomFields)))"
        Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_aut_intID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_intID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_aut_strName", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_strName", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_aut_strName", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_strName", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_aut_strDescription", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_strDescription", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_aut_strDescription", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_strDescription", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_aut_strCategoryName", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_strCategoryName", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_aut_strCategoryName", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_strCategoryName", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_aut_strURL", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_strURL", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_aut_strURL", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_strURL", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_aut_dtVersionDate", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_dtVersionDate", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_aut_dtVersionDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_dtVersionDate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_aut_sngVersionNumber", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_sngVersionNumber", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_aut_sngVersionNumber", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_sngVersionNumber", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_aut_intMechantID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_intMechantID", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_aut_intMechantID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_intMechantID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_aut_intCredits", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_intCredits", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_aut_intCredits", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_intCredits", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_aut_strEmailAddress", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_strEmailAddress", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_aut_strEmailAddress", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_strEmailAddress", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_aut_strPassword", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_strPassword", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_aut_strPassword", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_strPassword", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_aut_strRequestKey", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_strRequestKey", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_aut_strRequestKey", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_strRequestKey", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_aut_strSetupURL", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_strSetupURL", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_aut_strSetupURL", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_strSetupURL", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_aut_strHTTPUsername", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_strHTTPUsername", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_aut_strHTTPUsername", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_strHTTPUsername", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_aut_strHTTPPassword", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_strHTTPPassword", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_aut_strHTTPPassword", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_strHTTPPassword", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_aut_strServerAPIPath", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_strServerAPIPath", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_aut_strServerAPIPath", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_strServerAPIPath", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_aut_strNorleviaAPIPath", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_strNorleviaAPIPath", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_aut_strNorleviaAPIPath", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_strNorleviaAPIPath", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_aut_intReleaseStatus", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_intReleaseStatus", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_aut_intReleaseStatus", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_intReleaseStatus", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_aut_bitNeedHTTPS", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_bitNeedHTTPS", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_aut_bitNeedHTTPS", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_bitNeedHTTPS", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_aut_intCategoryID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_intCategoryID", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_aut_intCategoryID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_intCategoryID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_aut_bitTesting", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_bitTesting", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_aut_bitTesting", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_bitTesting", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_aut_sngPrice", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_sngPrice", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_aut_sngPrice", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_sngPrice", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_aut_intPriceType", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_intPriceType", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_aut_intPriceType", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_intPriceType", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_aut_dtDateCreated", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_dtDateCreated", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_aut_dtDateCreated", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_dtDateCreated", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_aut_strProductCode", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_strProductCode", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_aut_strProductCode", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_strProductCode", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_aut_dtLastDownload", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_dtLastDownload", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_aut_dtLastDownload", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_dtLastDownload", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_aut_strLastVersionDetected", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_strLastVersionDetected", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_aut_strLastVersionDetected", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_strLastVersionDetected", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_aut_strEULA", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_strEULA", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_aut_strEULA", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_strEULA", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_aut_strLatestVerString", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_strLatestVerString", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_aut_strLatestVerString", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_strLatestVerString", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_aut_bitAutoDelivery", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_bitAutoDelivery", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_aut_bitAutoDelivery", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_bitAutoDelivery", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_aut_strCustomFields", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_strCustomFields", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_aut_strCustomFields", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_strCustomFields", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand
        Me._adapter.InsertCommand.Connection = Me.GetConnection
        Me._adapter.InsertCommand.CommandText = "INSERT INTO [tblNorleviaAutomation_Automation] ([aut_strName], [aut_strDescription], [aut_strCategoryName], [aut_strURL]"& _ 
            ", [aut_dtVersionDate], [aut_sngVersionNumber], [aut_intMechantID], [aut_intCredits], [aut_strEmailAddress], [aut_strPassword]"& _ 
            ", [aut_strRequestKey], [aut_strSetupURL], [aut_strHTTPUsername], [aut_strHTTPPassword], [aut_strServerAPIPath], [aut_strNorleviaAPIPath]"& _ 
            ", [aut_intReleaseStatus], [aut_bitNeedHTTPS], [aut_intCategoryID], [aut_bitTesting], [aut_sngPrice], [aut_intPriceType]"& _ 
            ", [aut_dtDateCreated], [aut_strProductCode], [aut_dtLastDownload], [aut_strLastVersionDetected], [aut_strEULA], [aut_strLatestVerString]"& _ 
            ", [aut_bitAutoDelivery], [aut_strCustomFields]) VALUES (@aut_strName, @aut_strDescription, @aut_strCategoryName, @aut_strURL"& _ 
            ", @aut_dtVersionDate, @aut_sngVersionNumber, @aut_intMechantID, @aut_intCredits, @aut_strEmailAddress, @aut_strPassword"& _ 
            ", @aut_strRequestKey, @aut_strSetupURL, @aut_strHTTPUsername, @aut_strHTTPPassword, @aut_strServerAPIPath, @aut_strNorleviaAPIPath"& _ 
            ", @aut_intReleaseStatus, @aut_bitNeedHTTPS, @aut_intCategoryID, @aut_bitTesting, @aut_sngPrice, @aut_intPriceType"& _ 
            ", @aut_dtDateCreated, @aut_strProductCode, @aut_dtLastDownload, @aut_strLastVersionDetected, @aut_strEULA, @aut_strLatestVerString"& _ 
            ", @aut_bitAutoDelivery, @aut_strCustomFields)"
        Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@aut_strName", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_strName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@aut_strDescription", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_strDescription", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@aut_strCategoryName", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_strCategoryName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@aut_strURL", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_strURL", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@aut_dtVersionDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_dtVersionDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@aut_sngVersionNumber", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_sngVersionNumber", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@aut_intMechantID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_intMechantID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@aut_intCredits", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_intCredits", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@aut_strEmailAddress", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_strEmailAddress", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@aut_strPassword", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_strPassword", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@aut_strRequestKey", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_strRequestKey", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@aut_strSetupURL", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_strSetupURL", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@aut_strHTTPUsername", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_strHTTPUsername", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@aut_strHTTPPassword", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_strHTTPPassword", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@aut_strServerAPIPath", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_strServerAPIPath", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@aut_strNorleviaAPIPath", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_strNorleviaAPIPath", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@aut_intReleaseStatus", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_intReleaseStatus", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@aut_bitNeedHTTPS", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_bitNeedHTTPS", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@aut_intCategoryID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_intCategoryID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@aut_bitTesting", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_bitTesting", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@aut_sngPrice", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_sngPrice", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@aut_intPriceType", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_intPriceType", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@aut_dtDateCreated", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_dtDateCreated", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@aut_strProductCode", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_strProductCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@aut_dtLastDownload", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_dtLastDownload", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@aut_strLastVersionDetected", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_strLastVersionDetected", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@aut_strEULA", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_strEULA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@aut_strLatestVerString", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_strLatestVerString", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@aut_bitAutoDelivery", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_bitAutoDelivery", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@aut_strCustomFields", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_strCustomFields", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand
        Me._adapter.UpdateCommand.Connection = Me.GetConnection
        Me._adapter.UpdateCommand.CommandText = "UPDATE [tblNorleviaAutomation_Automation] SET [aut_strName] = @aut_strName, [aut_strDescription] = @aut_strDescription"& _ 
            ", [aut_strCategoryName] = @aut_strCategoryName, [aut_strURL] = @aut_strURL, [aut_dtVersionDate] = @aut_dtVersionDate"& _ 
            ", [aut_sngVersionNumber] = @aut_sngVersionNumber, [aut_intMechantID] = @aut_intMechantID, [aut_intCredits] = @aut_intCredits"& _ 
            ", [aut_strEmailAddress] = @aut_strEmailAddress, [aut_strPassword] = @aut_strPassword, [aut_strRequestKey] = @aut_strRequestKey"& _ 
            ", [aut_strSetupURL] = @aut_strSetupURL, [aut_strHTTPUsername] = @aut_strHTTPUsername, [aut_strHTTPPassword] = @aut_strHTTPPassword"& _ 
            ", [aut_strServerAPIPath] = @aut_strServerAPIPath, [aut_strNorleviaAPIPath] = @aut_strNorleviaAPIPath, [aut_intReleaseStatus] = @aut_intReleaseStatus"& _ 
            ", [aut_bitNeedHTTPS] = @aut_bitNeedHTTPS, [aut_intCategoryID] = @aut_intCategoryID, [aut_bitTesting] = @aut_bitTesting"& _ 
            ", [aut_sngPrice] = @aut_sngPrice, [aut_intPriceType] = @aut_intPriceType, [aut_dtDateCreated] = @aut_dtDateCreated"& _ 
            ", [aut_strProductCode] = @aut_strProductCode, [aut_dtLastDownload] = @aut_dtLastDownload, [aut_strLastVersionDetected] = @aut_strLastVersionDetected"& _ 
            ", [aut_strEULA] = @aut_strEULA, [aut_strLatestVerString] = @aut_strLatestVerString, [aut_bitAutoDelivery] = @aut_bitAutoDelivery"& _ 
            ", [aut_strCustomFields] = @aut_strCustomFields WHERE (([aut_intID] = @Original_aut_intID)"& _ 
            " AND ((@IsNull_aut_strName = 1 AND [aut_strName] IS NULL) OR ([aut_strName] = @Original_aut_strName))"& _ 
            " AND ((@IsNull_aut_strDescription = 1 AND [aut_strDescription] IS NULL) OR ([aut_strDescription] = @Original_aut_strDescription))"& _ 
            " AND ((@IsNull_aut_strCategoryName = 1 AND [aut_strCategoryName] IS NULL) OR ([aut_strCategoryName] = @Original_aut_strCategoryName))"& _ 
            " AND ((@IsNull_aut_strURL = 1 AND [aut_strURL] IS NULL) OR ([aut_strURL] = @Original_aut_strURL))"& _ 
            " AND ((@IsNull_aut_dtVersionDate = 1 AND [aut_dtVersionDate] IS NULL) OR ([aut_dtVersionDate] = @Original_aut_dtVersionDate))"& _ 
            " AND ((@IsNull_aut_sngVersionNumber = 1 AND [aut_sngVersionNumber] IS NULL) OR ([aut_sngVersionNumber] = @Original_aut_sngVersionNumber))"& _ 
            " AND ((@IsNull_aut_intMechantID = 1 AND [aut_intMechantID] IS NULL) OR ([aut_intMechantID] = @Original_aut_intMechantID))"& _ 
            " AND ((@IsNull_aut_intCredits = 1 AND [aut_intCredits] IS NULL) OR ([aut_intCredits] = @Original_aut_intCredits))"& _ 
            " AND ((@IsNull_aut_strEmailAddress = 1 AND [aut_strEmailAddress] IS NULL) OR ([aut_strEmailAddress] = @Original_aut_strEmailAddress))"& _ 
            " AND ((@IsNull_aut_strPassword = 1 AND [aut_strPassword] IS NULL) OR ([aut_strPassword] = @Original_aut_strPassword))"& _ 
            " AND ((@IsNull_aut_strRequestKey = 1 AND [aut_strRequestKey] IS NULL) OR ([aut_strRequestKey] = @Original_aut_strRequestKey))"& _ 
            " AND ((@IsNull_aut_strSetupURL = 1 AND [aut_strSetupURL] IS NULL) OR ([aut_strSetupURL] = @Original_aut_strSetupURL))"& _ 
            " AND ((@IsNull_aut_strHTTPUsername = 1 AND [aut_strHTTPUsername] IS NULL) OR ([aut_strHTTPUsername] = @Original_aut_strHTTPUsername))"& _ 
            " AND ((@IsNull_aut_strHTTPPassword = 1 AND [aut_strHTTPPassword] IS NULL) OR ([aut_strHTTPPassword] = @Original_aut_strHTTPPassword))"& _ 
            " AND ((@IsNull_aut_strServerAPIPath = 1 AND [aut_strServerAPIPath] IS NULL) OR ([aut_strServerAPIPath] = @Original_aut_strServerAPIPath))"& _ 
            " AND ((@IsNull_aut_strNorleviaAPIPath = 1 AND [aut_strNorleviaAPIPath] IS NULL) OR ([aut_strNorleviaAPIPath] = @Original_aut_strNorleviaAPIPath))"& _ 
            " AND ((@IsNull_aut_intReleaseStatus = 1 AND [aut_intReleaseStatus] IS NULL) OR ([aut_intReleaseStatus] = @Original_aut_intReleaseStatus))"& _ 
            " AND ((@IsNull_aut_bitNeedHTTPS = 1 AND [aut_bitNeedHTTPS] IS NULL) OR ([aut_bitNeedHTTPS] = @Original_aut_bitNeedHTTPS))"& _ 
            " AND ((@IsNull_aut_intCategoryID = 1 AND [aut_intCategoryID] IS NULL) OR ([aut_intCategoryID] = @Original_aut_intCategoryID))"& _ 
            " AND ((@IsNull_aut_bitTesting = 1 AND [aut_bitTesting] IS NULL) OR ([aut_bitTesting] = @Original_aut_bitTesting))"& _ 
            " AND ((@IsNull_aut_sngPrice = 1 AND [aut_sngPrice] IS NULL) OR ([aut_sngPrice] = @Original_aut_sngPrice))"& _ 
            " AND ((@IsNull_aut_intPriceType = 1 AND [aut_intPriceType] IS NULL) OR ([aut_intPriceType] = @Original_aut_intPriceType))"& _ 
            " AND ((@IsNull_aut_dtDateCreated = 1 AND [aut_dtDateCreated] IS NULL) OR ([aut_dtDateCreated] = @Original_aut_dtDateCreated))"& _ 
            " AND ((@IsNull_aut_strProductCode = 1 AND [aut_strProductCode] IS NULL) OR ([aut_strProductCode] = @Original_aut_strProductCode))"& _ 
            " AND ((@IsNull_aut_dtLastDownload = 1 AND [aut_dtLastDownload] IS NULL) OR ([aut_dtLastDownload] = @Original_aut_dtLastDownload))"& _ 
            " AND ((@IsNull_aut_strLastVersionDetected = 1 AND [aut_strLastVersionDetected] IS NULL) OR ([aut_strLastVersionDetected] = @Original_aut_strLastVersionDetected))"& _ 
            " AND ((@IsNull_aut_strEULA = 1 AND [aut_strEULA] IS NULL) OR ([aut_strEULA] = @Original_aut_strEULA))"& _ 
            " AND ((@IsNull_aut_strLatestVerString = 1 AND [aut_strLatestVerString] IS NULL) OR ([aut_strLatestVerString] = @Original_aut_strLatestVerString))"& _ 
            " AND ((@IsNull_aut_bitAutoDelivery = 1 AND [aut_bitAutoDelivery] IS NULL) OR ([aut_bitAutoDelivery] = @Original_aut_bitAutoDelivery))"& _ 
            " AND ((@IsNull_aut_strCustomFields = 1 AND [aut_strCustomFields] IS NULL) OR ([aut_strCustomFields] = @Original_aut_strCustomFields)));"& _ 
            " SELECT aut_intID, aut_strName, aut_strDescription, aut_strCategoryName, aut_strURL, aut_dtVersionDate, aut_sngVersionNumber"& _ 
            ", aut_intMechantID, aut_intCredits, aut_strEmailAddress, aut_strPassword, aut_strRequestKey, aut_strSetupURL, aut_strHTTPUsername"& _ 
            ", aut_strHTTPPassword, aut_strServerAPIPath, aut_strNorleviaAPIPath, aut_intReleaseStatus, aut_bitNeedHTTPS, aut_intCategoryID"& _ 
            ", aut_bitTesting, aut_sngPrice, aut_intPriceType, aut_dtDateCreated, aut_strProductCode, aut_dtLastDownload, aut_strLastVersionDetected"& _ 
            ", aut_strEULA, aut_strLatestVerString, aut_bitAutoDelivery, aut_strCustomFields, aut_intDefault"& _ 
            " FROM tblNorleviaAutomation_Automation WHERE (aut_intID = @aut_intID)"
        Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@aut_strName", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_strName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@aut_strDescription", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_strDescription", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@aut_strCategoryName", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_strCategoryName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@aut_strURL", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_strURL", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@aut_dtVersionDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_dtVersionDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@aut_sngVersionNumber", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_sngVersionNumber", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@aut_intMechantID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_intMechantID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@aut_intCredits", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_intCredits", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@aut_strEmailAddress", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_strEmailAddress", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@aut_strPassword", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_strPassword", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@aut_strRequestKey", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_strRequestKey", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@aut_strSetupURL", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_strSetupURL", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@aut_strHTTPUsername", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_strHTTPUsername", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@aut_strHTTPPassword", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_strHTTPPassword", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@aut_strServerAPIPath", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_strServerAPIPath", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@aut_strNorleviaAPIPath", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_strNorleviaAPIPath", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@aut_intReleaseStatus", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_intReleaseStatus", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@aut_bitNeedHTTPS", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_bitNeedHTTPS", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@aut_intCategoryID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_intCategoryID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@aut_bitTesting", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_bitTesting", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@aut_sngPrice", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_sngPrice", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@aut_intPriceType", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_intPriceType", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@aut_dtDateCreated", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_dtDateCreated", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@aut_strProductCode", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_strProductCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@aut_dtLastDownload", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_dtLastDownload", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@aut_strLastVersionDetected", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_strLastVersionDetected", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@aut_strEULA", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_strEULA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@aut_strLatestVerString", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_strLatestVerString", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@aut_bitAutoDelivery", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_bitAutoDelivery", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@aut_strCustomFields", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_strCustomFields", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_aut_intID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_intID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_aut_strName", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_strName", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_aut_strName", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_strName", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_aut_strDescription", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_strDescription", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_aut_strDescription", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_strDescription", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_aut_strCategoryName", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_strCategoryName", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_aut_strCategoryName", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_strCategoryName", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_aut_strURL", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_strURL", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_aut_strURL", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_strURL", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_aut_dtVersionDate", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_dtVersionDate", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_aut_dtVersionDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_dtVersionDate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_aut_sngVersionNumber", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_sngVersionNumber", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_aut_sngVersionNumber", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_sngVersionNumber", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_aut_intMechantID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_intMechantID", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_aut_intMechantID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_intMechantID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_aut_intCredits", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_intCredits", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_aut_intCredits", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_intCredits", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_aut_strEmailAddress", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_strEmailAddress", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_aut_strEmailAddress", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_strEmailAddress", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_aut_strPassword", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_strPassword", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_aut_strPassword", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_strPassword", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_aut_strRequestKey", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_strRequestKey", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_aut_strRequestKey", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_strRequestKey", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_aut_strSetupURL", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_strSetupURL", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_aut_strSetupURL", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_strSetupURL", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_aut_strHTTPUsername", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_strHTTPUsername", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_aut_strHTTPUsername", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_strHTTPUsername", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_aut_strHTTPPassword", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_strHTTPPassword", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_aut_strHTTPPassword", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_strHTTPPassword", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_aut_strServerAPIPath", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_strServerAPIPath", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_aut_strServerAPIPath", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_strServerAPIPath", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_aut_strNorleviaAPIPath", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_strNorleviaAPIPath", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_aut_strNorleviaAPIPath", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_strNorleviaAPIPath", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_aut_intReleaseStatus", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_intReleaseStatus", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_aut_intReleaseStatus", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_intReleaseStatus", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_aut_bitNeedHTTPS", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_bitNeedHTTPS", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_aut_bitNeedHTTPS", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_bitNeedHTTPS", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_aut_intCategoryID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_intCategoryID", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_aut_intCategoryID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_intCategoryID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_aut_bitTesting", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_bitTesting", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_aut_bitTesting", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_bitTesting", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_aut_sngPrice", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_sngPrice", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_aut_sngPrice", Global.System.Data.SqlDbType.Real, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_sngPrice", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_aut_intPriceType", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_intPriceType", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_aut_intPriceType", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_intPriceType", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_aut_dtDateCreated", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_dtDateCreated", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_aut_dtDateCreated", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_dtDateCreated", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_aut_strProductCode", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_strProductCode", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_aut_strProductCode", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_strProductCode", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_aut_dtLastDownload", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_dtLastDownload", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_aut_dtLastDownload", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_dtLastDownload", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_aut_strLastVersionDetected", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_strLastVersionDetected", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_aut_strLastVersionDetected", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_strLastVersionDetected", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_aut_strEULA", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_strEULA", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_aut_strEULA", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_strEULA", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_aut_strLatestVerString", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_strLatestVerString", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_aut_strLatestVerString", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_strLatestVerString", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_aut_bitAutoDelivery", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_bitAutoDelivery", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_aut_bitAutoDelivery", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_bitAutoDelivery", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_aut_strCustomFields", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_strCustomFields", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_aut_strCustomFields", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_strCustomFields", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@aut_intID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "aut_intID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitConnection()
        Me._connection = New Global.System.Data.SqlClient.SqlConnection
        Me._connection.ConnectionString = My.MySettings.Default.norleviaSQLConnectionString
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitCommandCollection()
        Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
        Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand
        Me._commandCollection(0).Connection = Me.GetConnection
        Me._commandCollection(0).CommandText = "SELECT        aut_intID, aut_strName, aut_strDescription, aut_strCategoryName, aut_strURL, aut_dtVersionDate"& _ 
            ", aut_sngVersionNumber, aut_intMechantID, aut_intCredits, aut_strEmailAddress, aut_strPassword, aut_strRequestKey"& _ 
            ", aut_strSetupURL, aut_strHTTPUsername, aut_strHTTPPassword, aut_strServerAPIPath, aut_strNorleviaAPIPath"& _ 
            ", aut_intReleaseStatus, aut_bitNeedHTTPS, aut_intCategoryID, aut_bitTesting, aut_sngPrice, aut_intPriceType"& _ 
            ", aut_dtDateCreated, aut_strProductCode, aut_dtLastDownload, aut_strLastVersionDetected, aut_strEULA"& _ 
            ", aut_strLatestVerString, aut_bitAutoDelivery, aut_strCustomFields, aut_intDefault"& _ 
            " FROM            tblNorleviaAutomation_Automation"
        Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
    Public Overloads Function Fill7(ByVal dataTable As Global.NorlaZo.dsAdapters.AdapterDataTable) As Integer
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
    Public Overloads Function GetData() As Global.NorlaZo.dsAdapters.AdapterDataTable
        Me.GetAdapter.SelectCommand = Me.GetCommands()(0)
        Dim dataTable As Global.NorlaZo.dsAdapters.AdapterDataTable = New Global.NorlaZo.dsAdapters.AdapterDataTable
        Me.GetAdapter.Fill(dataTable)
        Return dataTable
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Overloads Function UpdateTable(ByVal dataTable As Global.NorlaZo.dsAdapters.AdapterDataTable) As Integer
        Return Me.GetAdapter.Update(dataTable)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Overloads Function UpdateDataSet(ByVal dataSet As Global.NorlaZo.dsAdapters) As Integer
        Return Me.GetAdapter.Update(dataSet, "tblNorleviaAutomation_Automation")
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Overloads Function UpdateRow(ByVal dataRow As Global.System.Data.DataRow) As Integer
        Return Me.GetAdapter.Update(New Global.System.Data.DataRow() {dataRow})
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Overloads Function UpdateRows(ByVal dataRows() As Global.System.Data.DataRow) As Integer
        Return Me.GetAdapter.Update(dataRows)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
    Public Overloads Function Delete( _
                ByVal Original_aut_intID As Integer,  _
                ByVal Original_aut_strName As String,  _
                ByVal Original_aut_strDescription As String,  _
                ByVal Original_aut_strCategoryName As String,  _
                ByVal Original_aut_strURL As String,  _
                ByVal Original_aut_dtVersionDate As Global.System.Nullable(Of Date),  _
                ByVal Original_aut_sngVersionNumber As Global.System.Nullable(Of Single),  _
                ByVal Original_aut_intMechantID As Global.System.Nullable(Of Integer),  _
                ByVal Original_aut_intCredits As Global.System.Nullable(Of Integer),  _
                ByVal Original_aut_strEmailAddress As String,  _
                ByVal Original_aut_strPassword As String,  _
                ByVal Original_aut_strRequestKey As String,  _
                ByVal Original_aut_strSetupURL As String,  _
                ByVal Original_aut_strHTTPUsername As String,  _
                ByVal Original_aut_strHTTPPassword As String,  _
                ByVal Original_aut_strServerAPIPath As String,  _
                ByVal Original_aut_strNorleviaAPIPath As String,  _
                ByVal Original_aut_intReleaseStatus As Global.System.Nullable(Of Integer),  _
                ByVal Original_aut_bitNeedHTTPS As Global.System.Nullable(Of Boolean),  _
                ByVal Original_aut_intCategoryID As Global.System.Nullable(Of Integer),  _
                ByVal Original_aut_bitTesting As Global.System.Nullable(Of Boolean),  _
                ByVal Original_aut_sngPrice As Global.System.Nullable(Of Single),  _
                ByVal Original_aut_intPriceType As Global.System.Nullable(Of Integer),  _
                ByVal Original_aut_dtDateCreated As Global.System.Nullable(Of Date),  _
                ByVal Original_aut_strProductCode As String,  _
                ByVal Original_aut_dtLastDownload As Global.System.Nullable(Of Date),  _
                ByVal Original_aut_strLastVersionDetected As String,  _
                ByVal Original_aut_strEULA As String,  _
                ByVal Original_aut_strLatestVerString As String,  _
                ByVal Original_aut_bitAutoDelivery As Global.System.Nullable(Of Boolean),  _
                ByVal Original_aut_strCustomFields As String) As Integer
        Me.GetAdapter.DeleteCommand.Parameters(0).Value = CType(Original_aut_intID,Integer)
        If (Original_aut_strName Is Nothing) Then
            Me.GetAdapter.DeleteCommand.Parameters(1).Value = CType(1,Object)
            Me.GetAdapter.DeleteCommand.Parameters(2).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter.DeleteCommand.Parameters(1).Value = CType(0,Object)
            Me.GetAdapter.DeleteCommand.Parameters(2).Value = CType(Original_aut_strName,String)
        End If
        If (Original_aut_strDescription Is Nothing) Then
            Me.GetAdapter.DeleteCommand.Parameters(3).Value = CType(1,Object)
            Me.GetAdapter.DeleteCommand.Parameters(4).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter.DeleteCommand.Parameters(3).Value = CType(0,Object)
            Me.GetAdapter.DeleteCommand.Parameters(4).Value = CType(Original_aut_strDescription,String)
        End If
        If (Original_aut_strCategoryName Is Nothing) Then
            Me.GetAdapter.DeleteCommand.Parameters(5).Value = CType(1,Object)
            Me.GetAdapter.DeleteCommand.Parameters(6).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter.DeleteCommand.Parameters(5).Value = CType(0,Object)
            Me.GetAdapter.DeleteCommand.Parameters(6).Value = CType(Original_aut_strCategoryName,String)
        End If
        If (Original_aut_strURL Is Nothing) Then
            Me.GetAdapter.DeleteCommand.Parameters(7).Value = CType(1,Object)
            Me.GetAdapter.DeleteCommand.Parameters(8).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter.DeleteCommand.Parameters(7).Value = CType(0,Object)
            Me.GetAdapter.DeleteCommand.Parameters(8).Value = CType(Original_aut_strURL,String)
        End If
        If (Original_aut_dtVersionDate.HasValue = true) Then
            Me.GetAdapter.DeleteCommand.Parameters(9).Value = CType(0,Object)
            Me.GetAdapter.DeleteCommand.Parameters(10).Value = CType(Original_aut_dtVersionDate.Value,Date)
        Else
            Me.GetAdapter.DeleteCommand.Parameters(9).Value = CType(1,Object)
            Me.GetAdapter.DeleteCommand.Parameters(10).Value = Global.System.DBNull.Value
        End If
        If (Original_aut_sngVersionNumber.HasValue = true) Then
            Me.GetAdapter.DeleteCommand.Parameters(11).Value = CType(0,Object)
            Me.GetAdapter.DeleteCommand.Parameters(12).Value = CType(Original_aut_sngVersionNumber.Value,Single)
        Else
            Me.GetAdapter.DeleteCommand.Parameters(11).Value = CType(1,Object)
            Me.GetAdapter.DeleteCommand.Parameters(12).Value = Global.System.DBNull.Value
        End If
        If (Original_aut_intMechantID.HasValue = true) Then
            Me.GetAdapter.DeleteCommand.Parameters(13).Value = CType(0,Object)
            Me.GetAdapter.DeleteCommand.Parameters(14).Value = CType(Original_aut_intMechantID.Value,Integer)
        Else
            Me.GetAdapter.DeleteCommand.Parameters(13).Value = CType(1,Object)
            Me.GetAdapter.DeleteCommand.Parameters(14).Value = Global.System.DBNull.Value
        End If
        If (Original_aut_intCredits.HasValue = true) Then
            Me.GetAdapter.DeleteCommand.Parameters(15).Value = CType(0,Object)
            Me.GetAdapter.DeleteCommand.Parameters(16).Value = CType(Original_aut_intCredits.Value,Integer)
        Else
            Me.GetAdapter.DeleteCommand.Parameters(15).Value = CType(1,Object)
            Me.GetAdapter.DeleteCommand.Parameters(16).Value = Global.System.DBNull.Value
        End If
        If (Original_aut_strEmailAddress Is Nothing) Then
            Me.GetAdapter.DeleteCommand.Parameters(17).Value = CType(1,Object)
            Me.GetAdapter.DeleteCommand.Parameters(18).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter.DeleteCommand.Parameters(17).Value = CType(0,Object)
            Me.GetAdapter.DeleteCommand.Parameters(18).Value = CType(Original_aut_strEmailAddress,String)
        End If
        If (Original_aut_strPassword Is Nothing) Then
            Me.GetAdapter.DeleteCommand.Parameters(19).Value = CType(1,Object)
            Me.GetAdapter.DeleteCommand.Parameters(20).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter.DeleteCommand.Parameters(19).Value = CType(0,Object)
            Me.GetAdapter.DeleteCommand.Parameters(20).Value = CType(Original_aut_strPassword,String)
        End If
        If (Original_aut_strRequestKey Is Nothing) Then
            Me.GetAdapter.DeleteCommand.Parameters(21).Value = CType(1,Object)
            Me.GetAdapter.DeleteCommand.Parameters(22).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter.DeleteCommand.Parameters(21).Value = CType(0,Object)
            Me.GetAdapter.DeleteCommand.Parameters(22).Value = CType(Original_aut_strRequestKey,String)
        End If
        If (Original_aut_strSetupURL Is Nothing) Then
            Me.GetAdapter.DeleteCommand.Parameters(23).Value = CType(1,Object)
            Me.GetAdapter.DeleteCommand.Parameters(24).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter.DeleteCommand.Parameters(23).Value = CType(0,Object)
            Me.GetAdapter.DeleteCommand.Parameters(24).Value = CType(Original_aut_strSetupURL,String)
        End If
        If (Original_aut_strHTTPUsername Is Nothing) Then
            Me.GetAdapter.DeleteCommand.Parameters(25).Value = CType(1,Object)
            Me.GetAdapter.DeleteCommand.Parameters(26).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter.DeleteCommand.Parameters(25).Value = CType(0,Object)
            Me.GetAdapter.DeleteCommand.Parameters(26).Value = CType(Original_aut_strHTTPUsername,String)
        End If
        If (Original_aut_strHTTPPassword Is Nothing) Then
            Me.GetAdapter.DeleteCommand.Parameters(27).Value = CType(1,Object)
            Me.GetAdapter.DeleteCommand.Parameters(28).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter.DeleteCommand.Parameters(27).Value = CType(0,Object)
            Me.GetAdapter.DeleteCommand.Parameters(28).Value = CType(Original_aut_strHTTPPassword,String)
        End If
        If (Original_aut_strServerAPIPath Is Nothing) Then
            Me.GetAdapter.DeleteCommand.Parameters(29).Value = CType(1,Object)
            Me.GetAdapter.DeleteCommand.Parameters(30).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter.DeleteCommand.Parameters(29).Value = CType(0,Object)
            Me.GetAdapter.DeleteCommand.Parameters(30).Value = CType(Original_aut_strServerAPIPath,String)
        End If
        If (Original_aut_strNorleviaAPIPath Is Nothing) Then
            Me.GetAdapter.DeleteCommand.Parameters(31).Value = CType(1,Object)
            Me.GetAdapter.DeleteCommand.Parameters(32).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter.DeleteCommand.Parameters(31).Value = CType(0,Object)
            Me.GetAdapter.DeleteCommand.Parameters(32).Value = CType(Original_aut_strNorleviaAPIPath,String)
        End If
        If (Original_aut_intReleaseStatus.HasValue = true) Then
            Me.GetAdapter.DeleteCommand.Parameters(33).Value = CType(0,Object)
            Me.GetAdapter.DeleteCommand.Parameters(34).Value = CType(Original_aut_intReleaseStatus.Value,Integer)
        Else
            Me.GetAdapter.DeleteCommand.Parameters(33).Value = CType(1,Object)
            Me.GetAdapter.DeleteCommand.Parameters(34).Value = Global.System.DBNull.Value
        End If
        If (Original_aut_bitNeedHTTPS.HasValue = true) Then
            Me.GetAdapter.DeleteCommand.Parameters(35).Value = CType(0,Object)
            Me.GetAdapter.DeleteCommand.Parameters(36).Value = CType(Original_aut_bitNeedHTTPS.Value,Boolean)
        Else
            Me.GetAdapter.DeleteCommand.Parameters(35).Value = CType(1,Object)
            Me.GetAdapter.DeleteCommand.Parameters(36).Value = Global.System.DBNull.Value
        End If
        If (Original_aut_intCategoryID.HasValue = true) Then
            Me.GetAdapter.DeleteCommand.Parameters(37).Value = CType(0,Object)
            Me.GetAdapter.DeleteCommand.Parameters(38).Value = CType(Original_aut_intCategoryID.Value,Integer)
        Else
            Me.GetAdapter.DeleteCommand.Parameters(37).Value = CType(1,Object)
            Me.GetAdapter.DeleteCommand.Parameters(38).Value = Global.System.DBNull.Value
        End If
        If (Original_aut_bitTesting.HasValue = true) Then
            Me.GetAdapter.DeleteCommand.Parameters(39).Value = CType(0,Object)
            Me.GetAdapter.DeleteCommand.Parameters(40).Value = CType(Original_aut_bitTesting.Value,Boolean)
        Else
            Me.GetAdapter.DeleteCommand.Parameters(39).Value = CType(1,Object)
            Me.GetAdapter.DeleteCommand.Parameters(40).Value = Global.System.DBNull.Value
        End If
        If (Original_aut_sngPrice.HasValue = true) Then
            Me.GetAdapter.DeleteCommand.Parameters(41).Value = CType(0,Object)
            Me.GetAdapter.DeleteCommand.Parameters(42).Value = CType(Original_aut_sngPrice.Value,Single)
        Else
            Me.GetAdapter.DeleteCommand.Parameters(41).Value = CType(1,Object)
            Me.GetAdapter.DeleteCommand.Parameters(42).Value = Global.System.DBNull.Value
        End If
        If (Original_aut_intPriceType.HasValue = true) Then
            Me.GetAdapter.DeleteCommand.Parameters(43).Value = CType(0,Object)
            Me.GetAdapter.DeleteCommand.Parameters(44).Value = CType(Original_aut_intPriceType.Value,Integer)
        Else
            Me.GetAdapter.DeleteCommand.Parameters(43).Value = CType(1,Object)
            Me.GetAdapter.DeleteCommand.Parameters(44).Value = Global.System.DBNull.Value
        End If
        If (Original_aut_dtDateCreated.HasValue = true) Then
            Me.GetAdapter.DeleteCommand.Parameters(45).Value = CType(0,Object)
            Me.GetAdapter.DeleteCommand.Parameters(46).Value = CType(Original_aut_dtDateCreated.Value,Date)
        Else
            Me.GetAdapter.DeleteCommand.Parameters(45).Value = CType(1,Object)
            Me.GetAdapter.DeleteCommand.Parameters(46).Value = Global.System.DBNull.Value
        End If
        If (Original_aut_strProductCode Is Nothing) Then
            Me.GetAdapter.DeleteCommand.Parameters(47).Value = CType(1,Object)
            Me.GetAdapter.DeleteCommand.Parameters(48).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter.DeleteCommand.Parameters(47).Value = CType(0,Object)
            Me.GetAdapter.DeleteCommand.Parameters(48).Value = CType(Original_aut_strProductCode,String)
        End If
        If (Original_aut_dtLastDownload.HasValue = true) Then
            Me.GetAdapter.DeleteCommand.Parameters(49).Value = CType(0,Object)
            Me.GetAdapter.DeleteCommand.Parameters(50).Value = CType(Original_aut_dtLastDownload.Value,Date)
        Else
            Me.GetAdapter.DeleteCommand.Parameters(49).Value = CType(1,Object)
            Me.GetAdapter.DeleteCommand.Parameters(50).Value = Global.System.DBNull.Value
        End If
        If (Original_aut_strLastVersionDetected Is Nothing) Then
            Me.GetAdapter.DeleteCommand.Parameters(51).Value = CType(1,Object)
            Me.GetAdapter.DeleteCommand.Parameters(52).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter.DeleteCommand.Parameters(51).Value = CType(0,Object)
            Me.GetAdapter.DeleteCommand.Parameters(52).Value = CType(Original_aut_strLastVersionDetected,String)
        End If
        If (Original_aut_strEULA Is Nothing) Then
            Me.GetAdapter.DeleteCommand.Parameters(53).Value = CType(1,Object)
            Me.GetAdapter.DeleteCommand.Parameters(54).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter.DeleteCommand.Parameters(53).Value = CType(0,Object)
            Me.GetAdapter.DeleteCommand.Parameters(54).Value = CType(Original_aut_strEULA,String)
        End If
        If (Original_aut_strLatestVerString Is Nothing) Then
            Me.GetAdapter.DeleteCommand.Parameters(55).Value = CType(1,Object)
            Me.GetAdapter.DeleteCommand.Parameters(56).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter.DeleteCommand.Parameters(55).Value = CType(0,Object)
            Me.GetAdapter.DeleteCommand.Parameters(56).Value = CType(Original_aut_strLatestVerString,String)
        End If
        If (Original_aut_bitAutoDelivery.HasValue = true) Then
            Me.GetAdapter.DeleteCommand.Parameters(57).Value = CType(0,Object)
            Me.GetAdapter.DeleteCommand.Parameters(58).Value = CType(Original_aut_bitAutoDelivery.Value,Boolean)
        Else
            Me.GetAdapter.DeleteCommand.Parameters(57).Value = CType(1,Object)
            Me.GetAdapter.DeleteCommand.Parameters(58).Value = Global.System.DBNull.Value
        End If
        If (Original_aut_strCustomFields Is Nothing) Then
            Me.GetAdapter.DeleteCommand.Parameters(59).Value = CType(1,Object)
            Me.GetAdapter.DeleteCommand.Parameters(60).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter.DeleteCommand.Parameters(59).Value = CType(0,Object)
            Me.GetAdapter.DeleteCommand.Parameters(60).Value = CType(Original_aut_strCustomFields,String)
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
    Public Overloads Function Insert( _
                ByVal aut_strName As String,  _
                ByVal aut_strDescription As String,  _
                ByVal aut_strCategoryName As String,  _
                ByVal aut_strURL As String,  _
                ByVal aut_dtVersionDate As Global.System.Nullable(Of Date),  _
                ByVal aut_sngVersionNumber As Global.System.Nullable(Of Single),  _
                ByVal aut_intMechantID As Global.System.Nullable(Of Integer),  _
                ByVal aut_intCredits As Global.System.Nullable(Of Integer),  _
                ByVal aut_strEmailAddress As String,  _
                ByVal aut_strPassword As String,  _
                ByVal aut_strRequestKey As String,  _
                ByVal aut_strSetupURL As String,  _
                ByVal aut_strHTTPUsername As String,  _
                ByVal aut_strHTTPPassword As String,  _
                ByVal aut_strServerAPIPath As String,  _
                ByVal aut_strNorleviaAPIPath As String,  _
                ByVal aut_intReleaseStatus As Global.System.Nullable(Of Integer),  _
                ByVal aut_bitNeedHTTPS As Global.System.Nullable(Of Boolean),  _
                ByVal aut_intCategoryID As Global.System.Nullable(Of Integer),  _
                ByVal aut_bitTesting As Global.System.Nullable(Of Boolean),  _
                ByVal aut_sngPrice As Global.System.Nullable(Of Single),  _
                ByVal aut_intPriceType As Global.System.Nullable(Of Integer),  _
                ByVal aut_dtDateCreated As Global.System.Nullable(Of Date),  _
                ByVal aut_strProductCode As String,  _
                ByVal aut_dtLastDownload As Global.System.Nullable(Of Date),  _
                ByVal aut_strLastVersionDetected As String,  _
                ByVal aut_strEULA As String,  _
                ByVal aut_strLatestVerString As String,  _
                ByVal aut_bitAutoDelivery As Global.System.Nullable(Of Boolean),  _
                ByVal aut_strCustomFields As String) As Integer
        If (aut_strName Is Nothing) Then
            Me.GetAdapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter.InsertCommand.Parameters(0).Value = CType(aut_strName,String)
        End If
        If (aut_strDescription Is Nothing) Then
            Me.GetAdapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter.InsertCommand.Parameters(1).Value = CType(aut_strDescription,String)
        End If
        If (aut_strCategoryName Is Nothing) Then
            Me.GetAdapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter.InsertCommand.Parameters(2).Value = CType(aut_strCategoryName,String)
        End If
        If (aut_strURL Is Nothing) Then
            Me.GetAdapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter.InsertCommand.Parameters(3).Value = CType(aut_strURL,String)
        End If
        If (aut_dtVersionDate.HasValue = true) Then
            Me.GetAdapter.InsertCommand.Parameters(4).Value = CType(aut_dtVersionDate.Value,Date)
        Else
            Me.GetAdapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
        End If
        If (aut_sngVersionNumber.HasValue = true) Then
            Me.GetAdapter.InsertCommand.Parameters(5).Value = CType(aut_sngVersionNumber.Value,Single)
        Else
            Me.GetAdapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
        End If
        If (aut_intMechantID.HasValue = true) Then
            Me.GetAdapter.InsertCommand.Parameters(6).Value = CType(aut_intMechantID.Value,Integer)
        Else
            Me.GetAdapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
        End If
        If (aut_intCredits.HasValue = true) Then
            Me.GetAdapter.InsertCommand.Parameters(7).Value = CType(aut_intCredits.Value,Integer)
        Else
            Me.GetAdapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
        End If
        If (aut_strEmailAddress Is Nothing) Then
            Me.GetAdapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter.InsertCommand.Parameters(8).Value = CType(aut_strEmailAddress,String)
        End If
        If (aut_strPassword Is Nothing) Then
            Me.GetAdapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter.InsertCommand.Parameters(9).Value = CType(aut_strPassword,String)
        End If
        If (aut_strRequestKey Is Nothing) Then
            Me.GetAdapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter.InsertCommand.Parameters(10).Value = CType(aut_strRequestKey,String)
        End If
        If (aut_strSetupURL Is Nothing) Then
            Me.GetAdapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter.InsertCommand.Parameters(11).Value = CType(aut_strSetupURL,String)
        End If
        If (aut_strHTTPUsername Is Nothing) Then
            Me.GetAdapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter.InsertCommand.Parameters(12).Value = CType(aut_strHTTPUsername,String)
        End If
        If (aut_strHTTPPassword Is Nothing) Then
            Me.GetAdapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter.InsertCommand.Parameters(13).Value = CType(aut_strHTTPPassword,String)
        End If
        If (aut_strServerAPIPath Is Nothing) Then
            Me.GetAdapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter.InsertCommand.Parameters(14).Value = CType(aut_strServerAPIPath,String)
        End If
        If (aut_strNorleviaAPIPath Is Nothing) Then
            Me.GetAdapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter.InsertCommand.Parameters(15).Value = CType(aut_strNorleviaAPIPath,String)
        End If
        If (aut_intReleaseStatus.HasValue = true) Then
            Me.GetAdapter.InsertCommand.Parameters(16).Value = CType(aut_intReleaseStatus.Value,Integer)
        Else
            Me.GetAdapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
        End If
        If (aut_bitNeedHTTPS.HasValue = true) Then
            Me.GetAdapter.InsertCommand.Parameters(17).Value = CType(aut_bitNeedHTTPS.Value,Boolean)
        Else
            Me.GetAdapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
        End If
        If (aut_intCategoryID.HasValue = true) Then
            Me.GetAdapter.InsertCommand.Parameters(18).Value = CType(aut_intCategoryID.Value,Integer)
        Else
            Me.GetAdapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
        End If
        If (aut_bitTesting.HasValue = true) Then
            Me.GetAdapter.InsertCommand.Parameters(19).Value = CType(aut_bitTesting.Value,Boolean)
        Else
            Me.GetAdapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
        End If
        If (aut_sngPrice.HasValue = true) Then
            Me.GetAdapter.InsertCommand.Parameters(20).Value = CType(aut_sngPrice.Value,Single)
        Else
            Me.GetAdapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
        End If
        If (aut_intPriceType.HasValue = true) Then
            Me.GetAdapter.InsertCommand.Parameters(21).Value = CType(aut_intPriceType.Value,Integer)
        Else
            Me.GetAdapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
        End If
        If (aut_dtDateCreated.HasValue = true) Then
            Me.GetAdapter.InsertCommand.Parameters(22).Value = CType(aut_dtDateCreated.Value,Date)
        Else
            Me.GetAdapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
        End If
        If (aut_strProductCode Is Nothing) Then
            Me.GetAdapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter.InsertCommand.Parameters(23).Value = CType(aut_strProductCode,String)
        End If
        If (aut_dtLastDownload.HasValue = true) Then
            Me.GetAdapter.InsertCommand.Parameters(24).Value = CType(aut_dtLastDownload.Value,Date)
        Else
            Me.GetAdapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
        End If
        If (aut_strLastVersionDetected Is Nothing) Then
            Me.GetAdapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter.InsertCommand.Parameters(25).Value = CType(aut_strLastVersionDetected,String)
        End If
        If (aut_strEULA Is Nothing) Then
            Me.GetAdapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter.InsertCommand.Parameters(26).Value = CType(aut_strEULA,String)
        End If
        If (aut_strLatestVerString Is Nothing) Then
            Me.GetAdapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter.InsertCommand.Parameters(27).Value = CType(aut_strLatestVerString,String)
        End If
        If (aut_bitAutoDelivery.HasValue = true) Then
            Me.GetAdapter.InsertCommand.Parameters(28).Value = CType(aut_bitAutoDelivery.Value,Boolean)
        Else
            Me.GetAdapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
        End If
        If (aut_strCustomFields Is Nothing) Then
            Me.GetAdapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter.InsertCommand.Parameters(29).Value = CType(aut_strCustomFields,String)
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
    Public Overloads Function UpdateRecord( _
                ByVal aut_strName As String,  _
                ByVal aut_strDescription As String,  _
                ByVal aut_strCategoryName As String,  _
                ByVal aut_strURL As String,  _
                ByVal aut_dtVersionDate As Global.System.Nullable(Of Date),  _
                ByVal aut_sngVersionNumber As Global.System.Nullable(Of Single),  _
                ByVal aut_intMechantID As Global.System.Nullable(Of Integer),  _
                ByVal aut_intCredits As Global.System.Nullable(Of Integer),  _
                ByVal aut_strEmailAddress As String,  _
                ByVal aut_strPassword As String,  _
                ByVal aut_strRequestKey As String,  _
                ByVal aut_strSetupURL As String,  _
                ByVal aut_strHTTPUsername As String,  _
                ByVal aut_strHTTPPassword As String,  _
                ByVal aut_strServerAPIPath As String,  _
                ByVal aut_strNorleviaAPIPath As String,  _
                ByVal aut_intReleaseStatus As Global.System.Nullable(Of Integer),  _
                ByVal aut_bitNeedHTTPS As Global.System.Nullable(Of Boolean),  _
                ByVal aut_intCategoryID As Global.System.Nullable(Of Integer),  _
                ByVal aut_bitTesting As Global.System.Nullable(Of Boolean),  _
                ByVal aut_sngPrice As Global.System.Nullable(Of Single),  _
                ByVal aut_intPriceType As Global.System.Nullable(Of Integer),  _
                ByVal aut_dtDateCreated As Global.System.Nullable(Of Date),  _
                ByVal aut_strProductCode As String,  _
                ByVal aut_dtLastDownload As Global.System.Nullable(Of Date),  _
                ByVal aut_strLastVersionDetected As String,  _
                ByVal aut_strEULA As String,  _
                ByVal aut_strLatestVerString As String,  _
                ByVal aut_bitAutoDelivery As Global.System.Nullable(Of Boolean),  _
                ByVal aut_strCustomFields As String,  _
                ByVal Original_aut_intID As Integer,  _
                ByVal Original_aut_strName As String,  _
                ByVal Original_aut_strDescription As String,  _
                ByVal Original_aut_strCategoryName As String,  _
                ByVal Original_aut_strURL As String,  _
                ByVal Original_aut_dtVersionDate As Global.System.Nullable(Of Date),  _
                ByVal Original_aut_sngVersionNumber As Global.System.Nullable(Of Single),  _
                ByVal Original_aut_intMechantID As Global.System.Nullable(Of Integer),  _
                ByVal Original_aut_intCredits As Global.System.Nullable(Of Integer),  _
                ByVal Original_aut_strEmailAddress As String,  _
                ByVal Original_aut_strPassword As String,  _
                ByVal Original_aut_strRequestKey As String,  _
                ByVal Original_aut_strSetupURL As String,  _
                ByVal Original_aut_strHTTPUsername As String,  _
                ByVal Original_aut_strHTTPPassword As String,  _
                ByVal Original_aut_strServerAPIPath As String,  _
                ByVal Original_aut_strNorleviaAPIPath As String,  _
                ByVal Original_aut_intReleaseStatus As Global.System.Nullable(Of Integer),  _
                ByVal Original_aut_bitNeedHTTPS As Global.System.Nullable(Of Boolean),  _
                ByVal Original_aut_intCategoryID As Global.System.Nullable(Of Integer),  _
                ByVal Original_aut_bitTesting As Global.System.Nullable(Of Boolean),  _
                ByVal Original_aut_sngPrice As Global.System.Nullable(Of Single),  _
                ByVal Original_aut_intPriceType As Global.System.Nullable(Of Integer),  _
                ByVal Original_aut_dtDateCreated As Global.System.Nullable(Of Date),  _
                ByVal Original_aut_strProductCode As String,  _
                ByVal Original_aut_dtLastDownload As Global.System.Nullable(Of Date),  _
                ByVal Original_aut_strLastVersionDetected As String,  _
                ByVal Original_aut_strEULA As String,  _
                ByVal Original_aut_strLatestVerString As String,  _
                ByVal Original_aut_bitAutoDelivery As Global.System.Nullable(Of Boolean),  _
                ByVal Original_aut_strCustomFields As String,  _
                ByVal aut_intID As Integer) As Integer
        If (aut_strName Is Nothing) Then
            Me.GetAdapter.UpdateCommand.Parameters(0).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter.UpdateCommand.Parameters(0).Value = CType(aut_strName,String)
        End If
        If (aut_strDescription Is Nothing) Then
            Me.GetAdapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter.UpdateCommand.Parameters(1).Value = CType(aut_strDescription,String)
        End If
        If (aut_strCategoryName Is Nothing) Then
            Me.GetAdapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter.UpdateCommand.Parameters(2).Value = CType(aut_strCategoryName,String)
        End If
        If (aut_strURL Is Nothing) Then
            Me.GetAdapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter.UpdateCommand.Parameters(3).Value = CType(aut_strURL,String)
        End If
        If (aut_dtVersionDate.HasValue = true) Then
            Me.GetAdapter.UpdateCommand.Parameters(4).Value = CType(aut_dtVersionDate.Value,Date)
        Else
            Me.GetAdapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
        End If
        If (aut_sngVersionNumber.HasValue = true) Then
            Me.GetAdapter.UpdateCommand.Parameters(5).Value = CType(aut_sngVersionNumber.Value,Single)
        Else
            Me.GetAdapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
        End If
        If (aut_intMechantID.HasValue = true) Then
            Me.GetAdapter.UpdateCommand.Parameters(6).Value = CType(aut_intMechantID.Value,Integer)
        Else
            Me.GetAdapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
        End If
        If (aut_intCredits.HasValue = true) Then
            Me.GetAdapter.UpdateCommand.Parameters(7).Value = CType(aut_intCredits.Value,Integer)
        Else
            Me.GetAdapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
        End If
        If (aut_strEmailAddress Is Nothing) Then
            Me.GetAdapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter.UpdateCommand.Parameters(8).Value = CType(aut_strEmailAddress,String)
        End If
        If (aut_strPassword Is Nothing) Then
            Me.GetAdapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter.UpdateCommand.Parameters(9).Value = CType(aut_strPassword,String)
        End If
        If (aut_strRequestKey Is Nothing) Then
            Me.GetAdapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter.UpdateCommand.Parameters(10).Value = CType(aut_strRequestKey,String)
        End If
        If (aut_strSetupURL Is Nothing) Then
            Me.GetAdapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter.UpdateCommand.Parameters(11).Value = CType(aut_strSetupURL,String)
        End If
        If (aut_strHTTPUsername Is Nothing) Then
            Me.GetAdapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter.UpdateCommand.Parameters(12).Value = CType(aut_strHTTPUsername,String)
        End If
        If (aut_strHTTPPassword Is Nothing) Then
            Me.GetAdapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter.UpdateCommand.Parameters(13).Value = CType(aut_strHTTPPassword,String)
        End If
        If (aut_strServerAPIPath Is Nothing) Then
            Me.GetAdapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter.UpdateCommand.Parameters(14).Value = CType(aut_strServerAPIPath,String)
        End If
        If (aut_strNorleviaAPIPath Is Nothing) Then
            Me.GetAdapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter.UpdateCommand.Parameters(15).Value = CType(aut_strNorleviaAPIPath,String)
        End If
        If (aut_intReleaseStatus.HasValue = true) Then
            Me.GetAdapter.UpdateCommand.Parameters(16).Value = CType(aut_intReleaseStatus.Value,Integer)
        Else
            Me.GetAdapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
        End If
        If (aut_bitNeedHTTPS.HasValue = true) Then
            Me.GetAdapter.UpdateCommand.Parameters(17).Value = CType(aut_bitNeedHTTPS.Value,Boolean)
        Else
            Me.GetAdapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
        End If
        If (aut_intCategoryID.HasValue = true) Then
            Me.GetAdapter.UpdateCommand.Parameters(18).Value = CType(aut_intCategoryID.Value,Integer)
        Else
            Me.GetAdapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
        End If
        If (aut_bitTesting.HasValue = true) Then
            Me.GetAdapter.UpdateCommand.Parameters(19).Value = CType(aut_bitTesting.Value,Boolean)
        Else
            Me.GetAdapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
        End If
        If (aut_sngPrice.HasValue = true) Then
            Me.GetAdapter.UpdateCommand.Parameters(20).Value = CType(aut_sngPrice.Value,Single)
        Else
            Me.GetAdapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
        End If
        If (aut_intPriceType.HasValue = true) Then
            Me.GetAdapter.UpdateCommand.Parameters(21).Value = CType(aut_intPriceType.Value,Integer)
        Else
            Me.GetAdapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
        End If
        If (aut_dtDateCreated.HasValue = true) Then
            Me.GetAdapter.UpdateCommand.Parameters(22).Value = CType(aut_dtDateCreated.Value,Date)
        Else
            Me.GetAdapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
        End If
        If (aut_strProductCode Is Nothing) Then
            Me.GetAdapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter.UpdateCommand.Parameters(23).Value = CType(aut_strProductCode,String)
        End If
        If (aut_dtLastDownload.HasValue = true) Then
            Me.GetAdapter.UpdateCommand.Parameters(24).Value = CType(aut_dtLastDownload.Value,Date)
        Else
            Me.GetAdapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
        End If
        If (aut_strLastVersionDetected Is Nothing) Then
            Me.GetAdapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter.UpdateCommand.Parameters(25).Value = CType(aut_strLastVersionDetected,String)
        End If
        If (aut_strEULA Is Nothing) Then
            Me.GetAdapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter.UpdateCommand.Parameters(26).Value = CType(aut_strEULA,String)
        End If
        If (aut_strLatestVerString Is Nothing) Then
            Me.GetAdapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter.UpdateCommand.Parameters(27).Value = CType(aut_strLatestVerString,String)
        End If
        If (aut_bitAutoDelivery.HasValue = true) Then
            Me.GetAdapter.UpdateCommand.Parameters(28).Value = CType(aut_bitAutoDelivery.Value,Boolean)
        Else
            Me.GetAdapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
        End If
        If (aut_strCustomFields Is Nothing) Then
            Me.GetAdapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter.UpdateCommand.Parameters(29).Value = CType(aut_strCustomFields,String)
        End If
        Me.GetAdapter.UpdateCommand.Parameters(30).Value = CType(Original_aut_intID,Integer)
        If (Original_aut_strName Is Nothing) Then
            Me.GetAdapter.UpdateCommand.Parameters(31).Value = CType(1,Object)
            Me.GetAdapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter.UpdateCommand.Parameters(31).Value = CType(0,Object)
            Me.GetAdapter.UpdateCommand.Parameters(32).Value = CType(Original_aut_strName,String)
        End If
        If (Original_aut_strDescription Is Nothing) Then
            Me.GetAdapter.UpdateCommand.Parameters(33).Value = CType(1,Object)
            Me.GetAdapter.UpdateCommand.Parameters(34).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter.UpdateCommand.Parameters(33).Value = CType(0,Object)
            Me.GetAdapter.UpdateCommand.Parameters(34).Value = CType(Original_aut_strDescription,String)
        End If
        If (Original_aut_strCategoryName Is Nothing) Then
            Me.GetAdapter.UpdateCommand.Parameters(35).Value = CType(1,Object)
            Me.GetAdapter.UpdateCommand.Parameters(36).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter.UpdateCommand.Parameters(35).Value = CType(0,Object)
            Me.GetAdapter.UpdateCommand.Parameters(36).Value = CType(Original_aut_strCategoryName,String)
        End If
        If (Original_aut_strURL Is Nothing) Then
            Me.GetAdapter.UpdateCommand.Parameters(37).Value = CType(1,Object)
            Me.GetAdapter.UpdateCommand.Parameters(38).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter.UpdateCommand.Parameters(37).Value = CType(0,Object)
            Me.GetAdapter.UpdateCommand.Parameters(38).Value = CType(Original_aut_strURL,String)
        End If
        If (Original_aut_dtVersionDate.HasValue = true) Then
            Me.GetAdapter.UpdateCommand.Parameters(39).Value = CType(0,Object)
            Me.GetAdapter.UpdateCommand.Parameters(40).Value = CType(Original_aut_dtVersionDate.Value,Date)
        Else
            Me.GetAdapter.UpdateCommand.Parameters(39).Value = CType(1,Object)
            Me.GetAdapter.UpdateCommand.Parameters(40).Value = Global.System.DBNull.Value
        End If
        If (Original_aut_sngVersionNumber.HasValue = true) Then
            Me.GetAdapter.UpdateCommand.Parameters(41).Value = CType(0,Object)
            Me.GetAdapter.UpdateCommand.Parameters(42).Value = CType(Original_aut_sngVersionNumber.Value,Single)
        Else
            Me.GetAdapter.UpdateCommand.Parameters(41).Value = CType(1,Object)
            Me.GetAdapter.UpdateCommand.Parameters(42).Value = Global.System.DBNull.Value
        End If
        If (Original_aut_intMechantID.HasValue = true) Then
            Me.GetAdapter.UpdateCommand.Parameters(43).Value = CType(0,Object)
            Me.GetAdapter.UpdateCommand.Parameters(44).Value = CType(Original_aut_intMechantID.Value,Integer)
        Else
            Me.GetAdapter.UpdateCommand.Parameters(43).Value = CType(1,Object)
            Me.GetAdapter.UpdateCommand.Parameters(44).Value = Global.System.DBNull.Value
        End If
        If (Original_aut_intCredits.HasValue = true) Then
            Me.GetAdapter.UpdateCommand.Parameters(45).Value = CType(0,Object)
            Me.GetAdapter.UpdateCommand.Parameters(46).Value = CType(Original_aut_intCredits.Value,Integer)
        Else
            Me.GetAdapter.UpdateCommand.Parameters(45).Value = CType(1,Object)
            Me.GetAdapter.UpdateCommand.Parameters(46).Value = Global.System.DBNull.Value
        End If
        If (Original_aut_strEmailAddress Is Nothing) Then
            Me.GetAdapter.UpdateCommand.Parameters(47).Value = CType(1,Object)
            Me.GetAdapter.UpdateCommand.Parameters(48).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter.UpdateCommand.Parameters(47).Value = CType(0,Object)
            Me.GetAdapter.UpdateCommand.Parameters(48).Value = CType(Original_aut_strEmailAddress,String)
        End If
        If (Original_aut_strPassword Is Nothing) Then
            Me.GetAdapter.UpdateCommand.Parameters(49).Value = CType(1,Object)
            Me.GetAdapter.UpdateCommand.Parameters(50).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter.UpdateCommand.Parameters(49).Value = CType(0,Object)
            Me.GetAdapter.UpdateCommand.Parameters(50).Value = CType(Original_aut_strPassword,String)
        End If
        If (Original_aut_strRequestKey Is Nothing) Then
            Me.GetAdapter.UpdateCommand.Parameters(51).Value = CType(1,Object)
            Me.GetAdapter.UpdateCommand.Parameters(52).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter.UpdateCommand.Parameters(51).Value = CType(0,Object)
            Me.GetAdapter.UpdateCommand.Parameters(52).Value = CType(Original_aut_strRequestKey,String)
        End If
        If (Original_aut_strSetupURL Is Nothing) Then
            Me.GetAdapter.UpdateCommand.Parameters(53).Value = CType(1,Object)
            Me.GetAdapter.UpdateCommand.Parameters(54).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter.UpdateCommand.Parameters(53).Value = CType(0,Object)
            Me.GetAdapter.UpdateCommand.Parameters(54).Value = CType(Original_aut_strSetupURL,String)
        End If
        If (Original_aut_strHTTPUsername Is Nothing) Then
            Me.GetAdapter.UpdateCommand.Parameters(55).Value = CType(1,Object)
            Me.GetAdapter.UpdateCommand.Parameters(56).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter.UpdateCommand.Parameters(55).Value = CType(0,Object)
            Me.GetAdapter.UpdateCommand.Parameters(56).Value = CType(Original_aut_strHTTPUsername,String)
        End If
        If (Original_aut_strHTTPPassword Is Nothing) Then
            Me.GetAdapter.UpdateCommand.Parameters(57).Value = CType(1,Object)
            Me.GetAdapter.UpdateCommand.Parameters(58).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter.UpdateCommand.Parameters(57).Value = CType(0,Object)
            Me.GetAdapter.UpdateCommand.Parameters(58).Value = CType(Original_aut_strHTTPPassword,String)
        End If
        If (Original_aut_strServerAPIPath Is Nothing) Then
            Me.GetAdapter.UpdateCommand.Parameters(59).Value = CType(1,Object)
            Me.GetAdapter.UpdateCommand.Parameters(60).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter.UpdateCommand.Parameters(59).Value = CType(0,Object)
            Me.GetAdapter.UpdateCommand.Parameters(60).Value = CType(Original_aut_strServerAPIPath,String)
        End If
        If (Original_aut_strNorleviaAPIPath Is Nothing) Then
            Me.GetAdapter.UpdateCommand.Parameters(61).Value = CType(1,Object)
            Me.GetAdapter.UpdateCommand.Parameters(62).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter.UpdateCommand.Parameters(61).Value = CType(0,Object)
            Me.GetAdapter.UpdateCommand.Parameters(62).Value = CType(Original_aut_strNorleviaAPIPath,String)
        End If
        If (Original_aut_intReleaseStatus.HasValue = true) Then
            Me.GetAdapter.UpdateCommand.Parameters(63).Value = CType(0,Object)
            Me.GetAdapter.UpdateCommand.Parameters(64).Value = CType(Original_aut_intReleaseStatus.Value,Integer)
        Else
            Me.GetAdapter.UpdateCommand.Parameters(63).Value = CType(1,Object)
            Me.GetAdapter.UpdateCommand.Parameters(64).Value = Global.System.DBNull.Value
        End If
        If (Original_aut_bitNeedHTTPS.HasValue = true) Then
            Me.GetAdapter.UpdateCommand.Parameters(65).Value = CType(0,Object)
            Me.GetAdapter.UpdateCommand.Parameters(66).Value = CType(Original_aut_bitNeedHTTPS.Value,Boolean)
        Else
            Me.GetAdapter.UpdateCommand.Parameters(65).Value = CType(1,Object)
            Me.GetAdapter.UpdateCommand.Parameters(66).Value = Global.System.DBNull.Value
        End If
        If (Original_aut_intCategoryID.HasValue = true) Then
            Me.GetAdapter.UpdateCommand.Parameters(67).Value = CType(0,Object)
            Me.GetAdapter.UpdateCommand.Parameters(68).Value = CType(Original_aut_intCategoryID.Value,Integer)
        Else
            Me.GetAdapter.UpdateCommand.Parameters(67).Value = CType(1,Object)
            Me.GetAdapter.UpdateCommand.Parameters(68).Value = Global.System.DBNull.Value
        End If
        If (Original_aut_bitTesting.HasValue = true) Then
            Me.GetAdapter.UpdateCommand.Parameters(69).Value = CType(0,Object)
            Me.GetAdapter.UpdateCommand.Parameters(70).Value = CType(Original_aut_bitTesting.Value,Boolean)
        Else
            Me.GetAdapter.UpdateCommand.Parameters(69).Value = CType(1,Object)
            Me.GetAdapter.UpdateCommand.Parameters(70).Value = Global.System.DBNull.Value
        End If
        If (Original_aut_sngPrice.HasValue = true) Then
            Me.GetAdapter.UpdateCommand.Parameters(71).Value = CType(0,Object)
            Me.GetAdapter.UpdateCommand.Parameters(72).Value = CType(Original_aut_sngPrice.Value,Single)
        Else
            Me.GetAdapter.UpdateCommand.Parameters(71).Value = CType(1,Object)
            Me.GetAdapter.UpdateCommand.Parameters(72).Value = Global.System.DBNull.Value
        End If
        If (Original_aut_intPriceType.HasValue = true) Then
            Me.GetAdapter.UpdateCommand.Parameters(73).Value = CType(0,Object)
            Me.GetAdapter.UpdateCommand.Parameters(74).Value = CType(Original_aut_intPriceType.Value,Integer)
        Else
            Me.GetAdapter.UpdateCommand.Parameters(73).Value = CType(1,Object)
            Me.GetAdapter.UpdateCommand.Parameters(74).Value = Global.System.DBNull.Value
        End If
        If (Original_aut_dtDateCreated.HasValue = true) Then
            Me.GetAdapter.UpdateCommand.Parameters(75).Value = CType(0,Object)
            Me.GetAdapter.UpdateCommand.Parameters(76).Value = CType(Original_aut_dtDateCreated.Value,Date)
        Else
            Me.GetAdapter.UpdateCommand.Parameters(75).Value = CType(1,Object)
            Me.GetAdapter.UpdateCommand.Parameters(76).Value = Global.System.DBNull.Value
        End If
        If (Original_aut_strProductCode Is Nothing) Then
            Me.GetAdapter.UpdateCommand.Parameters(77).Value = CType(1,Object)
            Me.GetAdapter.UpdateCommand.Parameters(78).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter.UpdateCommand.Parameters(77).Value = CType(0,Object)
            Me.GetAdapter.UpdateCommand.Parameters(78).Value = CType(Original_aut_strProductCode,String)
        End If
        If (Original_aut_dtLastDownload.HasValue = true) Then
            Me.GetAdapter.UpdateCommand.Parameters(79).Value = CType(0,Object)
            Me.GetAdapter.UpdateCommand.Parameters(80).Value = CType(Original_aut_dtLastDownload.Value,Date)
        Else
            Me.GetAdapter.UpdateCommand.Parameters(79).Value = CType(1,Object)
            Me.GetAdapter.UpdateCommand.Parameters(80).Value = Global.System.DBNull.Value
        End If
        If (Original_aut_strLastVersionDetected Is Nothing) Then
            Me.GetAdapter.UpdateCommand.Parameters(81).Value = CType(1,Object)
            Me.GetAdapter.UpdateCommand.Parameters(82).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter.UpdateCommand.Parameters(81).Value = CType(0,Object)
            Me.GetAdapter.UpdateCommand.Parameters(82).Value = CType(Original_aut_strLastVersionDetected,String)
        End If
        If (Original_aut_strEULA Is Nothing) Then
            Me.GetAdapter.UpdateCommand.Parameters(83).Value = CType(1,Object)
            Me.GetAdapter.UpdateCommand.Parameters(84).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter.UpdateCommand.Parameters(83).Value = CType(0,Object)
            Me.GetAdapter.UpdateCommand.Parameters(84).Value = CType(Original_aut_strEULA,String)
        End If
        If (Original_aut_strLatestVerString Is Nothing) Then
            Me.GetAdapter.UpdateCommand.Parameters(85).Value = CType(1,Object)
            Me.GetAdapter.UpdateCommand.Parameters(86).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter.UpdateCommand.Parameters(85).Value = CType(0,Object)
            Me.GetAdapter.UpdateCommand.Parameters(86).Value = CType(Original_aut_strLatestVerString,String)
        End If
        If (Original_aut_bitAutoDelivery.HasValue = true) Then
            Me.GetAdapter.UpdateCommand.Parameters(87).Value = CType(0,Object)
            Me.GetAdapter.UpdateCommand.Parameters(88).Value = CType(Original_aut_bitAutoDelivery.Value,Boolean)
        Else
            Me.GetAdapter.UpdateCommand.Parameters(87).Value = CType(1,Object)
            Me.GetAdapter.UpdateCommand.Parameters(88).Value = Global.System.DBNull.Value
        End If
        If (Original_aut_strCustomFields Is Nothing) Then
            Me.GetAdapter.UpdateCommand.Parameters(89).Value = CType(1,Object)
            Me.GetAdapter.UpdateCommand.Parameters(90).Value = Global.System.DBNull.Value
        Else
            Me.GetAdapter.UpdateCommand.Parameters(89).Value = CType(0,Object)
            Me.GetAdapter.UpdateCommand.Parameters(90).Value = CType(Original_aut_strCustomFields,String)
        End If
        Me.GetAdapter.UpdateCommand.Parameters(91).Value = CType(aut_intID,Integer)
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
    Public Overloads Function UpdateRecord( _
                ByVal aut_strName As String,  _
                ByVal aut_strDescription As String,  _
                ByVal aut_strCategoryName As String,  _
                ByVal aut_strURL As String,  _
                ByVal aut_dtVersionDate As Global.System.Nullable(Of Date),  _
                ByVal aut_sngVersionNumber As Global.System.Nullable(Of Single),  _
                ByVal aut_intMechantID As Global.System.Nullable(Of Integer),  _
                ByVal aut_intCredits As Global.System.Nullable(Of Integer),  _
                ByVal aut_strEmailAddress As String,  _
                ByVal aut_strPassword As String,  _
                ByVal aut_strRequestKey As String,  _
                ByVal aut_strSetupURL As String,  _
                ByVal aut_strHTTPUsername As String,  _
                ByVal aut_strHTTPPassword As String,  _
                ByVal aut_strServerAPIPath As String,  _
                ByVal aut_strNorleviaAPIPath As String,  _
                ByVal aut_intReleaseStatus As Global.System.Nullable(Of Integer),  _
                ByVal aut_bitNeedHTTPS As Global.System.Nullable(Of Boolean),  _
                ByVal aut_intCategoryID As Global.System.Nullable(Of Integer),  _
                ByVal aut_bitTesting As Global.System.Nullable(Of Boolean),  _
                ByVal aut_sngPrice As Global.System.Nullable(Of Single),  _
                ByVal aut_intPriceType As Global.System.Nullable(Of Integer),  _
                ByVal aut_dtDateCreated As Global.System.Nullable(Of Date),  _
                ByVal aut_strProductCode As String,  _
                ByVal aut_dtLastDownload As Global.System.Nullable(Of Date),  _
                ByVal aut_strLastVersionDetected As String,  _
                ByVal aut_strEULA As String,  _
                ByVal aut_strLatestVerString As String,  _
                ByVal aut_bitAutoDelivery As Global.System.Nullable(Of Boolean),  _
                ByVal aut_strCustomFields As String,  _
                ByVal Original_aut_intID As Integer,  _
                ByVal Original_aut_strName As String,  _
                ByVal Original_aut_strDescription As String,  _
                ByVal Original_aut_strCategoryName As String,  _
                ByVal Original_aut_strURL As String,  _
                ByVal Original_aut_dtVersionDate As Global.System.Nullable(Of Date),  _
                ByVal Original_aut_sngVersionNumber As Global.System.Nullable(Of Single),  _
                ByVal Original_aut_intMechantID As Global.System.Nullable(Of Integer),  _
                ByVal Original_aut_intCredits As Global.System.Nullable(Of Integer),  _
                ByVal Original_aut_strEmailAddress As String,  _
                ByVal Original_aut_strPassword As String,  _
                ByVal Original_aut_strRequestKey As String,  _
                ByVal Original_aut_strSetupURL As String,  _
                ByVal Original_aut_strHTTPUsername As String,  _
                ByVal Original_aut_strHTTPPassword As String,  _
                ByVal Original_aut_strServerAPIPath As String,  _
                ByVal Original_aut_strNorleviaAPIPath As String,  _
                ByVal Original_aut_intReleaseStatus As Global.System.Nullable(Of Integer),  _
                ByVal Original_aut_bitNeedHTTPS As Global.System.Nullable(Of Boolean),  _
                ByVal Original_aut_intCategoryID As Global.System.Nullable(Of Integer),  _
                ByVal Original_aut_bitTesting As Global.System.Nullable(Of Boolean),  _
                ByVal Original_aut_sngPrice As Global.System.Nullable(Of Single),  _
                ByVal Original_aut_intPriceType As Global.System.Nullable(Of Integer),  _
                ByVal Original_aut_dtDateCreated As Global.System.Nullable(Of Date),  _
                ByVal Original_aut_strProductCode As String,  _
                ByVal Original_aut_dtLastDownload As Global.System.Nullable(Of Date),  _
                ByVal Original_aut_strLastVersionDetected As String,  _
                ByVal Original_aut_strEULA As String,  _
                ByVal Original_aut_strLatestVerString As String,  _
                ByVal Original_aut_bitAutoDelivery As Global.System.Nullable(Of Boolean),  _
                ByVal Original_aut_strCustomFields As String) As Integer
        Return Me.UpdateRecord(aut_strName, aut_strDescription, aut_strCategoryName, aut_strURL, aut_dtVersionDate, aut_sngVersionNumber, aut_intMechantID, aut_intCredits, aut_strEmailAddress, aut_strPassword, aut_strRequestKey, aut_strSetupURL, aut_strHTTPUsername, aut_strHTTPPassword, aut_strServerAPIPath, aut_strNorleviaAPIPath, aut_intReleaseStatus, aut_bitNeedHTTPS, aut_intCategoryID, aut_bitTesting, aut_sngPrice, aut_intPriceType, aut_dtDateCreated, aut_strProductCode, aut_dtLastDownload, aut_strLastVersionDetected, aut_strEULA, aut_strLatestVerString, aut_bitAutoDelivery, aut_strCustomFields, Original_aut_intID, Original_aut_strName, Original_aut_strDescription, Original_aut_strCategoryName, Original_aut_strURL, Original_aut_dtVersionDate, Original_aut_sngVersionNumber, Original_aut_intMechantID, Original_aut_intCredits, Original_aut_strEmailAddress, Original_aut_strPassword, Original_aut_strRequestKey, Original_aut_strSetupURL, Original_aut_strHTTPUsername, Original_aut_strHTTPPassword, Original_aut_strServerAPIPath, Original_aut_strNorleviaAPIPath, Original_aut_intReleaseStatus, Original_aut_bitNeedHTTPS, Original_aut_intCategoryID, Original_aut_bitTesting, Original_aut_sngPrice, Original_aut_intPriceType, Original_aut_dtDateCreated, Original_aut_strProductCode, Original_aut_dtLastDownload, Original_aut_strLastVersionDetected, Original_aut_strEULA, Original_aut_strLatestVerString, Original_aut_bitAutoDelivery, Original_aut_strCustomFields, Original_aut_intID)
    End Function
End Class
