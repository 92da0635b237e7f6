<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class usrMainDataFileUpdate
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
        Me.tbStep3 = New System.Windows.Forms.TabPage()
        Me.chkImportImages = New System.Windows.Forms.CheckBox()
        Me.gbBrowseImages = New System.Windows.Forms.GroupBox()
        Me.btnBrowseSrcFolder = New System.Windows.Forms.Button()
        Me.btnBrowseUploadsFolder = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtSourceImages = New System.Windows.Forms.TextBox()
        Me.txtUploadsFolder = New System.Windows.Forms.TextBox()
        Me.cmbUpdateOption = New System.Windows.Forms.ComboBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.btnUpdate = New System.Windows.Forms.Button()
        Me.btnBackToStep2 = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.tbStep4 = New System.Windows.Forms.TabPage()
        Me.rtxtDetails = New System.Windows.Forms.RichTextBox()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.btnViewLog = New System.Windows.Forms.Button()
        Me.btnRestart = New System.Windows.Forms.Button()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.lblpbExport = New System.Windows.Forms.Label()
        Me.lblpbCurrentTable = New System.Windows.Forms.Label()
        Me.pbExport = New System.Windows.Forms.ProgressBar()
        Me.splitMain = New System.Windows.Forms.SplitContainer()
        Me.spliterMainHorizantal = New System.Windows.Forms.SplitContainer()
        Me.pnlDescription = New System.Windows.Forms.Panel()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lblStep4Info = New System.Windows.Forms.Label()
        Me.lblStep3Info = New System.Windows.Forms.Label()
        Me.lblStep2Info = New System.Windows.Forms.Label()
        Me.lblStep1Info = New System.Windows.Forms.Label()
        Me.lblStep4Title = New System.Windows.Forms.Label()
        Me.lblStep1Title = New System.Windows.Forms.Label()
        Me.lblStep2Title = New System.Windows.Forms.Label()
        Me.lblStep3Title = New System.Windows.Forms.Label()
        Me.tcMainContainer = New System.Windows.Forms.TabControl()
        Me.tbStep1 = New System.Windows.Forms.TabPage()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.btnNextToStep2 = New System.Windows.Forms.Button()
        Me.tbStep2 = New System.Windows.Forms.TabPage()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.btnNextToStep3 = New System.Windows.Forms.Button()
        Me.btnBackToStep1 = New System.Windows.Forms.Button()
        Me.chkProductOptions = New System.Windows.Forms.CheckBox()
        Me.gbImportProductOptions = New System.Windows.Forms.GroupBox()
        Me.lblProductOptionsDetails = New System.Windows.Forms.Label()
        Me.dgvOptionsSample = New System.Windows.Forms.DataGridView()
        Me.cbOptionsSheets = New System.Windows.Forms.ComboBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.pnlDataSheet = New System.Windows.Forms.Panel()
        Me.cbDataSheets = New System.Windows.Forms.ComboBox()
        Me.dgvProductSample = New System.Windows.Forms.DataGridView()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.lblProductDataDetails = New System.Windows.Forms.Label()
        Me.btnSelectFile = New System.Windows.Forms.Button()
        Me.txtDataFile = New System.Windows.Forms.TextBox()
        Me.usrDestinationDetails = New NorlaZo.usrDatabaseDetails()
        Me.tbStep3.SuspendLayout()
        Me.gbBrowseImages.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.tbStep4.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel5.SuspendLayout()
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
        Me.Panel3.SuspendLayout()
        Me.tbStep2.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.gbImportProductOptions.SuspendLayout()
        CType(Me.dgvOptionsSample, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.pnlDataSheet.SuspendLayout()
        CType(Me.dgvProductSample, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tbStep3
        '
        Me.tbStep3.BackColor = System.Drawing.Color.Transparent
        Me.tbStep3.Controls.Add(Me.chkImportImages)
        Me.tbStep3.Controls.Add(Me.gbBrowseImages)
        Me.tbStep3.Controls.Add(Me.cmbUpdateOption)
        Me.tbStep3.Controls.Add(Me.Label16)
        Me.tbStep3.Controls.Add(Me.Panel4)
        Me.tbStep3.Location = New System.Drawing.Point(4, 25)
        Me.tbStep3.Name = "tbStep3"
        Me.tbStep3.Padding = New System.Windows.Forms.Padding(3)
        Me.tbStep3.Size = New System.Drawing.Size(984, 672)
        Me.tbStep3.TabIndex = 7
        Me.tbStep3.Text = "Step3"
        '
        'chkImportImages
        '
        Me.chkImportImages.AutoSize = True
        Me.chkImportImages.BackColor = System.Drawing.Color.Transparent
        Me.chkImportImages.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkImportImages.Location = New System.Drawing.Point(6, 77)
        Me.chkImportImages.Name = "chkImportImages"
        Me.chkImportImages.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.chkImportImages.Size = New System.Drawing.Size(117, 21)
        Me.chkImportImages.TabIndex = 33
        Me.chkImportImages.Text = "Import Images"
        Me.chkImportImages.UseVisualStyleBackColor = False
        '
        'gbBrowseImages
        '
        Me.gbBrowseImages.Controls.Add(Me.btnBrowseSrcFolder)
        Me.gbBrowseImages.Controls.Add(Me.btnBrowseUploadsFolder)
        Me.gbBrowseImages.Controls.Add(Me.Label3)
        Me.gbBrowseImages.Controls.Add(Me.Label2)
        Me.gbBrowseImages.Controls.Add(Me.txtSourceImages)
        Me.gbBrowseImages.Controls.Add(Me.txtUploadsFolder)
        Me.gbBrowseImages.Enabled = False
        Me.gbBrowseImages.Location = New System.Drawing.Point(0, 81)
        Me.gbBrowseImages.Name = "gbBrowseImages"
        Me.gbBrowseImages.Size = New System.Drawing.Size(438, 145)
        Me.gbBrowseImages.TabIndex = 36
        Me.gbBrowseImages.TabStop = False
        '
        'btnBrowseSrcFolder
        '
        Me.btnBrowseSrcFolder.BackColor = System.Drawing.Color.Transparent
        Me.btnBrowseSrcFolder.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnBrowseSrcFolder.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.btnBrowseSrcFolder.Location = New System.Drawing.Point(335, 48)
        Me.btnBrowseSrcFolder.Name = "btnBrowseSrcFolder"
        Me.btnBrowseSrcFolder.Size = New System.Drawing.Size(74, 21)
        Me.btnBrowseSrcFolder.TabIndex = 2
        Me.btnBrowseSrcFolder.Text = "BROWSE..."
        Me.btnBrowseSrcFolder.UseVisualStyleBackColor = False
        '
        'btnBrowseUploadsFolder
        '
        Me.btnBrowseUploadsFolder.BackColor = System.Drawing.Color.Transparent
        Me.btnBrowseUploadsFolder.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnBrowseUploadsFolder.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.btnBrowseUploadsFolder.Location = New System.Drawing.Point(335, 103)
        Me.btnBrowseUploadsFolder.Name = "btnBrowseUploadsFolder"
        Me.btnBrowseUploadsFolder.Size = New System.Drawing.Size(74, 21)
        Me.btnBrowseUploadsFolder.TabIndex = 5
        Me.btnBrowseUploadsFolder.Text = "BROWSE..."
        Me.btnBrowseUploadsFolder.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(15, 24)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(203, 17)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Images to Import Folder - Source"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(15, 80)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(217, 17)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Norlevia 'Images' Folder - Destination"
        '
        'txtSourceImages
        '
        Me.txtSourceImages.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtSourceImages.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSourceImages.Location = New System.Drawing.Point(18, 48)
        Me.txtSourceImages.Name = "txtSourceImages"
        Me.txtSourceImages.Size = New System.Drawing.Size(321, 18)
        Me.txtSourceImages.TabIndex = 1
        '
        'txtUploadsFolder
        '
        Me.txtUploadsFolder.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtUploadsFolder.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUploadsFolder.Location = New System.Drawing.Point(18, 104)
        Me.txtUploadsFolder.Name = "txtUploadsFolder"
        Me.txtUploadsFolder.Size = New System.Drawing.Size(321, 18)
        Me.txtUploadsFolder.TabIndex = 4
        '
        'cmbUpdateOption
        '
        Me.cmbUpdateOption.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbUpdateOption.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbUpdateOption.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbUpdateOption.FormattingEnabled = True
        Me.cmbUpdateOption.Items.AddRange(New Object() {"<SELECT IMPORT OPTION>", "Add imported data to existing data and ignore duplicates", "Add imported data to existing data and update duplicates", "Clear all product data first then import data", "Update products and versions but skip categories"})
        Me.cmbUpdateOption.Location = New System.Drawing.Point(115, 34)
        Me.cmbUpdateOption.Name = "cmbUpdateOption"
        Me.cmbUpdateOption.Size = New System.Drawing.Size(321, 25)
        Me.cmbUpdateOption.TabIndex = 30
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(11, 35)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(98, 17)
        Me.Label16.TabIndex = 25
        Me.Label16.Text = "Update Option:"
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Transparent
        Me.Panel4.Controls.Add(Me.btnUpdate)
        Me.Panel4.Controls.Add(Me.btnBackToStep2)
        Me.Panel4.Location = New System.Drawing.Point(0, 241)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(377, 58)
        Me.Panel4.TabIndex = 22
        '
        'btnUpdate
        '
        Me.btnUpdate.BackColor = System.Drawing.Color.Gray
        Me.btnUpdate.Enabled = False
        Me.btnUpdate.FlatAppearance.BorderSize = 0
        Me.btnUpdate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnUpdate.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnUpdate.ForeColor = System.Drawing.Color.White
        Me.btnUpdate.Location = New System.Drawing.Point(130, 0)
        Me.btnUpdate.Margin = New System.Windows.Forms.Padding(0)
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.Size = New System.Drawing.Size(120, 40)
        Me.btnUpdate.TabIndex = 0
        Me.btnUpdate.Text = "&UPDATE"
        Me.btnUpdate.UseVisualStyleBackColor = False
        '
        'btnBackToStep2
        '
        Me.btnBackToStep2.BackColor = System.Drawing.Color.Gray
        Me.btnBackToStep2.FlatAppearance.BorderSize = 0
        Me.btnBackToStep2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnBackToStep2.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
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
        Me.tbStep4.Controls.Add(Me.rtxtDetails)
        Me.tbStep4.Controls.Add(Me.Panel6)
        Me.tbStep4.Controls.Add(Me.Panel5)
        Me.tbStep4.Location = New System.Drawing.Point(4, 25)
        Me.tbStep4.Name = "tbStep4"
        Me.tbStep4.Padding = New System.Windows.Forms.Padding(3)
        Me.tbStep4.Size = New System.Drawing.Size(984, 672)
        Me.tbStep4.TabIndex = 8
        Me.tbStep4.Text = "Step4"
        Me.tbStep4.UseVisualStyleBackColor = True
        '
        'rtxtDetails
        '
        Me.rtxtDetails.BackColor = System.Drawing.SystemColors.Window
        Me.rtxtDetails.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.rtxtDetails.Location = New System.Drawing.Point(0, 97)
        Me.rtxtDetails.Name = "rtxtDetails"
        Me.rtxtDetails.ReadOnly = True
        Me.rtxtDetails.Size = New System.Drawing.Size(672, 182)
        Me.rtxtDetails.TabIndex = 24
        Me.rtxtDetails.Text = ""
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.Transparent
        Me.Panel6.Controls.Add(Me.btnViewLog)
        Me.Panel6.Controls.Add(Me.btnRestart)
        Me.Panel6.Location = New System.Drawing.Point(0, 311)
        Me.Panel6.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(586, 59)
        Me.Panel6.TabIndex = 23
        '
        'btnViewLog
        '
        Me.btnViewLog.BackColor = System.Drawing.Color.Gray
        Me.btnViewLog.Enabled = False
        Me.btnViewLog.FlatAppearance.BorderSize = 0
        Me.btnViewLog.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnViewLog.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnViewLog.ForeColor = System.Drawing.Color.White
        Me.btnViewLog.Location = New System.Drawing.Point(133, 0)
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
        Me.btnRestart.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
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
        Me.Panel5.Controls.Add(Me.lblpbExport)
        Me.Panel5.Controls.Add(Me.lblpbCurrentTable)
        Me.Panel5.Controls.Add(Me.pbExport)
        Me.Panel5.Location = New System.Drawing.Point(1, 32)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(742, 59)
        Me.Panel5.TabIndex = 16
        '
        'lblpbExport
        '
        Me.lblpbExport.AutoSize = True
        Me.lblpbExport.BackColor = System.Drawing.Color.Transparent
        Me.lblpbExport.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.lblpbExport.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblpbExport.Location = New System.Drawing.Point(-1, 10)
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
        Me.pbExport.Location = New System.Drawing.Point(5, 32)
        Me.pbExport.Name = "pbExport"
        Me.pbExport.Size = New System.Drawing.Size(666, 10)
        Me.pbExport.Step = 1
        Me.pbExport.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.pbExport.TabIndex = 4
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
        Me.splitMain.Size = New System.Drawing.Size(1002, 1000)
        Me.splitMain.SplitterDistance = 272
        Me.splitMain.TabIndex = 20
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
        Me.spliterMainHorizantal.Panel1.Controls.Add(Me.pnlDescription)
        '
        'spliterMainHorizantal.Panel2
        '
        Me.spliterMainHorizantal.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.spliterMainHorizantal.Panel2.Controls.Add(Me.Panel1)
        Me.spliterMainHorizantal.Panel2.Controls.Add(Me.tcMainContainer)
        Me.spliterMainHorizantal.Size = New System.Drawing.Size(1002, 1000)
        Me.spliterMainHorizantal.SplitterDistance = 79
        Me.spliterMainHorizantal.TabIndex = 17
        '
        'pnlDescription
        '
        Me.pnlDescription.BackColor = System.Drawing.Color.Transparent
        Me.pnlDescription.Controls.Add(Me.Label6)
        Me.pnlDescription.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlDescription.Location = New System.Drawing.Point(0, 0)
        Me.pnlDescription.Name = "pnlDescription"
        Me.pnlDescription.Size = New System.Drawing.Size(1002, 92)
        Me.pnlDescription.TabIndex = 16
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Segoe UI Light", 21.75!)
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(0, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Padding = New System.Windows.Forms.Padding(0, 20, 0, 0)
        Me.Label6.Size = New System.Drawing.Size(304, 60)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "Import CSV or Excel file"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Controls.Add(Me.lblStep4Info)
        Me.Panel1.Controls.Add(Me.lblStep3Info)
        Me.Panel1.Controls.Add(Me.lblStep2Info)
        Me.Panel1.Controls.Add(Me.lblStep1Info)
        Me.Panel1.Controls.Add(Me.lblStep4Title)
        Me.Panel1.Controls.Add(Me.lblStep1Title)
        Me.Panel1.Controls.Add(Me.lblStep2Title)
        Me.Panel1.Controls.Add(Me.lblStep3Title)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1002, 110)
        Me.Panel1.TabIndex = 10
        '
        'lblStep4Info
        '
        Me.lblStep4Info.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblStep4Info.ForeColor = System.Drawing.Color.ForestGreen
        Me.lblStep4Info.Location = New System.Drawing.Point(498, 60)
        Me.lblStep4Info.Name = "lblStep4Info"
        Me.lblStep4Info.Size = New System.Drawing.Size(160, 50)
        Me.lblStep4Info.TabIndex = 13
        Me.lblStep4Info.Text = "✔ Transfer complete"
        Me.lblStep4Info.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblStep3Info
        '
        Me.lblStep3Info.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblStep3Info.ForeColor = System.Drawing.Color.ForestGreen
        Me.lblStep3Info.Location = New System.Drawing.Point(332, 60)
        Me.lblStep3Info.Name = "lblStep3Info"
        Me.lblStep3Info.Size = New System.Drawing.Size(160, 50)
        Me.lblStep3Info.TabIndex = 12
        Me.lblStep3Info.Text = "✔ Import order-related data"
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
        'lblStep4Title
        '
        Me.lblStep4Title.BackColor = System.Drawing.Color.Transparent
        Me.lblStep4Title.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lblStep4Title.ForeColor = System.Drawing.Color.Silver
        Me.lblStep4Title.Location = New System.Drawing.Point(498, 0)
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
        Me.lblStep1Title.Tag = "Step 1" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Destination Database"
        Me.lblStep1Title.Text = "⇒ Step 1" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Destination Database"
        Me.lblStep1Title.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblStep2Title
        '
        Me.lblStep2Title.BackColor = System.Drawing.Color.Transparent
        Me.lblStep2Title.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lblStep2Title.ForeColor = System.Drawing.Color.Silver
        Me.lblStep2Title.Location = New System.Drawing.Point(166, 0)
        Me.lblStep2Title.Name = "lblStep2Title"
        Me.lblStep2Title.Size = New System.Drawing.Size(160, 60)
        Me.lblStep2Title.TabIndex = 4
        Me.lblStep2Title.Tag = "Step 2" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " Data File To Import"
        Me.lblStep2Title.Text = "Step 2" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " Data File To Import"
        Me.lblStep2Title.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblStep3Title
        '
        Me.lblStep3Title.BackColor = System.Drawing.Color.Transparent
        Me.lblStep3Title.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lblStep3Title.ForeColor = System.Drawing.Color.Silver
        Me.lblStep3Title.Location = New System.Drawing.Point(332, 0)
        Me.lblStep3Title.Name = "lblStep3Title"
        Me.lblStep3Title.Size = New System.Drawing.Size(160, 60)
        Me.lblStep3Title.TabIndex = 5
        Me.lblStep3Title.Tag = "Step 3" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Update Options"
        Me.lblStep3Title.Text = "Step 3" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Update Options"
        Me.lblStep3Title.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tcMainContainer
        '
        Me.tcMainContainer.Appearance = System.Windows.Forms.TabAppearance.FlatButtons
        Me.tcMainContainer.Controls.Add(Me.tbStep1)
        Me.tcMainContainer.Controls.Add(Me.tbStep2)
        Me.tcMainContainer.Controls.Add(Me.tbStep3)
        Me.tcMainContainer.Controls.Add(Me.tbStep4)
        Me.tcMainContainer.Location = New System.Drawing.Point(-4, 97)
        Me.tcMainContainer.Name = "tcMainContainer"
        Me.tcMainContainer.SelectedIndex = 0
        Me.tcMainContainer.Size = New System.Drawing.Size(992, 701)
        Me.tcMainContainer.TabIndex = 2
        '
        'tbStep1
        '
        Me.tbStep1.Controls.Add(Me.Panel3)
        Me.tbStep1.Controls.Add(Me.usrDestinationDetails)
        Me.tbStep1.Location = New System.Drawing.Point(4, 25)
        Me.tbStep1.Name = "tbStep1"
        Me.tbStep1.Padding = New System.Windows.Forms.Padding(3)
        Me.tbStep1.Size = New System.Drawing.Size(984, 672)
        Me.tbStep1.TabIndex = 6
        Me.tbStep1.Text = "Step1"
        Me.tbStep1.UseVisualStyleBackColor = True
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Transparent
        Me.Panel3.Controls.Add(Me.btnNextToStep2)
        Me.Panel3.Location = New System.Drawing.Point(0, 90)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(360, 46)
        Me.Panel3.TabIndex = 4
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
        Me.btnNextToStep2.Name = "btnNextToStep2"
        Me.btnNextToStep2.Size = New System.Drawing.Size(120, 40)
        Me.btnNextToStep2.TabIndex = 0
        Me.btnNextToStep2.Text = "&NEXT"
        Me.btnNextToStep2.UseVisualStyleBackColor = False
        '
        'tbStep2
        '
        Me.tbStep2.BackColor = System.Drawing.Color.Transparent
        Me.tbStep2.Controls.Add(Me.Panel2)
        Me.tbStep2.Controls.Add(Me.chkProductOptions)
        Me.tbStep2.Controls.Add(Me.gbImportProductOptions)
        Me.tbStep2.Controls.Add(Me.GroupBox1)
        Me.tbStep2.Location = New System.Drawing.Point(4, 25)
        Me.tbStep2.Name = "tbStep2"
        Me.tbStep2.Padding = New System.Windows.Forms.Padding(3)
        Me.tbStep2.Size = New System.Drawing.Size(984, 672)
        Me.tbStep2.TabIndex = 5
        Me.tbStep2.Text = "Step2"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.Panel2.Controls.Add(Me.btnNextToStep3)
        Me.Panel2.Controls.Add(Me.btnBackToStep1)
        Me.Panel2.Location = New System.Drawing.Point(0, 466)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(349, 55)
        Me.Panel2.TabIndex = 1
        '
        'btnNextToStep3
        '
        Me.btnNextToStep3.BackColor = System.Drawing.Color.Gray
        Me.btnNextToStep3.Enabled = False
        Me.btnNextToStep3.FlatAppearance.BorderSize = 0
        Me.btnNextToStep3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnNextToStep3.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNextToStep3.ForeColor = System.Drawing.Color.White
        Me.btnNextToStep3.Location = New System.Drawing.Point(130, 0)
        Me.btnNextToStep3.Margin = New System.Windows.Forms.Padding(0)
        Me.btnNextToStep3.Name = "btnNextToStep3"
        Me.btnNextToStep3.Size = New System.Drawing.Size(120, 40)
        Me.btnNextToStep3.TabIndex = 0
        Me.btnNextToStep3.Text = "NEXT"
        Me.btnNextToStep3.UseVisualStyleBackColor = False
        '
        'btnBackToStep1
        '
        Me.btnBackToStep1.BackColor = System.Drawing.Color.Gray
        Me.btnBackToStep1.FlatAppearance.BorderSize = 0
        Me.btnBackToStep1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnBackToStep1.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBackToStep1.ForeColor = System.Drawing.Color.White
        Me.btnBackToStep1.Location = New System.Drawing.Point(0, 0)
        Me.btnBackToStep1.Margin = New System.Windows.Forms.Padding(0)
        Me.btnBackToStep1.Name = "btnBackToStep1"
        Me.btnBackToStep1.Size = New System.Drawing.Size(120, 40)
        Me.btnBackToStep1.TabIndex = 1
        Me.btnBackToStep1.Text = "&BACK"
        Me.btnBackToStep1.UseVisualStyleBackColor = False
        '
        'chkProductOptions
        '
        Me.chkProductOptions.AutoSize = True
        Me.chkProductOptions.Enabled = False
        Me.chkProductOptions.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.chkProductOptions.Location = New System.Drawing.Point(12, 291)
        Me.chkProductOptions.Name = "chkProductOptions"
        Me.chkProductOptions.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.chkProductOptions.Size = New System.Drawing.Size(170, 21)
        Me.chkProductOptions.TabIndex = 27
        Me.chkProductOptions.Text = "Import Product Options"
        Me.chkProductOptions.UseVisualStyleBackColor = True
        '
        'gbImportProductOptions
        '
        Me.gbImportProductOptions.Controls.Add(Me.lblProductOptionsDetails)
        Me.gbImportProductOptions.Controls.Add(Me.dgvOptionsSample)
        Me.gbImportProductOptions.Controls.Add(Me.cbOptionsSheets)
        Me.gbImportProductOptions.Enabled = False
        Me.gbImportProductOptions.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbImportProductOptions.Location = New System.Drawing.Point(0, 259)
        Me.gbImportProductOptions.Name = "gbImportProductOptions"
        Me.gbImportProductOptions.Size = New System.Drawing.Size(668, 198)
        Me.gbImportProductOptions.TabIndex = 29
        Me.gbImportProductOptions.TabStop = False
        '
        'lblProductOptionsDetails
        '
        Me.lblProductOptionsDetails.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.lblProductOptionsDetails.ForeColor = System.Drawing.Color.Red
        Me.lblProductOptionsDetails.Location = New System.Drawing.Point(6, 156)
        Me.lblProductOptionsDetails.Name = "lblProductOptionsDetails"
        Me.lblProductOptionsDetails.Size = New System.Drawing.Size(648, 35)
        Me.lblProductOptionsDetails.TabIndex = 29
        '
        'dgvOptionsSample
        '
        Me.dgvOptionsSample.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgvOptionsSample.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvOptionsSample.Location = New System.Drawing.Point(9, 71)
        Me.dgvOptionsSample.Name = "dgvOptionsSample"
        Me.dgvOptionsSample.Size = New System.Drawing.Size(645, 82)
        Me.dgvOptionsSample.TabIndex = 28
        '
        'cbOptionsSheets
        '
        Me.cbOptionsSheets.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbOptionsSheets.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbOptionsSheets.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.cbOptionsSheets.FormattingEnabled = True
        Me.cbOptionsSheets.Location = New System.Drawing.Point(350, 30)
        Me.cbOptionsSheets.Name = "cbOptionsSheets"
        Me.cbOptionsSheets.Size = New System.Drawing.Size(214, 25)
        Me.cbOptionsSheets.TabIndex = 2
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.pnlDataSheet)
        Me.GroupBox1.Controls.Add(Me.dgvProductSample)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.lblProductDataDetails)
        Me.GroupBox1.Controls.Add(Me.btnSelectFile)
        Me.GroupBox1.Controls.Add(Me.txtDataFile)
        Me.GroupBox1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(0, 24)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(668, 218)
        Me.GroupBox1.TabIndex = 28
        Me.GroupBox1.TabStop = False
        '
        'pnlDataSheet
        '
        Me.pnlDataSheet.Controls.Add(Me.cbDataSheets)
        Me.pnlDataSheet.Location = New System.Drawing.Point(418, 21)
        Me.pnlDataSheet.Name = "pnlDataSheet"
        Me.pnlDataSheet.Size = New System.Drawing.Size(236, 62)
        Me.pnlDataSheet.TabIndex = 28
        Me.pnlDataSheet.Visible = False
        '
        'cbDataSheets
        '
        Me.cbDataSheets.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbDataSheets.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbDataSheets.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.cbDataSheets.FormattingEnabled = True
        Me.cbDataSheets.Location = New System.Drawing.Point(3, 31)
        Me.cbDataSheets.Name = "cbDataSheets"
        Me.cbDataSheets.Size = New System.Drawing.Size(214, 25)
        Me.cbDataSheets.TabIndex = 2
        '
        'dgvProductSample
        '
        Me.dgvProductSample.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgvProductSample.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvProductSample.Location = New System.Drawing.Point(9, 89)
        Me.dgvProductSample.Name = "dgvProductSample"
        Me.dgvProductSample.Size = New System.Drawing.Size(645, 82)
        Me.dgvProductSample.TabIndex = 27
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(6, 28)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(212, 17)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "Select a CSV or Excel File to import"
        '
        'lblProductDataDetails
        '
        Me.lblProductDataDetails.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProductDataDetails.ForeColor = System.Drawing.Color.Red
        Me.lblProductDataDetails.Location = New System.Drawing.Point(9, 177)
        Me.lblProductDataDetails.Name = "lblProductDataDetails"
        Me.lblProductDataDetails.Size = New System.Drawing.Size(645, 35)
        Me.lblProductDataDetails.TabIndex = 24
        '
        'btnSelectFile
        '
        Me.btnSelectFile.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSelectFile.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.btnSelectFile.Location = New System.Drawing.Point(289, 53)
        Me.btnSelectFile.Name = "btnSelectFile"
        Me.btnSelectFile.Size = New System.Drawing.Size(74, 21)
        Me.btnSelectFile.TabIndex = 23
        Me.btnSelectFile.Text = "BROWSE..."
        Me.btnSelectFile.UseVisualStyleBackColor = True
        '
        'txtDataFile
        '
        Me.txtDataFile.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtDataFile.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDataFile.Location = New System.Drawing.Point(9, 53)
        Me.txtDataFile.Name = "txtDataFile"
        Me.txtDataFile.Size = New System.Drawing.Size(286, 18)
        Me.txtDataFile.TabIndex = 22
        '
        'usrDestinationDetails
        '
        Me.usrDestinationDetails.BackColor = System.Drawing.Color.Transparent
        Me.usrDestinationDetails.FendeviaConnection = False
        Me.usrDestinationDetails.FendeviaTablePrefix = "1"
        Me.usrDestinationDetails.ConnectionName = Nothing
        Me.usrDestinationDetails.ConnectionType = "Norlevia Database (Destination)"
        Me.usrDestinationDetails.DatabaseName = ""
        Me.usrDestinationDetails.DatabaseType = "SQL Server"
        Me.usrDestinationDetails.Description = ""
        Me.usrDestinationDetails.IsTestedSuccessfully = False
        Me.usrDestinationDetails.Location = New System.Drawing.Point(0, 6)
        Me.usrDestinationDetails.Name = "usrDestinationDetails"
        Me.usrDestinationDetails.Password = ""
        Me.usrDestinationDetails.Port = 1433
        Me.usrDestinationDetails.ServerName = ""
        Me.usrDestinationDetails.Size = New System.Drawing.Size(643, 101)
        Me.usrDestinationDetails.SQLServerOnly = True
        Me.usrDestinationDetails.TabIndex = 5
        Me.usrDestinationDetails.UserName = ""
        Me.usrDestinationDetails.UseUserInstance = False
        Me.usrDestinationDetails.UseWindowsAuthentication = False
        '
        'usrMainDataFileUpdate
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.splitMain)
        Me.Name = "usrMainDataFileUpdate"
        Me.Size = New System.Drawing.Size(1002, 1000)
        Me.tbStep3.ResumeLayout(False)
        Me.tbStep3.PerformLayout()
        Me.gbBrowseImages.ResumeLayout(False)
        Me.gbBrowseImages.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.tbStep4.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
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
        Me.Panel3.ResumeLayout(False)
        Me.tbStep2.ResumeLayout(False)
        Me.tbStep2.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.gbImportProductOptions.ResumeLayout(False)
        CType(Me.dgvOptionsSample, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.pnlDataSheet.ResumeLayout(False)
        CType(Me.dgvProductSample, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents btnBackToStep1 As System.Windows.Forms.Button
    Friend WithEvents btnBackToStep2 As System.Windows.Forms.Button
    Friend WithEvents btnBrowseSrcFolder As System.Windows.Forms.Button
    Friend WithEvents btnBrowseUploadsFolder As System.Windows.Forms.Button
    Friend WithEvents btnSelectFile As System.Windows.Forms.Button
    Friend WithEvents lblpbExport As System.Windows.Forms.Label
    Friend WithEvents pnlDescription As System.Windows.Forms.Panel
    Friend WithEvents rtxtDetails As System.Windows.Forms.RichTextBox
    Friend WithEvents splitMain As System.Windows.Forms.SplitContainer
    Friend WithEvents spliterMainHorizantal As System.Windows.Forms.SplitContainer
End Class
