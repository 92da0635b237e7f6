<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class usrMainNorleviaUpgrade
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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
        Me.components = New System.ComponentModel.Container()
        Me.splitMain = New System.Windows.Forms.SplitContainer()
        Me.spliterMainHorizantal = New System.Windows.Forms.SplitContainer()
        Me.pnlDescription = New System.Windows.Forms.Panel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lblStep4Info = New System.Windows.Forms.Label()
        Me.lblStep2Info = New System.Windows.Forms.Label()
        Me.lblStep3Info = New System.Windows.Forms.Label()
        Me.lblStep1Info = New System.Windows.Forms.Label()
        Me.lblStep4Title = New System.Windows.Forms.Label()
        Me.lblStep1Title = New System.Windows.Forms.Label()
        Me.lblStep2Title = New System.Windows.Forms.Label()
        Me.lblStep3Title = New System.Windows.Forms.Label()
        Me.tcMainContainer = New System.Windows.Forms.TabControl()
        Me.tbStep1 = New System.Windows.Forms.TabPage()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.btnNextToStep2 = New System.Windows.Forms.Button()
        Me.usrSourceDetails = New NorlaZo.usrDatabaseDetails()
        Me.tbStep2 = New System.Windows.Forms.TabPage()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.btnBackToStep1 = New System.Windows.Forms.Button()
        Me.btnNextToStep3 = New System.Windows.Forms.Button()
        Me.usrDestinationDetails = New NorlaZo.usrDatabaseDetails()
        Me.tbStep3 = New System.Windows.Forms.TabPage()
        Me.cmbImportOptions = New System.Windows.Forms.ComboBox()
        Me.chkXMLTables = New System.Windows.Forms.CheckedListBox()
        Me.grpClearData = New System.Windows.Forms.GroupBox()
        Me.lnkContentData = New System.Windows.Forms.LinkLabel()
        Me.chkClearContentData = New System.Windows.Forms.CheckBox()
        Me.lnkSessionData = New System.Windows.Forms.LinkLabel()
        Me.lnkOrderData = New System.Windows.Forms.LinkLabel()
        Me.lnkProductData = New System.Windows.Forms.LinkLabel()
        Me.chkClearSessionData = New System.Windows.Forms.CheckBox()
        Me.chkClearOrderData = New System.Windows.Forms.CheckBox()
        Me.chkClearProductData = New System.Windows.Forms.CheckBox()
        Me.btnChkAll = New System.Windows.Forms.Button()
        Me.btnChkNone = New System.Windows.Forms.Button()
        Me.grpClearTables = New System.Windows.Forms.GroupBox()
        Me.chkKnowledgebase = New System.Windows.Forms.CheckBox()
        Me.chkShippingMethods = New System.Windows.Forms.CheckBox()
        Me.chkShippingZones = New System.Windows.Forms.CheckBox()
        Me.chkDestinations = New System.Windows.Forms.CheckBox()
        Me.chkShippingRates = New System.Windows.Forms.CheckBox()
        Me.chkCurrencies = New System.Windows.Forms.CheckBox()
        Me.chkSavedExports = New System.Windows.Forms.CheckBox()
        Me.chkLogins = New System.Windows.Forms.CheckBox()
        Me.chkNews = New System.Windows.Forms.CheckBox()
        Me.chkPages = New System.Windows.Forms.CheckBox()
        Me.chkAdminLog = New System.Windows.Forms.CheckBox()
        Me.chkLinkTables = New System.Windows.Forms.CheckBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.btnUpgrade = New System.Windows.Forms.Button()
        Me.btnBackToStep2 = New System.Windows.Forms.Button()
        Me.tbStep4 = New System.Windows.Forms.TabPage()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.btnViewLog = New System.Windows.Forms.Button()
        Me.btnRestart = New System.Windows.Forms.Button()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.pbCurrentTable = New System.Windows.Forms.ProgressBar()
        Me.lblpbExport = New System.Windows.Forms.Label()
        Me.lblpbCurrentTable = New System.Windows.Forms.Label()
        Me.pbExport = New System.Windows.Forms.ProgressBar()
        Me.rtxtDetails = New System.Windows.Forms.RichTextBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        CType(Me.splitMain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.splitMain.Panel2.SuspendLayout()
        Me.splitMain.SuspendLayout()
        CType(Me.spliterMainHorizantal, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.spliterMainHorizantal.Panel1.SuspendLayout()
        Me.spliterMainHorizantal.Panel2.SuspendLayout()
        Me.spliterMainHorizantal.SuspendLayout()
        Me.pnlDescription.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.tcMainContainer.SuspendLayout()
        Me.tbStep1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.tbStep2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.tbStep3.SuspendLayout()
        Me.grpClearData.SuspendLayout()
        Me.grpClearTables.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.tbStep4.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.SuspendLayout()
        '
        'splitMain
        '
        Me.splitMain.BackColor = System.Drawing.Color.Transparent
        Me.splitMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.splitMain.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.splitMain.Location = New System.Drawing.Point(0, 0)
        Me.splitMain.Name = "splitMain"
        '
        'splitMain.Panel1
        '
        Me.splitMain.Panel1.BackColor = System.Drawing.Color.White
        Me.splitMain.Panel1Collapsed = True
        '
        'splitMain.Panel2
        '
        Me.splitMain.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.splitMain.Panel2.Controls.Add(Me.spliterMainHorizantal)
        Me.splitMain.Size = New System.Drawing.Size(800, 630)
        Me.splitMain.SplitterDistance = 272
        Me.splitMain.TabIndex = 18
        '
        'spliterMainHorizantal
        '
        Me.spliterMainHorizantal.BackColor = System.Drawing.Color.Transparent
        Me.spliterMainHorizantal.Dock = System.Windows.Forms.DockStyle.Fill
        Me.spliterMainHorizantal.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.spliterMainHorizantal.IsSplitterFixed = True
        Me.spliterMainHorizantal.Location = New System.Drawing.Point(0, 0)
        Me.spliterMainHorizantal.Name = "spliterMainHorizantal"
        Me.spliterMainHorizantal.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'spliterMainHorizantal.Panel1
        '
        Me.spliterMainHorizantal.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.spliterMainHorizantal.Panel1.Controls.Add(Me.pnlDescription)
        '
        'spliterMainHorizantal.Panel2
        '
        Me.spliterMainHorizantal.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.spliterMainHorizantal.Panel2.Controls.Add(Me.Panel1)
        Me.spliterMainHorizantal.Panel2.Controls.Add(Me.tcMainContainer)
        Me.spliterMainHorizantal.Size = New System.Drawing.Size(800, 630)
        Me.spliterMainHorizantal.SplitterDistance = 79
        Me.spliterMainHorizantal.TabIndex = 17
        '
        'pnlDescription
        '
        Me.pnlDescription.BackColor = System.Drawing.Color.Transparent
        Me.pnlDescription.Controls.Add(Me.Label5)
        Me.pnlDescription.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlDescription.Location = New System.Drawing.Point(0, 0)
        Me.pnlDescription.Name = "pnlDescription"
        Me.pnlDescription.Size = New System.Drawing.Size(800, 92)
        Me.pnlDescription.TabIndex = 16
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Segoe UI Light", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(0, 0)
        Me.Label5.Margin = New System.Windows.Forms.Padding(0)
        Me.Label5.Name = "Label5"
        Me.Label5.Padding = New System.Windows.Forms.Padding(0, 20, 0, 0)
        Me.Label5.Size = New System.Drawing.Size(245, 60)
        Me.Label5.TabIndex = 16
        Me.Label5.Text = "Import Norlevia data"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Controls.Add(Me.lblStep4Info)
        Me.Panel1.Controls.Add(Me.lblStep2Info)
        Me.Panel1.Controls.Add(Me.lblStep3Info)
        Me.Panel1.Controls.Add(Me.lblStep1Info)
        Me.Panel1.Controls.Add(Me.lblStep4Title)
        Me.Panel1.Controls.Add(Me.lblStep1Title)
        Me.Panel1.Controls.Add(Me.lblStep2Title)
        Me.Panel1.Controls.Add(Me.lblStep3Title)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(800, 106)
        Me.Panel1.TabIndex = 10
        '
        'lblStep4Info
        '
        Me.lblStep4Info.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblStep4Info.ForeColor = System.Drawing.Color.ForestGreen
        Me.lblStep4Info.Location = New System.Drawing.Point(496, 60)
        Me.lblStep4Info.Name = "lblStep4Info"
        Me.lblStep4Info.Size = New System.Drawing.Size(160, 50)
        Me.lblStep4Info.TabIndex = 13
        Me.lblStep4Info.Text = "✔ Transfer complete"
        Me.lblStep4Info.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblStep2Info
        '
        Me.lblStep2Info.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblStep2Info.ForeColor = System.Drawing.Color.ForestGreen
        Me.lblStep2Info.Location = New System.Drawing.Point(164, 60)
        Me.lblStep2Info.Name = "lblStep2Info"
        Me.lblStep2Info.Size = New System.Drawing.Size(160, 50)
        Me.lblStep2Info.TabIndex = 11
        Me.lblStep2Info.Text = "✔ Norlevia v1.4"
        Me.lblStep2Info.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblStep3Info
        '
        Me.lblStep3Info.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblStep3Info.ForeColor = System.Drawing.Color.ForestGreen
        Me.lblStep3Info.Location = New System.Drawing.Point(330, 60)
        Me.lblStep3Info.Name = "lblStep3Info"
        Me.lblStep3Info.Size = New System.Drawing.Size(160, 50)
        Me.lblStep3Info.TabIndex = 12
        Me.lblStep3Info.Text = "✔ Reset and import"
        Me.lblStep3Info.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblStep1Info
        '
        Me.lblStep1Info.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblStep1Info.ForeColor = System.Drawing.Color.ForestGreen
        Me.lblStep1Info.Location = New System.Drawing.Point(0, 60)
        Me.lblStep1Info.Name = "lblStep1Info"
        Me.lblStep1Info.Size = New System.Drawing.Size(160, 50)
        Me.lblStep1Info.TabIndex = 10
        Me.lblStep1Info.Text = "✔ Norlevia v1.3008"
        Me.lblStep1Info.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblStep4Title
        '
        Me.lblStep4Title.BackColor = System.Drawing.Color.Transparent
        Me.lblStep4Title.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lblStep4Title.ForeColor = System.Drawing.Color.Silver
        Me.lblStep4Title.Location = New System.Drawing.Point(497, 0)
        Me.lblStep4Title.Name = "lblStep4Title"
        Me.lblStep4Title.Size = New System.Drawing.Size(160, 60)
        Me.lblStep4Title.TabIndex = 9
        Me.lblStep4Title.Tag = "Step 4" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Data Transfer"
        Me.lblStep4Title.Text = "Step 4" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Data Transfer"
        Me.lblStep4Title.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblStep1Title
        '
        Me.lblStep1Title.BackColor = System.Drawing.Color.Transparent
        Me.lblStep1Title.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lblStep1Title.ForeColor = System.Drawing.Color.Black
        Me.lblStep1Title.Location = New System.Drawing.Point(0, 0)
        Me.lblStep1Title.Name = "lblStep1Title"
        Me.lblStep1Title.Size = New System.Drawing.Size(160, 60)
        Me.lblStep1Title.TabIndex = 3
        Me.lblStep1Title.Tag = "Step 1" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Source Database"
        Me.lblStep1Title.Text = "⇒ Step 1" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Source Database"
        Me.lblStep1Title.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblStep2Title
        '
        Me.lblStep2Title.BackColor = System.Drawing.Color.Transparent
        Me.lblStep2Title.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lblStep2Title.ForeColor = System.Drawing.Color.Silver
        Me.lblStep2Title.Location = New System.Drawing.Point(165, 0)
        Me.lblStep2Title.Name = "lblStep2Title"
        Me.lblStep2Title.Size = New System.Drawing.Size(160, 60)
        Me.lblStep2Title.TabIndex = 4
        Me.lblStep2Title.Tag = "Step 2" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " Destination Database"
        Me.lblStep2Title.Text = "Step 2" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " Destination Database"
        Me.lblStep2Title.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblStep3Title
        '
        Me.lblStep3Title.BackColor = System.Drawing.Color.Transparent
        Me.lblStep3Title.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lblStep3Title.ForeColor = System.Drawing.Color.Silver
        Me.lblStep3Title.Location = New System.Drawing.Point(331, 0)
        Me.lblStep3Title.Name = "lblStep3Title"
        Me.lblStep3Title.Size = New System.Drawing.Size(160, 60)
        Me.lblStep3Title.TabIndex = 5
        Me.lblStep3Title.Tag = "Step 3" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Upgrade Options"
        Me.lblStep3Title.Text = "Step 3" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Upgrade Options"
        Me.lblStep3Title.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tcMainContainer
        '
        Me.tcMainContainer.Appearance = System.Windows.Forms.TabAppearance.FlatButtons
        Me.tcMainContainer.Controls.Add(Me.tbStep1)
        Me.tcMainContainer.Controls.Add(Me.tbStep2)
        Me.tcMainContainer.Controls.Add(Me.tbStep3)
        Me.tcMainContainer.Controls.Add(Me.tbStep4)
        Me.tcMainContainer.Location = New System.Drawing.Point(-4, 96)
        Me.tcMainContainer.Name = "tcMainContainer"
        Me.tcMainContainer.SelectedIndex = 0
        Me.tcMainContainer.Size = New System.Drawing.Size(800, 448)
        Me.tcMainContainer.TabIndex = 2
        '
        'tbStep1
        '
        Me.tbStep1.BackColor = System.Drawing.Color.Transparent
        Me.tbStep1.Controls.Add(Me.Panel2)
        Me.tbStep1.Controls.Add(Me.usrSourceDetails)
        Me.tbStep1.Location = New System.Drawing.Point(4, 25)
        Me.tbStep1.Name = "tbStep1"
        Me.tbStep1.Padding = New System.Windows.Forms.Padding(3)
        Me.tbStep1.Size = New System.Drawing.Size(792, 419)
        Me.tbStep1.TabIndex = 5
        Me.tbStep1.Text = "Step1"
        '
        'Panel2
        '
        Me.Panel2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.Panel2.Controls.Add(Me.btnNextToStep2)
        Me.Panel2.Location = New System.Drawing.Point(0, 90)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(324, 50)
        Me.Panel2.TabIndex = 1
        '
        'btnNextToStep2
        '
        Me.btnNextToStep2.BackColor = System.Drawing.Color.Gray
        Me.btnNextToStep2.Enabled = False
        Me.btnNextToStep2.FlatAppearance.BorderSize = 0
        Me.btnNextToStep2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnNextToStep2.Font = New System.Drawing.Font("Segoe UI", 11.0!, System.Drawing.FontStyle.Bold)
        Me.btnNextToStep2.ForeColor = System.Drawing.Color.White
        Me.btnNextToStep2.Location = New System.Drawing.Point(0, 0)
        Me.btnNextToStep2.Margin = New System.Windows.Forms.Padding(0)
        Me.btnNextToStep2.Name = "btnNextToStep2"
        Me.btnNextToStep2.Size = New System.Drawing.Size(120, 40)
        Me.btnNextToStep2.TabIndex = 0
        Me.btnNextToStep2.Text = "NEXT"
        Me.btnNextToStep2.UseVisualStyleBackColor = False
        '
        'usrSourceDetails
        '
        Me.usrSourceDetails.BackColor = System.Drawing.Color.Transparent
        Me.usrSourceDetails.FendeviaConnection = False
        Me.usrSourceDetails.FendeviaTablePrefix = "0"
        Me.usrSourceDetails.ConnectionName = ""
        Me.usrSourceDetails.ConnectionType = "Norlevia Database (Source)"
        Me.usrSourceDetails.DatabaseName = ""
        Me.usrSourceDetails.DatabaseType = "SQL Server"
        Me.usrSourceDetails.Description = ""
        Me.usrSourceDetails.IsTestedSuccessfully = False
        Me.usrSourceDetails.Location = New System.Drawing.Point(0, 6)
        Me.usrSourceDetails.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.usrSourceDetails.Name = "usrSourceDetails"
        Me.usrSourceDetails.Password = ""
        Me.usrSourceDetails.Port = 1433
        Me.usrSourceDetails.ServerName = ""
        Me.usrSourceDetails.Size = New System.Drawing.Size(717, 151)
        Me.usrSourceDetails.SQLServerOnly = True
        Me.usrSourceDetails.TabIndex = 0
        Me.usrSourceDetails.UserName = ""
        Me.usrSourceDetails.UseUserInstance = False
        Me.usrSourceDetails.UseWindowsAuthentication = False
        '
        'tbStep2
        '
        Me.tbStep2.Controls.Add(Me.Panel3)
        Me.tbStep2.Controls.Add(Me.usrDestinationDetails)
        Me.tbStep2.Location = New System.Drawing.Point(4, 25)
        Me.tbStep2.Name = "tbStep2"
        Me.tbStep2.Padding = New System.Windows.Forms.Padding(3)
        Me.tbStep2.Size = New System.Drawing.Size(792, 419)
        Me.tbStep2.TabIndex = 6
        Me.tbStep2.Text = "Step2"
        Me.tbStep2.UseVisualStyleBackColor = True
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Transparent
        Me.Panel3.Controls.Add(Me.btnBackToStep1)
        Me.Panel3.Controls.Add(Me.btnNextToStep3)
        Me.Panel3.Location = New System.Drawing.Point(0, 90)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(325, 51)
        Me.Panel3.TabIndex = 4
        '
        'btnBackToStep1
        '
        Me.btnBackToStep1.BackColor = System.Drawing.Color.Gray
        Me.btnBackToStep1.FlatAppearance.BorderSize = 0
        Me.btnBackToStep1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnBackToStep1.Font = New System.Drawing.Font("Segoe UI", 11.0!, System.Drawing.FontStyle.Bold)
        Me.btnBackToStep1.ForeColor = System.Drawing.Color.White
        Me.btnBackToStep1.Location = New System.Drawing.Point(0, 0)
        Me.btnBackToStep1.Margin = New System.Windows.Forms.Padding(0)
        Me.btnBackToStep1.Name = "btnBackToStep1"
        Me.btnBackToStep1.Size = New System.Drawing.Size(120, 40)
        Me.btnBackToStep1.TabIndex = 1
        Me.btnBackToStep1.Text = "BACK"
        Me.btnBackToStep1.UseVisualStyleBackColor = False
        '
        'btnNextToStep3
        '
        Me.btnNextToStep3.BackColor = System.Drawing.Color.Gray
        Me.btnNextToStep3.Enabled = False
        Me.btnNextToStep3.FlatAppearance.BorderSize = 0
        Me.btnNextToStep3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnNextToStep3.Font = New System.Drawing.Font("Segoe UI", 11.0!, System.Drawing.FontStyle.Bold)
        Me.btnNextToStep3.ForeColor = System.Drawing.Color.White
        Me.btnNextToStep3.Location = New System.Drawing.Point(130, 0)
        Me.btnNextToStep3.Margin = New System.Windows.Forms.Padding(0)
        Me.btnNextToStep3.Name = "btnNextToStep3"
        Me.btnNextToStep3.Size = New System.Drawing.Size(120, 40)
        Me.btnNextToStep3.TabIndex = 0
        Me.btnNextToStep3.Text = "NEXT"
        Me.btnNextToStep3.UseVisualStyleBackColor = False
        '
        'usrDestinationDetails
        '
        Me.usrDestinationDetails.BackColor = System.Drawing.Color.Transparent
        Me.usrDestinationDetails.FendeviaConnection = False
        Me.usrDestinationDetails.FendeviaTablePrefix = "0"
        Me.usrDestinationDetails.ConnectionName = ""
        Me.usrDestinationDetails.ConnectionType = "Norlevia Database (Destination)"
        Me.usrDestinationDetails.DatabaseName = ""
        Me.usrDestinationDetails.DatabaseType = "SQL Server"
        Me.usrDestinationDetails.Description = ""
        Me.usrDestinationDetails.IsTestedSuccessfully = False
        Me.usrDestinationDetails.Location = New System.Drawing.Point(0, 6)
        Me.usrDestinationDetails.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.usrDestinationDetails.Name = "usrDestinationDetails"
        Me.usrDestinationDetails.Password = ""
        Me.usrDestinationDetails.Port = 1433
        Me.usrDestinationDetails.ServerName = ""
        Me.usrDestinationDetails.Size = New System.Drawing.Size(705, 162)
        Me.usrDestinationDetails.SQLServerOnly = True
        Me.usrDestinationDetails.TabIndex = 0
        Me.usrDestinationDetails.UserName = ""
        Me.usrDestinationDetails.UseUserInstance = False
        Me.usrDestinationDetails.UseWindowsAuthentication = False
        '
        'tbStep3
        '
        Me.tbStep3.Controls.Add(Me.cmbImportOptions)
        Me.tbStep3.Controls.Add(Me.chkXMLTables)
        Me.tbStep3.Controls.Add(Me.grpClearData)
        Me.tbStep3.Controls.Add(Me.btnChkAll)
        Me.tbStep3.Controls.Add(Me.btnChkNone)
        Me.tbStep3.Controls.Add(Me.grpClearTables)
        Me.tbStep3.Controls.Add(Me.chkLinkTables)
        Me.tbStep3.Controls.Add(Me.Label11)
        Me.tbStep3.Controls.Add(Me.Label16)
        Me.tbStep3.Controls.Add(Me.Panel4)
        Me.tbStep3.Location = New System.Drawing.Point(4, 25)
        Me.tbStep3.Name = "tbStep3"
        Me.tbStep3.Padding = New System.Windows.Forms.Padding(3)
        Me.tbStep3.Size = New System.Drawing.Size(792, 419)
        Me.tbStep3.TabIndex = 7
        Me.tbStep3.Text = "Step3"
        Me.tbStep3.UseVisualStyleBackColor = True
        '
        'cmbImportOptions
        '
        Me.cmbImportOptions.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbImportOptions.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbImportOptions.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbImportOptions.FormattingEnabled = True
        Me.cmbImportOptions.Items.AddRange(New Object() {"<SELECT IMPORT OPTION>", "Add imported data to existing data and ignore duplicates", "Add imported data to existing data and update duplicates", "Reset Norlevia database (clear all data) first then import data"})
        Me.cmbImportOptions.Location = New System.Drawing.Point(97, 14)
        Me.cmbImportOptions.Name = "cmbImportOptions"
        Me.cmbImportOptions.Size = New System.Drawing.Size(393, 24)
        Me.cmbImportOptions.TabIndex = 26
        '
        'chkXMLTables
        '
        Me.chkXMLTables.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.chkXMLTables.CheckOnClick = True
        Me.chkXMLTables.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.chkXMLTables.FormattingEnabled = True
        Me.chkXMLTables.Location = New System.Drawing.Point(401, 77)
        Me.chkXMLTables.Name = "chkXMLTables"
        Me.chkXMLTables.Size = New System.Drawing.Size(293, 280)
        Me.chkXMLTables.Sorted = True
        Me.chkXMLTables.TabIndex = 29
        '
        'grpClearData
        '
        Me.grpClearData.Controls.Add(Me.lnkContentData)
        Me.grpClearData.Controls.Add(Me.chkClearContentData)
        Me.grpClearData.Controls.Add(Me.lnkSessionData)
        Me.grpClearData.Controls.Add(Me.lnkOrderData)
        Me.grpClearData.Controls.Add(Me.lnkProductData)
        Me.grpClearData.Controls.Add(Me.chkClearSessionData)
        Me.grpClearData.Controls.Add(Me.chkClearOrderData)
        Me.grpClearData.Controls.Add(Me.chkClearProductData)
        Me.grpClearData.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.grpClearData.Location = New System.Drawing.Point(0, 53)
        Me.grpClearData.Name = "grpClearData"
        Me.grpClearData.Size = New System.Drawing.Size(373, 129)
        Me.grpClearData.TabIndex = 28
        Me.grpClearData.TabStop = False
        Me.grpClearData.Text = "Clear data from destination"
        '
        'lnkContentData
        '
        Me.lnkContentData.AutoSize = True
        Me.lnkContentData.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.lnkContentData.Location = New System.Drawing.Point(212, 104)
        Me.lnkContentData.Name = "lnkContentData"
        Me.lnkContentData.Size = New System.Drawing.Size(145, 17)
        Me.lnkContentData.TabIndex = 15
        Me.lnkContentData.TabStop = True
        Me.lnkContentData.Text = "3 Tables will be cleared"
        '
        'chkClearContentData
        '
        Me.chkClearContentData.AutoSize = True
        Me.chkClearContentData.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.chkClearContentData.Location = New System.Drawing.Point(12, 103)
        Me.chkClearContentData.Name = "chkClearContentData"
        Me.chkClearContentData.Size = New System.Drawing.Size(156, 21)
        Me.chkClearContentData.TabIndex = 14
        Me.chkClearContentData.Text = "Miscellaneous content"
        Me.chkClearContentData.UseVisualStyleBackColor = True
        '
        'lnkSessionData
        '
        Me.lnkSessionData.AutoSize = True
        Me.lnkSessionData.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.lnkSessionData.Location = New System.Drawing.Point(212, 79)
        Me.lnkSessionData.Name = "lnkSessionData"
        Me.lnkSessionData.Size = New System.Drawing.Size(145, 17)
        Me.lnkSessionData.TabIndex = 13
        Me.lnkSessionData.TabStop = True
        Me.lnkSessionData.Text = "4 Tables will be cleared"
        '
        'lnkOrderData
        '
        Me.lnkOrderData.AutoSize = True
        Me.lnkOrderData.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.lnkOrderData.Location = New System.Drawing.Point(205, 54)
        Me.lnkOrderData.Name = "lnkOrderData"
        Me.lnkOrderData.Size = New System.Drawing.Size(152, 17)
        Me.lnkOrderData.TabIndex = 11
        Me.lnkOrderData.TabStop = True
        Me.lnkOrderData.Text = "21 Tables will be cleared"
        '
        'lnkProductData
        '
        Me.lnkProductData.AutoSize = True
        Me.lnkProductData.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.lnkProductData.Location = New System.Drawing.Point(205, 30)
        Me.lnkProductData.Name = "lnkProductData"
        Me.lnkProductData.Size = New System.Drawing.Size(152, 17)
        Me.lnkProductData.TabIndex = 9
        Me.lnkProductData.TabStop = True
        Me.lnkProductData.Text = "28 Tables will be cleared"
        '
        'chkClearSessionData
        '
        Me.chkClearSessionData.AutoSize = True
        Me.chkClearSessionData.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.chkClearSessionData.Location = New System.Drawing.Point(12, 78)
        Me.chkClearSessionData.Name = "chkClearSessionData"
        Me.chkClearSessionData.Size = New System.Drawing.Size(146, 21)
        Me.chkClearSessionData.TabIndex = 12
        Me.chkClearSessionData.Text = "Session related data"
        Me.chkClearSessionData.UseVisualStyleBackColor = True
        '
        'chkClearOrderData
        '
        Me.chkClearOrderData.AutoSize = True
        Me.chkClearOrderData.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.chkClearOrderData.Location = New System.Drawing.Point(12, 53)
        Me.chkClearOrderData.Name = "chkClearOrderData"
        Me.chkClearOrderData.Size = New System.Drawing.Size(178, 21)
        Me.chkClearOrderData.TabIndex = 10
        Me.chkClearOrderData.Text = "Order and Customer data"
        Me.chkClearOrderData.UseVisualStyleBackColor = True
        '
        'chkClearProductData
        '
        Me.chkClearProductData.AutoSize = True
        Me.chkClearProductData.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.chkClearProductData.Location = New System.Drawing.Point(12, 29)
        Me.chkClearProductData.Name = "chkClearProductData"
        Me.chkClearProductData.Size = New System.Drawing.Size(147, 21)
        Me.chkClearProductData.TabIndex = 8
        Me.chkClearProductData.Text = "Product related data"
        Me.chkClearProductData.UseVisualStyleBackColor = True
        '
        'btnChkAll
        '
        Me.btnChkAll.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnChkAll.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.btnChkAll.Location = New System.Drawing.Point(602, 367)
        Me.btnChkAll.Name = "btnChkAll"
        Me.btnChkAll.Size = New System.Drawing.Size(90, 24)
        Me.btnChkAll.TabIndex = 13
        Me.btnChkAll.Text = "SELECT ALL"
        Me.btnChkAll.UseVisualStyleBackColor = True
        '
        'btnChkNone
        '
        Me.btnChkNone.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnChkNone.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnChkNone.Location = New System.Drawing.Point(816, 405)
        Me.btnChkNone.Name = "btnChkNone"
        Me.btnChkNone.Size = New System.Drawing.Size(92, 23)
        Me.btnChkNone.TabIndex = 14
        Me.btnChkNone.Text = "Select None"
        Me.btnChkNone.UseVisualStyleBackColor = True
        '
        'grpClearTables
        '
        Me.grpClearTables.Controls.Add(Me.chkKnowledgebase)
        Me.grpClearTables.Controls.Add(Me.chkShippingMethods)
        Me.grpClearTables.Controls.Add(Me.chkShippingZones)
        Me.grpClearTables.Controls.Add(Me.chkDestinations)
        Me.grpClearTables.Controls.Add(Me.chkShippingRates)
        Me.grpClearTables.Controls.Add(Me.chkCurrencies)
        Me.grpClearTables.Controls.Add(Me.chkSavedExports)
        Me.grpClearTables.Controls.Add(Me.chkLogins)
        Me.grpClearTables.Controls.Add(Me.chkNews)
        Me.grpClearTables.Controls.Add(Me.chkPages)
        Me.grpClearTables.Controls.Add(Me.chkAdminLog)
        Me.grpClearTables.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.grpClearTables.Location = New System.Drawing.Point(0, 197)
        Me.grpClearTables.Name = "grpClearTables"
        Me.grpClearTables.Size = New System.Drawing.Size(374, 172)
        Me.grpClearTables.TabIndex = 27
        Me.grpClearTables.TabStop = False
        Me.grpClearTables.Text = "Clear additional tables in destination"
        '
        'chkKnowledgebase
        '
        Me.chkKnowledgebase.AutoSize = True
        Me.chkKnowledgebase.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.chkKnowledgebase.Location = New System.Drawing.Point(13, 30)
        Me.chkKnowledgebase.Name = "chkKnowledgebase"
        Me.chkKnowledgebase.Size = New System.Drawing.Size(120, 21)
        Me.chkKnowledgebase.TabIndex = 11
        Me.chkKnowledgebase.Tag = "Knowledgebase"
        Me.chkKnowledgebase.Text = "Knowledgebase"
        Me.chkKnowledgebase.UseVisualStyleBackColor = True
        '
        'chkShippingMethods
        '
        Me.chkShippingMethods.AutoSize = True
        Me.chkShippingMethods.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.chkShippingMethods.Location = New System.Drawing.Point(177, 76)
        Me.chkShippingMethods.Name = "chkShippingMethods"
        Me.chkShippingMethods.Size = New System.Drawing.Size(130, 21)
        Me.chkShippingMethods.TabIndex = 18
        Me.chkShippingMethods.Tag = "ShippingMethods"
        Me.chkShippingMethods.Text = "ShippingMethods"
        Me.chkShippingMethods.UseVisualStyleBackColor = True
        '
        'chkShippingZones
        '
        Me.chkShippingZones.AutoSize = True
        Me.chkShippingZones.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.chkShippingZones.Location = New System.Drawing.Point(177, 99)
        Me.chkShippingZones.Name = "chkShippingZones"
        Me.chkShippingZones.Size = New System.Drawing.Size(113, 21)
        Me.chkShippingZones.TabIndex = 17
        Me.chkShippingZones.Tag = "ShippingZones"
        Me.chkShippingZones.Text = "ShippingZones"
        Me.chkShippingZones.UseVisualStyleBackColor = True
        '
        'chkDestinations
        '
        Me.chkDestinations.AutoSize = True
        Me.chkDestinations.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.chkDestinations.Location = New System.Drawing.Point(177, 53)
        Me.chkDestinations.Name = "chkDestinations"
        Me.chkDestinations.Size = New System.Drawing.Size(98, 21)
        Me.chkDestinations.TabIndex = 15
        Me.chkDestinations.Tag = "Destination"
        Me.chkDestinations.Text = "Destinations"
        Me.chkDestinations.UseVisualStyleBackColor = True
        '
        'chkShippingRates
        '
        Me.chkShippingRates.AutoSize = True
        Me.chkShippingRates.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.chkShippingRates.Location = New System.Drawing.Point(177, 122)
        Me.chkShippingRates.Name = "chkShippingRates"
        Me.chkShippingRates.Size = New System.Drawing.Size(110, 21)
        Me.chkShippingRates.TabIndex = 16
        Me.chkShippingRates.Tag = "ShippingRates"
        Me.chkShippingRates.Text = "ShippingRates"
        Me.chkShippingRates.UseVisualStyleBackColor = True
        '
        'chkCurrencies
        '
        Me.chkCurrencies.AutoSize = True
        Me.chkCurrencies.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.chkCurrencies.Location = New System.Drawing.Point(177, 30)
        Me.chkCurrencies.Name = "chkCurrencies"
        Me.chkCurrencies.Size = New System.Drawing.Size(88, 21)
        Me.chkCurrencies.TabIndex = 14
        Me.chkCurrencies.Tag = "Currencies"
        Me.chkCurrencies.Text = "Currencies"
        Me.chkCurrencies.UseVisualStyleBackColor = True
        '
        'chkSavedExports
        '
        Me.chkSavedExports.AutoSize = True
        Me.chkSavedExports.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.chkSavedExports.Location = New System.Drawing.Point(13, 145)
        Me.chkSavedExports.Name = "chkSavedExports"
        Me.chkSavedExports.Size = New System.Drawing.Size(106, 21)
        Me.chkSavedExports.TabIndex = 13
        Me.chkSavedExports.Tag = "SavedExports"
        Me.chkSavedExports.Text = "SavedExports"
        Me.chkSavedExports.UseVisualStyleBackColor = True
        '
        'chkLogins
        '
        Me.chkLogins.AutoSize = True
        Me.chkLogins.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.chkLogins.Location = New System.Drawing.Point(13, 99)
        Me.chkLogins.Name = "chkLogins"
        Me.chkLogins.Size = New System.Drawing.Size(65, 21)
        Me.chkLogins.TabIndex = 9
        Me.chkLogins.Tag = "Logins"
        Me.chkLogins.Text = "Logins"
        Me.chkLogins.UseVisualStyleBackColor = True
        '
        'chkNews
        '
        Me.chkNews.AutoSize = True
        Me.chkNews.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.chkNews.Location = New System.Drawing.Point(13, 76)
        Me.chkNews.Name = "chkNews"
        Me.chkNews.Size = New System.Drawing.Size(59, 21)
        Me.chkNews.TabIndex = 10
        Me.chkNews.Tag = "News"
        Me.chkNews.Text = "News"
        Me.chkNews.UseVisualStyleBackColor = True
        '
        'chkPages
        '
        Me.chkPages.AutoSize = True
        Me.chkPages.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.chkPages.Location = New System.Drawing.Point(13, 53)
        Me.chkPages.Name = "chkPages"
        Me.chkPages.Size = New System.Drawing.Size(62, 21)
        Me.chkPages.TabIndex = 12
        Me.chkPages.Tag = "Pages"
        Me.chkPages.Text = "Pages"
        Me.chkPages.UseVisualStyleBackColor = True
        '
        'chkAdminLog
        '
        Me.chkAdminLog.AutoSize = True
        Me.chkAdminLog.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.chkAdminLog.Location = New System.Drawing.Point(13, 122)
        Me.chkAdminLog.Name = "chkAdminLog"
        Me.chkAdminLog.Size = New System.Drawing.Size(86, 21)
        Me.chkAdminLog.TabIndex = 8
        Me.chkAdminLog.Tag = "AdminLog"
        Me.chkAdminLog.Text = "AdminLog"
        Me.chkAdminLog.UseVisualStyleBackColor = True
        '
        'chkLinkTables
        '
        Me.chkLinkTables.AutoSize = True
        Me.chkLinkTables.Checked = True
        Me.chkLinkTables.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkLinkTables.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.chkLinkTables.Location = New System.Drawing.Point(401, 366)
        Me.chkLinkTables.Name = "chkLinkTables"
        Me.chkLinkTables.Size = New System.Drawing.Size(159, 21)
        Me.chkLinkTables.TabIndex = 16
        Me.chkLinkTables.Text = "Link Dependent Tables"
        Me.chkLinkTables.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.Label11.Location = New System.Drawing.Point(398, 52)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(189, 17)
        Me.Label11.TabIndex = 15
        Me.Label11.Text = "Tables to include in the import:"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.Label16.Location = New System.Drawing.Point(3, 17)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(82, 17)
        Me.Label16.TabIndex = 25
        Me.Label16.Text = "Import Type:"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Transparent
        Me.Panel4.Controls.Add(Me.btnUpgrade)
        Me.Panel4.Controls.Add(Me.btnBackToStep2)
        Me.Panel4.Location = New System.Drawing.Point(0, 376)
        Me.Panel4.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(386, 50)
        Me.Panel4.TabIndex = 22
        '
        'btnUpgrade
        '
        Me.btnUpgrade.BackColor = System.Drawing.Color.Gray
        Me.btnUpgrade.Enabled = False
        Me.btnUpgrade.FlatAppearance.BorderSize = 0
        Me.btnUpgrade.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnUpgrade.Font = New System.Drawing.Font("Segoe UI", 11.0!, System.Drawing.FontStyle.Bold)
        Me.btnUpgrade.ForeColor = System.Drawing.Color.White
        Me.btnUpgrade.Location = New System.Drawing.Point(130, 0)
        Me.btnUpgrade.Margin = New System.Windows.Forms.Padding(0)
        Me.btnUpgrade.Name = "btnUpgrade"
        Me.btnUpgrade.Size = New System.Drawing.Size(120, 40)
        Me.btnUpgrade.TabIndex = 0
        Me.btnUpgrade.Text = "&UPGRADE"
        Me.btnUpgrade.UseVisualStyleBackColor = False
        '
        'btnBackToStep2
        '
        Me.btnBackToStep2.BackColor = System.Drawing.Color.Gray
        Me.btnBackToStep2.FlatAppearance.BorderSize = 0
        Me.btnBackToStep2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnBackToStep2.Font = New System.Drawing.Font("Segoe UI", 11.0!, System.Drawing.FontStyle.Bold)
        Me.btnBackToStep2.ForeColor = System.Drawing.Color.White
        Me.btnBackToStep2.Location = New System.Drawing.Point(0, 0)
        Me.btnBackToStep2.Margin = New System.Windows.Forms.Padding(0)
        Me.btnBackToStep2.Name = "btnBackToStep2"
        Me.btnBackToStep2.Size = New System.Drawing.Size(120, 40)
        Me.btnBackToStep2.TabIndex = 1
        Me.btnBackToStep2.Text = "&BACK"
        Me.btnBackToStep2.UseVisualStyleBackColor = False
        '
        'tbStep4
        '
        Me.tbStep4.BackColor = System.Drawing.Color.Transparent
        Me.tbStep4.Controls.Add(Me.Panel6)
        Me.tbStep4.Controls.Add(Me.Panel5)
        Me.tbStep4.Controls.Add(Me.rtxtDetails)
        Me.tbStep4.Location = New System.Drawing.Point(4, 25)
        Me.tbStep4.Name = "tbStep4"
        Me.tbStep4.Padding = New System.Windows.Forms.Padding(3)
        Me.tbStep4.Size = New System.Drawing.Size(792, 419)
        Me.tbStep4.TabIndex = 8
        Me.tbStep4.Text = "Step4"
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.Transparent
        Me.Panel6.Controls.Add(Me.btnViewLog)
        Me.Panel6.Controls.Add(Me.btnRestart)
        Me.Panel6.Location = New System.Drawing.Point(0, 311)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(383, 46)
        Me.Panel6.TabIndex = 23
        '
        'btnViewLog
        '
        Me.btnViewLog.BackColor = System.Drawing.Color.Gray
        Me.btnViewLog.Enabled = False
        Me.btnViewLog.FlatAppearance.BorderSize = 0
        Me.btnViewLog.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnViewLog.Font = New System.Drawing.Font("Segoe UI", 11.0!, System.Drawing.FontStyle.Bold)
        Me.btnViewLog.ForeColor = System.Drawing.Color.White
        Me.btnViewLog.Location = New System.Drawing.Point(130, 0)
        Me.btnViewLog.Margin = New System.Windows.Forms.Padding(0)
        Me.btnViewLog.Name = "btnViewLog"
        Me.btnViewLog.Size = New System.Drawing.Size(120, 40)
        Me.btnViewLog.TabIndex = 0
        Me.btnViewLog.Text = "VIEW LOG"
        Me.btnViewLog.UseVisualStyleBackColor = False
        '
        'btnRestart
        '
        Me.btnRestart.BackColor = System.Drawing.Color.Gray
        Me.btnRestart.FlatAppearance.BorderSize = 0
        Me.btnRestart.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRestart.Font = New System.Drawing.Font("Segoe UI", 11.0!, System.Drawing.FontStyle.Bold)
        Me.btnRestart.ForeColor = System.Drawing.Color.White
        Me.btnRestart.Location = New System.Drawing.Point(0, 0)
        Me.btnRestart.Margin = New System.Windows.Forms.Padding(0)
        Me.btnRestart.Name = "btnRestart"
        Me.btnRestart.Size = New System.Drawing.Size(120, 40)
        Me.btnRestart.TabIndex = 1
        Me.btnRestart.Text = "&START OVER"
        Me.btnRestart.UseVisualStyleBackColor = False
        Me.btnRestart.Visible = False
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.pbCurrentTable)
        Me.Panel5.Controls.Add(Me.lblpbExport)
        Me.Panel5.Controls.Add(Me.lblpbCurrentTable)
        Me.Panel5.Controls.Add(Me.pbExport)
        Me.Panel5.Location = New System.Drawing.Point(1, 32)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(739, 100)
        Me.Panel5.TabIndex = 16
        '
        'pbCurrentTable
        '
        Me.pbCurrentTable.ForeColor = System.Drawing.Color.DodgerBlue
        Me.pbCurrentTable.Location = New System.Drawing.Point(5, 30)
        Me.pbCurrentTable.Name = "pbCurrentTable"
        Me.pbCurrentTable.Size = New System.Drawing.Size(666, 10)
        Me.pbCurrentTable.Step = 1
        Me.pbCurrentTable.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.pbCurrentTable.TabIndex = 5
        '
        'lblpbExport
        '
        Me.lblpbExport.AutoSize = True
        Me.lblpbExport.BackColor = System.Drawing.Color.Transparent
        Me.lblpbExport.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.lblpbExport.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblpbExport.Location = New System.Drawing.Point(2, 53)
        Me.lblpbExport.Name = "lblpbExport"
        Me.lblpbExport.Size = New System.Drawing.Size(108, 17)
        Me.lblpbExport.TabIndex = 7
        Me.lblpbExport.Text = "Overall Progress:"
        '
        'lblpbCurrentTable
        '
        Me.lblpbCurrentTable.AutoSize = True
        Me.lblpbCurrentTable.BackColor = System.Drawing.Color.Transparent
        Me.lblpbCurrentTable.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.lblpbCurrentTable.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblpbCurrentTable.Location = New System.Drawing.Point(9, 3)
        Me.lblpbCurrentTable.Name = "lblpbCurrentTable"
        Me.lblpbCurrentTable.Size = New System.Drawing.Size(0, 17)
        Me.lblpbCurrentTable.TabIndex = 6
        '
        'pbExport
        '
        Me.pbExport.ForeColor = System.Drawing.Color.DodgerBlue
        Me.pbExport.Location = New System.Drawing.Point(5, 75)
        Me.pbExport.Name = "pbExport"
        Me.pbExport.Size = New System.Drawing.Size(666, 10)
        Me.pbExport.Step = 1
        Me.pbExport.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.pbExport.TabIndex = 4
        '
        'rtxtDetails
        '
        Me.rtxtDetails.BackColor = System.Drawing.SystemColors.Window
        Me.rtxtDetails.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.rtxtDetails.Location = New System.Drawing.Point(0, 150)
        Me.rtxtDetails.Name = "rtxtDetails"
        Me.rtxtDetails.ReadOnly = True
        Me.rtxtDetails.Size = New System.Drawing.Size(672, 129)
        Me.rtxtDetails.TabIndex = 3
        Me.rtxtDetails.Text = ""
        '
        'usrMainNorleviaUpgrade
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.splitMain)
        Me.Name = "usrMainNorleviaUpgrade"
        Me.Size = New System.Drawing.Size(800, 630)
        Me.splitMain.Panel2.ResumeLayout(False)
        CType(Me.splitMain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.splitMain.ResumeLayout(False)
        Me.spliterMainHorizantal.Panel1.ResumeLayout(False)
        Me.spliterMainHorizantal.Panel2.ResumeLayout(False)
        CType(Me.spliterMainHorizantal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.spliterMainHorizantal.ResumeLayout(False)
        Me.pnlDescription.ResumeLayout(False)
        Me.pnlDescription.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.tcMainContainer.ResumeLayout(False)
        Me.tbStep1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.tbStep2.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.tbStep3.ResumeLayout(False)
        Me.tbStep3.PerformLayout()
        Me.grpClearData.ResumeLayout(False)
        Me.grpClearData.PerformLayout()
        Me.grpClearTables.ResumeLayout(False)
        Me.grpClearTables.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.tbStep4.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents splitMain As System.Windows.Forms.SplitContainer
    Friend WithEvents spliterMainHorizantal As System.Windows.Forms.SplitContainer
    Friend WithEvents pnlDescription As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lblStep4Info As System.Windows.Forms.Label
    Friend WithEvents lblStep3Info As System.Windows.Forms.Label
    Friend WithEvents lblStep2Info As System.Windows.Forms.Label
    Friend WithEvents lblStep1Info As System.Windows.Forms.Label
    Friend WithEvents lblStep4Title As System.Windows.Forms.Label
    Friend WithEvents lblStep1Title As System.Windows.Forms.Label
    Friend WithEvents lblStep2Title As System.Windows.Forms.Label
    Friend WithEvents lblStep3Title As System.Windows.Forms.Label
    Friend WithEvents tcMainContainer As System.Windows.Forms.TabControl
    Friend WithEvents tbStep1 As System.Windows.Forms.TabPage
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents btnNextToStep2 As System.Windows.Forms.Button
    Friend WithEvents usrSourceDetails As NorlaZo.usrDatabaseDetails
    Friend WithEvents tbStep2 As System.Windows.Forms.TabPage
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents btnBackToStep1 As System.Windows.Forms.Button
    Friend WithEvents btnNextToStep3 As System.Windows.Forms.Button
    Friend WithEvents usrDestinationDetails As NorlaZo.usrDatabaseDetails
    Friend WithEvents tbStep3 As System.Windows.Forms.TabPage
    Friend WithEvents cmbImportOptions As System.Windows.Forms.ComboBox
    Friend WithEvents chkXMLTables As System.Windows.Forms.CheckedListBox
    Friend WithEvents grpClearData As System.Windows.Forms.GroupBox
    Friend WithEvents lnkContentData As System.Windows.Forms.LinkLabel
    Friend WithEvents chkClearContentData As System.Windows.Forms.CheckBox
    Friend WithEvents lnkSessionData As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkOrderData As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkProductData As System.Windows.Forms.LinkLabel
    Friend WithEvents chkClearSessionData As System.Windows.Forms.CheckBox
    Friend WithEvents chkClearOrderData As System.Windows.Forms.CheckBox
    Friend WithEvents chkClearProductData As System.Windows.Forms.CheckBox
    Friend WithEvents btnChkAll As System.Windows.Forms.Button
    Friend WithEvents btnChkNone As System.Windows.Forms.Button
    Friend WithEvents grpClearTables As System.Windows.Forms.GroupBox
    Friend WithEvents chkKnowledgebase As System.Windows.Forms.CheckBox
    Friend WithEvents chkShippingMethods As System.Windows.Forms.CheckBox
    Friend WithEvents chkShippingZones As System.Windows.Forms.CheckBox
    Friend WithEvents chkDestinations As System.Windows.Forms.CheckBox
    Friend WithEvents chkShippingRates As System.Windows.Forms.CheckBox
    Friend WithEvents chkCurrencies As System.Windows.Forms.CheckBox
    Friend WithEvents chkSavedExports As System.Windows.Forms.CheckBox
    Friend WithEvents chkLogins As System.Windows.Forms.CheckBox
    Friend WithEvents chkNews As System.Windows.Forms.CheckBox
    Friend WithEvents chkPages As System.Windows.Forms.CheckBox
    Friend WithEvents chkAdminLog As System.Windows.Forms.CheckBox
    Friend WithEvents chkLinkTables As System.Windows.Forms.CheckBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents btnUpgrade As System.Windows.Forms.Button
    Friend WithEvents btnBackToStep2 As System.Windows.Forms.Button
    Friend WithEvents tbStep4 As System.Windows.Forms.TabPage
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents btnViewLog As System.Windows.Forms.Button
    Friend WithEvents btnRestart As System.Windows.Forms.Button
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents pbCurrentTable As System.Windows.Forms.ProgressBar
    Friend WithEvents lblpbExport As System.Windows.Forms.Label
    Friend WithEvents lblpbCurrentTable As System.Windows.Forms.Label
    Friend WithEvents pbExport As System.Windows.Forms.ProgressBar
    Friend WithEvents rtxtDetails As System.Windows.Forms.RichTextBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Label5 As Label
End Class
