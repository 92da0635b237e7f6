Partial Class usrMainFendeviaUpgrade
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me._components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(usrMainFendeviaUpgrade))
        Me.btnStartUpgrade = New System.Windows.Forms.Button()
        Me.tcMain = New System.Windows.Forms.TabControl()
        Me.tbSetup = New System.Windows.Forms.TabPage()
        Me.RunButton = New System.Windows.Forms.Button()
        Me.lblConnectionStatus = New System.Windows.Forms.Label()
        Me.chkCopyFiles = New System.Windows.Forms.CheckBox()
        Me.grpFileFolders = New System.Windows.Forms.GroupBox()
        Me.btnBrowseTargetFolder = New System.Windows.Forms.Button()
        Me.txtTargetMediaFolder = New System.Windows.Forms.TextBox()
        Me.lblTargetMediaFolder = New System.Windows.Forms.Label()
        Me.btnBrowseSourceFolder = New System.Windows.Forms.Button()
        Me.txtSourceDataFolder = New System.Windows.Forms.TextBox()
        Me.lblSourceDataFolder = New System.Windows.Forms.Label()
        Me.grpWebConfig = New System.Windows.Forms.GroupBox()
        Me.txtWebConfigPath = New System.Windows.Forms.TextBox()
        Me.btnBrowseWebConfig = New System.Windows.Forms.Button()
        Me.FooterPanel = New System.Windows.Forms.Panel()
        Me.grpTemplates = New System.Windows.Forms.GroupBox()
        Me.lblTemplateXmlPath = New System.Windows.Forms.Label()
        Me.btnBrowseTemplateXml = New System.Windows.Forms.Button()
        Me.lblLanguageTemplateXmlPath = New System.Windows.Forms.Label()
        Me.btnBrowseLanguageTemplateXml = New System.Windows.Forms.Button()
        Me.txtLanguageTemplateXmlPath = New System.Windows.Forms.TextBox()
        Me.txtTemplateXmlPath = New System.Windows.Forms.TextBox()
        Me.grpSource = New System.Windows.Forms.GroupBox()
        Me.usrSourceDetails = New NorlaZo.usrDatabaseDetails()
        Me.grpDestination = New System.Windows.Forms.GroupBox()
        Me.usrDestinationDetails = New NorlaZo.usrDatabaseDetails()
        Me.tbProgress = New System.Windows.Forms.TabPage()
        Me.LogFileLinkLabel = New System.Windows.Forms.LinkLabel()
        Me.ReportP2Button = New System.Windows.Forms.Button()
        Me.ErrorsP2Button = New System.Windows.Forms.Button()
        Me.MainP2Button = New System.Windows.Forms.Button()
        Me.DetailProgressLabel = New System.Windows.Forms.Label()
        Me.MainProgressLabel = New System.Windows.Forms.Label()
        Me.MainProgress = New System.Windows.Forms.ProgressBar()
        Me.DetailProgress = New System.Windows.Forms.ProgressBar()
        Me.rtbLog = New System.Windows.Forms.RichTextBox()
        Me.tbErrors = New System.Windows.Forms.TabPage()
        Me.ReportP3Button = New System.Windows.Forms.Button()
        Me.SummaryP3Button = New System.Windows.Forms.Button()
        Me.MainP3Button = New System.Windows.Forms.Button()
        Me.lstErrors = New System.Windows.Forms.ListBox()
        Me.txtErrorDetail = New System.Windows.Forms.RichTextBox()
        Me.tbReport = New System.Windows.Forms.TabPage()
        Me.ErrorsP4Button = New System.Windows.Forms.Button()
        Me.SummaryP4Button = New System.Windows.Forms.Button()
        Me.MainP4Button = New System.Windows.Forms.Button()
        Me.txtTablesTransferred = New System.Windows.Forms.TextBox()
        Me.lblTablesTransferred = New System.Windows.Forms.Label()
        Me.lvReport = New System.Windows.Forms.ListView()
        Me.NameColumn = New System.Windows.Forms.ColumnHeader()
        Me.PriceColumn = New System.Windows.Forms.ColumnHeader()
        Me.StockColumn = New System.Windows.Forms.ColumnHeader()
        Me.CodeColumn = New System.Windows.Forms.ColumnHeader()
        Me.DescriptionColumn = New System.Windows.Forms.ColumnHeader()
        Me.QuantityColumn = New System.Windows.Forms.ColumnHeader()
        Me.TotalColumn = New System.Windows.Forms.ColumnHeader()
        Me.ExportDialog = New System.Windows.Forms.SaveFileDialog()
        Me.ImportDialog = New System.Windows.Forms.OpenFileDialog()
        Me.ImportPathLabel = New System.Windows.Forms.Label()
        Me.ImportButton = New System.Windows.Forms.Button()
        Me.ValidationProvider = New System.Windows.Forms.ErrorProvider(Me._components)
        Me.WarningProvider = New System.Windows.Forms.ErrorProvider(Me._components)
        Me.ButtonPanel = New System.Windows.Forms.Panel()
        Me.NoticeLabel = New System.Windows.Forms.Label()
        Me.HintLabel = New System.Windows.Forms.Label()
        Me.tcMain.SuspendLayout()
        Me.tbSetup.SuspendLayout()
        Me.grpFileFolders.SuspendLayout()
        Me.grpWebConfig.SuspendLayout()
        Me.FooterPanel.SuspendLayout()
        Me.grpTemplates.SuspendLayout()
        Me.grpSource.SuspendLayout()
        Me.grpDestination.SuspendLayout()
        Me.tbProgress.SuspendLayout()
        Me.tbErrors.SuspendLayout()
        Me.tbReport.SuspendLayout()
        CType(Me.ValidationProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WarningProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ButtonPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnStartUpgrade
        '
        Me.btnStartUpgrade.Enabled = False
        Me.btnStartUpgrade.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btnStartUpgrade.Location = New System.Drawing.Point(569, 472)
        Me.btnStartUpgrade.Name = "btn_Close"
        Me.btnStartUpgrade.Size = New System.Drawing.Size(94, 33)
        Me.btnStartUpgrade.TabIndex = 0
        Me.btnStartUpgrade.Text = "Close"
        Me.btnStartUpgrade.UseVisualStyleBackColor = True
        '
        'tcMain
        '
        Me.tcMain.Appearance = System.Windows.Forms.TabAppearance.FlatButtons
        Me.tcMain.Controls.Add(Me.tbSetup)
        Me.tcMain.Controls.Add(Me.tbProgress)
        Me.tcMain.Controls.Add(Me.tbErrors)
        Me.tcMain.Controls.Add(Me.tbReport)
        Me.tcMain.Location = New System.Drawing.Point(6, 77)
        Me.tcMain.Name = "TabControl1"
        Me.tcMain.SelectedIndex = 0
        Me.tcMain.Size = New System.Drawing.Size(671, 567)
        Me.tcMain.TabIndex = 2
        '
        'tbSetup
        '
        Me.tbSetup.BackColor = System.Drawing.Color.Transparent
        Me.tbSetup.Controls.Add(Me.RunButton)
        Me.tbSetup.Controls.Add(Me.lblConnectionStatus)
        Me.tbSetup.Controls.Add(Me.chkCopyFiles)
        Me.tbSetup.Controls.Add(Me.grpFileFolders)
        Me.tbSetup.Controls.Add(Me.grpWebConfig)
        Me.tbSetup.Controls.Add(Me.btnStartUpgrade)
        Me.tbSetup.Controls.Add(Me.FooterPanel)
        Me.tbSetup.Location = New System.Drawing.Point(4, 25)
        Me.tbSetup.Name = "TabPage1"
        Me.tbSetup.Size = New System.Drawing.Size(663, 538)
        Me.tbSetup.TabIndex = 3
        Me.tbSetup.Text = "Setup"
        '
        'RunButton
        '
        Me.RunButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.RunButton.Location = New System.Drawing.Point(394, 511)
        Me.RunButton.Name = "btnSEOProcess"
        Me.RunButton.Size = New System.Drawing.Size(178, 33)
        Me.RunButton.TabIndex = 15
        Me.RunButton.Text = "SEO Process"
        Me.RunButton.UseVisualStyleBackColor = True
        Me.RunButton.Visible = False
        '
        'lblConnectionStatus
        '
        Me.lblConnectionStatus.BackColor = System.Drawing.Color.Transparent
        Me.lblConnectionStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConnectionStatus.Location = New System.Drawing.Point(338, 472)
        Me.lblConnectionStatus.Name = "Label3"
        Me.lblConnectionStatus.Size = New System.Drawing.Size(225, 35)
        Me.lblConnectionStatus.TabIndex = 8
        '
        'chkCopyFiles
        '
        Me.chkCopyFiles.AutoSize = True
        Me.chkCopyFiles.BackColor = System.Drawing.Color.Transparent
        Me.chkCopyFiles.Enabled = False
        Me.chkCopyFiles.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkCopyFiles.Location = New System.Drawing.Point(15, 391)
        Me.chkCopyFiles.Name = "chk_SEO"
        Me.chkCopyFiles.Size = New System.Drawing.Size(120, 17)
        Me.chkCopyFiles.TabIndex = 18
        Me.chkCopyFiles.Text = "SEO Tagging Step"
        Me.chkCopyFiles.UseVisualStyleBackColor = False
        '
        'grpFileFolders
        '
        Me.grpFileFolders.BackColor = System.Drawing.SystemColors.Control
        Me.grpFileFolders.Controls.Add(Me.btnBrowseTargetFolder)
        Me.grpFileFolders.Controls.Add(Me.txtTargetMediaFolder)
        Me.grpFileFolders.Controls.Add(Me.lblTargetMediaFolder)
        Me.grpFileFolders.Controls.Add(Me.btnBrowseSourceFolder)
        Me.grpFileFolders.Controls.Add(Me.txtSourceDataFolder)
        Me.grpFileFolders.Controls.Add(Me.lblSourceDataFolder)
        Me.grpFileFolders.Enabled = False
        Me.grpFileFolders.Location = New System.Drawing.Point(3, 392)
        Me.grpFileFolders.Name = "GroupBox2"
        Me.grpFileFolders.Size = New System.Drawing.Size(660, 67)
        Me.grpFileFolders.TabIndex = 17
        Me.grpFileFolders.TabStop = False
        '
        'btnBrowseTargetFolder
        '
        Me.btnBrowseTargetFolder.BackColor = System.Drawing.Color.Transparent
        Me.btnBrowseTargetFolder.Location = New System.Drawing.Point(583, 35)
        Me.btnBrowseTargetFolder.Name = "btnStep04Process"
        Me.btnBrowseTargetFolder.Size = New System.Drawing.Size(57, 23)
        Me.btnBrowseTargetFolder.TabIndex = 5
        Me.btnBrowseTargetFolder.Text = "Start"
        Me.btnBrowseTargetFolder.UseVisualStyleBackColor = False
        '
        'txtTargetMediaFolder
        '
        Me.txtTargetMediaFolder.Location = New System.Drawing.Point(345, 38)
        Me.txtTargetMediaFolder.Name = "txtMap8_1_1"
        Me.txtTargetMediaFolder.Size = New System.Drawing.Size(232, 20)
        Me.txtTargetMediaFolder.TabIndex = 4
        '
        'lblTargetMediaFolder
        '
        Me.lblTargetMediaFolder.AutoSize = True
        Me.lblTargetMediaFolder.Location = New System.Drawing.Point(342, 22)
        Me.lblTargetMediaFolder.Name = "mapto8_1_1"
        Me.lblTargetMediaFolder.Size = New System.Drawing.Size(177, 13)
        Me.lblTargetMediaFolder.TabIndex = 3
        Me.lblTargetMediaFolder.Text = "SECOND: Version 8.1.1 database (B)"
        '
        'btnBrowseSourceFolder
        '
        Me.btnBrowseSourceFolder.BackColor = System.Drawing.Color.Transparent
        Me.btnBrowseSourceFolder.Location = New System.Drawing.Point(244, 36)
        Me.btnBrowseSourceFolder.Name = "btnRemove"
        Me.btnBrowseSourceFolder.Size = New System.Drawing.Size(57, 23)
        Me.btnBrowseSourceFolder.TabIndex = 2
        Me.btnBrowseSourceFolder.Text = "Start"
        Me.btnBrowseSourceFolder.UseVisualStyleBackColor = False
        '
        'txtSourceDataFolder
        '
        Me.txtSourceDataFolder.Location = New System.Drawing.Point(6, 37)
        Me.txtSourceDataFolder.Name = "MapFromFendevia"
        Me.txtSourceDataFolder.Size = New System.Drawing.Size(232, 20)
        Me.txtSourceDataFolder.TabIndex = 1
        '
        'lblSourceDataFolder
        '
        Me.lblSourceDataFolder.AutoSize = True
        Me.lblSourceDataFolder.Location = New System.Drawing.Point(6, 22)
        Me.lblSourceDataFolder.Name = "Label2"
        Me.lblSourceDataFolder.Size = New System.Drawing.Size(180, 13)
        Me.lblSourceDataFolder.TabIndex = 0
        Me.lblSourceDataFolder.Text = "FIRST: Orginal Fendevia database"
        '
        'grpWebConfig
        '
        Me.grpWebConfig.BackColor = System.Drawing.Color.Transparent
        Me.grpWebConfig.Controls.Add(Me.txtWebConfigPath)
        Me.grpWebConfig.Controls.Add(Me.btnBrowseWebConfig)
        Me.grpWebConfig.Enabled = False
        Me.grpWebConfig.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpWebConfig.Location = New System.Drawing.Point(3, 466)
        Me.grpWebConfig.Name = "GroupBox4"
        Me.grpWebConfig.Size = New System.Drawing.Size(317, 47)
        Me.grpWebConfig.TabIndex = 16
        Me.grpWebConfig.TabStop = False
        Me.grpWebConfig.Text = "STEP 03:"
        '
        'txtWebConfigPath
        '
        Me.txtWebConfigPath.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWebConfigPath.Location = New System.Drawing.Point(7, 19)
        Me.txtWebConfigPath.Name = "MapTo8_0_6"
        Me.txtWebConfigPath.Size = New System.Drawing.Size(231, 20)
        Me.txtWebConfigPath.TabIndex = 0
        '
        'btnBrowseWebConfig
        '
        Me.btnBrowseWebConfig.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBrowseWebConfig.Location = New System.Drawing.Point(244, 18)
        Me.btnBrowseWebConfig.Name = "btnMap806"
        Me.btnBrowseWebConfig.Size = New System.Drawing.Size(57, 23)
        Me.btnBrowseWebConfig.TabIndex = 1
        Me.btnBrowseWebConfig.Text = "Start"
        Me.btnBrowseWebConfig.UseVisualStyleBackColor = True
        '
        'FooterPanel
        '
        Me.FooterPanel.BackColor = System.Drawing.SystemColors.Control
        Me.FooterPanel.Controls.Add(Me.grpTemplates)
        Me.FooterPanel.Controls.Add(Me.grpSource)
        Me.FooterPanel.Controls.Add(Me.grpDestination)
        Me.FooterPanel.Location = New System.Drawing.Point(3, 0)
        Me.FooterPanel.Name = "Panel1"
        Me.FooterPanel.Size = New System.Drawing.Size(682, 393)
        Me.FooterPanel.TabIndex = 14
        '
        'grpTemplates
        '
        Me.grpTemplates.Controls.Add(Me.lblTemplateXmlPath)
        Me.grpTemplates.Controls.Add(Me.btnBrowseTemplateXml)
        Me.grpTemplates.Controls.Add(Me.lblLanguageTemplateXmlPath)
        Me.grpTemplates.Controls.Add(Me.btnBrowseLanguageTemplateXml)
        Me.grpTemplates.Controls.Add(Me.txtLanguageTemplateXmlPath)
        Me.grpTemplates.Controls.Add(Me.txtTemplateXmlPath)
        Me.grpTemplates.Enabled = False
        Me.grpTemplates.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.grpTemplates.Location = New System.Drawing.Point(555, 196)
        Me.grpTemplates.Name = "GroupBox8"
        Me.grpTemplates.Size = New System.Drawing.Size(657, 78)
        Me.grpTemplates.TabIndex = 12
        Me.grpTemplates.TabStop = False
        Me.grpTemplates.Text = "GroupBox8"
        Me.grpTemplates.Visible = False
        '
        'lblTemplateXmlPath
        '
        Me.lblTemplateXmlPath.AutoSize = True
        Me.lblTemplateXmlPath.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.lblTemplateXmlPath.Location = New System.Drawing.Point(63, 57)
        Me.lblTemplateXmlPath.Name = "Label1"
        Me.lblTemplateXmlPath.Size = New System.Drawing.Size(118, 13)
        Me.lblTemplateXmlPath.TabIndex = 6
        Me.lblTemplateXmlPath.Text = ""
        '
        'btnBrowseTemplateXml
        '
        Me.btnBrowseTemplateXml.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.btnBrowseTemplateXml.Location = New System.Drawing.Point(574, 51)
        Me.btnBrowseTemplateXml.Name = "btnBrowseFolder"
        Me.btnBrowseTemplateXml.Size = New System.Drawing.Size(59, 23)
        Me.btnBrowseTemplateXml.TabIndex = 3
        Me.btnBrowseTemplateXml.Text = "Browse"
        Me.btnBrowseTemplateXml.UseVisualStyleBackColor = True
        '
        'lblLanguageTemplateXmlPath
        '
        Me.lblLanguageTemplateXmlPath.AutoSize = True
        Me.lblLanguageTemplateXmlPath.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.lblLanguageTemplateXmlPath.Location = New System.Drawing.Point(8, 25)
        Me.lblLanguageTemplateXmlPath.Name = "Label6"
        Me.lblLanguageTemplateXmlPath.Size = New System.Drawing.Size(174, 13)
        Me.lblLanguageTemplateXmlPath.TabIndex = 7
        Me.lblLanguageTemplateXmlPath.Text = ""
        '
        'btnBrowseLanguageTemplateXml
        '
        Me.btnBrowseLanguageTemplateXml.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.btnBrowseLanguageTemplateXml.Location = New System.Drawing.Point(574, 20)
        Me.btnBrowseLanguageTemplateXml.Name = "Button5"
        Me.btnBrowseLanguageTemplateXml.Size = New System.Drawing.Size(59, 23)
        Me.btnBrowseLanguageTemplateXml.TabIndex = 1
        Me.btnBrowseLanguageTemplateXml.Text = "Browse"
        Me.btnBrowseLanguageTemplateXml.UseVisualStyleBackColor = True
        '
        'txtLanguageTemplateXmlPath
        '
        Me.txtLanguageTemplateXmlPath.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtLanguageTemplateXmlPath.Location = New System.Drawing.Point(183, 21)
        Me.txtLanguageTemplateXmlPath.Name = "txt_domain"
        Me.txtLanguageTemplateXmlPath.ReadOnly = True
        Me.txtLanguageTemplateXmlPath.Size = New System.Drawing.Size(385, 21)
        Me.txtLanguageTemplateXmlPath.TabIndex = 0
        '
        'txtTemplateXmlPath
        '
        Me.txtTemplateXmlPath.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtTemplateXmlPath.Location = New System.Drawing.Point(183, 53)
        Me.txtTemplateXmlPath.Name = "txt_Link"
        Me.txtTemplateXmlPath.ReadOnly = True
        Me.txtTemplateXmlPath.Size = New System.Drawing.Size(385, 21)
        Me.txtTemplateXmlPath.TabIndex = 2
        '
        'grpSource
        '
        Me.grpSource.Controls.Add(Me.usrSourceDetails)
        Me.grpSource.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.grpSource.Location = New System.Drawing.Point(0, 3)
        Me.grpSource.Name = "gbDatabase"
        Me.grpSource.Size = New System.Drawing.Size(660, 187)
        Me.grpSource.TabIndex = 13
        Me.grpSource.TabStop = False
        Me.grpSource.Text = "STEP 01: SQL SERVER"
        '
        'usrSourceDetails
        '
        Me.usrSourceDetails.BackColor = System.Drawing.Color.Transparent
        Me.usrSourceDetails.DatabaseName = String.Empty
        Me.usrSourceDetails.DatabaseType = ""
        Me.usrSourceDetails.Location = New System.Drawing.Point(12, 12)
        Me.usrSourceDetails.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.usrSourceDetails.Name = "rbSqlServer2008"
        Me.usrSourceDetails.Password = String.Empty
        Me.usrSourceDetails.Port = 21
        Me.usrSourceDetails.ServerName = String.Empty
        Me.usrSourceDetails.Size = New System.Drawing.Size(628, 169)
        Me.usrSourceDetails.SQLServerOnly = False
        Me.usrSourceDetails.FendeviaConnection = True
        Me.usrSourceDetails.TabIndex = 0
        Me.usrSourceDetails.UserName = String.Empty
        Me.usrSourceDetails.UseUserInstance = False
        Me.usrSourceDetails.UseWindowsAuthentication = False
        '
        'grpDestination
        '
        Me.grpDestination.Controls.Add(Me.usrDestinationDetails)
        Me.grpDestination.Enabled = False
        Me.grpDestination.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.grpDestination.Location = New System.Drawing.Point(0, 196)
        Me.grpDestination.Name = "GroupBox3"
        Me.grpDestination.Size = New System.Drawing.Size(660, 187)
        Me.grpDestination.TabIndex = 15
        Me.grpDestination.TabStop = False
        Me.grpDestination.Text = "STEP 02:"
        '
        'usrDestinationDetails
        '
        Me.usrDestinationDetails.BackColor = System.Drawing.Color.Transparent
        Me.usrDestinationDetails.DatabaseName = String.Empty
        Me.usrDestinationDetails.DatabaseType = ""
        Me.usrDestinationDetails.Location = New System.Drawing.Point(12, 12)
        Me.usrDestinationDetails.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.usrDestinationDetails.Name = "rbNorlevia_Data"
        Me.usrDestinationDetails.Password = String.Empty
        Me.usrDestinationDetails.Port = 21
        Me.usrDestinationDetails.ServerName = String.Empty
        Me.usrDestinationDetails.Size = New System.Drawing.Size(837, 224)
        Me.usrDestinationDetails.SQLServerOnly = True
        Me.usrDestinationDetails.ConnectionType = "Norlevia Database (Destination)"
        Me.usrDestinationDetails.TabIndex = 0
        Me.usrDestinationDetails.UserName = String.Empty
        Me.usrDestinationDetails.UseUserInstance = False
        Me.usrDestinationDetails.UseWindowsAuthentication = False
        '
        'tbProgress
        '
        Me.tbProgress.BackColor = System.Drawing.Color.Transparent
        Me.tbProgress.Controls.Add(Me.LogFileLinkLabel)
        Me.tbProgress.Controls.Add(Me.ReportP2Button)
        Me.tbProgress.Controls.Add(Me.ErrorsP2Button)
        Me.tbProgress.Controls.Add(Me.MainP2Button)
        Me.tbProgress.Controls.Add(Me.DetailProgressLabel)
        Me.tbProgress.Controls.Add(Me.MainProgressLabel)
        Me.tbProgress.Controls.Add(Me.MainProgress)
        Me.tbProgress.Controls.Add(Me.DetailProgress)
        Me.tbProgress.Controls.Add(Me.rtbLog)
        Me.tbProgress.Location = New System.Drawing.Point(4, 25)
        Me.tbProgress.Name = "TabPage2"
        Me.tbProgress.Padding = New System.Windows.Forms.Padding(3)
        Me.tbProgress.Size = New System.Drawing.Size(663, 538)
        Me.tbProgress.TabIndex = 4
        Me.tbProgress.Text = "View Progress"
        '
        'LogFileLinkLabel
        '
        Me.LogFileLinkLabel.AutoSize = True
        Me.LogFileLinkLabel.BackColor = System.Drawing.Color.White
        Me.LogFileLinkLabel.Location = New System.Drawing.Point(426, 363)
        Me.LogFileLinkLabel.Name = "lnkViewLog"
        Me.LogFileLinkLabel.Size = New System.Drawing.Size(213, 13)
        Me.LogFileLinkLabel.TabIndex = 0
        Me.LogFileLinkLabel.TabStop = True
        Me.LogFileLinkLabel.Text = "Click on this link to view the log file"
        Me.LogFileLinkLabel.Visible = False
        '
        'ReportP2Button
        '
        Me.ReportP2Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ReportP2Button.Location = New System.Drawing.Point(100, 505)
        Me.ReportP2Button.Name = "btn_Reset"
        Me.ReportP2Button.Size = New System.Drawing.Size(94, 33)
        Me.ReportP2Button.TabIndex = 10
        Me.ReportP2Button.Text = "Restart"
        Me.ReportP2Button.UseVisualStyleBackColor = True
        Me.ReportP2Button.Visible = False
        '
        'ErrorsP2Button
        '
        Me.ErrorsP2Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ErrorsP2Button.Location = New System.Drawing.Point(200, 505)
        Me.ErrorsP2Button.Name = "btnStop"
        Me.ErrorsP2Button.Size = New System.Drawing.Size(94, 33)
        Me.ErrorsP2Button.TabIndex = 9
        Me.ErrorsP2Button.Text = "Stop"
        Me.ErrorsP2Button.UseVisualStyleBackColor = True
        Me.ErrorsP2Button.Visible = False
        '
        'MainP2Button
        '
        Me.MainP2Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.MainP2Button.Location = New System.Drawing.Point(0, 505)
        Me.MainP2Button.Name = "btnStart"
        Me.MainP2Button.Size = New System.Drawing.Size(94, 33)
        Me.MainP2Button.TabIndex = 8
        Me.MainP2Button.Text = "Start"
        Me.MainP2Button.UseVisualStyleBackColor = True
        Me.MainP2Button.Visible = False
        '
        'DetailProgressLabel
        '
        Me.DetailProgressLabel.AutoSize = True
        Me.DetailProgressLabel.BackColor = System.Drawing.Color.Transparent
        Me.DetailProgressLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DetailProgressLabel.Location = New System.Drawing.Point(2, 443)
        Me.DetailProgressLabel.Name = "lbl_ProcessState"
        Me.DetailProgressLabel.Size = New System.Drawing.Size(90, 13)
        Me.DetailProgressLabel.TabIndex = 7
        Me.DetailProgressLabel.Text = "Process ready to go"
        '
        'MainProgressLabel
        '
        Me.MainProgressLabel.AutoSize = True
        Me.MainProgressLabel.BackColor = System.Drawing.Color.Transparent
        Me.MainProgressLabel.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MainProgressLabel.ForeColor = System.Drawing.Color.Red
        Me.MainProgressLabel.Location = New System.Drawing.Point(11, 385)
        Me.MainProgressLabel.Name = "lbl_Step"
        Me.MainProgressLabel.Size = New System.Drawing.Size(0, 16)
        Me.MainProgressLabel.TabIndex = 6
        '
        'MainProgress
        '
        Me.MainProgress.Location = New System.Drawing.Point(6, 414)
        Me.MainProgress.Name = "pbSteps"
        Me.MainProgress.Size = New System.Drawing.Size(650, 19)
        Me.MainProgress.TabIndex = 5
        '
        'DetailProgress
        '
        Me.DetailProgress.Location = New System.Drawing.Point(6, 464)
        Me.DetailProgress.Name = "ProgressBar1"
        Me.DetailProgress.Size = New System.Drawing.Size(650, 20)
        Me.DetailProgress.TabIndex = 4
        '
        'rtbLog
        '
        Me.rtbLog.BackColor = System.Drawing.SystemColors.Window
        Me.rtbLog.Location = New System.Drawing.Point(3, 0)
        Me.rtbLog.Name = "rtbMain"
        Me.rtbLog.ReadOnly = True
        Me.rtbLog.Size = New System.Drawing.Size(653, 382)
        Me.rtbLog.TabIndex = 3
        Me.rtbLog.Text = ""
        '
        'tbErrors
        '
        Me.tbErrors.BackColor = System.Drawing.Color.Transparent
        Me.tbErrors.Controls.Add(Me.ReportP3Button)
        Me.tbErrors.Controls.Add(Me.SummaryP3Button)
        Me.tbErrors.Controls.Add(Me.MainP3Button)
        Me.tbErrors.Controls.Add(Me.lstErrors)
        Me.tbErrors.Controls.Add(Me.txtErrorDetail)
        Me.tbErrors.Location = New System.Drawing.Point(4, 25)
        Me.tbErrors.Name = "TabPage3"
        Me.tbErrors.Padding = New System.Windows.Forms.Padding(3)
        Me.tbErrors.Size = New System.Drawing.Size(663, 538)
        Me.tbErrors.TabIndex = 1
        Me.tbErrors.Text = "Language Mapping"
        '
        'ReportP3Button
        '
        Me.ReportP3Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ReportP3Button.Location = New System.Drawing.Point(200, 505)
        Me.ReportP3Button.Name = "btnViewMap"
        Me.ReportP3Button.Size = New System.Drawing.Size(94, 33)
        Me.ReportP3Button.TabIndex = 13
        Me.ReportP3Button.Text = "Restart"
        Me.ReportP3Button.UseVisualStyleBackColor = True
        '
        'SummaryP3Button
        '
        Me.SummaryP3Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.SummaryP3Button.Location = New System.Drawing.Point(100, 505)
        Me.SummaryP3Button.Name = "btnDeleteMap"
        Me.SummaryP3Button.Size = New System.Drawing.Size(94, 33)
        Me.SummaryP3Button.TabIndex = 12
        Me.SummaryP3Button.Text = "Start"
        Me.SummaryP3Button.UseVisualStyleBackColor = True
        '
        'MainP3Button
        '
        Me.MainP3Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.MainP3Button.Location = New System.Drawing.Point(0, 505)
        Me.MainP3Button.Name = "btnAddMap"
        Me.MainP3Button.Size = New System.Drawing.Size(94, 33)
        Me.MainP3Button.TabIndex = 11
        Me.MainP3Button.Text = "Start"
        Me.MainP3Button.UseVisualStyleBackColor = True
        '
        'lstErrors
        '
        Me.lstErrors.FormattingEnabled = True
        Me.lstErrors.Location = New System.Drawing.Point(0, 0)
        Me.lstErrors.Name = "lst_syslang"
        Me.lstErrors.Size = New System.Drawing.Size(201, 472)
        Me.lstErrors.TabIndex = 3
        '
        'txtErrorDetail
        '
        Me.txtErrorDetail.Location = New System.Drawing.Point(207, 0)
        Me.txtErrorDetail.Name = "txt_showLangID"
        Me.txtErrorDetail.Size = New System.Drawing.Size(457, 472)
        Me.txtErrorDetail.TabIndex = 2
        Me.txtErrorDetail.Text = ""
        '
        'tbReport
        '
        Me.tbReport.BackColor = System.Drawing.Color.Transparent
        Me.tbReport.Controls.Add(Me.ErrorsP4Button)
        Me.tbReport.Controls.Add(Me.SummaryP4Button)
        Me.tbReport.Controls.Add(Me.MainP4Button)
        Me.tbReport.Controls.Add(Me.txtTablesTransferred)
        Me.tbReport.Controls.Add(Me.lblTablesTransferred)
        Me.tbReport.Controls.Add(Me.lvReport)
        Me.tbReport.Location = New System.Drawing.Point(4, 25)
        Me.tbReport.Name = "ResultsTab"
        Me.tbReport.Padding = New System.Windows.Forms.Padding(3)
        Me.tbReport.Size = New System.Drawing.Size(663, 538)
        Me.tbReport.TabIndex = 2
        Me.tbReport.Text = ""
        '
        'ErrorsP4Button
        '
        Me.ErrorsP4Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ErrorsP4Button.Location = New System.Drawing.Point(200, 505)
        Me.ErrorsP4Button.Name = "ErrorsP4Button"
        Me.ErrorsP4Button.Size = New System.Drawing.Size(94, 33)
        Me.ErrorsP4Button.TabIndex = 16
        Me.ErrorsP4Button.Text = "Stop"
        Me.ErrorsP4Button.UseVisualStyleBackColor = True
        '
        'SummaryP4Button
        '
        Me.SummaryP4Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.SummaryP4Button.Location = New System.Drawing.Point(100, 505)
        Me.SummaryP4Button.Name = "SummaryP4Button"
        Me.SummaryP4Button.Size = New System.Drawing.Size(94, 33)
        Me.SummaryP4Button.TabIndex = 15
        Me.SummaryP4Button.Text = "Start"
        Me.SummaryP4Button.UseVisualStyleBackColor = True
        '
        'MainP4Button
        '
        Me.MainP4Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.MainP4Button.Location = New System.Drawing.Point(0, 505)
        Me.MainP4Button.Name = "MainP4Button"
        Me.MainP4Button.Size = New System.Drawing.Size(94, 33)
        Me.MainP4Button.TabIndex = 14
        Me.MainP4Button.Text = "Start"
        Me.MainP4Button.UseVisualStyleBackColor = True
        '
        'txtTablesTransferred
        '
        Me.txtTablesTransferred.Location = New System.Drawing.Point(621, 505)
        Me.txtTablesTransferred.Name = "SourcePathBox"
        Me.txtTablesTransferred.Size = New System.Drawing.Size(42, 20)
        Me.txtTablesTransferred.TabIndex = 11
        '
        'lblTablesTransferred
        '
        Me.lblTablesTransferred.AutoSize = True
        Me.lblTablesTransferred.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblTablesTransferred.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTablesTransferred.Location = New System.Drawing.Point(517, 509)
        Me.lblTablesTransferred.Name = "Label5"
        Me.lblTablesTransferred.Size = New System.Drawing.Size(101, 13)
        Me.lblTablesTransferred.TabIndex = 10
        Me.lblTablesTransferred.Text = "Export Language ID"
        '
        'lvReport
        '
        Me.lvReport.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.NameColumn, Me.PriceColumn, Me.StockColumn, Me.CodeColumn, Me.DescriptionColumn, Me.QuantityColumn, Me.TotalColumn})
        Me.lvReport.FullRowSelect = True
        Me.lvReport.GridLines = True
        Me.lvReport.Location = New System.Drawing.Point(0, 0)
        Me.lvReport.MultiSelect = False
        Me.lvReport.Name = "lvwLanguages"
        Me.lvReport.Size = New System.Drawing.Size(663, 499)
        Me.lvReport.TabIndex = 9
        Me.lvReport.UseCompatibleStateImageBehavior = False
        Me.lvReport.View = System.Windows.Forms.View.Details
        '
        'NameColumn
        '
        Me.NameColumn.Text = ""
        Me.NameColumn.Width = 22
        '
        'PriceColumn
        '
        Me.PriceColumn.Text = "Language ID"
        Me.PriceColumn.Width = 190
        '
        'StockColumn
        '
        Me.StockColumn.Text = "Text"
        Me.StockColumn.Width = 190
        '
        'CodeColumn
        '
        Me.CodeColumn.Text = "Culture Code"
        Me.CodeColumn.Width = 90
        '
        'DescriptionColumn
        '
        Me.DescriptionColumn.Text = "RTL"
        Me.DescriptionColumn.Width = 70
        '
        'QuantityColumn
        '
        Me.QuantityColumn.Text = "Deleted"
        Me.QuantityColumn.Width = 70
        '
        'TotalColumn
        '
        Me.TotalColumn.Text = "Comments"
        Me.TotalColumn.Width = 150
        '
        'ImportDialog
        '
        Me.ImportDialog.FileName = ""
        '
        'ImportPathLabel
        '
        Me.ImportPathLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.ImportPathLabel.Location = New System.Drawing.Point(3, 4)
        Me.ImportPathLabel.Name = "Lbl_Version"
        Me.ImportPathLabel.Size = New System.Drawing.Size(711, 25)
        Me.ImportPathLabel.TabIndex = 3
        Me.ImportPathLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ImportPathLabel.Visible = False
        '
        'ImportButton
        '
        Me.ImportButton.BackColor = System.Drawing.Color.LightGray
        Me.ImportButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ImportButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ImportButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold)
        Me.ImportButton.Location = New System.Drawing.Point(184, 4)
        Me.ImportButton.Name = "Label7"
        Me.ImportButton.Size = New System.Drawing.Size(162, 25)
        Me.ImportButton.TabIndex = 7
        Me.ImportButton.Text = "Click here to check for the latest Windows Data Tool Version"
        Me.ImportButton.UseVisualStyleBackColor = False
        Me.ImportButton.Visible = False
        '
        'ValidationProvider
        '
        Me.ValidationProvider.ContainerControl = Me
        '
        'WarningProvider
        '
        Me.WarningProvider.ContainerControl = Me
        '
        'ButtonPanel
        '
        Me.ButtonPanel.BackColor = System.Drawing.Color.White
        Me.ButtonPanel.Controls.Add(Me.NoticeLabel)
        Me.ButtonPanel.Controls.Add(Me.HintLabel)
        Me.ButtonPanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.ButtonPanel.Location = New System.Drawing.Point(0, 0)
        Me.ButtonPanel.Name = "Panel6"
        Me.ButtonPanel.Size = New System.Drawing.Size(686, 71)
        Me.ButtonPanel.TabIndex = 15
        '
        'NoticeLabel
        '
        Me.NoticeLabel.AutoSize = True
        Me.NoticeLabel.BackColor = System.Drawing.Color.Transparent
        Me.NoticeLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NoticeLabel.Location = New System.Drawing.Point(11, 9)
        Me.NoticeLabel.Name = "lbl_selectedfolder"
        Me.NoticeLabel.Size = New System.Drawing.Size(227, 15)
        Me.NoticeLabel.TabIndex = 11
        Me.NoticeLabel.Text = "NorlaZo - FendeVia Version 8.0.6"
        '
        'HintLabel
        '
        Me.HintLabel.BackColor = System.Drawing.Color.Transparent
        Me.HintLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HintLabel.Location = New System.Drawing.Point(11, 29)
        Me.HintLabel.Name = "Label10"
        Me.HintLabel.Size = New System.Drawing.Size(685, 36)
        Me.HintLabel.TabIndex = 10
        Me.HintLabel.Text = resources.GetString("Label10.Text")
        '
        'usrMainFendeviaUpgrade
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(686, 651)
        Me.Controls.Add(Me.ButtonPanel)
        Me.Controls.Add(Me.tcMain)
        Me.Controls.Add(Me.ImportButton)
        Me.Controls.Add(Me.ImportPathLabel)
        Me.Name = "usrMainFendeviaUpgrade"
        Me.Text = "Fendevia 7.2.10 Database Upgrade Tool"
        Me.tcMain.ResumeLayout(False)
        Me.tbSetup.ResumeLayout(False)
        Me.tbSetup.PerformLayout()
        Me.grpFileFolders.ResumeLayout(False)
        Me.grpFileFolders.PerformLayout()
        Me.grpWebConfig.ResumeLayout(False)
        Me.grpWebConfig.PerformLayout()
        Me.FooterPanel.ResumeLayout(False)
        Me.grpTemplates.ResumeLayout(False)
        Me.grpTemplates.PerformLayout()
        Me.grpSource.ResumeLayout(False)
        Me.grpDestination.ResumeLayout(False)
        Me.tbProgress.ResumeLayout(False)
        Me.tbProgress.PerformLayout()
        Me.tbErrors.ResumeLayout(False)
        Me.tbReport.ResumeLayout(False)
        Me.tbReport.PerformLayout()
        CType(Me.ValidationProvider, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WarningProvider, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ButtonPanel.ResumeLayout(False)
        Me.ButtonPanel.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
