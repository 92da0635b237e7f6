<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class usrMainExecuteSQL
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
        Me.btnEdit = New System.Windows.Forms.Button()
        Me.btnBrowseFile = New System.Windows.Forms.Button()
        Me.txtFileName = New System.Windows.Forms.TextBox()
        Me.gbXML = New System.Windows.Forms.GroupBox()
        Me.txtLog = New System.Windows.Forms.TextBox()
        Me.btnExecuteSQL = New System.Windows.Forms.Button()
        Me.epExecuteSQL = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.pnlStatus = New System.Windows.Forms.Panel()
        Me.pgrStatus = New System.Windows.Forms.ProgressBar()
        Me.lblStatus = New System.Windows.Forms.Label()
        Me.gbNorleviaDB = New System.Windows.Forms.GroupBox()
        Me.UsrDatabaseDetails = New NorlaZo.usrDatabaseDetails()
        Me.pnlDescription = New System.Windows.Forms.Panel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lnkLogFile = New System.Windows.Forms.LinkLabel()
        Me.gbXML.SuspendLayout()
        CType(Me.epExecuteSQL, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlStatus.SuspendLayout()
        Me.gbNorleviaDB.SuspendLayout()
        Me.pnlDescription.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnEdit
        '
        Me.btnEdit.BackColor = System.Drawing.Color.Transparent
        Me.btnEdit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEdit.Location = New System.Drawing.Point(606, 254)
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.Size = New System.Drawing.Size(57, 23)
        Me.btnEdit.TabIndex = 13
        Me.btnEdit.Text = "Back"
        Me.btnEdit.UseVisualStyleBackColor = False
        Me.btnEdit.Visible = False
        '
        'btnBrowseFile
        '
        Me.btnBrowseFile.BackColor = System.Drawing.Color.Transparent
        Me.btnBrowseFile.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBrowseFile.Location = New System.Drawing.Point(307, 22)
        Me.btnBrowseFile.Name = "btnBrowseFile"
        Me.btnBrowseFile.Size = New System.Drawing.Size(57, 23)
        Me.btnBrowseFile.TabIndex = 6
        Me.btnBrowseFile.Text = "Browse"
        Me.btnBrowseFile.UseVisualStyleBackColor = False
        '
        'txtFileName
        '
        Me.txtFileName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFileName.Location = New System.Drawing.Point(28, 25)
        Me.txtFileName.Name = "txtFileName"
        Me.txtFileName.Size = New System.Drawing.Size(273, 20)
        Me.txtFileName.TabIndex = 5
        '
        'gbXML
        '
        Me.gbXML.BackColor = System.Drawing.SystemColors.Control
        Me.gbXML.Controls.Add(Me.txtFileName)
        Me.gbXML.Controls.Add(Me.btnBrowseFile)
        Me.gbXML.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbXML.Location = New System.Drawing.Point(12, 268)
        Me.gbXML.Name = "gbXML"
        Me.gbXML.Size = New System.Drawing.Size(411, 60)
        Me.gbXML.TabIndex = 10
        Me.gbXML.TabStop = False
        Me.gbXML.Text = "Script File"
        '
        'txtLog
        '
        Me.txtLog.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.txtLog.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLog.Location = New System.Drawing.Point(12, 334)
        Me.txtLog.Multiline = True
        Me.txtLog.Name = "txtLog"
        Me.txtLog.ReadOnly = True
        Me.txtLog.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtLog.Size = New System.Drawing.Size(651, 137)
        Me.txtLog.TabIndex = 12
        '
        'btnExecuteSQL
        '
        Me.btnExecuteSQL.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btnExecuteSQL.Location = New System.Drawing.Point(538, 300)
        Me.btnExecuteSQL.Name = "btnExecuteSQL"
        Me.btnExecuteSQL.Size = New System.Drawing.Size(125, 28)
        Me.btnExecuteSQL.TabIndex = 9
        Me.btnExecuteSQL.Text = "Execute Script"
        Me.btnExecuteSQL.UseVisualStyleBackColor = True
        '
        'epExecuteSQL
        '
        Me.epExecuteSQL.ContainerControl = Me
        '
        'pnlStatus
        '
        Me.pnlStatus.Controls.Add(Me.pgrStatus)
        Me.pnlStatus.Controls.Add(Me.lblStatus)
        Me.pnlStatus.Location = New System.Drawing.Point(12, 477)
        Me.pnlStatus.Name = "pnlStatus"
        Me.pnlStatus.Size = New System.Drawing.Size(651, 54)
        Me.pnlStatus.TabIndex = 23
        Me.pnlStatus.Visible = False
        '
        'pgrStatus
        '
        Me.pgrStatus.Location = New System.Drawing.Point(1, 0)
        Me.pgrStatus.Name = "pgrStatus"
        Me.pgrStatus.Size = New System.Drawing.Size(648, 22)
        Me.pgrStatus.TabIndex = 0
        '
        'lblStatus
        '
        Me.lblStatus.BackColor = System.Drawing.Color.Transparent
        Me.lblStatus.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatus.Location = New System.Drawing.Point(3, 25)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(645, 19)
        Me.lblStatus.TabIndex = 1
        Me.lblStatus.Text = "Executing SQL script..."
        Me.lblStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'gbNorleviaDB
        '
        Me.gbNorleviaDB.BackColor = System.Drawing.SystemColors.Control
        Me.gbNorleviaDB.Controls.Add(Me.UsrDatabaseDetails)
        Me.gbNorleviaDB.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbNorleviaDB.Location = New System.Drawing.Point(12, 81)
        Me.gbNorleviaDB.Name = "gbNorleviaDB"
        Me.gbNorleviaDB.Size = New System.Drawing.Size(651, 173)
        Me.gbNorleviaDB.TabIndex = 11
        Me.gbNorleviaDB.TabStop = False
        Me.gbNorleviaDB.Text = "DataBase Connection"
        '
        'UsrDatabaseDetails
        '
        Me.UsrDatabaseDetails.BackColor = System.Drawing.Color.Transparent
        Me.UsrDatabaseDetails.DatabaseName = ""
        Me.UsrDatabaseDetails.DatabaseType = "SQL Server"
        Me.UsrDatabaseDetails.Location = New System.Drawing.Point(14, 20)
        Me.UsrDatabaseDetails.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.UsrDatabaseDetails.Name = "UsrDatabaseDetails"
        Me.UsrDatabaseDetails.Password = ""
        Me.UsrDatabaseDetails.Port = 21
        Me.UsrDatabaseDetails.ServerName = ""
        Me.UsrDatabaseDetails.Size = New System.Drawing.Size(629, 176)
        Me.UsrDatabaseDetails.SQLServerOnly = True
        Me.UsrDatabaseDetails.TabIndex = 24
        Me.UsrDatabaseDetails.UserName = ""
        Me.UsrDatabaseDetails.UseUserInstance = False
        Me.UsrDatabaseDetails.UseWindowsAuthentication = False
        '
        'pnlDescription
        '
        Me.pnlDescription.BackColor = System.Drawing.Color.White
        Me.pnlDescription.Controls.Add(Me.Label5)
        Me.pnlDescription.Controls.Add(Me.Label4)
        Me.pnlDescription.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlDescription.Location = New System.Drawing.Point(0, 0)
        Me.pnlDescription.Name = "pnlDescription"
        Me.pnlDescription.Size = New System.Drawing.Size(680, 71)
        Me.pnlDescription.TabIndex = 24
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(11, 9)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(89, 15)
        Me.Label5.TabIndex = 11
        Me.Label5.Text = "Execute SQL"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(11, 29)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(643, 36)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "Use this tool to execute a SQL script against the selected Norlevia database."
        '
        'lnkLogFile
        '
        Me.lnkLogFile.AutoSize = True
        Me.lnkLogFile.BackColor = System.Drawing.Color.White
        Me.lnkLogFile.Location = New System.Drawing.Point(428, 452)
        Me.lnkLogFile.Name = "lnkLogFile"
        Me.lnkLogFile.Size = New System.Drawing.Size(213, 13)
        Me.lnkLogFile.TabIndex = 25
        Me.lnkLogFile.TabStop = True
        Me.lnkLogFile.Text = "Open execution log file in notepad editor"
        Me.lnkLogFile.Visible = False
        '
        'usrMainExecuteSQL
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(680, 525)
        Me.Controls.Add(Me.lnkLogFile)
        Me.Controls.Add(Me.pnlDescription)
        Me.Controls.Add(Me.pnlStatus)
        Me.Controls.Add(Me.btnEdit)
        Me.Controls.Add(Me.gbNorleviaDB)
        Me.Controls.Add(Me.gbXML)
        Me.Controls.Add(Me.btnExecuteSQL)
        Me.Controls.Add(Me.txtLog)
        Me.Name = "usrMainExecuteSQL"
        Me.Text = "Execute SQL Script"
        Me.gbXML.ResumeLayout(False)
        Me.gbXML.PerformLayout()
        CType(Me.epExecuteSQL, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlStatus.ResumeLayout(False)
        Me.gbNorleviaDB.ResumeLayout(False)
        Me.pnlDescription.ResumeLayout(False)
        Me.pnlDescription.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnEdit As System.Windows.Forms.Button
    Friend WithEvents btnBrowseFile As System.Windows.Forms.Button
    Friend WithEvents txtFileName As System.Windows.Forms.TextBox
    Friend WithEvents gbXML As System.Windows.Forms.GroupBox
    Friend WithEvents txtLog As System.Windows.Forms.TextBox
    Friend WithEvents btnExecuteSQL As System.Windows.Forms.Button
    Friend WithEvents pnlStatus As System.Windows.Forms.Panel
    Friend WithEvents lblStatus As System.Windows.Forms.Label
    Friend WithEvents pgrStatus As System.Windows.Forms.ProgressBar
    Public WithEvents epExecuteSQL As System.Windows.Forms.ErrorProvider
    Friend WithEvents gbNorleviaDB As System.Windows.Forms.GroupBox
    Friend WithEvents UsrDatabaseDetails As NorlaZo.usrDatabaseDetails
    Friend WithEvents pnlDescription As System.Windows.Forms.Panel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lnkLogFile As System.Windows.Forms.LinkLabel
End Class
