Partial Class usrMainFendeviaUpgrade
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me._components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(usrMainFendeviaUpgrade))
        Me.StartButton = New System.Windows.Forms.Button()
        Me.MainTabs = New System.Windows.Forms.TabControl()
        Me.ExportTab = New System.Windows.Forms.TabPage()
        Me.RunButton = New System.Windows.Forms.Button()
        Me.CountLabel = New System.Windows.Forms.Label()
        Me.EnableCheck = New System.Windows.Forms.CheckBox()
        Me.ConnectionGroup = New System.Windows.Forms.GroupBox()
        Me.CloseButton = New System.Windows.Forms.Button()
        Me.DatabaseBox = New System.Windows.Forms.TextBox()
        Me.DatabaseLabel = New System.Windows.Forms.Label()
        Me.TestButton = New System.Windows.Forms.Button()
        Me.PortBox = New System.Windows.Forms.TextBox()
        Me.PortLabel = New System.Windows.Forms.Label()
        Me.LogGroup = New System.Windows.Forms.GroupBox()
        Me.ServerBox = New System.Windows.Forms.TextBox()
        Me.BrowseButton = New System.Windows.Forms.Button()
        Me.FooterPanel = New System.Windows.Forms.Panel()
        Me.OptionsGroup = New System.Windows.Forms.GroupBox()
        Me.PasswordLabel = New System.Windows.Forms.Label()
        Me.SelectButton = New System.Windows.Forms.Button()
        Me.UserNameLabel = New System.Windows.Forms.Label()
        Me.CancelButton = New System.Windows.Forms.Button()
        Me.PasswordBox = New System.Windows.Forms.TextBox()
        Me.UserNameBox = New System.Windows.Forms.TextBox()
        Me.CredentialsGroup = New System.Windows.Forms.GroupBox()
        Me.ValueSource = New NorlaZo.usrDatabaseDetails()
        Me.ResultGroup = New System.Windows.Forms.GroupBox()
        Me.ModeSource = New NorlaZo.usrDatabaseDetails()
        Me.ImportTab = New System.Windows.Forms.TabPage()
        Me.LogFileLinkLabel = New System.Windows.Forms.LinkLabel()
        Me.HelpButton = New System.Windows.Forms.Button()
        Me.ErrorsP2Button = New System.Windows.Forms.Button()
        Me.ResetButton = New System.Windows.Forms.Button()
        Me.DetailProgressLabel = New System.Windows.Forms.Label()
        Me.MainProgressLabel = New System.Windows.Forms.Label()
        Me.MainProgress = New System.Windows.Forms.ProgressBar()
        Me.DetailProgress = New System.Windows.Forms.ProgressBar()
        Me.NotesBox = New System.Windows.Forms.RichTextBox()
        Me.SettingsTab = New System.Windows.Forms.TabPage()
        Me.ReportP3Button = New System.Windows.Forms.Button()
        Me.SummaryP3Button = New System.Windows.Forms.Button()
        Me.MainP3Button = New System.Windows.Forms.Button()
        Me.ItemList = New System.Windows.Forms.ListBox()
        Me.LogBox = New System.Windows.Forms.RichTextBox()
        Me.ResultsTab = New System.Windows.Forms.TabPage()
        Me.ErrorsP4Button = New System.Windows.Forms.Button()
        Me.SummaryP4Button = New System.Windows.Forms.Button()
        Me.MainP4Button = New System.Windows.Forms.Button()
        Me.SourcePathBox = New System.Windows.Forms.TextBox()
        Me.StatusLabel = New System.Windows.Forms.Label()
        Me.ResultsView = New System.Windows.Forms.ListView()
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
        Me.MainTabs.SuspendLayout()
        Me.ExportTab.SuspendLayout()
        Me.ConnectionGroup.SuspendLayout()
        Me.LogGroup.SuspendLayout()
        Me.FooterPanel.SuspendLayout()
        Me.OptionsGroup.SuspendLayout()
        Me.CredentialsGroup.SuspendLayout()
        Me.ResultGroup.SuspendLayout()
        Me.ImportTab.SuspendLayout()
        Me.SettingsTab.SuspendLayout()
        Me.ResultsTab.SuspendLayout()
        CType(Me.ValidationProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WarningProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ButtonPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'StartButton
        '
        Me.StartButton.Enabled = False
        Me.StartButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.StartButton.Location = New System.Drawing.Point(569, 472)
        Me.StartButton.Name = "btn_Close"
        Me.StartButton.Size = New System.Drawing.Size(94, 33)
        Me.StartButton.TabIndex = 0
        Me.StartButton.Text = "Close"
        Me.StartButton.UseVisualStyleBackColor = True
        '
        'MainTabs
        '
        Me.MainTabs.Appearance = System.Windows.Forms.TabAppearance.FlatButtons
        Me.MainTabs.Controls.Add(Me.ExportTab)
        Me.MainTabs.Controls.Add(Me.ImportTab)
        Me.MainTabs.Controls.Add(Me.SettingsTab)
        Me.MainTabs.Controls.Add(Me.ResultsTab)
        Me.MainTabs.Location = New System.Drawing.Point(6, 77)
        Me.MainTabs.Name = "TabControl1"
        Me.MainTabs.SelectedIndex = 0
        Me.MainTabs.Size = New System.Drawing.Size(671, 567)
        Me.MainTabs.TabIndex = 2
        '
        'ExportTab
        '
        Me.ExportTab.BackColor = System.Drawing.Color.Transparent
        Me.ExportTab.Controls.Add(Me.RunButton)
        Me.ExportTab.Controls.Add(Me.CountLabel)
        Me.ExportTab.Controls.Add(Me.EnableCheck)
        Me.ExportTab.Controls.Add(Me.ConnectionGroup)
        Me.ExportTab.Controls.Add(Me.LogGroup)
        Me.ExportTab.Controls.Add(Me.StartButton)
        Me.ExportTab.Controls.Add(Me.FooterPanel)
        Me.ExportTab.Location = New System.Drawing.Point(4, 25)
        Me.ExportTab.Name = "TabPage1"
        Me.ExportTab.Size = New System.Drawing.Size(663, 538)
        Me.ExportTab.TabIndex = 3
        Me.ExportTab.Text = "Setup"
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
        'CountLabel
        '
        Me.CountLabel.BackColor = System.Drawing.Color.Transparent
        Me.CountLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CountLabel.Location = New System.Drawing.Point(338, 472)
        Me.CountLabel.Name = "Label3"
        Me.CountLabel.Size = New System.Drawing.Size(225, 35)
        Me.CountLabel.TabIndex = 8
        '
        'EnableCheck
        '
        Me.EnableCheck.AutoSize = True
        Me.EnableCheck.BackColor = System.Drawing.Color.Transparent
        Me.EnableCheck.Enabled = False
        Me.EnableCheck.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EnableCheck.Location = New System.Drawing.Point(15, 391)
        Me.EnableCheck.Name = "chk_SEO"
        Me.EnableCheck.Size = New System.Drawing.Size(120, 17)
        Me.EnableCheck.TabIndex = 18
        Me.EnableCheck.Text = "SEO Tagging Step"
        Me.EnableCheck.UseVisualStyleBackColor = False
        '
        'ConnectionGroup
        '
        Me.ConnectionGroup.BackColor = System.Drawing.SystemColors.Control
        Me.ConnectionGroup.Controls.Add(Me.CloseButton)
        Me.ConnectionGroup.Controls.Add(Me.DatabaseBox)
        Me.ConnectionGroup.Controls.Add(Me.DatabaseLabel)
        Me.ConnectionGroup.Controls.Add(Me.TestButton)
        Me.ConnectionGroup.Controls.Add(Me.PortBox)
        Me.ConnectionGroup.Controls.Add(Me.PortLabel)
        Me.ConnectionGroup.Enabled = False
        Me.ConnectionGroup.Location = New System.Drawing.Point(3, 392)
        Me.ConnectionGroup.Name = "GroupBox2"
        Me.ConnectionGroup.Size = New System.Drawing.Size(660, 67)
        Me.ConnectionGroup.TabIndex = 17
        Me.ConnectionGroup.TabStop = False
        '
        'CloseButton
        '
        Me.CloseButton.BackColor = System.Drawing.Color.Transparent
        Me.CloseButton.Location = New System.Drawing.Point(583, 35)
        Me.CloseButton.Name = "btnStep04Process"
        Me.CloseButton.Size = New System.Drawing.Size(57, 23)
        Me.CloseButton.TabIndex = 5
        Me.CloseButton.Text = "Start"
        Me.CloseButton.UseVisualStyleBackColor = False
        '
        'DatabaseBox
        '
        Me.DatabaseBox.Location = New System.Drawing.Point(345, 38)
        Me.DatabaseBox.Name = "txtMap8_1_1"
        Me.DatabaseBox.Size = New System.Drawing.Size(232, 20)
        Me.DatabaseBox.TabIndex = 4
        '
        'DatabaseLabel
        '
        Me.DatabaseLabel.AutoSize = True
        Me.DatabaseLabel.Location = New System.Drawing.Point(342, 22)
        Me.DatabaseLabel.Name = "mapto8_1_1"
        Me.DatabaseLabel.Size = New System.Drawing.Size(177, 13)
        Me.DatabaseLabel.TabIndex = 3
        Me.DatabaseLabel.Text = "SECOND: Version 8.1.1 database (B)"
        '
        'TestButton
        '
        Me.TestButton.BackColor = System.Drawing.Color.Transparent
        Me.TestButton.Location = New System.Drawing.Point(244, 36)
        Me.TestButton.Name = "btnRemove"
        Me.TestButton.Size = New System.Drawing.Size(57, 23)
        Me.TestButton.TabIndex = 2
        Me.TestButton.Text = "Start"
        Me.TestButton.UseVisualStyleBackColor = False
        '
        'PortBox
        '
        Me.PortBox.Location = New System.Drawing.Point(6, 37)
        Me.PortBox.Name = "MapFromFendevia"
        Me.PortBox.Size = New System.Drawing.Size(232, 20)
        Me.PortBox.TabIndex = 1
        '
        'PortLabel
        '
        Me.PortLabel.AutoSize = True
        Me.PortLabel.Location = New System.Drawing.Point(6, 22)
        Me.PortLabel.Name = "Label2"
        Me.PortLabel.Size = New System.Drawing.Size(180, 13)
        Me.PortLabel.TabIndex = 0
        Me.PortLabel.Text = "FIRST: Orginal Fendevia database"
        '
        'LogGroup
        '
        Me.LogGroup.BackColor = System.Drawing.Color.Transparent
        Me.LogGroup.Controls.Add(Me.ServerBox)
        Me.LogGroup.Controls.Add(Me.BrowseButton)
        Me.LogGroup.Enabled = False
        Me.LogGroup.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LogGroup.Location = New System.Drawing.Point(3, 466)
        Me.LogGroup.Name = "GroupBox4"
        Me.LogGroup.Size = New System.Drawing.Size(317, 47)
        Me.LogGroup.TabIndex = 16
        Me.LogGroup.TabStop = False
        Me.LogGroup.Text = "STEP 03:"
        '
        'ServerBox
        '
        Me.ServerBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ServerBox.Location = New System.Drawing.Point(7, 19)
        Me.ServerBox.Name = "MapTo8_0_6"
        Me.ServerBox.Size = New System.Drawing.Size(231, 20)
        Me.ServerBox.TabIndex = 0
        '
        'BrowseButton
        '
        Me.BrowseButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BrowseButton.Location = New System.Drawing.Point(244, 18)
        Me.BrowseButton.Name = "btnMap806"
        Me.BrowseButton.Size = New System.Drawing.Size(57, 23)
        Me.BrowseButton.TabIndex = 1
        Me.BrowseButton.Text = "Start"
        Me.BrowseButton.UseVisualStyleBackColor = True
        '
        'FooterPanel
        '
        Me.FooterPanel.BackColor = System.Drawing.SystemColors.Control
        Me.FooterPanel.Controls.Add(Me.OptionsGroup)
        Me.FooterPanel.Controls.Add(Me.CredentialsGroup)
        Me.FooterPanel.Controls.Add(Me.ResultGroup)
        Me.FooterPanel.Location = New System.Drawing.Point(3, 0)
        Me.FooterPanel.Name = "Panel1"
        Me.FooterPanel.Size = New System.Drawing.Size(682, 393)
        Me.FooterPanel.TabIndex = 14
        '
        'OptionsGroup
        '
        Me.OptionsGroup.Controls.Add(Me.PasswordLabel)
        Me.OptionsGroup.Controls.Add(Me.SelectButton)
        Me.OptionsGroup.Controls.Add(Me.UserNameLabel)
        Me.OptionsGroup.Controls.Add(Me.CancelButton)
        Me.OptionsGroup.Controls.Add(Me.PasswordBox)
        Me.OptionsGroup.Controls.Add(Me.UserNameBox)
        Me.OptionsGroup.Enabled = False
        Me.OptionsGroup.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.OptionsGroup.Location = New System.Drawing.Point(555, 196)
        Me.OptionsGroup.Name = "GroupBox8"
        Me.OptionsGroup.Size = New System.Drawing.Size(657, 78)
        Me.OptionsGroup.TabIndex = 12
        Me.OptionsGroup.TabStop = False
        Me.OptionsGroup.Text = "GroupBox8"
        Me.OptionsGroup.Visible = False
        '
        'PasswordLabel
        '
        Me.PasswordLabel.AutoSize = True
        Me.PasswordLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.PasswordLabel.Location = New System.Drawing.Point(63, 57)
        Me.PasswordLabel.Name = "Label1"
        Me.PasswordLabel.Size = New System.Drawing.Size(118, 13)
        Me.PasswordLabel.TabIndex = 6
        Me.PasswordLabel.Text = ""
        '
        'SelectButton
        '
        Me.SelectButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.SelectButton.Location = New System.Drawing.Point(574, 51)
        Me.SelectButton.Name = "btnBrowseFolder"
        Me.SelectButton.Size = New System.Drawing.Size(59, 23)
        Me.SelectButton.TabIndex = 3
        Me.SelectButton.Text = "Browse"
        Me.SelectButton.UseVisualStyleBackColor = True
        '
        'UserNameLabel
        '
        Me.UserNameLabel.AutoSize = True
        Me.UserNameLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.UserNameLabel.Location = New System.Drawing.Point(8, 25)
        Me.UserNameLabel.Name = "Label6"
        Me.UserNameLabel.Size = New System.Drawing.Size(174, 13)
        Me.UserNameLabel.TabIndex = 7
        Me.UserNameLabel.Text = ""
        '
        'CancelButton
        '
        Me.CancelButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.CancelButton.Location = New System.Drawing.Point(574, 20)
        Me.CancelButton.Name = "Button5"
        Me.CancelButton.Size = New System.Drawing.Size(59, 23)
        Me.CancelButton.TabIndex = 1
        Me.CancelButton.Text = "Browse"
        Me.CancelButton.UseVisualStyleBackColor = True
        '
        'PasswordBox
        '
        Me.PasswordBox.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PasswordBox.Location = New System.Drawing.Point(183, 21)
        Me.PasswordBox.Name = "txt_domain"
        Me.PasswordBox.ReadOnly = True
        Me.PasswordBox.Size = New System.Drawing.Size(385, 21)
        Me.PasswordBox.TabIndex = 0
        '
        'UserNameBox
        '
        Me.UserNameBox.BackColor = System.Drawing.Color.WhiteSmoke
        Me.UserNameBox.Location = New System.Drawing.Point(183, 53)
        Me.UserNameBox.Name = "txt_Link"
        Me.UserNameBox.ReadOnly = True
        Me.UserNameBox.Size = New System.Drawing.Size(385, 21)
        Me.UserNameBox.TabIndex = 2
        '
        'CredentialsGroup
        '
        Me.CredentialsGroup.Controls.Add(Me.ValueSource)
        Me.CredentialsGroup.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.CredentialsGroup.Location = New System.Drawing.Point(0, 3)
        Me.CredentialsGroup.Name = "gbDatabase"
        Me.CredentialsGroup.Size = New System.Drawing.Size(660, 187)
        Me.CredentialsGroup.TabIndex = 13
        Me.CredentialsGroup.TabStop = False
        Me.CredentialsGroup.Text = "STEP 01: SQL SERVER"
        '
        'ValueSource
        '
        Me.ValueSource.BackColor = System.Drawing.Color.Transparent
        Me.ValueSource.DatabaseName = String.Empty
        Me.ValueSource.DatabaseType = ""
        Me.ValueSource.Location = New System.Drawing.Point(12, 12)
        Me.ValueSource.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.ValueSource.Name = "rbSqlServer2008"
        Me.ValueSource.Password = String.Empty
        Me.ValueSource.Port = 21
        Me.ValueSource.ServerName = String.Empty
        Me.ValueSource.Size = New System.Drawing.Size(628, 169)
        Me.ValueSource.SQLServerOnly = False
        Me.ValueSource.FendeviaConnection = True
        Me.ValueSource.TabIndex = 0
        Me.ValueSource.UserName = String.Empty
        Me.ValueSource.UseUserInstance = False
        Me.ValueSource.UseWindowsAuthentication = False
        '
        'ResultGroup
        '
        Me.ResultGroup.Controls.Add(Me.ModeSource)
        Me.ResultGroup.Enabled = False
        Me.ResultGroup.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ResultGroup.Location = New System.Drawing.Point(0, 196)
        Me.ResultGroup.Name = "GroupBox3"
        Me.ResultGroup.Size = New System.Drawing.Size(660, 187)
        Me.ResultGroup.TabIndex = 15
        Me.ResultGroup.TabStop = False
        Me.ResultGroup.Text = "STEP 02:"
        '
        'ModeSource
        '
        Me.ModeSource.BackColor = System.Drawing.Color.Transparent
        Me.ModeSource.DatabaseName = String.Empty
        Me.ModeSource.DatabaseType = ""
        Me.ModeSource.Location = New System.Drawing.Point(12, 12)
        Me.ModeSource.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.ModeSource.Name = "rbNorlevia_Data"
        Me.ModeSource.Password = String.Empty
        Me.ModeSource.Port = 21
        Me.ModeSource.ServerName = String.Empty
        Me.ModeSource.Size = New System.Drawing.Size(837, 224)
        Me.ModeSource.SQLServerOnly = True
        Me.ModeSource.ConnectionType = "Norlevia Database (Destination)"
        Me.ModeSource.TabIndex = 0
        Me.ModeSource.UserName = String.Empty
        Me.ModeSource.UseUserInstance = False
        Me.ModeSource.UseWindowsAuthentication = False
        '
        'ImportTab
        '
        Me.ImportTab.BackColor = System.Drawing.Color.Transparent
        Me.ImportTab.Controls.Add(Me.LogFileLinkLabel)
        Me.ImportTab.Controls.Add(Me.HelpButton)
        Me.ImportTab.Controls.Add(Me.ErrorsP2Button)
        Me.ImportTab.Controls.Add(Me.ResetButton)
        Me.ImportTab.Controls.Add(Me.DetailProgressLabel)
        Me.ImportTab.Controls.Add(Me.MainProgressLabel)
        Me.ImportTab.Controls.Add(Me.MainProgress)
        Me.ImportTab.Controls.Add(Me.DetailProgress)
        Me.ImportTab.Controls.Add(Me.NotesBox)
        Me.ImportTab.Location = New System.Drawing.Point(4, 25)
        Me.ImportTab.Name = "TabPage2"
        Me.ImportTab.Padding = New System.Windows.Forms.Padding(3)
        Me.ImportTab.Size = New System.Drawing.Size(663, 538)
        Me.ImportTab.TabIndex = 4
        Me.ImportTab.Text = "View Progress"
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
        'HelpButton
        '
        Me.HelpButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.HelpButton.Location = New System.Drawing.Point(100, 505)
        Me.HelpButton.Name = "btn_Reset"
        Me.HelpButton.Size = New System.Drawing.Size(94, 33)
        Me.HelpButton.TabIndex = 10
        Me.HelpButton.Text = "Restart"
        Me.HelpButton.UseVisualStyleBackColor = True
        Me.HelpButton.Visible = False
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
        'ResetButton
        '
        Me.ResetButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ResetButton.Location = New System.Drawing.Point(0, 505)
        Me.ResetButton.Name = "btnStart"
        Me.ResetButton.Size = New System.Drawing.Size(94, 33)
        Me.ResetButton.TabIndex = 8
        Me.ResetButton.Text = "Start"
        Me.ResetButton.UseVisualStyleBackColor = True
        Me.ResetButton.Visible = False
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
        'NotesBox
        '
        Me.NotesBox.BackColor = System.Drawing.SystemColors.Window
        Me.NotesBox.Location = New System.Drawing.Point(3, 0)
        Me.NotesBox.Name = "rtbMain"
        Me.NotesBox.ReadOnly = True
        Me.NotesBox.Size = New System.Drawing.Size(653, 382)
        Me.NotesBox.TabIndex = 3
        Me.NotesBox.Text = ""
        '
        'SettingsTab
        '
        Me.SettingsTab.BackColor = System.Drawing.Color.Transparent
        Me.SettingsTab.Controls.Add(Me.ReportP3Button)
        Me.SettingsTab.Controls.Add(Me.SummaryP3Button)
        Me.SettingsTab.Controls.Add(Me.MainP3Button)
        Me.SettingsTab.Controls.Add(Me.ItemList)
        Me.SettingsTab.Controls.Add(Me.LogBox)
        Me.SettingsTab.Location = New System.Drawing.Point(4, 25)
        Me.SettingsTab.Name = "TabPage3"
        Me.SettingsTab.Padding = New System.Windows.Forms.Padding(3)
        Me.SettingsTab.Size = New System.Drawing.Size(663, 538)
        Me.SettingsTab.TabIndex = 1
        Me.SettingsTab.Text = "Language Mapping"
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
        'ItemList
        '
        Me.ItemList.FormattingEnabled = True
        Me.ItemList.Location = New System.Drawing.Point(0, 0)
        Me.ItemList.Name = "lst_syslang"
        Me.ItemList.Size = New System.Drawing.Size(201, 472)
        Me.ItemList.TabIndex = 3
        '
        'LogBox
        '
        Me.LogBox.Location = New System.Drawing.Point(207, 0)
        Me.LogBox.Name = "txt_showLangID"
        Me.LogBox.Size = New System.Drawing.Size(457, 472)
        Me.LogBox.TabIndex = 2
        Me.LogBox.Text = ""
        '
        'ResultsTab
        '
        Me.ResultsTab.BackColor = System.Drawing.Color.Transparent
        Me.ResultsTab.Controls.Add(Me.ErrorsP4Button)
        Me.ResultsTab.Controls.Add(Me.SummaryP4Button)
        Me.ResultsTab.Controls.Add(Me.MainP4Button)
        Me.ResultsTab.Controls.Add(Me.SourcePathBox)
        Me.ResultsTab.Controls.Add(Me.StatusLabel)
        Me.ResultsTab.Controls.Add(Me.ResultsView)
        Me.ResultsTab.Location = New System.Drawing.Point(4, 25)
        Me.ResultsTab.Name = "ResultsTab"
        Me.ResultsTab.Padding = New System.Windows.Forms.Padding(3)
        Me.ResultsTab.Size = New System.Drawing.Size(663, 538)
        Me.ResultsTab.TabIndex = 2
        Me.ResultsTab.Text = ""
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
        'SourcePathBox
        '
        Me.SourcePathBox.Location = New System.Drawing.Point(621, 505)
        Me.SourcePathBox.Name = "SourcePathBox"
        Me.SourcePathBox.Size = New System.Drawing.Size(42, 20)
        Me.SourcePathBox.TabIndex = 11
        '
        'StatusLabel
        '
        Me.StatusLabel.AutoSize = True
        Me.StatusLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.StatusLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.StatusLabel.Location = New System.Drawing.Point(517, 509)
        Me.StatusLabel.Name = "Label5"
        Me.StatusLabel.Size = New System.Drawing.Size(101, 13)
        Me.StatusLabel.TabIndex = 10
        Me.StatusLabel.Text = "Export Language ID"
        '
        'ResultsView
        '
        Me.ResultsView.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.NameColumn, Me.PriceColumn, Me.StockColumn, Me.CodeColumn, Me.DescriptionColumn, Me.QuantityColumn, Me.TotalColumn})
        Me.ResultsView.FullRowSelect = True
        Me.ResultsView.GridLines = True
        Me.ResultsView.Location = New System.Drawing.Point(0, 0)
        Me.ResultsView.MultiSelect = False
        Me.ResultsView.Name = "lvwLanguages"
        Me.ResultsView.Size = New System.Drawing.Size(663, 499)
        Me.ResultsView.TabIndex = 9
        Me.ResultsView.UseCompatibleStateImageBehavior = False
        Me.ResultsView.View = System.Windows.Forms.View.Details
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
        Me.Controls.Add(Me.MainTabs)
        Me.Controls.Add(Me.ImportButton)
        Me.Controls.Add(Me.ImportPathLabel)
        Me.Name = "usrMainFendeviaUpgrade"
        Me.Text = "Fendevia 7.2.10 Database Upgrade Tool"
        Me.MainTabs.ResumeLayout(False)
        Me.ExportTab.ResumeLayout(False)
        Me.ExportTab.PerformLayout()
        Me.ConnectionGroup.ResumeLayout(False)
        Me.ConnectionGroup.PerformLayout()
        Me.LogGroup.ResumeLayout(False)
        Me.LogGroup.PerformLayout()
        Me.FooterPanel.ResumeLayout(False)
        Me.OptionsGroup.ResumeLayout(False)
        Me.OptionsGroup.PerformLayout()
        Me.CredentialsGroup.ResumeLayout(False)
        Me.ResultGroup.ResumeLayout(False)
        Me.ImportTab.ResumeLayout(False)
        Me.ImportTab.PerformLayout()
        Me.SettingsTab.ResumeLayout(False)
        Me.ResultsTab.ResumeLayout(False)
        Me.ResultsTab.PerformLayout()
        CType(Me.ValidationProvider, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WarningProvider, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ButtonPanel.ResumeLayout(False)
        Me.ButtonPanel.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
