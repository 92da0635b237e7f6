<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmNorleviaLanguage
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmNorleviaLanguage))
        Me.PnlDescription = New System.Windows.Forms.Panel
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.DgvSample = New System.Windows.Forms.DataGridView
        Me.GrpDatabase = New System.Windows.Forms.GroupBox
        Me.UsrNorleviaDbDetails = New DatabaseConnectionControl
        Me.GbBrowseWebConfig = New System.Windows.Forms.GroupBox
        Me.TxtLanguageFile = New System.Windows.Forms.TextBox
        Me.BtnBrowseLanguageFile = New System.Windows.Forms.Button
        Me.CbSheets = New System.Windows.Forms.ComboBox
        Me.DlgOpen = New System.Windows.Forms.OpenFileDialog
        Me.GrpWorkingSheet = New System.Windows.Forms.GroupBox
        Me.GrpMapping = New System.Windows.Forms.GroupBox
        Me.CbLsDescription = New System.Windows.Forms.ComboBox
        Me.LblLsDescription = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.CbLsValue = New System.Windows.Forms.ComboBox
        Me.CbLsName = New System.Windows.Forms.ComboBox
        Me.CbFrontBack = New System.Windows.Forms.ComboBox
        Me.LblLsValue = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.GrpImportOrExport = New System.Windows.Forms.GroupBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.CbLanguage = New System.Windows.Forms.ComboBox
        Me.RbtnExportXls = New System.Windows.Forms.RadioButton
        Me.RbtnImportXls = New System.Windows.Forms.RadioButton
        Me.Spliter = New System.Windows.Forms.SplitContainer
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.TxtSaveAs = New System.Windows.Forms.TextBox
        Me.BtnSaveFile = New System.Windows.Forms.Button
        Me.BtnImportExport = New System.Windows.Forms.Button
        Me.TcMainContainer = New System.Windows.Forms.TabControl
        Me.TbMain = New System.Windows.Forms.TabPage
        Me.TbProcess = New System.Windows.Forms.TabPage
        Me.LnkLogFile = New System.Windows.Forms.LinkLabel
        Me.PbProcess = New System.Windows.Forms.ProgressBar
        Me.BtnErrorsP2 = New System.Windows.Forms.Button
        Me.BtnMainP2 = New System.Windows.Forms.Button
        Me.RtxtDetails = New System.Windows.Forms.RichTextBox
        Me.BtnReportP2 = New System.Windows.Forms.Button
        Me.LblpbExport = New System.Windows.Forms.Label
        Me.TbErrors = New System.Windows.Forms.TabPage
        Me.BtnSummaryP3 = New System.Windows.Forms.Button
        Me.BtnMainP3 = New System.Windows.Forms.Button
        Me.ListErrors = New System.Windows.Forms.ListBox
        Me.RtxtErrors = New System.Windows.Forms.RichTextBox
        Me.Tmr = New System.Windows.Forms.Timer(Me.components)
        Me.DlgSave = New System.Windows.Forms.SaveFileDialog
        Me.PnlDescription.SuspendLayout()
        CType(Me.DgvSample, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GrpDatabase.SuspendLayout()
        Me.GbBrowseWebConfig.SuspendLayout()
        Me.GrpWorkingSheet.SuspendLayout()
        Me.GrpMapping.SuspendLayout()
        Me.GrpImportOrExport.SuspendLayout()
        Me.Spliter.Panel1.SuspendLayout()
        Me.Spliter.Panel2.SuspendLayout()
        Me.Spliter.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.TcMainContainer.SuspendLayout()
        Me.TbMain.SuspendLayout()
        Me.TbProcess.SuspendLayout()
        Me.TbErrors.SuspendLayout()
        Me.SuspendLayout()
        '
        'PnlDescription
        '
        Me.PnlDescription.BackColor = System.Drawing.Color.White
        Me.PnlDescription.Controls.Add(Me.Label6)
        Me.PnlDescription.Controls.Add(Me.Label8)
        Me.PnlDescription.Dock = System.Windows.Forms.DockStyle.Top
        Me.PnlDescription.Location = New System.Drawing.Point(0, 0)
        Me.PnlDescription.Name = "pnlDescription"
        Me.PnlDescription.Size = New System.Drawing.Size(686, 71)
        Me.PnlDescription.TabIndex = 17
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(11, 9)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(207, 15)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "Import/Export Norlevia Languages"
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(11, 29)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(569, 36)
        Me.Label8.TabIndex = 10
        Me.Label8.Text = "Use this test to export Norlevia Language entries to spreadsheet file, or use an i" & _
            "mport from an excel spreadsheet to import new Language entires into Norlevia."
        '
        'DgvSample
        '
        Me.DgvSample.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgvSample.Location = New System.Drawing.Point(13, 79)
        Me.DgvSample.Name = "dgvSample"
        Me.DgvSample.Size = New System.Drawing.Size(638, 127)
        Me.DgvSample.TabIndex = 19
        '
        'GrpDatabase
        '
        Me.GrpDatabase.Controls.Add(Me.UsrNorleviaDbDetails)
        Me.GrpDatabase.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.GrpDatabase.Location = New System.Drawing.Point(0, 0)
        Me.GrpDatabase.Name = "grpDatabase"
        Me.GrpDatabase.Size = New System.Drawing.Size(669, 151)
        Me.GrpDatabase.TabIndex = 20
        Me.GrpDatabase.TabStop = False
        Me.GrpDatabase.Text = "Norlevia database"
        '
        'UsrNorleviaDbDetails
        '
        Me.UsrNorleviaDbDetails.BackColor = System.Drawing.Color.Transparent
        Me.UsrNorleviaDbDetails.SetDatabaseName(String.Empty)
        Me.UsrNorleviaDbDetails.SetDatabaseType("SqlAuthentication")
        Me.UsrNorleviaDbDetails.Location = New System.Drawing.Point(13, -23)
        Me.UsrNorleviaDbDetails.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.UsrNorleviaDbDetails.Name = "usrNorleviaDBDetails"
        Me.UsrNorleviaDbDetails.SetPassword(String.Empty)
        Me.UsrNorleviaDbDetails.SetPort(1433)
        Me.UsrNorleviaDbDetails.SetServerName(String.Empty)
        Me.UsrNorleviaDbDetails.Size = New System.Drawing.Size(650, 170)
        Me.UsrNorleviaDbDetails.SetFileDatabase(True)
        Me.UsrNorleviaDbDetails.TabIndex = 0
        Me.UsrNorleviaDbDetails.SetUserName(String.Empty)
        Me.UsrNorleviaDbDetails.SetUserInstance(False)
        Me.UsrNorleviaDbDetails.SetUseWindowsAuth(False)
        '
        'GbBrowseWebConfig
        '
        Me.GbBrowseWebConfig.BackColor = System.Drawing.SystemColors.Control
        Me.GbBrowseWebConfig.Controls.Add(Me.TxtLanguageFile)
        Me.GbBrowseWebConfig.Controls.Add(Me.BtnBrowseLanguageFile)
        Me.GbBrowseWebConfig.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GbBrowseWebConfig.Location = New System.Drawing.Point(4, 5)
        Me.GbBrowseWebConfig.Name = "gbBrowseWebConfig"
        Me.GbBrowseWebConfig.Size = New System.Drawing.Size(389, 47)
        Me.GbBrowseWebConfig.TabIndex = 21
        Me.GbBrowseWebConfig.TabStop = False
        Me.GbBrowseWebConfig.Text = "Browse for translation file"
        '
        'TxtLanguageFile
        '
        Me.TxtLanguageFile.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtLanguageFile.Location = New System.Drawing.Point(26, 19)
        Me.TxtLanguageFile.Name = "txtLanguageFile"
        Me.TxtLanguageFile.Size = New System.Drawing.Size(283, 20)
        Me.TxtLanguageFile.TabIndex = 0
        '
        'BtnBrowseLanguageFile
        '
        Me.BtnBrowseLanguageFile.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnBrowseLanguageFile.Location = New System.Drawing.Point(315, 17)
        Me.BtnBrowseLanguageFile.Name = "btnBrowseLanguageFile"
        Me.BtnBrowseLanguageFile.Size = New System.Drawing.Size(57, 23)
        Me.BtnBrowseLanguageFile.TabIndex = 1
        Me.BtnBrowseLanguageFile.Text = "Browse"
        Me.BtnBrowseLanguageFile.UseVisualStyleBackColor = True
        '
        'CbSheets
        '
        Me.CbSheets.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CbSheets.FormattingEnabled = True
        Me.CbSheets.Location = New System.Drawing.Point(19, 19)
        Me.CbSheets.Name = "cbSheets"
        Me.CbSheets.Size = New System.Drawing.Size(238, 21)
        Me.CbSheets.TabIndex = 2
        '
        'DlgOpen
        '
        Me.DlgOpen.DefaultExt = "xls"
        '
        'GrpWorkingSheet
        '
        Me.GrpWorkingSheet.BackColor = System.Drawing.SystemColors.Control
        Me.GrpWorkingSheet.Controls.Add(Me.CbSheets)
        Me.GrpWorkingSheet.Enabled = False
        Me.GrpWorkingSheet.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GrpWorkingSheet.Location = New System.Drawing.Point(391, 5)
        Me.GrpWorkingSheet.Name = "grpWorkingSheet"
        Me.GrpWorkingSheet.Size = New System.Drawing.Size(274, 47)
        Me.GrpWorkingSheet.TabIndex = 22
        Me.GrpWorkingSheet.TabStop = False
        Me.GrpWorkingSheet.Text = "Select working sheet"
        '
        'GrpMapping
        '
        Me.GrpMapping.BackColor = System.Drawing.SystemColors.Control
        Me.GrpMapping.Controls.Add(Me.CbLsDescription)
        Me.GrpMapping.Controls.Add(Me.LblLsDescription)
        Me.GrpMapping.Controls.Add(Me.Label4)
        Me.GrpMapping.Controls.Add(Me.CbLsValue)
        Me.GrpMapping.Controls.Add(Me.CbLsName)
        Me.GrpMapping.Controls.Add(Me.CbFrontBack)
        Me.GrpMapping.Controls.Add(Me.LblLsValue)
        Me.GrpMapping.Controls.Add(Me.DgvSample)
        Me.GrpMapping.Controls.Add(Me.Label2)
        Me.GrpMapping.Controls.Add(Me.Label1)
        Me.GrpMapping.Enabled = False
        Me.GrpMapping.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GrpMapping.Location = New System.Drawing.Point(-1, 58)
        Me.GrpMapping.Name = "grpMapping"
        Me.GrpMapping.Size = New System.Drawing.Size(668, 214)
        Me.GrpMapping.TabIndex = 23
        Me.GrpMapping.TabStop = False
        Me.GrpMapping.Text = "Column mapping"
        '
        'CbLsDescription
        '
        Me.CbLsDescription.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CbLsDescription.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbLsDescription.FormattingEnabled = True
        Me.CbLsDescription.Location = New System.Drawing.Point(489, 32)
        Me.CbLsDescription.Name = "cbLSDescription"
        Me.CbLsDescription.Size = New System.Drawing.Size(162, 21)
        Me.CbLsDescription.TabIndex = 22
        '
        'LblLsDescription
        '
        Me.LblLsDescription.AutoSize = True
        Me.LblLsDescription.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblLsDescription.Location = New System.Drawing.Point(486, 16)
        Me.LblLsDescription.Name = "lblLSDescription"
        Me.LblLsDescription.Size = New System.Drawing.Size(101, 13)
        Me.LblLsDescription.TabIndex = 21
        Me.LblLsDescription.Text = "Language String Description"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(10, 61)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(71, 13)
        Me.Label4.TabIndex = 20
        Me.Label4.Text = "Language Key"
        '
        'CbLsValue
        '
        Me.CbLsValue.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CbLsValue.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbLsValue.FormattingEnabled = True
        Me.CbLsValue.Location = New System.Drawing.Point(310, 32)
        Me.CbLsValue.Name = "cbLSValue"
        Me.CbLsValue.Size = New System.Drawing.Size(172, 21)
        Me.CbLsValue.TabIndex = 5
        '
        'CbLsName
        '
        Me.CbLsName.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CbLsName.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbLsName.FormattingEnabled = True
        Me.CbLsName.Location = New System.Drawing.Point(161, 32)
        Me.CbLsName.Name = "cbLSName"
        Me.CbLsName.Size = New System.Drawing.Size(142, 21)
        Me.CbLsName.TabIndex = 4
        '
        'CbFrontBack
        '
        Me.CbFrontBack.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CbFrontBack.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbFrontBack.FormattingEnabled = True
        Me.CbFrontBack.Location = New System.Drawing.Point(13, 32)
        Me.CbFrontBack.Name = "cbFrontBack"
        Me.CbFrontBack.Size = New System.Drawing.Size(142, 21)
        Me.CbFrontBack.TabIndex = 3
        '
        'LblLsValue
        '
        Me.LblLsValue.AutoSize = True
        Me.LblLsValue.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblLsValue.Location = New System.Drawing.Point(307, 16)
        Me.LblLsValue.Name = "lblLSValue"
        Me.LblLsValue.Size = New System.Drawing.Size(75, 13)
        Me.LblLsValue.TabIndex = 2
        Me.LblLsValue.Text = "Language String"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(158, 15)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(76, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Front/Back End"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(10, 17)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(102, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "CONTENT SAMPLE"
        '
        'GrpImportOrExport
        '
        Me.GrpImportOrExport.BackColor = System.Drawing.SystemColors.Control
        Me.GrpImportOrExport.Controls.Add(Me.Label5)
        Me.GrpImportOrExport.Controls.Add(Me.CbLanguage)
        Me.GrpImportOrExport.Controls.Add(Me.RbtnExportXls)
        Me.GrpImportOrExport.Controls.Add(Me.RbtnImportXls)
        Me.GrpImportOrExport.Enabled = False
        Me.GrpImportOrExport.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GrpImportOrExport.Location = New System.Drawing.Point(0, 158)
        Me.GrpImportOrExport.Name = "grpImportOrExport"
        Me.GrpImportOrExport.Size = New System.Drawing.Size(669, 46)
        Me.GrpImportOrExport.TabIndex = 22
        Me.GrpImportOrExport.TabStop = False
        Me.GrpImportOrExport.Text = "Choose one"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(381, 21)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(89, 13)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "Select Language"
        '
        'CbLanguage
        '
        Me.CbLanguage.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CbLanguage.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbLanguage.FormattingEnabled = True
        Me.CbLanguage.Location = New System.Drawing.Point(476, 18)
        Me.CbLanguage.Name = "cbLanguage"
        Me.CbLanguage.Size = New System.Drawing.Size(176, 21)
        Me.CbLanguage.TabIndex = 3
        '
        'RbtnExportXls
        '
        Me.RbtnExportXls.AutoSize = True
        Me.RbtnExportXls.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RbtnExportXls.Location = New System.Drawing.Point(209, 19)
        Me.RbtnExportXls.Name = "rbtnExportXls"
        Me.RbtnExportXls.Size = New System.Drawing.Size(113, 17)
        Me.RbtnExportXls.TabIndex = 1
        Me.RbtnExportXls.Text = "Export to Excel File"
        Me.RbtnExportXls.UseVisualStyleBackColor = True
        '
        'RbtnImportXls
        '
        Me.RbtnImportXls.AutoSize = True
        Me.RbtnImportXls.Checked = True
        Me.RbtnImportXls.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RbtnImportXls.Location = New System.Drawing.Point(28, 19)
        Me.RbtnImportXls.Name = "rbtnImportXls"
        Me.RbtnImportXls.Size = New System.Drawing.Size(122, 17)
        Me.RbtnImportXls.TabIndex = 0
        Me.RbtnImportXls.TabStop = True
        Me.RbtnImportXls.Text = "Import from Excel File"
        Me.RbtnImportXls.UseVisualStyleBackColor = True
        '
        'Spliter
        '
        Me.Spliter.Enabled = False
        Me.Spliter.Location = New System.Drawing.Point(4, 205)
        Me.Spliter.Name = "spliter"
        Me.Spliter.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'Spliter.Panel1
        '
        Me.Spliter.Panel1.Controls.Add(Me.GrpMapping)
        Me.Spliter.Panel1.Controls.Add(Me.GbBrowseWebConfig)
        Me.Spliter.Panel1.Controls.Add(Me.GrpWorkingSheet)
        '
        'Spliter.Panel2
        '
        Me.Spliter.Panel2.Controls.Add(Me.GroupBox4)
        Me.Spliter.Size = New System.Drawing.Size(668, 278)
        Me.Spliter.SplitterDistance = 172
        Me.Spliter.TabIndex = 24
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox4.Controls.Add(Me.TxtSaveAs)
        Me.GroupBox4.Controls.Add(Me.BtnSaveFile)
        Me.GroupBox4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(4, 5)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(644, 55)
        Me.GroupBox4.TabIndex = 23
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Save As"
        '
        'TxtSaveAs
        '
        Me.TxtSaveAs.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtSaveAs.Location = New System.Drawing.Point(26, 23)
        Me.TxtSaveAs.Name = "txtSaveAs"
        Me.TxtSaveAs.Size = New System.Drawing.Size(289, 20)
        Me.TxtSaveAs.TabIndex = 0
        '
        'BtnSaveFile
        '
        Me.BtnSaveFile.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSaveFile.Location = New System.Drawing.Point(323, 21)
        Me.BtnSaveFile.Name = "btnSaveFile"
        Me.BtnSaveFile.Size = New System.Drawing.Size(57, 23)
        Me.BtnSaveFile.TabIndex = 1
        Me.BtnSaveFile.Text = "Browse"
        Me.BtnSaveFile.UseVisualStyleBackColor = True
        '
        'BtnImportExport
        '
        Me.BtnImportExport.Enabled = False
        Me.BtnImportExport.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.BtnImportExport.Location = New System.Drawing.Point(558, 483)
        Me.BtnImportExport.Name = "btnImportExport"
        Me.BtnImportExport.Size = New System.Drawing.Size(94, 33)
        Me.BtnImportExport.TabIndex = 25
        Me.BtnImportExport.Text = "go"
        Me.BtnImportExport.UseVisualStyleBackColor = True
        '
        'TcMainContainer
        '
        Me.TcMainContainer.Appearance = System.Windows.Forms.TabAppearance.FlatButtons
        Me.TcMainContainer.Controls.Add(Me.TbMain)
        Me.TcMainContainer.Controls.Add(Me.TbProcess)
        Me.TcMainContainer.Controls.Add(Me.TbErrors)
        Me.TcMainContainer.Location = New System.Drawing.Point(6, 77)
        Me.TcMainContainer.Name = "tcMainContainer"
        Me.TcMainContainer.SelectedIndex = 0
        Me.TcMainContainer.Size = New System.Drawing.Size(680, 557)
        Me.TcMainContainer.TabIndex = 26
        '
        'TbMain
        '
        Me.TbMain.Controls.Add(Me.GrpDatabase)
        Me.TbMain.Controls.Add(Me.BtnImportExport)
        Me.TbMain.Controls.Add(Me.GrpImportOrExport)
        Me.TbMain.Controls.Add(Me.Spliter)
        Me.TbMain.Location = New System.Drawing.Point(4, 25)
        Me.TbMain.Name = "tbMain"
        Me.TbMain.Padding = New System.Windows.Forms.Padding(3)
        Me.TbMain.Size = New System.Drawing.Size(672, 528)
        Me.TbMain.TabIndex = 0
        Me.TbMain.Text = "STEP 1"
        Me.TbMain.UseVisualStyleBackColor = True
        '
        'TbProcess
        '
        Me.TbProcess.Controls.Add(Me.LnkLogFile)
        Me.TbProcess.Controls.Add(Me.PbProcess)
        Me.TbProcess.Controls.Add(Me.BtnErrorsP2)
        Me.TbProcess.Controls.Add(Me.BtnMainP2)
        Me.TbProcess.Controls.Add(Me.RtxtDetails)
        Me.TbProcess.Controls.Add(Me.BtnReportP2)
        Me.TbProcess.Controls.Add(Me.LblpbExport)
        Me.TbProcess.Location = New System.Drawing.Point(4, 25)
        Me.TbProcess.Name = "tbProcess"
        Me.TbProcess.Padding = New System.Windows.Forms.Padding(3)
        Me.TbProcess.Size = New System.Drawing.Size(672, 528)
        Me.TbProcess.TabIndex = 1
        Me.TbProcess.Text = "STEP 2"
        Me.TbProcess.UseVisualStyleBackColor = True
        '
        'LnkLogFile
        '
        Me.LnkLogFile.AutoSize = True
        Me.LnkLogFile.BackColor = System.Drawing.Color.White
        Me.LnkLogFile.Location = New System.Drawing.Point(430, 396)
        Me.LnkLogFile.Name = "lnkLogFile"
        Me.LnkLogFile.Size = New System.Drawing.Size(213, 13)
        Me.LnkLogFile.TabIndex = 21
        Me.LnkLogFile.TabStop = True
        Me.LnkLogFile.Text = "CLICK HERE TO ACCESS THE FULL NORLEVIA ACTIVITY LOG"
        Me.LnkLogFile.Visible = False
        '
        'PbProcess
        '
        Me.PbProcess.Location = New System.Drawing.Point(6, 449)
        Me.PbProcess.Name = "pbProcess"
        Me.PbProcess.Size = New System.Drawing.Size(659, 20)
        Me.PbProcess.TabIndex = 15
        '
        'BtnErrorsP2
        '
        Me.BtnErrorsP2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.BtnErrorsP2.Location = New System.Drawing.Point(100, 490)
        Me.BtnErrorsP2.Name = "btnErrorsP2"
        Me.BtnErrorsP2.Size = New System.Drawing.Size(94, 33)
        Me.BtnErrorsP2.TabIndex = 19
        Me.BtnErrorsP2.Text = "view errors"
        Me.BtnErrorsP2.UseVisualStyleBackColor = True
        Me.BtnErrorsP2.Visible = False
        '
        'BtnMainP2
        '
        Me.BtnMainP2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.BtnMainP2.Location = New System.Drawing.Point(0, 490)
        Me.BtnMainP2.Name = "btnMainP2"
        Me.BtnMainP2.Size = New System.Drawing.Size(94, 33)
        Me.BtnMainP2.TabIndex = 18
        Me.BtnMainP2.Text = "back to main"
        Me.BtnMainP2.UseVisualStyleBackColor = True
        Me.BtnMainP2.Visible = False
        '
        'RtxtDetails
        '
        Me.RtxtDetails.BackColor = System.Drawing.SystemColors.Window
        Me.RtxtDetails.Location = New System.Drawing.Point(2, 0)
        Me.RtxtDetails.Name = "rtxtDetails"
        Me.RtxtDetails.ReadOnly = True
        Me.RtxtDetails.Size = New System.Drawing.Size(664, 415)
        Me.RtxtDetails.TabIndex = 14
        Me.RtxtDetails.Text = ""
        '
        'BtnReportP2
        '
        Me.BtnReportP2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.BtnReportP2.Location = New System.Drawing.Point(200, 490)
        Me.BtnReportP2.Name = "btnReportP2"
        Me.BtnReportP2.Size = New System.Drawing.Size(94, 33)
        Me.BtnReportP2.TabIndex = 20
        Me.BtnReportP2.Text = "View Report"
        Me.BtnReportP2.UseVisualStyleBackColor = True
        Me.BtnReportP2.Visible = False
        '
        'LblpbExport
        '
        Me.LblpbExport.AutoSize = True
        Me.LblpbExport.BackColor = System.Drawing.Color.Transparent
        Me.LblpbExport.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.LblpbExport.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblpbExport.Location = New System.Drawing.Point(2, 427)
        Me.LblpbExport.Name = "lblpbExport"
        Me.LblpbExport.Size = New System.Drawing.Size(87, 13)
        Me.LblpbExport.TabIndex = 17
        Me.LblpbExport.Text = "Conversion Log:"
        '
        'TbErrors
        '
        Me.TbErrors.BackColor = System.Drawing.Color.Transparent
        Me.TbErrors.Controls.Add(Me.BtnSummaryP3)
        Me.TbErrors.Controls.Add(Me.BtnMainP3)
        Me.TbErrors.Controls.Add(Me.ListErrors)
        Me.TbErrors.Controls.Add(Me.RtxtErrors)
        Me.TbErrors.Location = New System.Drawing.Point(4, 25)
        Me.TbErrors.Name = "tbErrors"
        Me.TbErrors.Padding = New System.Windows.Forms.Padding(3)
        Me.TbErrors.Size = New System.Drawing.Size(672, 528)
        Me.TbErrors.TabIndex = 2
        Me.TbErrors.Text = "ERRORS"
        '
        'BtnSummaryP3
        '
        Me.BtnSummaryP3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.BtnSummaryP3.Location = New System.Drawing.Point(100, 489)
        Me.BtnSummaryP3.Name = "btnSummaryP3"
        Me.BtnSummaryP3.Size = New System.Drawing.Size(94, 33)
        Me.BtnSummaryP3.TabIndex = 15
        Me.BtnSummaryP3.Text = "view report"
        Me.BtnSummaryP3.UseVisualStyleBackColor = True
        '
        'BtnMainP3
        '
        Me.BtnMainP3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.BtnMainP3.Location = New System.Drawing.Point(0, 489)
        Me.BtnMainP3.Name = "btnMainP3"
        Me.BtnMainP3.Size = New System.Drawing.Size(94, 33)
        Me.BtnMainP3.TabIndex = 14
        Me.BtnMainP3.Text = "back to main"
        Me.BtnMainP3.UseVisualStyleBackColor = True
        '
        'ListErrors
        '
        Me.ListErrors.FormattingEnabled = True
        Me.ListErrors.Location = New System.Drawing.Point(0, 0)
        Me.ListErrors.Name = "listErrors"
        Me.ListErrors.Size = New System.Drawing.Size(201, 472)
        Me.ListErrors.TabIndex = 3
        '
        'RtxtErrors
        '
        Me.RtxtErrors.Location = New System.Drawing.Point(207, 0)
        Me.RtxtErrors.Name = "rtxtErrors"
        Me.RtxtErrors.Size = New System.Drawing.Size(457, 472)
        Me.RtxtErrors.TabIndex = 2
        Me.RtxtErrors.Text = ""
        '
        'DlgSave
        '
        Me.DlgSave.DefaultExt = "xls"
        Me.DlgSave.Filter = "Excel files|*.xls"
        '
        'frmNorleviaLanguage
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(686, 636)
        Me.Controls.Add(Me.PnlDescription)
        Me.Controls.Add(Me.TcMainContainer)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmNorleviaLanguage"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Import/Export Norlevia Language entries."
        Me.PnlDescription.ResumeLayout(False)
        Me.PnlDescription.PerformLayout()
        CType(Me.DgvSample, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GrpDatabase.ResumeLayout(False)
        Me.GbBrowseWebConfig.ResumeLayout(False)
        Me.GbBrowseWebConfig.PerformLayout()
        Me.GrpWorkingSheet.ResumeLayout(False)
        Me.GrpMapping.ResumeLayout(False)
        Me.GrpMapping.PerformLayout()
        Me.GrpImportOrExport.ResumeLayout(False)
        Me.GrpImportOrExport.PerformLayout()
        Me.Spliter.Panel1.ResumeLayout(False)
        Me.Spliter.Panel2.ResumeLayout(False)
        Me.Spliter.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.TcMainContainer.ResumeLayout(False)
        Me.TbMain.ResumeLayout(False)
        Me.TbProcess.ResumeLayout(False)
        Me.TbProcess.PerformLayout()
        Me.TbErrors.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PnlDescription As System.Windows.Forms.Panel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents DgvSample As System.Windows.Forms.DataGridView
    Friend WithEvents GrpDatabase As System.Windows.Forms.GroupBox
    Friend WithEvents UsrNorleviaDbDetails As DatabaseConnectionControl
    Friend WithEvents GbBrowseWebConfig As System.Windows.Forms.GroupBox
    Friend WithEvents TxtLanguageFile As System.Windows.Forms.TextBox
    Friend WithEvents BtnBrowseLanguageFile As System.Windows.Forms.Button
    Friend WithEvents CbSheets As System.Windows.Forms.ComboBox
    Friend WithEvents DlgOpen As System.Windows.Forms.OpenFileDialog
    Friend WithEvents GrpWorkingSheet As System.Windows.Forms.GroupBox
    Friend WithEvents GrpMapping As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents CbLsValue As System.Windows.Forms.ComboBox
    Friend WithEvents CbLsName As System.Windows.Forms.ComboBox
    Friend WithEvents CbFrontBack As System.Windows.Forms.ComboBox
    Friend WithEvents LblLsValue As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GrpImportOrExport As System.Windows.Forms.GroupBox
    Friend WithEvents Spliter As System.Windows.Forms.SplitContainer
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents CbLanguage As System.Windows.Forms.ComboBox
    Friend WithEvents RbtnExportXls As System.Windows.Forms.RadioButton
    Friend WithEvents RbtnImportXls As System.Windows.Forms.RadioButton
    Friend WithEvents BtnImportExport As System.Windows.Forms.Button
    Friend WithEvents TcMainContainer As System.Windows.Forms.TabControl
    Friend WithEvents TbMain As System.Windows.Forms.TabPage
    Friend WithEvents TbProcess As System.Windows.Forms.TabPage
    Friend WithEvents BtnErrorsP2 As System.Windows.Forms.Button
    Friend WithEvents BtnMainP2 As System.Windows.Forms.Button
    Friend WithEvents LblpbExport As System.Windows.Forms.Label
    Friend WithEvents PbProcess As System.Windows.Forms.ProgressBar
    Friend WithEvents RtxtDetails As System.Windows.Forms.RichTextBox
    Friend WithEvents BtnReportP2 As System.Windows.Forms.Button
    Friend WithEvents CbLsDescription As System.Windows.Forms.ComboBox
    Friend WithEvents LblLsDescription As System.Windows.Forms.Label
    Friend WithEvents Tmr As System.Windows.Forms.Timer
    Friend WithEvents TbErrors As System.Windows.Forms.TabPage
    Friend WithEvents BtnSummaryP3 As System.Windows.Forms.Button
    Friend WithEvents BtnMainP3 As System.Windows.Forms.Button
    Friend WithEvents ListErrors As System.Windows.Forms.ListBox
    Friend WithEvents RtxtErrors As System.Windows.Forms.RichTextBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents TxtSaveAs As System.Windows.Forms.TextBox
    Friend WithEvents BtnSaveFile As System.Windows.Forms.Button
    Friend WithEvents DlgSave As System.Windows.Forms.SaveFileDialog
    Friend WithEvents LnkLogFile As System.Windows.Forms.LinkLabel
End Class
