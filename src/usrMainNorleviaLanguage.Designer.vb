<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class usrMainNorleviaLanguage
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
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.splitMain = New System.Windows.Forms.SplitContainer()
        Me.spliterMainHorizantal = New System.Windows.Forms.SplitContainer()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lblStep3Info = New System.Windows.Forms.Label()
        Me.lblStep2Info = New System.Windows.Forms.Label()
        Me.lblStep1Info = New System.Windows.Forms.Label()
        Me.lblStep1Title = New System.Windows.Forms.Label()
        Me.lblStep2Title = New System.Windows.Forms.Label()
        Me.lblStep3Title = New System.Windows.Forms.Label()
        Me.tcMainContainer = New System.Windows.Forms.TabControl()
        Me.tbStep1 = New System.Windows.Forms.TabPage()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.btnNextToStep2 = New System.Windows.Forms.Button()
        Me.cbImportOrExport = New System.Windows.Forms.ComboBox()
        Me.tbStep2 = New System.Windows.Forms.TabPage()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.grpMapping = New System.Windows.Forms.GroupBox()
        Me.dgvSample = New System.Windows.Forms.DataGridView()
        Me.cbLSDescription = New System.Windows.Forms.ComboBox()
        Me.cbFrontBack = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.cbLSName = New System.Windows.Forms.ComboBox()
        Me.lblLSDescription = New System.Windows.Forms.Label()
        Me.lblLSValue = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.cbLSValue = New System.Windows.Forms.ComboBox()
        Me.cbLanguage = New System.Windows.Forms.ComboBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.btnImportExport = New System.Windows.Forms.Button()
        Me.btnBackToStep1 = New System.Windows.Forms.Button()
        Me.pnlImportOptions = New System.Windows.Forms.Panel()
        Me.pnlExportOptions = New System.Windows.Forms.Panel()
        Me.btnSaveFile = New System.Windows.Forms.Button()
        Me.txtSaveAs = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.btnBrowseLanguageFile = New System.Windows.Forms.Button()
        Me.txtLanguageFile = New System.Windows.Forms.TextBox()
        Me.cbSheets = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.tbStep3 = New System.Windows.Forms.TabPage()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.btnViewLog = New System.Windows.Forms.Button()
        Me.btnRestart = New System.Windows.Forms.Button()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.lblpbExport = New System.Windows.Forms.Label()
        Me.pbProcess = New System.Windows.Forms.ProgressBar()
        Me.rtxtDetails = New System.Windows.Forms.RichTextBox()
        Me.dlgOpen = New System.Windows.Forms.OpenFileDialog()
        Me.tmr = New System.Windows.Forms.Timer(Me.components)
        Me.dlgSave = New System.Windows.Forms.SaveFileDialog()
        Me.usrConnectionDetails = New NorlaZo.usrDatabaseDetails()
        CType(Me.splitMain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.splitMain.Panel2.SuspendLayout()
        Me.splitMain.SuspendLayout()
        CType(Me.spliterMainHorizantal, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.spliterMainHorizantal.Panel1.SuspendLayout()
        Me.spliterMainHorizantal.Panel2.SuspendLayout()
        Me.spliterMainHorizantal.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.tcMainContainer.SuspendLayout()
        Me.tbStep1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.tbStep2.SuspendLayout()
        Me.grpMapping.SuspendLayout()
        CType(Me.dgvSample, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.pnlImportOptions.SuspendLayout()
        Me.pnlExportOptions.SuspendLayout()
        Me.tbStep3.SuspendLayout()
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
        Me.splitMain.Size = New System.Drawing.Size(800, 567)
        Me.splitMain.SplitterDistance = 272
        Me.splitMain.TabIndex = 21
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
        Me.spliterMainHorizantal.Panel1.Controls.Add(Me.Label6)
        '
        'spliterMainHorizantal.Panel2
        '
        Me.spliterMainHorizantal.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.spliterMainHorizantal.Panel2.Controls.Add(Me.Panel1)
        Me.spliterMainHorizantal.Panel2.Controls.Add(Me.tcMainContainer)
        Me.spliterMainHorizantal.Size = New System.Drawing.Size(800, 567)
        Me.spliterMainHorizantal.SplitterDistance = 79
        Me.spliterMainHorizantal.TabIndex = 17
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Segoe UI Light", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(0, 0)
        Me.Label6.Margin = New System.Windows.Forms.Padding(0)
        Me.Label6.Name = "Label6"
        Me.Label6.Padding = New System.Windows.Forms.Padding(0, 20, 0, 0)
        Me.Label6.Size = New System.Drawing.Size(285, 60)
        Me.Label6.TabIndex = 16
        Me.Label6.Text = "Import language pack"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Controls.Add(Me.lblStep3Info)
        Me.Panel1.Controls.Add(Me.lblStep2Info)
        Me.Panel1.Controls.Add(Me.lblStep1Info)
        Me.Panel1.Controls.Add(Me.lblStep1Title)
        Me.Panel1.Controls.Add(Me.lblStep2Title)
        Me.Panel1.Controls.Add(Me.lblStep3Title)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(800, 106)
        Me.Panel1.TabIndex = 10
        '
        'lblStep3Info
        '
        Me.lblStep3Info.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblStep3Info.ForeColor = System.Drawing.Color.ForestGreen
        Me.lblStep3Info.Location = New System.Drawing.Point(331, 60)
        Me.lblStep3Info.Name = "lblStep3Info"
        Me.lblStep3Info.Size = New System.Drawing.Size(160, 50)
        Me.lblStep3Info.TabIndex = 12
        Me.lblStep3Info.Text = "✔ Finished"
        Me.lblStep3Info.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblStep2Info
        '
        Me.lblStep2Info.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblStep2Info.ForeColor = System.Drawing.Color.ForestGreen
        Me.lblStep2Info.Location = New System.Drawing.Point(166, 60)
        Me.lblStep2Info.Name = "lblStep2Info"
        Me.lblStep2Info.Size = New System.Drawing.Size(160, 50)
        Me.lblStep2Info.TabIndex = 11
        Me.lblStep2Info.Text = "✓ Norlevia v1.4"
        Me.lblStep2Info.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        Me.lblStep1Title.Text = "⇒ Step 1" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Norlevia Database"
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
        Me.lblStep2Title.Tag = "Step 2" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " Language Selection"
        Me.lblStep2Title.Text = "Step 2" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " Language Selection"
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
        Me.lblStep3Title.Tag = "Step 3" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Import/Export Data"
        Me.lblStep3Title.Text = "Step 3" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Import/Export Data"
        Me.lblStep3Title.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tcMainContainer
        '
        Me.tcMainContainer.Appearance = System.Windows.Forms.TabAppearance.FlatButtons
        Me.tcMainContainer.Controls.Add(Me.tbStep1)
        Me.tcMainContainer.Controls.Add(Me.tbStep2)
        Me.tcMainContainer.Controls.Add(Me.tbStep3)
        Me.tcMainContainer.Location = New System.Drawing.Point(-4, 95)
        Me.tcMainContainer.Name = "tcMainContainer"
        Me.tcMainContainer.SelectedIndex = 0
        Me.tcMainContainer.Size = New System.Drawing.Size(804, 411)
        Me.tcMainContainer.TabIndex = 2
        '
        'tbStep1
        '
        Me.tbStep1.BackColor = System.Drawing.Color.Transparent
        Me.tbStep1.Controls.Add(Me.Label1)
        Me.tbStep1.Controls.Add(Me.Panel3)
        Me.tbStep1.Controls.Add(Me.cbImportOrExport)
        Me.tbStep1.Controls.Add(Me.usrConnectionDetails)
        Me.tbStep1.Location = New System.Drawing.Point(4, 25)
        Me.tbStep1.Name = "tbStep1"
        Me.tbStep1.Padding = New System.Windows.Forms.Padding(3)
        Me.tbStep1.Size = New System.Drawing.Size(796, 382)
        Me.tbStep1.TabIndex = 6
        Me.tbStep1.Text = "Step1"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.Label1.Location = New System.Drawing.Point(40, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(37, 17)
        Me.Label1.TabIndex = 24
        Me.Label1.Text = "Task:"
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Transparent
        Me.Panel3.Controls.Add(Me.btnNextToStep2)
        Me.Panel3.Location = New System.Drawing.Point(0, 135)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(383, 54)
        Me.Panel3.TabIndex = 4
        '
        'btnNextToStep2
        '
        Me.btnNextToStep2.BackColor = System.Drawing.Color.Gray
        Me.btnNextToStep2.Enabled = False
        Me.btnNextToStep2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnNextToStep2.Font = New System.Drawing.Font("Segoe UI", 11.0!, System.Drawing.FontStyle.Bold)
        Me.btnNextToStep2.ForeColor = System.Drawing.Color.White
        Me.btnNextToStep2.Location = New System.Drawing.Point(0, 0)
        Me.btnNextToStep2.Name = "btnNextToStep2"
        Me.btnNextToStep2.Size = New System.Drawing.Size(120, 40)
        Me.btnNextToStep2.TabIndex = 0
        Me.btnNextToStep2.Text = "&NEXT"
        Me.btnNextToStep2.UseVisualStyleBackColor = False
        '
        'cbImportOrExport
        '
        Me.cbImportOrExport.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbImportOrExport.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbImportOrExport.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.cbImportOrExport.FormattingEnabled = True
        Me.cbImportOrExport.Items.AddRange(New Object() {"", "Import Norlevia language from .xls", "Export Norlevia language to .xls"})
        Me.cbImportOrExport.Location = New System.Drawing.Point(83, 19)
        Me.cbImportOrExport.Name = "cbImportOrExport"
        Me.cbImportOrExport.Size = New System.Drawing.Size(221, 25)
        Me.cbImportOrExport.TabIndex = 6
        '
        'tbStep2
        '
        Me.tbStep2.BackColor = System.Drawing.Color.Transparent
        Me.tbStep2.Controls.Add(Me.pnlExportOptions)
        Me.tbStep2.Controls.Add(Me.Label4)
        Me.tbStep2.Controls.Add(Me.grpMapping)
        Me.tbStep2.Controls.Add(Me.cbLanguage)
        Me.tbStep2.Controls.Add(Me.Panel2)
        Me.tbStep2.Controls.Add(Me.pnlImportOptions)
        Me.tbStep2.Location = New System.Drawing.Point(4, 25)
        Me.tbStep2.Name = "tbStep2"
        Me.tbStep2.Padding = New System.Windows.Forms.Padding(3)
        Me.tbStep2.Size = New System.Drawing.Size(796, 382)
        Me.tbStep2.TabIndex = 5
        Me.tbStep2.Text = "Step2"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.Label4.Location = New System.Drawing.Point(10, 22)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(68, 17)
        Me.Label4.TabIndex = 33
        Me.Label4.Text = "Language:"
        '
        'grpMapping
        '
        Me.grpMapping.Controls.Add(Me.dgvSample)
        Me.grpMapping.Controls.Add(Me.cbLSDescription)
        Me.grpMapping.Controls.Add(Me.cbFrontBack)
        Me.grpMapping.Controls.Add(Me.Label7)
        Me.grpMapping.Controls.Add(Me.cbLSName)
        Me.grpMapping.Controls.Add(Me.lblLSDescription)
        Me.grpMapping.Controls.Add(Me.lblLSValue)
        Me.grpMapping.Controls.Add(Me.Label5)
        Me.grpMapping.Controls.Add(Me.cbLSValue)
        Me.grpMapping.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.grpMapping.Location = New System.Drawing.Point(0, 115)
        Me.grpMapping.Name = "grpMapping"
        Me.grpMapping.Size = New System.Drawing.Size(727, 185)
        Me.grpMapping.TabIndex = 31
        Me.grpMapping.TabStop = False
        Me.grpMapping.Text = "Select Columns Mapping"
        Me.grpMapping.Visible = False
        '
        'dgvSample
        '
        Me.dgvSample.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvSample.Location = New System.Drawing.Point(13, 73)
        Me.dgvSample.Name = "dgvSample"
        Me.dgvSample.Size = New System.Drawing.Size(696, 95)
        Me.dgvSample.TabIndex = 31
        '
        'cbLSDescription
        '
        Me.cbLSDescription.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbLSDescription.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbLSDescription.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.cbLSDescription.FormattingEnabled = True
        Me.cbLSDescription.Location = New System.Drawing.Point(544, 40)
        Me.cbLSDescription.Name = "cbLSDescription"
        Me.cbLSDescription.Size = New System.Drawing.Size(165, 25)
        Me.cbLSDescription.TabIndex = 30
        '
        'cbFrontBack
        '
        Me.cbFrontBack.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbFrontBack.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbFrontBack.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.cbFrontBack.FormattingEnabled = True
        Me.cbFrontBack.Location = New System.Drawing.Point(13, 40)
        Me.cbFrontBack.Name = "cbFrontBack"
        Me.cbFrontBack.Size = New System.Drawing.Size(165, 25)
        Me.cbFrontBack.TabIndex = 26
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.Label7.Location = New System.Drawing.Point(10, 19)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(120, 17)
        Me.Label7.TabIndex = 23
        Me.Label7.Text = "Front/Back Column:"
        '
        'cbLSName
        '
        Me.cbLSName.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbLSName.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbLSName.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.cbLSName.FormattingEnabled = True
        Me.cbLSName.Location = New System.Drawing.Point(190, 40)
        Me.cbLSName.Name = "cbLSName"
        Me.cbLSName.Size = New System.Drawing.Size(165, 25)
        Me.cbLSName.TabIndex = 27
        '
        'lblLSDescription
        '
        Me.lblLSDescription.AutoSize = True
        Me.lblLSDescription.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.lblLSDescription.Location = New System.Drawing.Point(541, 17)
        Me.lblLSDescription.Name = "lblLSDescription"
        Me.lblLSDescription.Size = New System.Drawing.Size(125, 17)
        Me.lblLSDescription.TabIndex = 29
        Me.lblLSDescription.Text = "Description Column:"
        '
        'lblLSValue
        '
        Me.lblLSValue.AutoSize = True
        Me.lblLSValue.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.lblLSValue.Location = New System.Drawing.Point(364, 17)
        Me.lblLSValue.Name = "lblLSValue"
        Me.lblLSValue.Size = New System.Drawing.Size(91, 17)
        Me.lblLSValue.TabIndex = 25
        Me.lblLSValue.Text = "Value Column:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.Label5.Location = New System.Drawing.Point(187, 19)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(94, 17)
        Me.Label5.TabIndex = 24
        Me.Label5.Text = "Name Column:"
        '
        'cbLSValue
        '
        Me.cbLSValue.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbLSValue.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbLSValue.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.cbLSValue.FormattingEnabled = True
        Me.cbLSValue.Location = New System.Drawing.Point(367, 40)
        Me.cbLSValue.Name = "cbLSValue"
        Me.cbLSValue.Size = New System.Drawing.Size(165, 25)
        Me.cbLSValue.TabIndex = 28
        '
        'cbLanguage
        '
        Me.cbLanguage.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbLanguage.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbLanguage.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.cbLanguage.FormattingEnabled = True
        Me.cbLanguage.Location = New System.Drawing.Point(83, 19)
        Me.cbLanguage.Name = "cbLanguage"
        Me.cbLanguage.Size = New System.Drawing.Size(165, 25)
        Me.cbLanguage.TabIndex = 4
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.Panel2.Controls.Add(Me.btnImportExport)
        Me.Panel2.Controls.Add(Me.btnBackToStep1)
        Me.Panel2.Location = New System.Drawing.Point(0, 309)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(437, 46)
        Me.Panel2.TabIndex = 1
        '
        'btnImportExport
        '
        Me.btnImportExport.BackColor = System.Drawing.Color.Gray
        Me.btnImportExport.Enabled = False
        Me.btnImportExport.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnImportExport.Font = New System.Drawing.Font("Segoe UI", 11.0!, System.Drawing.FontStyle.Bold)
        Me.btnImportExport.ForeColor = System.Drawing.Color.White
        Me.btnImportExport.Location = New System.Drawing.Point(130, 0)
        Me.btnImportExport.Name = "btnImportExport"
        Me.btnImportExport.Size = New System.Drawing.Size(120, 40)
        Me.btnImportExport.TabIndex = 0
        Me.btnImportExport.Text = "EXECUTE"
        Me.btnImportExport.UseVisualStyleBackColor = False
        '
        'btnBackToStep1
        '
        Me.btnBackToStep1.BackColor = System.Drawing.Color.Gray
        Me.btnBackToStep1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnBackToStep1.Font = New System.Drawing.Font("Segoe UI", 11.0!, System.Drawing.FontStyle.Bold)
        Me.btnBackToStep1.ForeColor = System.Drawing.Color.White
        Me.btnBackToStep1.Location = New System.Drawing.Point(0, 0)
        Me.btnBackToStep1.Name = "btnBackToStep1"
        Me.btnBackToStep1.Size = New System.Drawing.Size(120, 40)
        Me.btnBackToStep1.TabIndex = 1
        Me.btnBackToStep1.Text = "&BACK"
        Me.btnBackToStep1.UseVisualStyleBackColor = False
        '
        'pnlImportOptions
        '
        Me.pnlImportOptions.Controls.Add(Me.btnBrowseLanguageFile)
        Me.pnlImportOptions.Controls.Add(Me.txtLanguageFile)
        Me.pnlImportOptions.Controls.Add(Me.cbSheets)
        Me.pnlImportOptions.Controls.Add(Me.Label3)
        Me.pnlImportOptions.Controls.Add(Me.Label2)
        Me.pnlImportOptions.Location = New System.Drawing.Point(13, 50)
        Me.pnlImportOptions.Name = "pnlImportOptions"
        Me.pnlImportOptions.Size = New System.Drawing.Size(580, 57)
        Me.pnlImportOptions.TabIndex = 5
        '
        'pnlExportOptions
        '
        Me.pnlExportOptions.BackColor = System.Drawing.Color.Transparent
        Me.pnlExportOptions.Controls.Add(Me.btnSaveFile)
        Me.pnlExportOptions.Controls.Add(Me.txtSaveAs)
        Me.pnlExportOptions.Controls.Add(Me.Label9)
        Me.pnlExportOptions.Location = New System.Drawing.Point(12, 106)
        Me.pnlExportOptions.Name = "pnlExportOptions"
        Me.pnlExportOptions.Size = New System.Drawing.Size(443, 57)
        Me.pnlExportOptions.TabIndex = 32
        '
        'btnSaveFile
        '
        Me.btnSaveFile.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSaveFile.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.btnSaveFile.Location = New System.Drawing.Point(227, 28)
        Me.btnSaveFile.Name = "btnSaveFile"
        Me.btnSaveFile.Size = New System.Drawing.Size(74, 21)
        Me.btnSaveFile.TabIndex = 3
        Me.btnSaveFile.Text = "&BROWSE..."
        Me.btnSaveFile.UseVisualStyleBackColor = True
        '
        'txtSaveAs
        '
        Me.txtSaveAs.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtSaveAs.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.txtSaveAs.Location = New System.Drawing.Point(2, 28)
        Me.txtSaveAs.Name = "txtSaveAs"
        Me.txtSaveAs.Size = New System.Drawing.Size(230, 18)
        Me.txtSaveAs.TabIndex = 2
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.Label9.Location = New System.Drawing.Point(-3, 7)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(88, 17)
        Me.Label9.TabIndex = 5
        Me.Label9.Text = "Save File (.xls)"
        '
        'btnBrowseLanguageFile
        '
        Me.btnBrowseLanguageFile.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnBrowseLanguageFile.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.btnBrowseLanguageFile.Location = New System.Drawing.Point(227, 29)
        Me.btnBrowseLanguageFile.Name = "btnBrowseLanguageFile"
        Me.btnBrowseLanguageFile.Size = New System.Drawing.Size(74, 21)
        Me.btnBrowseLanguageFile.TabIndex = 3
        Me.btnBrowseLanguageFile.Text = "&BROWSE..."
        Me.btnBrowseLanguageFile.UseVisualStyleBackColor = True
        '
        'txtLanguageFile
        '
        Me.txtLanguageFile.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtLanguageFile.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.txtLanguageFile.Location = New System.Drawing.Point(2, 29)
        Me.txtLanguageFile.Name = "txtLanguageFile"
        Me.txtLanguageFile.Size = New System.Drawing.Size(230, 18)
        Me.txtLanguageFile.TabIndex = 2
        '
        'cbSheets
        '
        Me.cbSheets.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbSheets.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbSheets.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.cbSheets.FormattingEnabled = True
        Me.cbSheets.Location = New System.Drawing.Point(334, 27)
        Me.cbSheets.Name = "cbSheets"
        Me.cbSheets.Size = New System.Drawing.Size(167, 25)
        Me.cbSheets.TabIndex = 5
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.Label3.Location = New System.Drawing.Point(331, 7)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(131, 17)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Select Working Sheet"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.Label2.Location = New System.Drawing.Point(-2, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(164, 17)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Browse Language File (.xls)"
        '
        'tbStep3
        '
        Me.tbStep3.BackColor = System.Drawing.Color.Transparent
        Me.tbStep3.Controls.Add(Me.Panel6)
        Me.tbStep3.Controls.Add(Me.Panel5)
        Me.tbStep3.Controls.Add(Me.rtxtDetails)
        Me.tbStep3.Location = New System.Drawing.Point(4, 25)
        Me.tbStep3.Name = "tbStep3"
        Me.tbStep3.Padding = New System.Windows.Forms.Padding(3)
        Me.tbStep3.Size = New System.Drawing.Size(796, 382)
        Me.tbStep3.TabIndex = 8
        Me.tbStep3.Text = "Step3"
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.Transparent
        Me.Panel6.Controls.Add(Me.btnViewLog)
        Me.Panel6.Controls.Add(Me.btnRestart)
        Me.Panel6.Location = New System.Drawing.Point(0, 247)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(387, 46)
        Me.Panel6.TabIndex = 23
        '
        'btnViewLog
        '
        Me.btnViewLog.BackColor = System.Drawing.Color.Gray
        Me.btnViewLog.Enabled = False
        Me.btnViewLog.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnViewLog.Font = New System.Drawing.Font("Segoe UI", 11.0!, System.Drawing.FontStyle.Bold)
        Me.btnViewLog.ForeColor = System.Drawing.Color.White
        Me.btnViewLog.Location = New System.Drawing.Point(130, 0)
        Me.btnViewLog.Name = "btnViewLog"
        Me.btnViewLog.Size = New System.Drawing.Size(120, 40)
        Me.btnViewLog.TabIndex = 0
        Me.btnViewLog.Text = "VIEW LOG"
        Me.btnViewLog.UseVisualStyleBackColor = False
        '
        'btnRestart
        '
        Me.btnRestart.BackColor = System.Drawing.Color.Gray
        Me.btnRestart.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRestart.Font = New System.Drawing.Font("Segoe UI", 11.0!, System.Drawing.FontStyle.Bold)
        Me.btnRestart.ForeColor = System.Drawing.Color.White
        Me.btnRestart.Location = New System.Drawing.Point(0, 0)
        Me.btnRestart.Name = "btnRestart"
        Me.btnRestart.Size = New System.Drawing.Size(120, 40)
        Me.btnRestart.TabIndex = 1
        Me.btnRestart.Text = "&START OVER"
        Me.btnRestart.UseVisualStyleBackColor = False
        Me.btnRestart.Visible = False
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.lblpbExport)
        Me.Panel5.Controls.Add(Me.pbProcess)
        Me.Panel5.Location = New System.Drawing.Point(0, 6)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(775, 74)
        Me.Panel5.TabIndex = 16
        '
        'lblpbExport
        '
        Me.lblpbExport.AutoSize = True
        Me.lblpbExport.BackColor = System.Drawing.Color.Transparent
        Me.lblpbExport.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.lblpbExport.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblpbExport.Location = New System.Drawing.Point(3, 16)
        Me.lblpbExport.Name = "lblpbExport"
        Me.lblpbExport.Size = New System.Drawing.Size(108, 17)
        Me.lblpbExport.TabIndex = 8
        Me.lblpbExport.Text = "Overall Progress:"
        '
        'pbProcess
        '
        Me.pbProcess.ForeColor = System.Drawing.Color.DodgerBlue
        Me.pbProcess.Location = New System.Drawing.Point(5, 39)
        Me.pbProcess.Name = "pbProcess"
        Me.pbProcess.Size = New System.Drawing.Size(666, 10)
        Me.pbProcess.Step = 1
        Me.pbProcess.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.pbProcess.TabIndex = 4
        '
        'rtxtDetails
        '
        Me.rtxtDetails.BackColor = System.Drawing.SystemColors.Window
        Me.rtxtDetails.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.rtxtDetails.Location = New System.Drawing.Point(0, 97)
        Me.rtxtDetails.Name = "rtxtDetails"
        Me.rtxtDetails.ReadOnly = True
        Me.rtxtDetails.Size = New System.Drawing.Size(672, 129)
        Me.rtxtDetails.TabIndex = 3
        Me.rtxtDetails.Text = ""
        '
        'dlgOpen
        '
        Me.dlgOpen.DefaultExt = "xls"
        '
        'tmr
        '
        '
        'dlgSave
        '
        Me.dlgSave.DefaultExt = "xls"
        Me.dlgSave.Filter = "Excel Sheets |*.xls"
        '
        'usrConnectionDetails
        '
        Me.usrConnectionDetails.BackColor = System.Drawing.Color.Transparent
        Me.usrConnectionDetails.FendeviaConnection = False
        Me.usrConnectionDetails.FendeviaTablePrefix = "1"
        Me.usrConnectionDetails.ConnectionName = Nothing
        Me.usrConnectionDetails.ConnectionType = ""
        Me.usrConnectionDetails.DatabaseName = ""
        Me.usrConnectionDetails.DatabaseType = "SQL Server"
        Me.usrConnectionDetails.Description = ""
        Me.usrConnectionDetails.Enabled = False
        Me.usrConnectionDetails.IsTestedSuccessfully = False
        Me.usrConnectionDetails.Location = New System.Drawing.Point(0, 50)
        Me.usrConnectionDetails.Name = "usrConnectionDetails"
        Me.usrConnectionDetails.Password = ""
        Me.usrConnectionDetails.Port = 1433
        Me.usrConnectionDetails.ServerName = ""
        Me.usrConnectionDetails.Size = New System.Drawing.Size(643, 92)
        Me.usrConnectionDetails.SQLServerOnly = True
        Me.usrConnectionDetails.TabIndex = 5
        Me.usrConnectionDetails.UserName = ""
        Me.usrConnectionDetails.UseUserInstance = False
        Me.usrConnectionDetails.UseWindowsAuthentication = False
        '
        'usrMainNorleviaLanguage
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.splitMain)
        Me.Name = "usrMainNorleviaLanguage"
        Me.Size = New System.Drawing.Size(800, 567)
        Me.splitMain.Panel2.ResumeLayout(False)
        CType(Me.splitMain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.splitMain.ResumeLayout(False)
        Me.spliterMainHorizantal.Panel1.ResumeLayout(False)
        Me.spliterMainHorizantal.Panel1.PerformLayout()
        Me.spliterMainHorizantal.Panel2.ResumeLayout(False)
        CType(Me.spliterMainHorizantal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.spliterMainHorizantal.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.tcMainContainer.ResumeLayout(False)
        Me.tbStep1.ResumeLayout(False)
        Me.tbStep1.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.tbStep2.ResumeLayout(False)
        Me.tbStep2.PerformLayout()
        Me.grpMapping.ResumeLayout(False)
        Me.grpMapping.PerformLayout()
        CType(Me.dgvSample, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.pnlImportOptions.ResumeLayout(False)
        Me.pnlImportOptions.PerformLayout()
        Me.pnlExportOptions.ResumeLayout(False)
        Me.pnlExportOptions.PerformLayout()
        Me.tbStep3.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lblStep3Info As System.Windows.Forms.Label
    Friend WithEvents lblStep2Info As System.Windows.Forms.Label
    Friend WithEvents lblStep1Info As System.Windows.Forms.Label
    Friend WithEvents lblStep1Title As System.Windows.Forms.Label
    Friend WithEvents lblStep2Title As System.Windows.Forms.Label
    Friend WithEvents lblStep3Title As System.Windows.Forms.Label
    Friend WithEvents btnImportExport As System.Windows.Forms.Button
    Friend WithEvents tcMainContainer As System.Windows.Forms.TabControl
    Friend WithEvents tbStep1 As System.Windows.Forms.TabPage
    Friend WithEvents tbStep2 As System.Windows.Forms.TabPage
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents btnBackToStep1 As System.Windows.Forms.Button
    Friend WithEvents tbStep3 As System.Windows.Forms.TabPage
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents btnViewLog As System.Windows.Forms.Button
    Friend WithEvents btnRestart As System.Windows.Forms.Button
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents pbProcess As System.Windows.Forms.ProgressBar
    Friend WithEvents rtxtDetails As System.Windows.Forms.RichTextBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents spliterMainHorizantal As System.Windows.Forms.SplitContainer
    Friend WithEvents splitMain As System.Windows.Forms.SplitContainer
    Friend WithEvents cbImportOrExport As System.Windows.Forms.ComboBox
    Friend WithEvents grpMapping As System.Windows.Forms.GroupBox
    Friend WithEvents dgvSample As System.Windows.Forms.DataGridView
    Friend WithEvents cbLSDescription As System.Windows.Forms.ComboBox
    Friend WithEvents cbFrontBack As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents cbLSName As System.Windows.Forms.ComboBox
    Friend WithEvents lblLSDescription As System.Windows.Forms.Label
    Friend WithEvents lblLSValue As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents cbLSValue As System.Windows.Forms.ComboBox
    Friend WithEvents pnlImportOptions As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cbSheets As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtLanguageFile As System.Windows.Forms.TextBox
    Friend WithEvents btnBrowseLanguageFile As System.Windows.Forms.Button
    Friend WithEvents cbLanguage As System.Windows.Forms.ComboBox
    Friend WithEvents pnlExportOptions As System.Windows.Forms.Panel
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtSaveAs As System.Windows.Forms.TextBox
    Friend WithEvents btnSaveFile As System.Windows.Forms.Button
    Friend WithEvents dlgOpen As System.Windows.Forms.OpenFileDialog
    Friend WithEvents tmr As System.Windows.Forms.Timer
    Friend WithEvents dlgSave As System.Windows.Forms.SaveFileDialog
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents usrConnectionDetails As NorlaZo.usrDatabaseDetails
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents btnNextToStep2 As System.Windows.Forms.Button
    Friend WithEvents lblpbExport As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label

End Class
