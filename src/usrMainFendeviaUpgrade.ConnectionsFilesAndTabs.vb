' Drives an upgrade screen that tests an old database over ODBC or OleDb and a SQL Server
' destination, reads a library version from a web.config, copies data files into a media folder
' and reports progress. Controls are unlocked in steps: a good source test enables grpDestination,
' a good destination test enables btnStartUpgrade, chkCopyFiles and grpWebConfig, and chkCopyFiles
' in turn enables grpFileFolders. _isSourceValid and _isUpgradeRunning carry the source test
' result into the UI decision, and _detectedSourceVersion holds the version read from the config.
' Both copy helpers read _sourceDataFolder and _targetMediaFolder and report through LogMessage,
' which writes to rtbLog and DatabaseImporter.LogWriter.
Imports System.Data.SqlClient
Imports System.IO
Imports System.Xml

Partial Public Class usrMainFendeviaUpgrade
    Inherits UserControl

#Region "Variables"

    'new version resources files path

#End Region 'Variables

#Region "Upgrade Code"

    ''' <summary>
    ''' Tests the old database by counting tblNorleviaSiteConfig. A MySQL source is reached through
    ''' ODBC, and any other source through OleDb. _isSourceValid is True only if that query
    ''' succeeded.
    ''' </summary>
    Private Sub SourceConnectionSuccess() Handles usrSourceDetails.ConnectionSuccess
        ' ExecuteNonQuery runs this SELECT only to prove the table can be read; the count is
        ' discarded, so a database that opens but lacks tblNorleviaSiteConfig still fails the
        ' test.
        Dim strProviderTest As String = "SELECT COUNT(*) FROM tblNorleviaSiteConfig"
        If usrSourceDetails.DatabaseType = "MySQL" Then
            ' Only the MySQL branch resets _isUpgradeRunning; the other branch changes it only in
            ' the Access retry below.
            _isUpgradeRunning = False
            _odbcConnection = New Odbc.OdbcConnection(usrSourceDetails.ConnectionString)
            Dim cmdODBC As New Odbc.OdbcCommand(strProviderTest, _odbcConnection)
            Try
                cmdODBC.Connection.Open()
                cmdODBC.ExecuteNonQuery()
                _isSourceValid = True
            Catch ex As System.Exception
                _isSourceValid = False
            Finally
                If cmdODBC.Connection.State = ConnectionState.Open Then
                    cmdODBC.Connection.Close()
                End If
            End Try
        Else
            _accessConnection = New OleDb.OleDbConnection(usrSourceDetails.ConnectionString)
            Dim cmdOleDb As New OleDb.OleDbCommand(strProviderTest, _accessConnection)
            Try
                cmdOleDb.Connection.Open()
                cmdOleDb.ExecuteNonQuery()
                _isSourceValid = True
            Catch ex As System.Exception
                _isSourceValid = False
            Finally
                If cmdOleDb.Connection.State = ConnectionState.Open Then
                    cmdOleDb.Connection.Close()
                End If
            End Try

            'if JetOle and can't connect, try again
            If usrSourceDetails.DatabaseType = "Access" And Not _isSourceValid Then
                ' The retry runs the same query on the same connection. If it now succeeds,
                ' _isUpgradeRunning becomes True, so the DB version warning is shown below and
                ' neither group is enabled, while _isSourceValid stays False.
                Try
                    cmdOleDb.CommandText = "SELECT COUNT(*) FROM tblNorleviaSiteConfig"
                    cmdOleDb.Connection.Open()
                    cmdOleDb.ExecuteNonQuery()
                    _isUpgradeRunning = True
                Catch ex As Exception
                    _isUpgradeRunning = False
                Finally
                    If cmdOleDb.Connection.State = ConnectionState.Open Then
                        cmdOleDb.Connection.Close()
                    End If
                End Try
            End If
        End If

        ' Three outcomes: the Access retry succeeded (warning only), the first query succeeded
        ' (template paths filled, destination unlocked), or everything failed (grpTemplates
        ' unlocked).
        If _isUpgradeRunning Then
            MsgBox("Soemthing wrong in DB version", MsgBoxStyle.Exclamation, "Warning")
        Else
            If _isSourceValid Then
                'we can upgrade db
                lblConnectionStatus.Text = "Click Update Database Button to start the upgrade process."
                ' frmImportXML.strResourcesPath has no trailing separator, so one is put before
                ' the template names.
                txtTemplateXmlPath.Text = frmImportXML.strResourcesPath & "\data"
                txtLanguageTemplateXmlPath.Text = frmImportXML.strResourcesPath & "\Media"

                grpDestination.Enabled = True
            Else
                grpTemplates.Enabled = True
            End If
        End If
    End Sub

    Private Sub ConnectSqlAndEnableControls() Handles usrDestinationDetails.ConnectionSuccess
        ' Same test as for the source, run against SQL Server; any failure leaves the upgrade
        ' controls as they were and only shows a warning.
        Dim cnSQL As New SqlConnection(usrDestinationDetails.ConnectionString)
        Dim cmdSQL As New SqlCommand("SELECT COUNT(*) FROM tblNorleviaSiteConfig", cnSQL)
        Try
            cmdSQL.Connection.Open()
            cmdSQL.ExecuteNonQuery()

            btnStartUpgrade.Enabled = True
            chkCopyFiles.Enabled = True
            grpWebConfig.Enabled = True
            ' Appends to the status the source test wrote, so each further successful test adds
            ' another " Tested OK".
            lblConnectionStatus.Text &= " Tested OK"

        Catch ex As System.Exception
            MsgBox("the smarticket is wrong", MsgBoxStyle.Exclamation, "Warning")
        Finally
            If cmdSQL.Connection.State = ConnectionState.Open Then
                cmdSQL.Connection.Close()
            End If
        End Try
    End Sub

    Private Sub BrowseForXmlFile(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowseLanguageTemplateXml.Click

        ' FileName is reset before showing and the dialog result is not checked, so Cancel writes
        ' an empty string into txtLanguageTemplateXmlPath.
        ImportDialog.Filter = "XML Files (*.xml,*.config)|*.xml;*.config"
        ImportDialog.FileName = String.Empty
        ImportDialog.ShowDialog()
        txtLanguageTemplateXmlPath.Text = ImportDialog.FileName

    End Sub
    Private Sub BrowseForSecondFile(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowseTemplateXml.Click

        ' Same pattern as BrowseForXmlFile, for txtTemplateXmlPath; Cancel clears it as well.
        ImportDialog.Filter = "XML Files (*.xml,*.config)|*.xml;*.config"
        ImportDialog.FileName = String.Empty
        ImportDialog.ShowDialog()
        txtTemplateXmlPath.Text = ImportDialog.FileName

    End Sub

    Private Sub ToggleDependentControls(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkCopyFiles.CheckedChanged
        If chkCopyFiles.Checked Then
            grpFileFolders.Enabled = True
        Else
            ' Clearing WarningProvider here keeps warnings on the folder fields from staying
            ' visible while their group is disabled.
            grpFileFolders.Enabled = False
            WarningProvider.Clear()
        End If
    End Sub

    ''' <summary>
    ''' Copies every file from _sourceDataFolder &amp; strPath into a subfolder of _targetMediaFolder &amp;
    ''' strDestPath named by the file-name prefix. Paths are joined by plain concatenation, so
    ''' callers must supply the separators. With bolOel False, files already at the destination are
    ''' left as they are.
    ''' </summary>
    Private Sub CopyFilesFromFolder(ByVal strPath As String, ByVal strDestPath As String, ByVal bolOel As Boolean)
        'Log Folder title
        LogMessage(vbCrLf & "Processing " & strPath & " folder" & vbCrLf, "logInfo")

        Dim strFilePath As String
        If Directory.Exists(_sourceDataFolder & strPath) Then
            Dim strDestFolder As String
            Dim strFilename As String

            For Each strFilePath In Directory.GetFiles(_sourceDataFolder & strPath)
                Dim flgVersion As String
                ' The match is on the lowered full path, so any file whose path contains thumbs.db
                ' is skipped without logging.
                If Not strFilePath.ToLower.Contains("thumbs.db") Then
                    Try
                        strFilename = strFilePath.Substring(strFilePath.LastIndexOf("\") + 1)
                        ' A double underscore marks the end of the folder prefix when present.
                        ' Example: "12_3.jpg" has no "__", LastIndexOf("_") is 2, so the folder is
                        ' "12\"; "ab__x_1.png" uses "__" at index 2 and gives "ab\". A name with
                        ' no underscore gives -1, Strings.Left throws, and the Catch logs it.
                        If InStr(strFilename, "__") > 0 Then
                            flgVersion = "__"
                        Else
                            flgVersion = "_"
                        End If

                        strDestFolder = _targetMediaFolder & strDestPath & Strings.Left(strFilename, strFilename.LastIndexOf(flgVersion)) & "\"

                        If Not Directory.Exists(strDestFolder) Then
                            'add new folder
                            Directory.CreateDirectory(strDestFolder)
                        End If

                        'Finally Copy the file
                        File.Copy(strFilePath, strDestFolder & strFilename, bolOel)

                    Catch ex As System.Exception
                        ' bolOel is the overwrite flag for File.Copy; with False a copy onto an
                        ' existing file fails, and this text match keeps those failures out of the
                        ' log. Every other error is logged and the loop moves on to the next file.
                        If Not ex.Message.Contains("already exists") Then
                            LogMessage("Error copying " & strFilePath & vbTab & vbTab & ": " & ex.Message & vbTab, "logErr")
                        End If
                    End Try
                End If

            Next

            'Log end of Folder processing
            LogMessage(vbCrLf & "Processing folder is DONE!" & vbCrLf, "logInfo")

        Else
            ' A missing source folder copies nothing and skips the DONE message.
            LogMessage("Source directory does not exist", "logErr")
        End If
    End Sub
    ''' <summary>
    ''' Copies source-code files into App_Data\&lt;section id&gt;\&lt;source code id&gt;\. The
    ''' section id comes from the database. cnSQL must be closed on entry, because it is opened and
    ''' closed again for every file. A missing source folder is logged and skipped.
    ''' </summary>
    Private Sub CopyFilesWithDatabaseLookup(ByVal strPath As String, ByVal cnSQL As SqlClient.SqlConnection, ByVal bolOel As Boolean)
        'Log Folder title
        LogMessage(vbCrLf & "Processing " & strPath & " folder" & vbCrLf, "logInfo")

        Dim strFilePath As String
        Dim intSCID As Integer = 0
        Dim strDestFolder As String
        Dim intSCTagId As Integer
        Dim strFilename As String
        Dim cmdSQL As SqlCommand
        If Not Directory.Exists(_sourceDataFolder & strPath) Then
            LogMessage("Source directory does not exist", "logErr")
            Exit Sub
        End If
        For Each strFilePath In Directory.GetFiles(_sourceDataFolder & strPath)
            If Not strFilePath.ToLower.Contains("thumbs.db") Then
                ' A new command per file keeps @scID from being added twice to one Parameters
                ' collection.
                cmdSQL = New SqlCommand
                cmdSQL.Connection = cnSQL
                Try
                    strFilename = strFilePath.Substring(strFilePath.LastIndexOf("\") + 1)

                    ' The text before the last underscore must be an integer source code id:
                    ' "57_main.vb" gives 57. A non-numeric prefix or a name with no underscore
                    ' throws, and the error is logged.
                    intSCID = CInt(Strings.Left(strFilename, strFilename.LastIndexOf("_")))

                    cmdSQL.CommandText = "SELECT intSC_SectionIDFK from tblNorleviaSourceCode where intSC_ID=@scID"
                    cmdSQL.Parameters.AddWithValue("@scID", intSCID)
                    cmdSQL.Connection.Open()
                    ' If no row matches, ExecuteScalar returns Nothing and CInt turns it into 0,
                    ' so the file is aimed at App_Data\0\.
                    intSCTagId = CInt(cmdSQL.ExecuteScalar())

                    strDestFolder = _targetMediaFolder & "\App_Data\" & intSCTagId & "\"

                    ' Only the per-id subfolder is created; the section folder must already exist
                    ' under App_Data, otherwise the thrown error is logged and the file is
                    ' skipped.
                    If Directory.Exists(strDestFolder) Then
                        Directory.CreateDirectory(strDestFolder & intSCID & "\")

                        File.Copy(strFilePath, strDestFolder & intSCID & "\" & strFilename, bolOel)

                    Else
                        Throw New System.Exception("missing folder runtime error Source Code:" & intSCID & "\")
                    End If

                Catch ex As System.Exception
                    If Not ex.Message.Contains("already exists") Then
                        LogMessage("Error copying " & strFilePath & vbTab & vbTab & ": " & ex.Message & vbTab, "logErr")
                    End If
                Finally
                    ' Closing here returns cnSQL to the closed state that the next file's Open
                    ' needs.
                    If cmdSQL.Connection.State = ConnectionState.Open Then
                        cmdSQL.Connection.Close()
                    End If
                End Try
            End If

        Next

        'Log end of Folder processing
        LogMessage(vbCrLf & "Processing folder is DONE!" & vbCrLf, "logInfo")
    End Sub

    ''' <summary>
    ''' Callers pass the key, not the page name. "Settings" opens tbProgress, "Working" opens
    ''' tbErrors and "PostProcessing" opens tbSetup. Unknown keys leave the page unchanged.
    ''' </summary>
    Public Sub ChangeTab(ByVal strTab As String)
        Select Case strTab
            Case "Settings"
                Me.tcMain.SelectedTab = Me.tbProgress
            ' "Databases" selects tbReport; it is the key the report buttons pass.
            Case "Databases"
                Me.tcMain.SelectedTab = Me.tbReport
            Case "Working"
                Me.tcMain.SelectedTab = Me.tbErrors
            Case "PostProcessing"
                Me.tcMain.SelectedTab = Me.tbSetup
        End Select

    End Sub
#End Region


#Region "Start Page"

    ''' <summary>
    ''' The tabs are fixed at y=50. The source panel is set to Fendevia source connections before
    ''' the control is shown.
    ''' </summary>
    Private Sub ApplyCompactLayout(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        tcMain.Location = New Point(tcMain.Location.X, 50)
        usrSourceDetails.ConnectionType = "Fendevia Database (Source)"
    End Sub

    Private Sub ShowSettingsDialog(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RunButton.Click
        ' Shows the default instance of frmNorlaZo modally, so this handler returns only after
        ' that form closes.
        My.Forms.frmNorlaZo.ShowDialog()
    End Sub

    Private Sub ShowErrors_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ErrorsP2Button.Click, ErrorsP4Button.Click
        ' Keys differ from page names: "Working" selects tbErrors.
        ChangeTab("Working")
    End Sub

    Private Sub ShowMain_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MainP2Button.Click, MainP3Button.Click, MainP4Button.Click
        ' "PostProcessing" selects tbSetup.
        ChangeTab("PostProcessing")
    End Sub

    Private Sub ShowReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReportP2Button.Click, ReportP3Button.Click
        ChangeTab("Databases")
    End Sub

    Private Sub ShowProgress_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SummaryP3Button.Click, SummaryP4Button.Click
        ChangeTab("Settings")
    End Sub

#End Region 'Start Page Functions

#Region "Databases Page"

    Private Sub ShowSqlFileDialog(ByVal sender As Object, ByVal e As System.EventArgs) Handles ImportButton.Click
        ' Only configures and shows ExportDialog; the chosen name is left in
        ' ExportDialog.FileName, not read here, and Cancel is not told apart from OK.
        ExportDialog.Filter = "XML Files (*.xml,*.config)|*.xml;*.config"
        ExportDialog.FileName = String.Empty
        ExportDialog.ShowDialog()
    End Sub

#End Region 'Databases Page Functions

#Region "Working Page"

    Private Sub LoadSourceVersionFromXml(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowseWebConfig.Click
        Dim dlgOpen As New OpenFileDialog
        With dlgOpen
            .Title = "Select Webinator upgrade Web.Config file"
            .InitialDirectory = Application.StartupPath
            .FileName = "web.config"
            .Filter = "Web.Config files|*.config|All files (*.*)|*.*"
            ' FilterIndex is 1-based, so 2 opens the dialog with "All files" selected rather than
            ' the .config filter.
            .FilterIndex = 2
            .RestoreDirectory = True
        End With

        If dlgOpen.ShowDialog = DialogResult.OK Then
            ' Cleared first so that a failed or unmatched read ends with an empty version, which
            ' the checks below report as an error.
            _detectedSourceVersion = String.Empty
            Dim fsStream As FileStream = Nothing
            Try
                ' FileShare.ReadWrite lets the file be read while another process has it open for
                ' writing.
                fsStream = New FileStream(dlgOpen.FileName, FileMode.Open, FileAccess.Read, FileShare.ReadWrite)

                Dim xmlDoc As New XmlDocument()
                xmlDoc.Load(fsStream)
                Dim xmlNodeSet As XmlNodeList = xmlDoc.GetElementsByTagName("appSettings")
                Dim currentNode As XmlNode

                'Find library version
                If xmlNodeSet.Count > 0 Then
                    ' Only the first appSettings element is searched.
                    For Each currentNode In xmlNodeSet.Item(0).ChildNodes
                        If LCase(currentNode.Name) = "add" Then
                            Try
                                ' Relies on attribute order: the first attribute must be the key
                                ' and the second the value, so <add key="smarticket" value="X"/>
                                ' yields X. An add element with too few attributes throws here;
                                ' the error is shown and the scan continues with the next node.
                                If currentNode.Attributes.Item(0).Value.ToLower = "smarticket" Then
                                    _detectedSourceVersion = currentNode.Attributes.Item(1).Value
                                    Exit For
                                End If
                            Catch ex As System.Exception
                                MsgBox("Error reading library version: " & ex.Message)
                                _detectedSourceVersion = String.Empty
                            End Try
                        End If
                    Next
                End If

                fsStream.Close()

            Catch ex As System.Exception
                ' A load or stream error closes the stream, reports the error and leaves without
                ' touching txtWebConfigPath.
                If fsStream IsNot Nothing Then fsStream.Close()
                MsgBox("Error reading library version: " & ex.Message)
                _detectedSourceVersion = String.Empty
                Exit Sub
            End Try

            'Check to see if latest webinator is loaded or not
            If _detectedSourceVersion.ToLower = "flv7" Then
                ' The flv7 version only gets a warning; the path box keeps its previous text and
                ' the start button is not focused.
                MsgBox("You are trying to upgrade from an outdated version." & vbCrLf & "To upgrade to the latest CactusShop first upgrade to the latest webinator on the old database.", MsgBoxStyle.Exclamation, "Warning")
            ElseIf String.IsNullOrEmpty(Trim(_detectedSourceVersion)) Then
                MsgBox("There was error getting your webinator version, please correct install or select correct file", MsgBoxStyle.Exclamation, "Warning")
                txtWebConfigPath.Text = String.Empty
            Else
                'OK carry on
                With txtWebConfigPath
                    ' Focus, a caret at the end and ScrollToCaret keep the end of a long path
                    ' visible in the box.
                    .Focus()
                    .Text = dlgOpen.FileName
                    .SelectionStart = .TextLength
                    .ScrollToCaret()
                End With
                btnStartUpgrade.Focus()
                ' Only an accepted file clears ValidationProvider.
                ValidationProvider.Clear()

            End If
        End If
    End Sub

    Private Sub BrowseForSourceFolder(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowseSourceFolder.Click
        Dim dlgOpen As New FolderBrowserDialog

        With dlgOpen
            ' The source folder must already exist, so folder creation is turned off here; the
            ' target browser keeps the default button and can create one.
            .ShowNewFolderButton = False
            .RootFolder = Environment.SpecialFolder.MyComputer
            .Description = "Select Web Data Folder"
        End With

        If dlgOpen.ShowDialog = DialogResult.OK Then
            WarningProvider.Clear()
            With txtSourceDataFolder
                .Focus()
                .Text = dlgOpen.SelectedPath
                .SelectionStart = .TextLength
                .ScrollToCaret()
            End With
        End If
    End Sub

    Private Sub BrowseForTargetFolder(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowseTargetFolder.Click
        Dim dlgOpen As New FolderBrowserDialog

        With dlgOpen
            .RootFolder = Environment.SpecialFolder.MyComputer
            .Description = "Select web Media folder"
        End With

        If dlgOpen.ShowDialog = DialogResult.OK Then
            WarningProvider.Clear()
            With txtTargetMediaFolder
                .Focus()
                .Text = dlgOpen.SelectedPath
                .SelectionStart = .TextLength
                .ScrollToCaret()
            End With
        End If
    End Sub

#End Region


#Region "LOG Functions"

    Private Sub LogMessage(ByVal strMsg As String, ByVal bType As String)
        'manage the log maximum lines
        If rtbLog.Lines.Length >= DatabaseImporter.MaxLogLines Then
            rtbLog.Text = String.Empty
        End If

        'Add the log text to the window
        If Not rtbLog Is Nothing Then
            rtbLog.AppendText(strMsg)
            rtbLog.ScrollToCaret()
        End If

        'log only info and errors for the moment
        If bType = "logInfo" Then
            ' Tabs are stripped only for the file log, and the window keeps them. Types other than
            ' logInfo and logErr appear on screen only.
            DatabaseImporter.LogWriter.Info(Replace(strMsg, vbTab, String.Empty))
        End If

        If bType = "logErr" Then
            DatabaseImporter.LogWriter.Error(Replace(strMsg, vbTab, String.Empty))
        End If

    End Sub

    Private Sub LogFileLink_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LogFileLinkLabel.LinkClicked
        Try
            ' Process.Start opens the path with its associated program; on failure the message
            ' shows the path so the user can open it by hand.
            System.Diagnostics.Process.Start(DatabaseImporter.LogFilePath)
        Catch ex As System.Exception
            MsgBox("Unable to open the log file, " & ex.Message & ", try opening it manually at " & DatabaseImporter.LogFilePath & "\", MsgBoxStyle.Critical, "Warning")
        End Try
    End Sub

#End Region 'Log Functions

End Class
