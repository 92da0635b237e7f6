<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDataFileUpdate
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDataFileUpdate))
        Me.UpdateButton = New System.Windows.Forms.Button()
        Me.btnSummaryP4 = New System.Windows.Forms.Button()
        Me.btnReportP3 = New System.Windows.Forms.Button()
        Me.MainP4Button = New System.Windows.Forms.Button()
        Me.TotalTablesTextBox = New System.Windows.Forms.TextBox()
        Me.SummaryP3Button = New System.Windows.Forms.Button()
        Me.TotalTablesLabel = New System.Windows.Forms.Label()
        Me.ErrorsP4Button = New System.Windows.Forms.Button()
        Me.MainP3Button = New System.Windows.Forms.Button()
        Me.ReportTab = New System.Windows.Forms.TabPage()
        Me.ReportsListView = New System.Windows.Forms.ListView()
        Me.ReportNumberColumn = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader()
        Me.ReportDestinationColumn = New System.Windows.Forms.ColumnHeader()
        Me.ReportCountColumn = New System.Windows.Forms.ColumnHeader()
        Me.ReportAddedColumn = New System.Windows.Forms.ColumnHeader()
        Me.ReportUpdatedColumn = New System.Windows.Forms.ColumnHeader()
        Me.ReportMessageColumn = New System.Windows.Forms.ColumnHeader()
        Me.ErrorsTextBox = New System.Windows.Forms.RichTextBox()
        Me.ReportP2Button = New System.Windows.Forms.Button()
        Me.ErrorsP2Button = New System.Windows.Forms.Button()
        Me.ErrorsTab = New System.Windows.Forms.TabPage()
        Me.ErrorsListBox = New System.Windows.Forms.ListBox()
        Me.ExportReportButton = New System.Windows.Forms.Button()
        Me.TitleLabel = New System.Windows.Forms.Label()
        Me.DescriptionHeadingLabel = New System.Windows.Forms.Label()
        Me.ImportSettingsErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.OpenDialog = New System.Windows.Forms.OpenFileDialog()
        Me.DescriptionPanel = New System.Windows.Forms.Panel()
        Me.FormDescriptionLabel = New System.Windows.Forms.Label()
        Me.SaveDialog = New System.Windows.Forms.SaveFileDialog()
        Me.MainP2Button = New System.Windows.Forms.Button()
        Me.ExportProgressLabel = New System.Windows.Forms.Label()
        Me.ImagesGroupBox = New System.Windows.Forms.GroupBox()
        Me.BrowseSourceImagesButton = New System.Windows.Forms.Button()
        Me.SourceImagesTextBox = New System.Windows.Forms.TextBox()
        Me.SourceImagesLabel = New System.Windows.Forms.Label()
        Me.BrowseUploadsButton = New System.Windows.Forms.Button()
        Me.UploadsFolderTextBox = New System.Windows.Forms.TextBox()
        Me.ImportImagesCheckBox = New System.Windows.Forms.CheckBox()
        Me.UploadsFolderLabel = New System.Windows.Forms.Label()
        Me.CurrentTableLabel = New System.Windows.Forms.Label()
        Me.DetectedLabel = New System.Windows.Forms.Label()
        Me.MainTabControl = New System.Windows.Forms.TabControl()
        Me.tbMain = New System.Windows.Forms.TabPage()
        Me.ImportOptionLabel = New System.Windows.Forms.Label()
        Me.ImportOptionsComboBox = New System.Windows.Forms.ComboBox()
        Me.ExportInputsPanel = New System.Windows.Forms.Panel()
        Me.gbDatabase = New System.Windows.Forms.GroupBox()
        Me.FileDetailsLabel = New System.Windows.Forms.Label()
        Me.SelectFileButton = New System.Windows.Forms.Button()
        Me.txtDataFile = New System.Windows.Forms.TextBox()
        Me.DestinationGroupBox = New System.Windows.Forms.GroupBox()
        Me.TransferTab = New System.Windows.Forms.TabPage()
        Me.LogFileLinkLabel = New System.Windows.Forms.LinkLabel()
        Me.ExportProgressBar = New System.Windows.Forms.ProgressBar()
        Me.DetailsTextBox = New System.Windows.Forms.RichTextBox()
        Me.DestinationDetails = New DatabaseConnectionControl()
        Me.ReportTab.SuspendLayout()
        Me.ErrorsTab.SuspendLayout()
        CType(Me.ImportSettingsErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DescriptionPanel.SuspendLayout()
        Me.ImagesGroupBox.SuspendLayout()
        Me.MainTabControl.SuspendLayout()
        Me.tbMain.SuspendLayout()
        Me.ExportInputsPanel.SuspendLayout()
        Me.gbDatabase.SuspendLayout()
        Me.DestinationGroupBox.SuspendLayout()
        Me.TransferTab.SuspendLayout()
        Me.SuspendLayout()
        '
        'UpdateButton
        '
        Me.UpdateButton.Enabled = False
        Me.UpdateButton.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Bold)
        Me.UpdateButton.Location = New System.Drawing.Point(566, 443)
        Me.UpdateButton.Name = "UpdateButton"
        Me.UpdateButton.Size = New System.Drawing.Size(94, 33)
        Me.UpdateButton.TabIndex = 0
        Me.UpdateButton.Text = ""
        Me.UpdateButton.UseVisualStyleBackColor = True
        '
        'btnSummaryP4
        '
        Me.btnSummaryP4.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btnSummaryP4.Location = New System.Drawing.Point(100, 488)
        Me.btnSummaryP4.Name = "btnSummaryP4"
        Me.btnSummaryP4.Size = New System.Drawing.Size(94, 33)
        Me.btnSummaryP4.TabIndex = 15
        Me.btnSummaryP4.Text = ""
        Me.btnSummaryP4.UseVisualStyleBackColor = True
        '
        'btnReportP3
        '
        Me.btnReportP3.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btnReportP3.Location = New System.Drawing.Point(200, 488)
        Me.btnReportP3.Name = "btnReportP3"
        Me.btnReportP3.Size = New System.Drawing.Size(94, 33)
        Me.btnReportP3.TabIndex = 13
        Me.btnReportP3.Text = ""
        Me.btnReportP3.UseVisualStyleBackColor = True
        '
        'MainP4Button
        '
        Me.MainP4Button.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Bold)
        Me.MainP4Button.Location = New System.Drawing.Point(0, 488)
        Me.MainP4Button.Name = "MainP4Button"
        Me.MainP4Button.Size = New System.Drawing.Size(94, 33)
        Me.MainP4Button.TabIndex = 14
        Me.MainP4Button.Text = ""
        Me.MainP4Button.UseVisualStyleBackColor = True
        '
        'TotalTablesTextBox
        '
        Me.TotalTablesTextBox.Location = New System.Drawing.Point(623, 488)
        Me.TotalTablesTextBox.Name = "TotalTablesTextBox"
        Me.TotalTablesTextBox.Size = New System.Drawing.Size(42, 20)
        Me.TotalTablesTextBox.TabIndex = 11
        '
        'SummaryP3Button
        '
        Me.SummaryP3Button.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Bold)
        Me.SummaryP3Button.Location = New System.Drawing.Point(100, 488)
        Me.SummaryP3Button.Name = "SummaryP3Button"
        Me.SummaryP3Button.Size = New System.Drawing.Size(94, 33)
        Me.SummaryP3Button.TabIndex = 12
        Me.SummaryP3Button.Text = ""
        Me.SummaryP3Button.UseVisualStyleBackColor = True
        '
        'TotalTablesLabel
        '
        Me.TotalTablesLabel.AutoSize = True
        Me.TotalTablesLabel.Font = New System.Drawing.Font("", 8.25!)
        Me.TotalTablesLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TotalTablesLabel.Location = New System.Drawing.Point(519, 491)
        Me.TotalTablesLabel.Name = "TotalTablesLabel"
        Me.TotalTablesLabel.Size = New System.Drawing.Size(101, 13)
        Me.TotalTablesLabel.TabIndex = 10
        Me.TotalTablesLabel.Text = ""
        '
        'ErrorsP4Button
        '
        Me.ErrorsP4Button.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ErrorsP4Button.Location = New System.Drawing.Point(200, 488)
        Me.ErrorsP4Button.Name = "ErrorsP4Button"
        Me.ErrorsP4Button.Size = New System.Drawing.Size(94, 33)
        Me.ErrorsP4Button.TabIndex = 16
        Me.ErrorsP4Button.Text = ""
        Me.ErrorsP4Button.UseVisualStyleBackColor = True
        '
        'MainP3Button
        '
        Me.MainP3Button.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Bold)
        Me.MainP3Button.Location = New System.Drawing.Point(0, 488)
        Me.MainP3Button.Name = "MainP3Button"
        Me.MainP3Button.Size = New System.Drawing.Size(94, 33)
        Me.MainP3Button.TabIndex = 11
        Me.MainP3Button.Text = ""
        Me.MainP3Button.UseVisualStyleBackColor = True
        '
        'ReportTab
        '
        Me.ReportTab.BackColor = System.Drawing.Color.Transparent
        Me.ReportTab.Controls.Add(Me.ErrorsP4Button)
        Me.ReportTab.Controls.Add(Me.btnSummaryP4)
        Me.ReportTab.Controls.Add(Me.MainP4Button)
        Me.ReportTab.Controls.Add(Me.TotalTablesTextBox)
        Me.ReportTab.Controls.Add(Me.TotalTablesLabel)
        Me.ReportTab.Controls.Add(Me.ReportsListView)
        Me.ReportTab.Location = New System.Drawing.Point(4, 25)
        Me.ReportTab.Name = "ReportTab"
        Me.ReportTab.Padding = New System.Windows.Forms.Padding(3)
        Me.ReportTab.Size = New System.Drawing.Size(671, 521)
        Me.ReportTab.TabIndex = 2
        Me.ReportTab.Text = "Report"
        '
        'ReportsListView
        '
        Me.ReportsListView.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ReportNumberColumn, Me.ColumnHeader2, Me.ReportDestinationColumn, Me.ReportCountColumn, Me.ReportAddedColumn, Me.ReportUpdatedColumn, Me.ReportMessageColumn})
        Me.ReportsListView.FullRowSelect = True
        Me.ReportsListView.GridLines = True
        Me.ReportsListView.Location = New System.Drawing.Point(0, 0)
        Me.ReportsListView.MultiSelect = False
        Me.ReportsListView.Name = "ReportsListView"
        Me.ReportsListView.Size = New System.Drawing.Size(665, 479)
        Me.ReportsListView.TabIndex = 9
        Me.ReportsListView.UseCompatibleStateImageBehavior = False
        Me.ReportsListView.View = System.Windows.Forms.View.Details
        '
        'ReportNumberColumn
        '
        Me.ReportNumberColumn.Text = ""
        Me.ReportNumberColumn.Width = 22
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = ""
        Me.ColumnHeader2.Width = 190
        '
        'ReportDestinationColumn
        '
        Me.ReportDestinationColumn.Text = ""
        Me.ReportDestinationColumn.Width = 190
        '
        'ReportCountColumn
        '
        Me.ReportCountColumn.Text = ""
        Me.ReportCountColumn.Width = 90
        '
        'ReportAddedColumn
        '
        Me.ReportAddedColumn.Text = ""
        Me.ReportAddedColumn.Width = 70
        '
        'ReportUpdatedColumn
        '
        Me.ReportUpdatedColumn.Text = ""
        Me.ReportUpdatedColumn.Width = 70
        '
        'ReportMessageColumn
        '
        Me.ReportMessageColumn.Text = ""
        Me.ReportMessageColumn.Width = 150
        '
        'ErrorsTextBox
        '
        Me.ErrorsTextBox.Location = New System.Drawing.Point(207, 0)
        Me.ErrorsTextBox.Name = "ErrorsTextBox"
        Me.ErrorsTextBox.Size = New System.Drawing.Size(456, 472)
        Me.ErrorsTextBox.TabIndex = 2
        Me.ErrorsTextBox.Text = ""
        '
        'ReportP2Button
        '
        Me.ReportP2Button.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ReportP2Button.Location = New System.Drawing.Point(100, 488)
        Me.ReportP2Button.Name = "ReportP2Button"
        Me.ReportP2Button.Size = New System.Drawing.Size(94, 33)
        Me.ReportP2Button.TabIndex = 10
        Me.ReportP2Button.Text = ""
        Me.ReportP2Button.UseVisualStyleBackColor = True
        Me.ReportP2Button.Visible = False
        '
        'ErrorsP2Button
        '
        Me.ErrorsP2Button.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ErrorsP2Button.Location = New System.Drawing.Point(200, 488)
        Me.ErrorsP2Button.Name = "ErrorsP2Button"
        Me.ErrorsP2Button.Size = New System.Drawing.Size(94, 33)
        Me.ErrorsP2Button.TabIndex = 9
        Me.ErrorsP2Button.Text = ""
        Me.ErrorsP2Button.UseVisualStyleBackColor = True
        Me.ErrorsP2Button.Visible = False
        '
        'ErrorsTab
        '
        Me.ErrorsTab.BackColor = System.Drawing.Color.Transparent
        Me.ErrorsTab.Controls.Add(Me.btnReportP3)
        Me.ErrorsTab.Controls.Add(Me.SummaryP3Button)
        Me.ErrorsTab.Controls.Add(Me.MainP3Button)
        Me.ErrorsTab.Controls.Add(Me.ErrorsListBox)
        Me.ErrorsTab.Controls.Add(Me.ErrorsTextBox)
        Me.ErrorsTab.Location = New System.Drawing.Point(4, 25)
        Me.ErrorsTab.Name = "ErrorsTab"
        Me.ErrorsTab.Padding = New System.Windows.Forms.Padding(3)
        Me.ErrorsTab.Size = New System.Drawing.Size(671, 521)
        Me.ErrorsTab.TabIndex = 1
        Me.ErrorsTab.Text = "Errors"
        '
        'ErrorsListBox
        '
        Me.ErrorsListBox.FormattingEnabled = True
        Me.ErrorsListBox.Location = New System.Drawing.Point(0, 0)
        Me.ErrorsListBox.Name = "ErrorsListBox"
        Me.ErrorsListBox.Size = New System.Drawing.Size(201, 472)
        Me.ErrorsListBox.TabIndex = 3
        '
        'ExportReportButton
        '
        Me.ExportReportButton.BackColor = System.Drawing.Color.LightGray
        Me.ExportReportButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ExportReportButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ExportReportButton.Font = New System.Drawing.Font("", 8.0!, System.Drawing.FontStyle.Bold)
        Me.ExportReportButton.Location = New System.Drawing.Point(181, 5)
        Me.ExportReportButton.Name = "ExportReportButton"
        Me.ExportReportButton.Size = New System.Drawing.Size(162, 25)
        Me.ExportReportButton.TabIndex = 18
        Me.ExportReportButton.Text = ""
        Me.ExportReportButton.UseVisualStyleBackColor = False
        Me.ExportReportButton.Visible = False
        '
        'TitleLabel
        '
        Me.TitleLabel.Font = New System.Drawing.Font("", 10.0!, System.Drawing.FontStyle.Bold)
        Me.TitleLabel.Location = New System.Drawing.Point(0, 5)
        Me.TitleLabel.Name = "TitleLabel"
        Me.TitleLabel.Size = New System.Drawing.Size(711, 25)
        Me.TitleLabel.TabIndex = 17
        Me.TitleLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TitleLabel.Visible = False
        '
        'DescriptionHeadingLabel
        '
        Me.DescriptionHeadingLabel.AutoSize = True
        Me.DescriptionHeadingLabel.BackColor = System.Drawing.Color.Transparent
        Me.DescriptionHeadingLabel.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DescriptionHeadingLabel.Location = New System.Drawing.Point(11, 9)
        Me.DescriptionHeadingLabel.Name = "DescriptionHeadingLabel"
        Me.DescriptionHeadingLabel.Size = New System.Drawing.Size(194, 15)
        Me.DescriptionHeadingLabel.TabIndex = 11
        Me.DescriptionHeadingLabel.Text = ""
        '
        'ImportSettingsErrorProvider
        '
        Me.ImportSettingsErrorProvider.ContainerControl = Me
        '
        'OpenDialog
        '
        Me.OpenDialog.FileName = ""
        '
        'DescriptionPanel
        '
        Me.DescriptionPanel.BackColor = System.Drawing.Color.White
        Me.DescriptionPanel.Controls.Add(Me.DescriptionHeadingLabel)
        Me.DescriptionPanel.Controls.Add(Me.FormDescriptionLabel)
        Me.DescriptionPanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.DescriptionPanel.Location = New System.Drawing.Point(0, 0)
        Me.DescriptionPanel.Name = "DescriptionPanel"
        Me.DescriptionPanel.Size = New System.Drawing.Size(684, 71)
        Me.DescriptionPanel.TabIndex = 19
        '
        'FormDescriptionLabel
        '
        Me.FormDescriptionLabel.BackColor = System.Drawing.Color.Transparent
        Me.FormDescriptionLabel.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormDescriptionLabel.Location = New System.Drawing.Point(11, 29)
        Me.FormDescriptionLabel.Name = "FormDescriptionLabel"
        Me.FormDescriptionLabel.Size = New System.Drawing.Size(661, 36)
        Me.FormDescriptionLabel.TabIndex = 10
        Me.FormDescriptionLabel.Text = ""
        '
        'MainP2Button
        '
        Me.MainP2Button.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Bold)
        Me.MainP2Button.Location = New System.Drawing.Point(0, 488)
        Me.MainP2Button.Name = "MainP2Button"
        Me.MainP2Button.Size = New System.Drawing.Size(94, 33)
        Me.MainP2Button.TabIndex = 8
        Me.MainP2Button.Text = ""
        Me.MainP2Button.UseVisualStyleBackColor = True
        Me.MainP2Button.Visible = False
        '
        'ExportProgressLabel
        '
        Me.ExportProgressLabel.AutoSize = True
        Me.ExportProgressLabel.BackColor = System.Drawing.Color.Transparent
        Me.ExportProgressLabel.Font = New System.Drawing.Font("", 8.25!)
        Me.ExportProgressLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ExportProgressLabel.Location = New System.Drawing.Point(2, 427)
        Me.ExportProgressLabel.Name = "ExportProgressLabel"
        Me.ExportProgressLabel.Size = New System.Drawing.Size(87, 13)
        Me.ExportProgressLabel.TabIndex = 7
        Me.ExportProgressLabel.Text = ""
        '
        'ImagesGroupBox
        '
        Me.ImagesGroupBox.Controls.Add(Me.BrowseSourceImagesButton)
        Me.ImagesGroupBox.Controls.Add(Me.SourceImagesTextBox)
        Me.ImagesGroupBox.Controls.Add(Me.SourceImagesLabel)
        Me.ImagesGroupBox.Controls.Add(Me.BrowseUploadsButton)
        Me.ImagesGroupBox.Controls.Add(Me.UploadsFolderTextBox)
        Me.ImagesGroupBox.Controls.Add(Me.UploadsFolderLabel)
        Me.ImagesGroupBox.Enabled = False
        Me.ImagesGroupBox.Location = New System.Drawing.Point(3, 336)
        Me.ImagesGroupBox.Name = "ImagesGroupBox"
        Me.ImagesGroupBox.Size = New System.Drawing.Size(351, 128)
        Me.ImagesGroupBox.TabIndex = 17
        Me.ImagesGroupBox.TabStop = False
        '
        'BrowseSourceImagesButton
        '
        Me.BrowseSourceImagesButton.Location = New System.Drawing.Point(272, 38)
        Me.BrowseSourceImagesButton.Name = "BrowseSourceImagesButton"
        Me.BrowseSourceImagesButton.Size = New System.Drawing.Size(57, 23)
        Me.BrowseSourceImagesButton.TabIndex = 21
        Me.BrowseSourceImagesButton.Text = ""
        Me.BrowseSourceImagesButton.UseVisualStyleBackColor = True
        '
        'SourceImagesTextBox
        '
        Me.SourceImagesTextBox.Location = New System.Drawing.Point(17, 38)
        Me.SourceImagesTextBox.Name = "SourceImagesTextBox"
        Me.SourceImagesTextBox.Size = New System.Drawing.Size(249, 20)
        Me.SourceImagesTextBox.TabIndex = 20
        '
        'SourceImagesLabel
        '
        Me.SourceImagesLabel.AutoSize = True
        Me.SourceImagesLabel.Location = New System.Drawing.Point(17, 22)
        Me.SourceImagesLabel.Name = "SourceImagesLabel"
        Me.SourceImagesLabel.Size = New System.Drawing.Size(166, 13)
        Me.SourceImagesLabel.TabIndex = 19
        Me.SourceImagesLabel.Text = ""
        '
        'BrowseUploadsButton
        '
        Me.BrowseUploadsButton.Location = New System.Drawing.Point(271, 85)
        Me.BrowseUploadsButton.Name = "BrowseUploadsButton"
        Me.BrowseUploadsButton.Size = New System.Drawing.Size(57, 23)
        Me.BrowseUploadsButton.TabIndex = 5
        Me.BrowseUploadsButton.Text = ""
        Me.BrowseUploadsButton.UseVisualStyleBackColor = True
        '
        'UploadsFolderTextBox
        '
        Me.UploadsFolderTextBox.Location = New System.Drawing.Point(16, 85)
        Me.UploadsFolderTextBox.Name = "UploadsFolderTextBox"
        Me.UploadsFolderTextBox.Size = New System.Drawing.Size(249, 20)
        Me.UploadsFolderTextBox.TabIndex = 4
        '
        'ImportImagesCheckBox
        '
        Me.ImportImagesCheckBox.AutoSize = True
        Me.ImportImagesCheckBox.Enabled = False
        Me.ImportImagesCheckBox.Font = New System.Drawing.Font("", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ImportImagesCheckBox.Location = New System.Drawing.Point(12, 333)
        Me.ImportImagesCheckBox.Name = "ImportImagesCheckBox"
        Me.ImportImagesCheckBox.Size = New System.Drawing.Size(120, 17)
        Me.ImportImagesCheckBox.TabIndex = 18
        Me.ImportImagesCheckBox.Text = ""
        Me.ImportImagesCheckBox.UseVisualStyleBackColor = True
        '
        'UploadsFolderLabel
        '
        Me.UploadsFolderLabel.AutoSize = True
        Me.UploadsFolderLabel.Location = New System.Drawing.Point(15, 69)
        Me.UploadsFolderLabel.Name = "UploadsFolderLabel"
        Me.UploadsFolderLabel.Size = New System.Drawing.Size(177, 13)
        Me.UploadsFolderLabel.TabIndex = 3
        Me.UploadsFolderLabel.Text = ""
        '
        'CurrentTableLabel
        '
        Me.CurrentTableLabel.AutoSize = True
        Me.CurrentTableLabel.BackColor = System.Drawing.Color.Transparent
        Me.CurrentTableLabel.Font = New System.Drawing.Font("", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CurrentTableLabel.ForeColor = System.Drawing.Color.Red
        Me.CurrentTableLabel.Location = New System.Drawing.Point(157, 437)
        Me.CurrentTableLabel.Name = "CurrentTableLabel"
        Me.CurrentTableLabel.Size = New System.Drawing.Size(0, 16)
        Me.CurrentTableLabel.TabIndex = 6
        Me.CurrentTableLabel.Visible = False
        '
        'DetectedLabel
        '
        Me.DetectedLabel.BackColor = System.Drawing.Color.Transparent
        Me.DetectedLabel.Font = New System.Drawing.Font("", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DetectedLabel.Location = New System.Drawing.Point(13, 477)
        Me.DetectedLabel.Name = "DetectedLabel"
        Me.DetectedLabel.Size = New System.Drawing.Size(310, 35)
        Me.DetectedLabel.TabIndex = 8
        '
        'MainTabControl
        '
        Me.MainTabControl.Appearance = System.Windows.Forms.TabAppearance.FlatButtons
        Me.MainTabControl.Controls.Add(Me.tbMain)
        Me.MainTabControl.Controls.Add(Me.TransferTab)
        Me.MainTabControl.Controls.Add(Me.ErrorsTab)
        Me.MainTabControl.Controls.Add(Me.ReportTab)
        Me.MainTabControl.Location = New System.Drawing.Point(5, 77)
        Me.MainTabControl.Name = "MainTabControl"
        Me.MainTabControl.SelectedIndex = 0
        Me.MainTabControl.Size = New System.Drawing.Size(679, 550)
        Me.MainTabControl.TabIndex = 16
        '
        'tbMain
        '
        Me.tbMain.BackColor = System.Drawing.Color.Transparent
        Me.tbMain.Controls.Add(Me.ImportImagesCheckBox)
        Me.tbMain.Controls.Add(Me.DetectedLabel)
        Me.tbMain.Controls.Add(Me.ImportOptionLabel)
        Me.tbMain.Controls.Add(Me.ImportOptionsComboBox)
        Me.tbMain.Controls.Add(Me.ImagesGroupBox)
        Me.tbMain.Controls.Add(Me.UpdateButton)
        Me.tbMain.Controls.Add(Me.ExportInputsPanel)
        Me.tbMain.Location = New System.Drawing.Point(4, 25)
        Me.tbMain.Name = "tbMain"
        Me.tbMain.Size = New System.Drawing.Size(671, 521)
        Me.tbMain.TabIndex = 3
        Me.tbMain.Text = "Input Fields"
        '
        'ImportOptionLabel
        '
        Me.ImportOptionLabel.AutoSize = True
        Me.ImportOptionLabel.Font = New System.Drawing.Font("", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ImportOptionLabel.Location = New System.Drawing.Point(370, 337)
        Me.ImportOptionLabel.Name = "ImportOptionLabel"
        Me.ImportOptionLabel.Size = New System.Drawing.Size(93, 13)
        Me.ImportOptionLabel.TabIndex = 19
        Me.ImportOptionLabel.Text = ""
        '
        'ImportOptionsComboBox
        '
        Me.ImportOptionsComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ImportOptionsComboBox.FormattingEnabled = True
        Me.ImportOptionsComboBox.Items.AddRange(New Object() {"", "", ""})
        Me.ImportOptionsComboBox.Location = New System.Drawing.Point(373, 353)
        Me.ImportOptionsComboBox.Name = "ImportOptionsComboBox"
        Me.ImportOptionsComboBox.Size = New System.Drawing.Size(287, 21)
        Me.ImportOptionsComboBox.TabIndex = 20
        '
        'ExportInputsPanel
        '
        Me.ExportInputsPanel.BackColor = System.Drawing.Color.Transparent
        Me.ExportInputsPanel.Controls.Add(Me.gbDatabase)
        Me.ExportInputsPanel.Controls.Add(Me.DestinationGroupBox)
        Me.ExportInputsPanel.Location = New System.Drawing.Point(0, 0)
        Me.ExportInputsPanel.Name = "ExportInputsPanel"
        Me.ExportInputsPanel.Size = New System.Drawing.Size(668, 316)
        Me.ExportInputsPanel.TabIndex = 14
        '
        'gbDatabase
        '
        Me.gbDatabase.Controls.Add(Me.FileDetailsLabel)
        Me.gbDatabase.Controls.Add(Me.SelectFileButton)
        Me.gbDatabase.Controls.Add(Me.txtDataFile)
        Me.gbDatabase.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Bold)
        Me.gbDatabase.Location = New System.Drawing.Point(3, 8)
        Me.gbDatabase.Name = "gbDatabase"
        Me.gbDatabase.Size = New System.Drawing.Size(657, 104)
        Me.gbDatabase.TabIndex = 13
        Me.gbDatabase.TabStop = False
        Me.gbDatabase.Text = ""
        '
        'FileDetailsLabel
        '
        Me.FileDetailsLabel.AutoSize = True
        Me.FileDetailsLabel.Font = New System.Drawing.Font("", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FileDetailsLabel.ForeColor = System.Drawing.Color.Red
        Me.FileDetailsLabel.Location = New System.Drawing.Point(13, 67)
        Me.FileDetailsLabel.Name = "FileDetailsLabel"
        Me.FileDetailsLabel.Size = New System.Drawing.Size(0, 20)
        Me.FileDetailsLabel.TabIndex = 16
        '
        'SelectFileButton
        '
        Me.SelectFileButton.Font = New System.Drawing.Font("", 8.25!)
        Me.SelectFileButton.Location = New System.Drawing.Point(309, 29)
        Me.SelectFileButton.Name = "SelectFileButton"
        Me.SelectFileButton.Size = New System.Drawing.Size(57, 23)
        Me.SelectFileButton.TabIndex = 8
        Me.SelectFileButton.Text = ""
        Me.SelectFileButton.UseVisualStyleBackColor = True
        '
        'txtDataFile
        '
        Me.txtDataFile.Location = New System.Drawing.Point(9, 29)
        Me.txtDataFile.Name = "txtDataFile"
        Me.txtDataFile.Size = New System.Drawing.Size(294, 21)
        Me.txtDataFile.TabIndex = 7
        '
        'DestinationGroupBox
        '
        Me.DestinationGroupBox.Controls.Add(Me.DestinationDetails)
        Me.DestinationGroupBox.Enabled = False
        Me.DestinationGroupBox.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Bold)
        Me.DestinationGroupBox.Location = New System.Drawing.Point(3, 124)
        Me.DestinationGroupBox.Name = "DestinationGroupBox"
        Me.DestinationGroupBox.Size = New System.Drawing.Size(657, 187)
        Me.DestinationGroupBox.TabIndex = 15
        Me.DestinationGroupBox.TabStop = False
        Me.DestinationGroupBox.Text = ""
        '
        'TransferTab
        '
        Me.TransferTab.BackColor = System.Drawing.Color.Transparent
        Me.TransferTab.Controls.Add(Me.LogFileLinkLabel)
        Me.TransferTab.Controls.Add(Me.ReportP2Button)
        Me.TransferTab.Controls.Add(Me.ErrorsP2Button)
        Me.TransferTab.Controls.Add(Me.MainP2Button)
        Me.TransferTab.Controls.Add(Me.ExportProgressLabel)
        Me.TransferTab.Controls.Add(Me.CurrentTableLabel)
        Me.TransferTab.Controls.Add(Me.ExportProgressBar)
        Me.TransferTab.Controls.Add(Me.DetailsTextBox)
        Me.TransferTab.Location = New System.Drawing.Point(4, 25)
        Me.TransferTab.Name = "TransferTab"
        Me.TransferTab.Padding = New System.Windows.Forms.Padding(3)
        Me.TransferTab.Size = New System.Drawing.Size(671, 521)
        Me.TransferTab.TabIndex = 4
        Me.TransferTab.Text = "Transfer"
        '
        'LogFileLinkLabel
        '
        Me.LogFileLinkLabel.AutoSize = True
        Me.LogFileLinkLabel.BackColor = System.Drawing.Color.White
        Me.LogFileLinkLabel.Location = New System.Drawing.Point(431, 396)
        Me.LogFileLinkLabel.Name = "LogFileLinkLabel"
        Me.LogFileLinkLabel.Size = New System.Drawing.Size(213, 13)
        Me.LogFileLinkLabel.TabIndex = 11
        Me.LogFileLinkLabel.TabStop = True
        Me.LogFileLinkLabel.Text = ""
        Me.LogFileLinkLabel.Visible = False
        '
        'ExportProgressBar
        '
        Me.ExportProgressBar.Location = New System.Drawing.Point(6, 448)
        Me.ExportProgressBar.Name = "ExportProgressBar"
        Me.ExportProgressBar.Size = New System.Drawing.Size(659, 20)
        Me.ExportProgressBar.TabIndex = 4
        '
        'DetailsTextBox
        '
        Me.DetailsTextBox.BackColor = System.Drawing.SystemColors.Window
        Me.DetailsTextBox.Location = New System.Drawing.Point(4, 0)
        Me.DetailsTextBox.Name = "DetailsTextBox"
        Me.DetailsTextBox.ReadOnly = True
        Me.DetailsTextBox.Size = New System.Drawing.Size(662, 415)
        Me.DetailsTextBox.TabIndex = 3
        Me.DetailsTextBox.Text = ""
        '
        'DestinationDetails
        '
        Me.DestinationDetails.BackColor = System.Drawing.Color.Transparent
        Me.DestinationDetails.SetDatabaseName(String.Empty)
        Me.DestinationDetails.SetDatabaseType("")
        Me.DestinationDetails.Location = New System.Drawing.Point(0, -1)
        Me.DestinationDetails.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.DestinationDetails.Name = "DestinationDetails"
        Me.DestinationDetails.SetPassword(String.Empty)
        Me.DestinationDetails.SetPort(21)
        Me.DestinationDetails.SetServerName(String.Empty)
        Me.DestinationDetails.Size = New System.Drawing.Size(672, 178)
        Me.DestinationDetails.SetFileDatabase(True)
        Me.DestinationDetails.TabIndex = 0
        Me.DestinationDetails.SetUserName(String.Empty)
        Me.DestinationDetails.SetUserInstance(False)
        Me.DestinationDetails.SetUseWindowsAuth(False)
        '
        'frmDataFileUpdate
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(684, 634)
        Me.Controls.Add(Me.DescriptionPanel)
        Me.Controls.Add(Me.MainTabControl)
        Me.Controls.Add(Me.TitleLabel)
        Me.Controls.Add(Me.ExportReportButton)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmDataFileUpdate"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = ""
        Me.ReportTab.ResumeLayout(False)
        Me.ReportTab.PerformLayout()
        Me.ErrorsTab.ResumeLayout(False)
        CType(Me.ImportSettingsErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DescriptionPanel.ResumeLayout(False)
        Me.DescriptionPanel.PerformLayout()
        Me.ImagesGroupBox.ResumeLayout(False)
        Me.ImagesGroupBox.PerformLayout()
        Me.MainTabControl.ResumeLayout(False)
        Me.tbMain.ResumeLayout(False)
        Me.tbMain.PerformLayout()
        Me.ExportInputsPanel.ResumeLayout(False)
        Me.gbDatabase.ResumeLayout(False)
        Me.gbDatabase.PerformLayout()
        Me.DestinationGroupBox.ResumeLayout(False)
        Me.TransferTab.ResumeLayout(False)
        Me.TransferTab.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents UpdateButton As System.Windows.Forms.Button
    Friend WithEvents btnSummaryP4 As System.Windows.Forms.Button
    Friend WithEvents btnReportP3 As System.Windows.Forms.Button
    Friend WithEvents MainP4Button As System.Windows.Forms.Button
    Friend WithEvents TotalTablesTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SummaryP3Button As System.Windows.Forms.Button
    Friend WithEvents TotalTablesLabel As System.Windows.Forms.Label
    Friend WithEvents ErrorsP4Button As System.Windows.Forms.Button
    Friend WithEvents MainP3Button As System.Windows.Forms.Button
    Friend WithEvents ReportTab As System.Windows.Forms.TabPage
    Friend WithEvents ReportsListView As System.Windows.Forms.ListView
    Friend WithEvents ReportNumberColumn As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ReportDestinationColumn As System.Windows.Forms.ColumnHeader
    Friend WithEvents ReportCountColumn As System.Windows.Forms.ColumnHeader
    Friend WithEvents ReportAddedColumn As System.Windows.Forms.ColumnHeader
    Friend WithEvents ReportUpdatedColumn As System.Windows.Forms.ColumnHeader
    Friend WithEvents ReportMessageColumn As System.Windows.Forms.ColumnHeader
    Friend WithEvents ErrorsTextBox As System.Windows.Forms.RichTextBox
    Friend WithEvents ReportP2Button As System.Windows.Forms.Button
    Friend WithEvents ErrorsP2Button As System.Windows.Forms.Button
    Friend WithEvents ErrorsTab As System.Windows.Forms.TabPage
    Friend WithEvents ErrorsListBox As System.Windows.Forms.ListBox
    Friend WithEvents ExportReportButton As System.Windows.Forms.Button
    Friend WithEvents TitleLabel As System.Windows.Forms.Label
    Friend WithEvents DescriptionPanel As System.Windows.Forms.Panel
    Friend WithEvents DescriptionHeadingLabel As System.Windows.Forms.Label
    Friend WithEvents FormDescriptionLabel As System.Windows.Forms.Label
    Friend WithEvents MainTabControl As System.Windows.Forms.TabControl
    Friend WithEvents tbMain As System.Windows.Forms.TabPage
    Friend WithEvents DetectedLabel As System.Windows.Forms.Label
    Friend WithEvents ImportImagesCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents ImagesGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents BrowseUploadsButton As System.Windows.Forms.Button
    Friend WithEvents UploadsFolderTextBox As System.Windows.Forms.TextBox
    Friend WithEvents UploadsFolderLabel As System.Windows.Forms.Label
    Friend WithEvents ExportInputsPanel As System.Windows.Forms.Panel
    Friend WithEvents gbDatabase As System.Windows.Forms.GroupBox
    Friend WithEvents DestinationGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents DestinationDetails As DatabaseConnectionControl
    Friend WithEvents TransferTab As System.Windows.Forms.TabPage
    Friend WithEvents MainP2Button As System.Windows.Forms.Button
    Friend WithEvents ExportProgressLabel As System.Windows.Forms.Label
    Friend WithEvents CurrentTableLabel As System.Windows.Forms.Label
    Friend WithEvents ExportProgressBar As System.Windows.Forms.ProgressBar
    Friend WithEvents DetailsTextBox As System.Windows.Forms.RichTextBox
    Friend WithEvents ImportSettingsErrorProvider As System.Windows.Forms.ErrorProvider
    Friend WithEvents OpenDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SaveDialog As System.Windows.Forms.SaveFileDialog
    Friend WithEvents SelectFileButton As System.Windows.Forms.Button
    Friend WithEvents txtDataFile As System.Windows.Forms.TextBox
    Friend WithEvents FileDetailsLabel As System.Windows.Forms.Label
    Friend WithEvents ImportOptionLabel As System.Windows.Forms.Label
    Friend WithEvents ImportOptionsComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents LogFileLinkLabel As System.Windows.Forms.LinkLabel
    Friend WithEvents BrowseSourceImagesButton As System.Windows.Forms.Button
    Friend WithEvents SourceImagesTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SourceImagesLabel As System.Windows.Forms.Label
End Class
