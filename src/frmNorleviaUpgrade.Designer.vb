<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmNorleviaUpgrade
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmNorleviaUpgrade))
        Me.UpgradeButton = New System.Windows.Forms.Button
        Me.MainTabControl = New System.Windows.Forms.TabControl
        Me.MainTab = New System.Windows.Forms.TabPage
        Me.SettingsButton = New System.Windows.Forms.Button
        Me.ExportInputsPanel = New System.Windows.Forms.Panel
        Me.DataMappingGroup = New System.Windows.Forms.GroupBox
        Me.LanguagesXmlPathLabel = New System.Windows.Forms.Label
        Me.BrowseXmlButton = New System.Windows.Forms.Button
        Me.XmlPathLabel = New System.Windows.Forms.Label
        Me.BrowseLanguagesXmlButton = New System.Windows.Forms.Button
        Me.LanguagesXmlPathTextBox = New System.Windows.Forms.TextBox
        Me.XmlPathTextBox = New System.Windows.Forms.TextBox
        Me.DatabaseGroup = New System.Windows.Forms.GroupBox
        Me.DestinationGroup = New System.Windows.Forms.GroupBox
        Me.DetectedLabel = New System.Windows.Forms.Label
        Me.TransferTab = New System.Windows.Forms.TabPage
        Me.ErrorsPage2Button = New System.Windows.Forms.Button
        Me.MainPage2Button = New System.Windows.Forms.Button
        Me.ExportLabel = New System.Windows.Forms.Label
        Me.CurrentTableLabel = New System.Windows.Forms.Label
        Me.CurrentTableProgressBar = New System.Windows.Forms.ProgressBar
        Me.ExportProgressBar = New System.Windows.Forms.ProgressBar
        Me.DetailsTextBox = New System.Windows.Forms.RichTextBox
        Me.ReportPage2Button = New System.Windows.Forms.Button
        Me.ErrorsTab = New System.Windows.Forms.TabPage
        Me.ReportPage3Button = New System.Windows.Forms.Button
        Me.SummaryPage3Button = New System.Windows.Forms.Button
        Me.MainPage3Button = New System.Windows.Forms.Button
        Me.ErrorsList = New System.Windows.Forms.ListBox
        Me.ErrorsTextBox = New System.Windows.Forms.RichTextBox
        Me.ReportTab = New System.Windows.Forms.TabPage
        Me.ErrorsPage4Button = New System.Windows.Forms.Button
        Me.SummaryPage4Button = New System.Windows.Forms.Button
        Me.MainPage4Button = New System.Windows.Forms.Button
        Me.RowsTextBox = New System.Windows.Forms.TextBox
        Me.RowsLabel = New System.Windows.Forms.Label
        Me.ReportsListView = New System.Windows.Forms.ListView
        Me.ReportIndexColumn = New System.Windows.Forms.ColumnHeader
        Me.ReportSourceColumn = New System.Windows.Forms.ColumnHeader
        Me.ReportDestinationColumn = New System.Windows.Forms.ColumnHeader
        Me.ReportCountColumn = New System.Windows.Forms.ColumnHeader
        Me.ReportUpdatedColumn = New System.Windows.Forms.ColumnHeader
        Me.ReportRowsColumn = New System.Windows.Forms.ColumnHeader
        Me.ReportDetailsColumn = New System.Windows.Forms.ColumnHeader
        Me.SaveDialog = New System.Windows.Forms.SaveFileDialog
        Me.OpenDialog = New System.Windows.Forms.OpenFileDialog
        Me.WebConfigErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.ImportSettingsErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.DescriptionPanel = New System.Windows.Forms.Panel
        Me.TitleLabel = New System.Windows.Forms.Label
        Me.DescriptionLabel = New System.Windows.Forms.Label
        Me.LogFileLink = New System.Windows.Forms.LinkLabel
        Me.SourceDetailsPanel = New DatabaseConnectionControl
        Me.DestinationDetailsPanel = New DatabaseConnectionControl
        Me.MainTabControl.SuspendLayout()
        Me.MainTab.SuspendLayout()
        Me.ExportInputsPanel.SuspendLayout()
        Me.DataMappingGroup.SuspendLayout()
        Me.DatabaseGroup.SuspendLayout()
        Me.DestinationGroup.SuspendLayout()
        Me.TransferTab.SuspendLayout()
        Me.ErrorsTab.SuspendLayout()
        Me.ReportTab.SuspendLayout()
        CType(Me.WebConfigErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImportSettingsErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DescriptionPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'UpgradeButton
        '
        Me.UpgradeButton.Enabled = False
        Me.UpgradeButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.UpgradeButton.Location = New System.Drawing.Point(486, 493)
        Me.UpgradeButton.Name = "btnUpgrade"
        Me.UpgradeButton.Size = New System.Drawing.Size(178, 33)
        Me.UpgradeButton.TabIndex = 0
        Me.UpgradeButton.Text = "Start Upgrade"
        Me.UpgradeButton.UseVisualStyleBackColor = True
        '
        'MainTabControl
        '
        Me.MainTabControl.Appearance = System.Windows.Forms.TabAppearance.FlatButtons
        Me.MainTabControl.Controls.Add(Me.MainTab)
        Me.MainTabControl.Controls.Add(Me.TransferTab)
        Me.MainTabControl.Controls.Add(Me.ErrorsTab)
        Me.MainTabControl.Controls.Add(Me.ReportTab)
        Me.MainTabControl.Location = New System.Drawing.Point(6, 77)
        Me.MainTabControl.Name = "tcMainContainer"
        Me.MainTabControl.SelectedIndex = 0
        Me.MainTabControl.Size = New System.Drawing.Size(671, 555)
        Me.MainTabControl.TabIndex = 2
        '
        'MainTab
        '
        Me.MainTab.BackColor = System.Drawing.Color.Transparent
        Me.MainTab.Controls.Add(Me.SettingsButton)
        Me.MainTab.Controls.Add(Me.UpgradeButton)
        Me.MainTab.Controls.Add(Me.ExportInputsPanel)
        Me.MainTab.Controls.Add(Me.DetectedLabel)
        Me.MainTab.Location = New System.Drawing.Point(4, 25)
        Me.MainTab.Name = "tbMain"
        Me.MainTab.Size = New System.Drawing.Size(663, 526)
        Me.MainTab.TabIndex = 3
        Me.MainTab.Text = "pnlMain"
        '
        'SettingsButton
        '
        Me.SettingsButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.SettingsButton.Location = New System.Drawing.Point(0, 494)
        Me.SettingsButton.Name = "btnSettings"
        Me.SettingsButton.Size = New System.Drawing.Size(178, 32)
        Me.SettingsButton.TabIndex = 15
        Me.SettingsButton.Text = "Settings"
        Me.SettingsButton.UseVisualStyleBackColor = True
        Me.SettingsButton.Visible = False
        '
        'ExportInputsPanel
        '
        Me.ExportInputsPanel.BackColor = System.Drawing.Color.Transparent
        Me.ExportInputsPanel.Controls.Add(Me.DataMappingGroup)
        Me.ExportInputsPanel.Controls.Add(Me.DatabaseGroup)
        Me.ExportInputsPanel.Controls.Add(Me.DestinationGroup)
        Me.ExportInputsPanel.Location = New System.Drawing.Point(0, 0)
        Me.ExportInputsPanel.Name = "pnlExportInputs"
        Me.ExportInputsPanel.Size = New System.Drawing.Size(676, 393)
        Me.ExportInputsPanel.TabIndex = 14
        '
        'DataMappingGroup
        '
        Me.DataMappingGroup.Controls.Add(Me.LanguagesXmlPathLabel)
        Me.DataMappingGroup.Controls.Add(Me.BrowseXmlButton)
        Me.DataMappingGroup.Controls.Add(Me.XmlPathLabel)
        Me.DataMappingGroup.Controls.Add(Me.BrowseLanguagesXmlButton)
        Me.DataMappingGroup.Controls.Add(Me.LanguagesXmlPathTextBox)
        Me.DataMappingGroup.Controls.Add(Me.XmlPathTextBox)
        Me.DataMappingGroup.Enabled = False
        Me.DataMappingGroup.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.DataMappingGroup.Location = New System.Drawing.Point(555, 196)
        Me.DataMappingGroup.Name = "grpDataMapping"
        Me.DataMappingGroup.Size = New System.Drawing.Size(657, 78)
        Me.DataMappingGroup.TabIndex = 12
        Me.DataMappingGroup.TabStop = False
        Me.DataMappingGroup.Text = "Source Settings"
        Me.DataMappingGroup.Visible = False
        '
        'LanguagesXmlPathLabel
        '
        Me.LanguagesXmlPathLabel.AutoSize = True
        Me.LanguagesXmlPathLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.LanguagesXmlPathLabel.Location = New System.Drawing.Point(63, 57)
        Me.LanguagesXmlPathLabel.Name = "Label4"
        Me.LanguagesXmlPathLabel.Size = New System.Drawing.Size(118, 13)
        Me.LanguagesXmlPathLabel.TabIndex = 6
        Me.LanguagesXmlPathLabel.Text = "Languages Folder XML:"
        '
        'BrowseXmlButton
        '
        Me.BrowseXmlButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.BrowseXmlButton.Location = New System.Drawing.Point(574, 51)
        Me.BrowseXmlButton.Name = "btnBrowseXMLData"
        Me.BrowseXmlButton.Size = New System.Drawing.Size(59, 23)
        Me.BrowseXmlButton.TabIndex = 3
        Me.BrowseXmlButton.Text = "Browse"
        Me.BrowseXmlButton.UseVisualStyleBackColor = True
        '
        'XmlPathLabel
        '
        Me.XmlPathLabel.AutoSize = True
        Me.XmlPathLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.XmlPathLabel.Location = New System.Drawing.Point(8, 25)
        Me.XmlPathLabel.Name = "Label5"
        Me.XmlPathLabel.Size = New System.Drawing.Size(174, 13)
        Me.XmlPathLabel.TabIndex = 7
        Me.XmlPathLabel.Text = "Products and Categories XML:"
        '
        'BrowseLanguagesXmlButton
        '
        Me.BrowseLanguagesXmlButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.BrowseLanguagesXmlButton.Location = New System.Drawing.Point(574, 20)
        Me.BrowseLanguagesXmlButton.Name = "btnBrowseLanguagesXMLData"
        Me.BrowseLanguagesXmlButton.Size = New System.Drawing.Size(59, 23)
        Me.BrowseLanguagesXmlButton.TabIndex = 1
        Me.BrowseLanguagesXmlButton.Text = "Browse"
        Me.BrowseLanguagesXmlButton.UseVisualStyleBackColor = True
        '
        'LanguagesXmlPathTextBox
        '
        Me.LanguagesXmlPathTextBox.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LanguagesXmlPathTextBox.Location = New System.Drawing.Point(183, 21)
        Me.LanguagesXmlPathTextBox.Name = "txtPathLanguagesXMLData"
        Me.LanguagesXmlPathTextBox.ReadOnly = True
        Me.LanguagesXmlPathTextBox.Size = New System.Drawing.Size(385, 21)
        Me.LanguagesXmlPathTextBox.TabIndex = 0
        '
        'XmlPathTextBox
        '
        Me.XmlPathTextBox.BackColor = System.Drawing.Color.WhiteSmoke
        Me.XmlPathTextBox.Location = New System.Drawing.Point(183, 53)
        Me.XmlPathTextBox.Name = "txtPathXMLData"
        Me.XmlPathTextBox.ReadOnly = True
        Me.XmlPathTextBox.Size = New System.Drawing.Size(385, 21)
        Me.XmlPathTextBox.TabIndex = 2
        '
        'DatabaseGroup
        '
        Me.DatabaseGroup.Controls.Add(Me.SourceDetailsPanel)
        Me.DatabaseGroup.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.DatabaseGroup.Location = New System.Drawing.Point(3, 3)
        Me.DatabaseGroup.Name = "grpDatabase"
        Me.DatabaseGroup.Size = New System.Drawing.Size(657, 187)
        Me.DatabaseGroup.TabIndex = 13
        Me.DatabaseGroup.TabStop = False
        Me.DatabaseGroup.Text = "Destination Settings"
        '
        'DestinationGroup
        '
        Me.DestinationGroup.Controls.Add(Me.DestinationDetailsPanel)
        Me.DestinationGroup.Enabled = False
        Me.DestinationGroup.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.DestinationGroup.Location = New System.Drawing.Point(3, 196)
        Me.DestinationGroup.Name = "gbDestination"
        Me.DestinationGroup.Size = New System.Drawing.Size(657, 187)
        Me.DestinationGroup.TabIndex = 15
        Me.DestinationGroup.TabStop = False
        Me.DestinationGroup.Text = "Destination Database"
        '
        'DetectedLabel
        '
        Me.DetectedLabel.BackColor = System.Drawing.Color.Transparent
        Me.DetectedLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DetectedLabel.Location = New System.Drawing.Point(12, 417)
        Me.DetectedLabel.Name = "lblDetected"
        Me.DetectedLabel.Size = New System.Drawing.Size(317, 58)
        Me.DetectedLabel.TabIndex = 8
        '
        'TransferTab
        '
        Me.TransferTab.BackColor = System.Drawing.Color.Transparent
        Me.TransferTab.Controls.Add(Me.LogFileLink)
        Me.TransferTab.Controls.Add(Me.ErrorsPage2Button)
        Me.TransferTab.Controls.Add(Me.MainPage2Button)
        Me.TransferTab.Controls.Add(Me.ExportLabel)
        Me.TransferTab.Controls.Add(Me.CurrentTableLabel)
        Me.TransferTab.Controls.Add(Me.CurrentTableProgressBar)
        Me.TransferTab.Controls.Add(Me.ExportProgressBar)
        Me.TransferTab.Controls.Add(Me.DetailsTextBox)
        Me.TransferTab.Controls.Add(Me.ReportPage2Button)
        Me.TransferTab.Location = New System.Drawing.Point(4, 25)
        Me.TransferTab.Name = "tbTransfer"
        Me.TransferTab.Padding = New System.Windows.Forms.Padding(3)
        Me.TransferTab.Size = New System.Drawing.Size(663, 526)
        Me.TransferTab.TabIndex = 4
        Me.TransferTab.Text = "pnlTransfer"
        '
        'ErrorsPage2Button
        '
        Me.ErrorsPage2Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ErrorsPage2Button.Location = New System.Drawing.Point(100, 493)
        Me.ErrorsPage2Button.Name = "btnErrorsP2"
        Me.ErrorsPage2Button.Size = New System.Drawing.Size(94, 33)
        Me.ErrorsPage2Button.TabIndex = 12
        Me.ErrorsPage2Button.Text = "Errors"
        Me.ErrorsPage2Button.UseVisualStyleBackColor = True
        Me.ErrorsPage2Button.Visible = False
        '
        'MainPage2Button
        '
        Me.MainPage2Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.MainPage2Button.Location = New System.Drawing.Point(0, 493)
        Me.MainPage2Button.Name = "btnMainP2"
        Me.MainPage2Button.Size = New System.Drawing.Size(94, 33)
        Me.MainPage2Button.TabIndex = 11
        Me.MainPage2Button.Text = "Main"
        Me.MainPage2Button.UseVisualStyleBackColor = True
        Me.MainPage2Button.Visible = False
        '
        'ExportLabel
        '
        Me.ExportLabel.AutoSize = True
        Me.ExportLabel.BackColor = System.Drawing.Color.Transparent
        Me.ExportLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.ExportLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ExportLabel.Location = New System.Drawing.Point(4, 435)
        Me.ExportLabel.Name = "lblpbExport"
        Me.ExportLabel.Size = New System.Drawing.Size(87, 13)
        Me.ExportLabel.TabIndex = 7
        Me.ExportLabel.Text = "Overall progress:"
        '
        'CurrentTableLabel
        '
        Me.CurrentTableLabel.AutoSize = True
        Me.CurrentTableLabel.BackColor = System.Drawing.Color.Transparent
        Me.CurrentTableLabel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CurrentTableLabel.ForeColor = System.Drawing.Color.Red
        Me.CurrentTableLabel.Location = New System.Drawing.Point(11, 381)
        Me.CurrentTableLabel.Name = "lblpbCurrentTable"
        Me.CurrentTableLabel.Size = New System.Drawing.Size(0, 16)
        Me.CurrentTableLabel.TabIndex = 6
        '
        'CurrentTableProgressBar
        '
        Me.CurrentTableProgressBar.Location = New System.Drawing.Point(7, 404)
        Me.CurrentTableProgressBar.Name = "pbCurrentTable"
        Me.CurrentTableProgressBar.Size = New System.Drawing.Size(650, 20)
        Me.CurrentTableProgressBar.TabIndex = 5
        '
        'ExportProgressBar
        '
        Me.ExportProgressBar.Location = New System.Drawing.Point(7, 453)
        Me.ExportProgressBar.Name = "pbExport"
        Me.ExportProgressBar.Size = New System.Drawing.Size(650, 20)
        Me.ExportProgressBar.TabIndex = 4
        '
        'DetailsTextBox
        '
        Me.DetailsTextBox.BackColor = System.Drawing.SystemColors.Window
        Me.DetailsTextBox.Location = New System.Drawing.Point(3, 0)
        Me.DetailsTextBox.Name = "rtxtDetails"
        Me.DetailsTextBox.ReadOnly = True
        Me.DetailsTextBox.Size = New System.Drawing.Size(656, 371)
        Me.DetailsTextBox.TabIndex = 3
        Me.DetailsTextBox.Text = ""
        '
        'ReportPage2Button
        '
        Me.ReportPage2Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ReportPage2Button.Location = New System.Drawing.Point(200, 493)
        Me.ReportPage2Button.Name = "btnReportP2"
        Me.ReportPage2Button.Size = New System.Drawing.Size(94, 33)
        Me.ReportPage2Button.TabIndex = 13
        Me.ReportPage2Button.Text = "Report"
        Me.ReportPage2Button.UseVisualStyleBackColor = True
        Me.ReportPage2Button.Visible = False
        '
        'ErrorsTab
        '
        Me.ErrorsTab.BackColor = System.Drawing.Color.Transparent
        Me.ErrorsTab.Controls.Add(Me.ReportPage3Button)
        Me.ErrorsTab.Controls.Add(Me.SummaryPage3Button)
        Me.ErrorsTab.Controls.Add(Me.MainPage3Button)
        Me.ErrorsTab.Controls.Add(Me.ErrorsList)
        Me.ErrorsTab.Controls.Add(Me.ErrorsTextBox)
        Me.ErrorsTab.Location = New System.Drawing.Point(4, 25)
        Me.ErrorsTab.Name = "tbErrors"
        Me.ErrorsTab.Padding = New System.Windows.Forms.Padding(3)
        Me.ErrorsTab.Size = New System.Drawing.Size(663, 526)
        Me.ErrorsTab.TabIndex = 1
        Me.ErrorsTab.Text = "pnlErrors"
        '
        'ReportPage3Button
        '
        Me.ReportPage3Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ReportPage3Button.Location = New System.Drawing.Point(200, 493)
        Me.ReportPage3Button.Name = "btnReportP3"
        Me.ReportPage3Button.Size = New System.Drawing.Size(94, 33)
        Me.ReportPage3Button.TabIndex = 16
        Me.ReportPage3Button.Text = "Report"
        Me.ReportPage3Button.UseVisualStyleBackColor = True
        '
        'SummaryPage3Button
        '
        Me.SummaryPage3Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.SummaryPage3Button.Location = New System.Drawing.Point(100, 493)
        Me.SummaryPage3Button.Name = "btnSummaryP3"
        Me.SummaryPage3Button.Size = New System.Drawing.Size(94, 33)
        Me.SummaryPage3Button.TabIndex = 15
        Me.SummaryPage3Button.Text = "Summary"
        Me.SummaryPage3Button.UseVisualStyleBackColor = True
        '
        'MainPage3Button
        '
        Me.MainPage3Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.MainPage3Button.Location = New System.Drawing.Point(0, 493)
        Me.MainPage3Button.Name = "btnMainP3"
        Me.MainPage3Button.Size = New System.Drawing.Size(94, 33)
        Me.MainPage3Button.TabIndex = 14
        Me.MainPage3Button.Text = "Main"
        Me.MainPage3Button.UseVisualStyleBackColor = True
        '
        'ErrorsList
        '
        Me.ErrorsList.FormattingEnabled = True
        Me.ErrorsList.Location = New System.Drawing.Point(0, 0)
        Me.ErrorsList.Name = "listErrors"
        Me.ErrorsList.Size = New System.Drawing.Size(201, 459)
        Me.ErrorsList.TabIndex = 3
        '
        'ErrorsTextBox
        '
        Me.ErrorsTextBox.Location = New System.Drawing.Point(207, 0)
        Me.ErrorsTextBox.Name = "rtxtErrors"
        Me.ErrorsTextBox.Size = New System.Drawing.Size(456, 459)
        Me.ErrorsTextBox.TabIndex = 2
        Me.ErrorsTextBox.Text = ""
        '
        'ReportTab
        '
        Me.ReportTab.BackColor = System.Drawing.Color.Transparent
        Me.ReportTab.Controls.Add(Me.ErrorsPage4Button)
        Me.ReportTab.Controls.Add(Me.SummaryPage4Button)
        Me.ReportTab.Controls.Add(Me.MainPage4Button)
        Me.ReportTab.Controls.Add(Me.RowsTextBox)
        Me.ReportTab.Controls.Add(Me.RowsLabel)
        Me.ReportTab.Controls.Add(Me.ReportsListView)
        Me.ReportTab.Location = New System.Drawing.Point(4, 25)
        Me.ReportTab.Name = "tbReport"
        Me.ReportTab.Padding = New System.Windows.Forms.Padding(3)
        Me.ReportTab.Size = New System.Drawing.Size(663, 526)
        Me.ReportTab.TabIndex = 2
        Me.ReportTab.Text = "pnlReport"
        '
        'ErrorsPage4Button
        '
        Me.ErrorsPage4Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ErrorsPage4Button.Location = New System.Drawing.Point(200, 493)
        Me.ErrorsPage4Button.Name = "btnErrorsP4"
        Me.ErrorsPage4Button.Size = New System.Drawing.Size(94, 33)
        Me.ErrorsPage4Button.TabIndex = 19
        Me.ErrorsPage4Button.Text = "Errors"
        Me.ErrorsPage4Button.UseVisualStyleBackColor = True
        '
        'SummaryPage4Button
        '
        Me.SummaryPage4Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.SummaryPage4Button.Location = New System.Drawing.Point(100, 493)
        Me.SummaryPage4Button.Name = "btnSummaryP4"
        Me.SummaryPage4Button.Size = New System.Drawing.Size(94, 33)
        Me.SummaryPage4Button.TabIndex = 18
        Me.SummaryPage4Button.Text = "Summary"
        Me.SummaryPage4Button.UseVisualStyleBackColor = True
        '
        'MainPage4Button
        '
        Me.MainPage4Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.MainPage4Button.Location = New System.Drawing.Point(0, 493)
        Me.MainPage4Button.Name = "btnMainP4"
        Me.MainPage4Button.Size = New System.Drawing.Size(94, 33)
        Me.MainPage4Button.TabIndex = 17
        Me.MainPage4Button.Text = "Main"
        Me.MainPage4Button.UseVisualStyleBackColor = True
        '
        'RowsTextBox
        '
        Me.RowsTextBox.Location = New System.Drawing.Point(621, 493)
        Me.RowsTextBox.Name = "txtTotalNoOfTables"
        Me.RowsTextBox.Size = New System.Drawing.Size(42, 20)
        Me.RowsTextBox.TabIndex = 11
        '
        'RowsLabel
        '
        Me.RowsLabel.AutoSize = True
        Me.RowsLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.RowsLabel.ForeColor = System.Drawing.Color.DarkRed
        Me.RowsLabel.Location = New System.Drawing.Point(514, 496)
        Me.RowsLabel.Name = "Label3"
        Me.RowsLabel.Size = New System.Drawing.Size(101, 13)
        Me.RowsLabel.TabIndex = 10
        Me.RowsLabel.Text = "Total errors:"
        '
        'ReportsListView
        '
        Me.ReportsListView.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ReportIndexColumn, Me.ReportSourceColumn, Me.ReportDestinationColumn, Me.ReportCountColumn, Me.ReportUpdatedColumn, Me.ReportRowsColumn, Me.ReportDetailsColumn})
        Me.ReportsListView.FullRowSelect = True
        Me.ReportsListView.GridLines = True
        Me.ReportsListView.Location = New System.Drawing.Point(0, 0)
        Me.ReportsListView.MultiSelect = False
        Me.ReportsListView.Name = "lvReports"
        Me.ReportsListView.Size = New System.Drawing.Size(664, 487)
        Me.ReportsListView.TabIndex = 9
        Me.ReportsListView.UseCompatibleStateImageBehavior = False
        Me.ReportsListView.View = System.Windows.Forms.View.Details
        '
        'ReportIndexColumn
        '
        Me.ReportIndexColumn.Text = ""
        Me.ReportIndexColumn.Width = 22
        '
        'ReportSourceColumn
        '
        Me.ReportSourceColumn.Text = "Entity"
        Me.ReportSourceColumn.Width = 190
        '
        'ReportDestinationColumn
        '
        Me.ReportDestinationColumn.Text = "Error Info"
        Me.ReportDestinationColumn.Width = 190
        '
        'ReportCountColumn
        '
        Me.ReportCountColumn.Text = "Imported"
        Me.ReportCountColumn.Width = 90
        '
        'ReportUpdatedColumn
        '
        Me.ReportUpdatedColumn.Text = "Updated"
        Me.ReportUpdatedColumn.Width = 70
        '
        'ReportRowsColumn
        '
        Me.ReportRowsColumn.Text = "Skipped/Errors"
        Me.ReportRowsColumn.Width = 70
        '
        'ReportDetailsColumn
        '
        Me.ReportDetailsColumn.Text = "Notes"
        Me.ReportDetailsColumn.Width = 150
        '
        'OpenDialog
        '
        Me.OpenDialog.FileName = "SaveReportsFileName"
        '
        'WebConfigErrorProvider
        '
        Me.WebConfigErrorProvider.ContainerControl = Me
        '
        'ImportSettingsErrorProvider
        '
        Me.ImportSettingsErrorProvider.ContainerControl = Me
        '
        'DescriptionPanel
        '
        Me.DescriptionPanel.BackColor = System.Drawing.Color.White
        Me.DescriptionPanel.Controls.Add(Me.TitleLabel)
        Me.DescriptionPanel.Controls.Add(Me.DescriptionLabel)
        Me.DescriptionPanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.DescriptionPanel.Location = New System.Drawing.Point(0, 0)
        Me.DescriptionPanel.Name = "pnlDescription"
        Me.DescriptionPanel.Size = New System.Drawing.Size(686, 71)
        Me.DescriptionPanel.TabIndex = 16
        '
        'TitleLabel
        '
        Me.TitleLabel.AutoSize = True
        Me.TitleLabel.BackColor = System.Drawing.Color.Transparent
        Me.TitleLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TitleLabel.Location = New System.Drawing.Point(11, 9)
        Me.TitleLabel.Name = "Label6"
        Me.TitleLabel.Size = New System.Drawing.Size(108, 15)
        Me.TitleLabel.TabIndex = 11
        Me.TitleLabel.Text = "Transfer in Progress"
        '
        'DescriptionLabel
        '
        Me.DescriptionLabel.BackColor = System.Drawing.Color.Transparent
        Me.DescriptionLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DescriptionLabel.Location = New System.Drawing.Point(11, 29)
        Me.DescriptionLabel.Name = "Label8"
        Me.DescriptionLabel.Size = New System.Drawing.Size(569, 36)
        Me.DescriptionLabel.TabIndex = 10
        Me.DescriptionLabel.Text = "The Data Transfer Tool will now connect to the source database, read the data, an" & _
            "d then insert the information into your Norlevia store."
        '
        'LogFileLink
        '
        Me.LogFileLink.AutoSize = True
        Me.LogFileLink.BackColor = System.Drawing.Color.White
        Me.LogFileLink.Location = New System.Drawing.Point(424, 351)
        Me.LogFileLink.Name = "lnkLogFile"
        Me.LogFileLink.Size = New System.Drawing.Size(213, 13)
        Me.LogFileLink.TabIndex = 14
        Me.LogFileLink.TabStop = True
        Me.LogFileLink.Text = "View Log File of Data Transfer Imports"
        Me.LogFileLink.Visible = False
        '
        'SourceDetailsPanel
        '
        Me.SourceDetailsPanel.BackColor = System.Drawing.Color.Transparent
        Me.SourceDetailsPanel.SetDatabaseName(String.Empty)
        Me.SourceDetailsPanel.SetDatabaseType("SQL Server")
        Me.SourceDetailsPanel.Location = New System.Drawing.Point(20, 9)
        Me.SourceDetailsPanel.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.SourceDetailsPanel.Name = "usrSourceDetails"
        Me.SourceDetailsPanel.SetPassword(String.Empty)
        Me.SourceDetailsPanel.SetPort(21)
        Me.SourceDetailsPanel.SetServerName(String.Empty)
        Me.SourceDetailsPanel.Size = New System.Drawing.Size(628, 176)
        Me.SourceDetailsPanel.SetFileDatabase(True)
        Me.SourceDetailsPanel.TabIndex = 0
        Me.SourceDetailsPanel.SetUserName(String.Empty)
        Me.SourceDetailsPanel.SetUserInstance(False)
        Me.SourceDetailsPanel.SetUseWindowsAuth(False)
        '
        'DestinationDetailsPanel
        '
        Me.DestinationDetailsPanel.BackColor = System.Drawing.Color.Transparent
        Me.DestinationDetailsPanel.SetDatabaseName(String.Empty)
        Me.DestinationDetailsPanel.SetDatabaseType("SQL Server")
        Me.DestinationDetailsPanel.Location = New System.Drawing.Point(20, -10)
        Me.DestinationDetailsPanel.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.DestinationDetailsPanel.Name = "usrDestinationDetails"
        Me.DestinationDetailsPanel.SetPassword(String.Empty)
        Me.DestinationDetailsPanel.SetPort(21)
        Me.DestinationDetailsPanel.SetServerName(String.Empty)
        Me.DestinationDetailsPanel.Size = New System.Drawing.Size(678, 204)
        Me.DestinationDetailsPanel.SetFileDatabase(True)
        Me.DestinationDetailsPanel.TabIndex = 0
        Me.DestinationDetailsPanel.SetUserName(String.Empty)
        Me.DestinationDetailsPanel.SetUserInstance(False)
        Me.DestinationDetailsPanel.SetUseWindowsAuth(False)
        '
        'frmNorleviaUpgrade
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(686, 640)
        Me.Controls.Add(Me.DescriptionPanel)
        Me.Controls.Add(Me.MainTabControl)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmNorleviaUpgrade"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Norlevia Upgrade Tool"
        Me.MainTabControl.ResumeLayout(False)
        Me.MainTab.ResumeLayout(False)
        Me.ExportInputsPanel.ResumeLayout(False)
        Me.DataMappingGroup.ResumeLayout(False)
        Me.DataMappingGroup.PerformLayout()
        Me.DatabaseGroup.ResumeLayout(False)
        Me.DestinationGroup.ResumeLayout(False)
        Me.TransferTab.ResumeLayout(False)
        Me.TransferTab.PerformLayout()
        Me.ErrorsTab.ResumeLayout(False)
        Me.ReportTab.ResumeLayout(False)
        Me.ReportTab.PerformLayout()
        CType(Me.WebConfigErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImportSettingsErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DescriptionPanel.ResumeLayout(False)
        Me.DescriptionPanel.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents UpgradeButton As System.Windows.Forms.Button
    Friend WithEvents MainTabControl As System.Windows.Forms.TabControl
    Friend WithEvents ErrorsTab As System.Windows.Forms.TabPage
    Friend WithEvents ErrorsTextBox As System.Windows.Forms.RichTextBox
    Friend WithEvents ErrorsList As System.Windows.Forms.ListBox
    Friend WithEvents ReportTab As System.Windows.Forms.TabPage
    Friend WithEvents ReportsListView As System.Windows.Forms.ListView
    Friend WithEvents ReportIndexColumn As System.Windows.Forms.ColumnHeader
    Friend WithEvents ReportSourceColumn As System.Windows.Forms.ColumnHeader
    Friend WithEvents ReportDestinationColumn As System.Windows.Forms.ColumnHeader
    Friend WithEvents ReportCountColumn As System.Windows.Forms.ColumnHeader
    Friend WithEvents ReportUpdatedColumn As System.Windows.Forms.ColumnHeader
    Friend WithEvents RowsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RowsLabel As System.Windows.Forms.Label
    Friend WithEvents ReportRowsColumn As System.Windows.Forms.ColumnHeader
    Friend WithEvents ReportDetailsColumn As System.Windows.Forms.ColumnHeader
    Friend WithEvents SaveDialog As System.Windows.Forms.SaveFileDialog
    Friend WithEvents MainTab As System.Windows.Forms.TabPage
    Friend WithEvents BrowseXmlButton As System.Windows.Forms.Button
    Friend WithEvents BrowseLanguagesXmlButton As System.Windows.Forms.Button
    Friend WithEvents XmlPathTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LanguagesXmlPathTextBox As System.Windows.Forms.TextBox
    Friend WithEvents XmlPathLabel As System.Windows.Forms.Label
    Friend WithEvents LanguagesXmlPathLabel As System.Windows.Forms.Label
    Friend WithEvents DatabaseGroup As System.Windows.Forms.GroupBox
    Friend WithEvents DataMappingGroup As System.Windows.Forms.GroupBox
    Friend WithEvents ExportInputsPanel As System.Windows.Forms.Panel
    Friend WithEvents OpenDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents TransferTab As System.Windows.Forms.TabPage
    Friend WithEvents DetailsTextBox As System.Windows.Forms.RichTextBox
    Friend WithEvents SourceDetailsPanel As DatabaseConnectionControl
    Friend WithEvents DetectedLabel As System.Windows.Forms.Label
    Friend WithEvents DestinationGroup As System.Windows.Forms.GroupBox
    Friend WithEvents CurrentTableProgressBar As System.Windows.Forms.ProgressBar
    Friend WithEvents ExportProgressBar As System.Windows.Forms.ProgressBar
    Friend WithEvents CurrentTableLabel As System.Windows.Forms.Label
    Friend WithEvents ExportLabel As System.Windows.Forms.Label
    Friend WithEvents SettingsButton As System.Windows.Forms.Button
    Friend WithEvents DestinationDetailsPanel As DatabaseConnectionControl
    Friend WithEvents WebConfigErrorProvider As System.Windows.Forms.ErrorProvider
    Friend WithEvents ImportSettingsErrorProvider As System.Windows.Forms.ErrorProvider
    Friend WithEvents DescriptionPanel As System.Windows.Forms.Panel
    Friend WithEvents TitleLabel As System.Windows.Forms.Label
    Friend WithEvents DescriptionLabel As System.Windows.Forms.Label
    Friend WithEvents ReportPage3Button As System.Windows.Forms.Button
    Friend WithEvents SummaryPage3Button As System.Windows.Forms.Button
    Friend WithEvents MainPage3Button As System.Windows.Forms.Button
    Friend WithEvents ReportPage2Button As System.Windows.Forms.Button
    Friend WithEvents ErrorsPage2Button As System.Windows.Forms.Button
    Friend WithEvents MainPage2Button As System.Windows.Forms.Button
    Friend WithEvents ErrorsPage4Button As System.Windows.Forms.Button
    Friend WithEvents SummaryPage4Button As System.Windows.Forms.Button
    Friend WithEvents MainPage4Button As System.Windows.Forms.Button
    Friend WithEvents LogFileLink As System.Windows.Forms.LinkLabel

End Class
