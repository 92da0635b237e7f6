<Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.ComponentModel.DataObjectAttribute(true),  _
 Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
    ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
Public NotInheritable Class RecordTableAdapter8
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
            Do While (i < Me.CommandCollection.Length)
                If (Not (Me.CommandCollection(i)) Is Nothing) Then
                    CType(Me.CommandCollection(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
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
    
    Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
        Get
            If (Me._commandCollection Is Nothing) Then
                Me.InitCommandCollection
            End If
            Return Me._commandCollection
        End Get
    End Property
    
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
        tableMapping.SourceTable = "languages"
        tableMapping.DataSetTable = "dh"
        tableMapping.ColumnMappings.Add("lngID", "lngID")
        tableMapping.ColumnMappings.Add("lngActive", "lngActive")
        tableMapping.ColumnMappings.Add("lngCultureCode", "lngCultureCode")
        tableMapping.ColumnMappings.Add("lngCultureName", "lngCultureName")
        tableMapping.ColumnMappings.Add("lngFlag", "lngFlag")
        tableMapping.ColumnMappings.Add("lngDeveloper", "lngDeveloper")
        tableMapping.ColumnMappings.Add("lngVersion", "lngVersion")
        tableMapping.ColumnMappings.Add("lngCopyRight", "lngCopyRight")
        tableMapping.ColumnMappings.Add("lngTranslatorsURL", "lngTranslatorsURL")
        Me._adapter.TableMappings.Add(tableMapping)
        Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
        Me._adapter.DeleteCommand.Connection = Me.Connection
        Me._adapter.DeleteCommand.CommandText = "DELETE FROM [norleviaLNG_Languages] WHERE (([lngID] = @Original_lngID) AND ([lngAc"& _ 
            "tive] = @Original_lngActive) AND ((@Original_lngCultureCode_ = 1 AND [lngCultureCod"& _ 
            "e] IS NULL) OR ([lngCultureCode] = @Original_lngCultureCode)) AND ((@Original_lngCu"& _ 
            "ltureName_ = 1 AND [lngCultureName] IS NULL) OR ([lngCultureName] = @Original_lngCu"& _ 
            "ltureName)) AND ((@Original_lngFlag_ = 1 AND [lngFlag] IS NULL) OR ([lngFlag] = @Or"& _ 
            "iginal_lngFlag)) AND ((@Original_lngDeveloper_ = 1 AND [lngDeveloper] IS NULL) OR ("& _ 
            "[lngDeveloper] = @Original_lngDeveloper)) AND ((@Original_lngVersion_ = 1 AND [lngV"& _ 
            "ersion] IS NULL) OR ([lngVersion] = @Original_lngVersion)) AND ((@Original_lngCopyR"& _ 
            "ight_ = 1 AND [lngCopyRight] IS NULL) OR ([lngCopyRight] = @Original_lngCopyRight)) "& _ 
            "AND ((@Original_lngTranslatorsURL_ = 1 AND [lngTranslatorsURL] IS NULL) OR ([lngTra"& _ 
            "nslatorsURL] = @Original_lngTranslatorsURL)))"
        Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_lngID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lngID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_lngActive", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lngActive", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_lngCultureCode_", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lngCultureCode", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_lngCultureCode", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lngCultureCode", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_lngCultureName_", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lngCultureName", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_lngCultureName", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lngCultureName", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_lngFlag_", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lngFlag", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_lngFlag", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lngFlag", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_lngDeveloper_", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lngDeveloper", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_lngDeveloper", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lngDeveloper", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_lngVersion_", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lngVersion", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_lngVersion", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lngVersion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_lngCopyRight_", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lngCopyRight", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_lngCopyRight", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lngCopyRight", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_lngTranslatorsURL_", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lngTranslatorsURL", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_lngTranslatorsURL", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lngTranslatorsURL", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
        Me._adapter.InsertCommand.Connection = Me.Connection
        Me._adapter.InsertCommand.CommandText = "INSERT INTO [norleviaLNG_Languages] ([lngActive], [lngCultureCode], [lngCultureNam"& _ 
            "e], [lngFlag], [lngDeveloper], [lngVersion], [lngCopyRight], [lngTranslatorsURL]"& _ 
            ") VALUES (@lngActive, @lngCultureCode, @lngCultureName, @lngFlag, @lngDeveloper, "& _ 
            "@lngVersion, @lngCopyRight, @lngTranslatorsURL)"
        Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@lngActive", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lngActive", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@lngCultureCode", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lngCultureCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@lngCultureName", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lngCultureName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@lngFlag", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lngFlag", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@lngDeveloper", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lngDeveloper", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@lngVersion", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lngVersion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@lngCopyRight", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lngCopyRight", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@lngTranslatorsURL", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lngTranslatorsURL", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
        Me._adapter.UpdateCommand.Connection = Me.Connection
        Me._adapter.UpdateCommand.CommandText = "UPDATE [norleviaLNG_Languages] SET [lngActive] = @lngActive, [lngCultureCode] = @l"& _ 
            "ngCultureCode, [lngCultureName] = @lngCultureName, [lngFlag] = @lngFlag, [lngDev"& _ 
            "eloper] = @lngDeveloper, [lngVersion] = @lngVersion, [lngCopyRight] = @lngCopyRi"& _ 
            "ght, [lngTranslatorsURL] = @lngTranslatorsURL WHERE (([lngID] = @Original_lngID)"& _ 
            " AND ([lngActive] = @Original_lngActive) AND ((@Original_lngCultureCode_ = 1 AND [l"& _ 
            "ngCultureCode] IS NULL) OR ([lngCultureCode] = @Original_lngCultureCode)) AND ((@Or"& _ 
            "iginal_lngCultureName_ = 1 AND [lngCultureName] IS NULL) OR ([lngCultureName] = @Or"& _ 
            "iginal_lngCultureName)) AND ((@Original_lngFlag_ = 1 AND [lngFlag] IS NULL) OR ([ln"& _ 
            "gFlag] = @Original_lngFlag)) AND ((@Original_lngDeveloper_ = 1 AND [lngDeveloper] I"& _ 
            "S NULL) OR ([lngDeveloper] = @Original_lngDeveloper)) AND ((@Original_lngVersion_ ="& _ 
            " 1 AND [lngVersion] IS NULL) OR ([lngVersion] = @Original_lngVersion)) AND ((@Origi"& _ 
            "nal_lngCopyRight_ = 1 AND [lngCopyRight] IS NULL) OR ([lngCopyRight] = @Original_ln"& _ 
            "gCopyRight)) AND ((@Original_lngTranslatorsURL_ = 1 AND [lngTranslatorsURL] IS NULL"& _ 
            ") OR ([lngTranslatorsURL] = @Original_lngTranslatorsURL)))"
        Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@lngActive", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lngActive", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@lngCultureCode", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lngCultureCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@lngCultureName", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lngCultureName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@lngFlag", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lngFlag", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@lngDeveloper", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lngDeveloper", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@lngVersion", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lngVersion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@lngCopyRight", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lngCopyRight", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@lngTranslatorsURL", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lngTranslatorsURL", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_lngID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lngID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_lngActive", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lngActive", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_lngCultureCode_", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lngCultureCode", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_lngCultureCode", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lngCultureCode", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_lngCultureName_", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lngCultureName", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_lngCultureName", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lngCultureName", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_lngFlag_", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lngFlag", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_lngFlag", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lngFlag", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_lngDeveloper_", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lngDeveloper", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_lngDeveloper", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lngDeveloper", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_lngVersion_", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lngVersion", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_lngVersion", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lngVersion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_lngCopyRight_", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lngCopyRight", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_lngCopyRight", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lngCopyRight", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_lngTranslatorsURL_", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lngTranslatorsURL", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_lngTranslatorsURL", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "lngTranslatorsURL", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_lngID1", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "lngID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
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
        Me._commandCollection(0).CommandText = "SELECT lngID, lngActive, lngCultureCode, lngCultureName, lngFlag, lngDeveloper, l"& _ 
            "ngVersion, lngCopyRight, lngTranslatorsURL FROM dbo.norleviaLNG_Languages"
        Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
    Public Overloads Function Fill(ByVal dataTable As Global.NorlaZo.dsAdapters.RecordDataTable) As Integer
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
    Public Overloads Function GetData() As Global.NorlaZo.dsAdapters.RecordDataTable
        Me.Adapter.SelectCommand = Me.CommandCollection(0)
        Dim dataTable As Global.NorlaZo.dsAdapters.RecordDataTable = New Global.NorlaZo.dsAdapters.RecordDataTable()
        Me.Adapter.Fill(dataTable)
        Return dataTable
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Overloads Function Update(ByVal dataTable As Global.NorlaZo.dsAdapters.RecordDataTable) As Integer
        Return Me.Adapter.Update(dataTable)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Overloads Function Update(ByVal dataSet As Global.NorlaZo.dsAdapters) As Integer
        Return Me.Adapter.Update(dataSet, "dh")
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
    Public Overloads Function Delete(ByVal Original_lngID As Integer, ByVal Original_lngActive As Boolean, ByVal Original_lngCultureCode As String, ByVal Original_lngCultureName As String, ByVal Original_lngFlag As String, ByVal Original_lngDeveloper As String, ByVal Original_lngVersion As Global.System.Nullable(Of Short), ByVal Original_lngCopyRight As String, ByVal Original_lngTranslatorsURL As String) As Integer
        Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_lngID,Integer)
        Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_lngActive,Boolean)
        If (Original_lngCultureCode Is Nothing) Then
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(1,Object)
            Me.Adapter.DeleteCommand.Parameters(3).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(0,Object)
            Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_lngCultureCode,String)
        End If
        If (Original_lngCultureName Is Nothing) Then
            Me.Adapter.DeleteCommand.Parameters(4).Value = CType(1,Object)
            Me.Adapter.DeleteCommand.Parameters(5).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.DeleteCommand.Parameters(4).Value = CType(0,Object)
            Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_lngCultureName,String)
        End If
        If (Original_lngFlag Is Nothing) Then
            Me.Adapter.DeleteCommand.Parameters(6).Value = CType(1,Object)
            Me.Adapter.DeleteCommand.Parameters(7).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.DeleteCommand.Parameters(6).Value = CType(0,Object)
            Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_lngFlag,String)
        End If
        If (Original_lngDeveloper Is Nothing) Then
            Me.Adapter.DeleteCommand.Parameters(8).Value = CType(1,Object)
            Me.Adapter.DeleteCommand.Parameters(9).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.DeleteCommand.Parameters(8).Value = CType(0,Object)
            Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_lngDeveloper,String)
        End If
        If (Original_lngVersion.HasValue = true) Then
            Me.Adapter.DeleteCommand.Parameters(10).Value = CType(0,Object)
            Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_lngVersion.Value,Short)
        Else
            Me.Adapter.DeleteCommand.Parameters(10).Value = CType(1,Object)
            Me.Adapter.DeleteCommand.Parameters(11).Value = Global.System.DBNull.Value
        End If
        If (Original_lngCopyRight Is Nothing) Then
            Me.Adapter.DeleteCommand.Parameters(12).Value = CType(1,Object)
            Me.Adapter.DeleteCommand.Parameters(13).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.DeleteCommand.Parameters(12).Value = CType(0,Object)
            Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_lngCopyRight,String)
        End If
        If (Original_lngTranslatorsURL Is Nothing) Then
            Me.Adapter.DeleteCommand.Parameters(14).Value = CType(1,Object)
            Me.Adapter.DeleteCommand.Parameters(15).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.DeleteCommand.Parameters(14).Value = CType(0,Object)
            Me.Adapter.DeleteCommand.Parameters(15).Value = CType(Original_lngTranslatorsURL,String)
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
    Public Overloads Function Insert(ByVal lngActive As Boolean, ByVal lngCultureCode As String, ByVal lngCultureName As String, ByVal lngFlag As String, ByVal lngDeveloper As String, ByVal lngVersion As Global.System.Nullable(Of Short), ByVal lngCopyRight As String, ByVal lngTranslatorsURL As String) As Integer
        Me.Adapter.InsertCommand.Parameters(0).Value = CType(lngActive,Boolean)
        If (lngCultureCode Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(lngCultureCode,String)
        End If
        If (lngCultureName Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(lngCultureName,String)
        End If
        If (lngFlag Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(lngFlag,String)
        End If
        If (lngDeveloper Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(lngDeveloper,String)
        End If
        If (lngVersion.HasValue = true) Then
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(lngVersion.Value,Short)
        Else
            Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
        End If
        If (lngCopyRight Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(lngCopyRight,String)
        End If
        If (lngTranslatorsURL Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(lngTranslatorsURL,String)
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
    Public Overloads Function Update(ByVal lngActive As Boolean, ByVal lngCultureCode As String, ByVal lngCultureName As String, ByVal lngFlag As String, ByVal lngDeveloper As String, ByVal lngVersion As Global.System.Nullable(Of Short), ByVal lngCopyRight As String, ByVal lngTranslatorsURL As String, ByVal Original_lngID As Integer, ByVal Original_lngActive As Boolean, ByVal Original_lngCultureCode As String, ByVal Original_lngCultureName As String, ByVal Original_lngFlag As String, ByVal Original_lngDeveloper As String, ByVal Original_lngVersion As Global.System.Nullable(Of Short), ByVal Original_lngCopyRight As String, ByVal Original_lngTranslatorsURL As String, ByVal Original_lngID1 As Integer) As Integer
        Me.Adapter.UpdateCommand.Parameters(0).Value = CType(lngActive,Boolean)
        If (lngCultureCode Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(lngCultureCode,String)
        End If
        If (lngCultureName Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(lngCultureName,String)
        End If
        If (lngFlag Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(lngFlag,String)
        End If
        If (lngDeveloper Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(lngDeveloper,String)
        End If
        If (lngVersion.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(lngVersion.Value,Short)
        Else
            Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
        End If
        If (lngCopyRight Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(lngCopyRight,String)
        End If
        If (lngTranslatorsURL Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(lngTranslatorsURL,String)
        End If
        Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Original_lngID,Integer)
        Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Original_lngActive,Boolean)
        If (Original_lngCultureCode Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Original_lngCultureCode,String)
        End If
        If (Original_lngCultureName Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Original_lngCultureName,String)
        End If
        If (Original_lngFlag Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Original_lngFlag,String)
        End If
        If (Original_lngDeveloper Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Original_lngDeveloper,String)
        End If
        If (Original_lngVersion.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Original_lngVersion.Value,Short)
        Else
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
        End If
        If (Original_lngCopyRight Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Original_lngCopyRight,String)
        End If
        If (Original_lngTranslatorsURL Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Original_lngTranslatorsURL,String)
        End If
        Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Original_lngID1,Integer)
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
    Public Overloads Function Update(ByVal lngActive As Boolean, ByVal lngCultureCode As String, ByVal lngCultureName As String, ByVal lngFlag As String, ByVal lngDeveloper As String, ByVal lngVersion As Global.System.Nullable(Of Short), ByVal lngCopyRight As String, ByVal lngTranslatorsURL As String, ByVal Original_lngID As Integer, ByVal Original_lngActive As Boolean, ByVal Original_lngCultureCode As String, ByVal Original_lngCultureName As String, ByVal Original_lngFlag As String, ByVal Original_lngDeveloper As String, ByVal Original_lngVersion As Global.System.Nullable(Of Short), ByVal Original_lngCopyRight As String, ByVal Original_lngTranslatorsURL As String) As Integer
        Return Me.Update(lngActive, lngCultureCode, lngCultureName, lngFlag, lngDeveloper, lngVersion, lngCopyRight, lngTranslatorsURL, Original_lngID, Original_lngActive, Original_lngCultureCode, Original_lngCultureName, Original_lngFlag, Original_lngDeveloper, Original_lngVersion, Original_lngCopyRight, Original_lngTranslatorsURL, Original_lngID)
    End Function
End Class
