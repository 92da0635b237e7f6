<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEditConnection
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEditConnection))
        Me.cmbConnectionType = New System.Windows.Forms.ComboBox()
        Me.txtName = New System.Windows.Forms.TextBox()
        Me.chkUserInstance = New System.Windows.Forms.CheckBox()
        Me.btnBrowseMDF = New System.Windows.Forms.Button()
        Me.txtUserName = New System.Windows.Forms.TextBox()
        Me.txtPassword = New System.Windows.Forms.TextBox()
        Me.chkUseWindowsAuth = New System.Windows.Forms.CheckBox()
        Me.btnBrowse = New System.Windows.Forms.Button()
        Me.cmbDatabaseType = New System.Windows.Forms.ComboBox()
        Me.lblPort = New System.Windows.Forms.Label()
        Me.txtPort = New System.Windows.Forms.TextBox()
        Me.txtDatabaseName = New System.Windows.Forms.TextBox()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnOk = New System.Windows.Forms.Button()
        Me.txtDescription = New System.Windows.Forms.TextBox()
        Me.epDatabaseDetails = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.txtServer = New System.Windows.Forms.TextBox()
        Me.lblProcessCompleted = New System.Windows.Forms.Label()
        Me.tmr = New System.Windows.Forms.Timer(Me.components)
        Me.lblOptional = New System.Windows.Forms.Label()
        Me.lblDatabaseName = New System.Windows.Forms.Label()
        Me.lblUsername = New System.Windows.Forms.Label()
        Me.lblServer = New System.Windows.Forms.Label()
        Me.lblPassword = New System.Windows.Forms.Label()
        Me.lblDatabaseType = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.pnlFendeviaPrefix = New System.Windows.Forms.Panel()
        Me.txtTablePrefix = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        CType(Me.epDatabaseDetails, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlFendeviaPrefix.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmbConnectionType
        '
        Me.cmbConnectionType.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbConnectionType.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbConnectionType.FormattingEnabled = True
        Me.cmbConnectionType.Items.AddRange(New Object() {"Fendevia Database (Source)", "Norlevia Database (Source)", "Norlevia Database (Destination)"})
        Me.cmbConnectionType.Location = New System.Drawing.Point(138, 66)
        Me.cmbConnectionType.Name = "cmbConnectionType"
        Me.cmbConnectionType.Size = New System.Drawing.Size(198, 25)
        Me.cmbConnectionType.TabIndex = 2
        '
        'txtName
        '
        Me.txtName.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtName.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtName.Location = New System.Drawing.Point(138, 13)
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(385, 18)
        Me.txtName.TabIndex = 0
        '
        'chkUserInstance
        '
        Me.chkUserInstance.AutoSize = True
        Me.chkUserInstance.BackColor = System.Drawing.Color.Transparent
        Me.chkUserInstance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkUserInstance.Location = New System.Drawing.Point(349, 185)
        Me.chkUserInstance.Name = "chkUserInstance"
        Me.chkUserInstance.Size = New System.Drawing.Size(171, 23)
        Me.chkUserInstance.TabIndex = 9
        Me.chkUserInstance.Text = "SQL Server User Instance"
        Me.chkUserInstance.UseCompatibleTextRendering = True
        Me.chkUserInstance.UseVisualStyleBackColor = False
        '
        'btnBrowseMDF
        '
        Me.btnBrowseMDF.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.btnBrowseMDF.Location = New System.Drawing.Point(275, 154)
        Me.btnBrowseMDF.Name = "btnBrowseMDF"
        Me.btnBrowseMDF.Size = New System.Drawing.Size(62, 21)
        Me.btnBrowseMDF.TabIndex = 8
        Me.btnBrowseMDF.Text = "BROWSE..."
        Me.btnBrowseMDF.UseVisualStyleBackColor = True
        Me.btnBrowseMDF.Visible = False
        '
        'txtUserName
        '
        Me.txtUserName.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtUserName.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUserName.Location = New System.Drawing.Point(138, 188)
        Me.txtUserName.Name = "txtUserName"
        Me.txtUserName.Size = New System.Drawing.Size(198, 18)
        Me.txtUserName.TabIndex = 10
        '
        'txtPassword
        '
        Me.txtPassword.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtPassword.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPassword.Location = New System.Drawing.Point(138, 216)
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.Size = New System.Drawing.Size(198, 18)
        Me.txtPassword.TabIndex = 12
        Me.txtPassword.UseSystemPasswordChar = True
        '
        'chkUseWindowsAuth
        '
        Me.chkUseWindowsAuth.AutoSize = True
        Me.chkUseWindowsAuth.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkUseWindowsAuth.Location = New System.Drawing.Point(349, 212)
        Me.chkUseWindowsAuth.Name = "chkUseWindowsAuth"
        Me.chkUseWindowsAuth.Size = New System.Drawing.Size(166, 21)
        Me.chkUseWindowsAuth.TabIndex = 11
        Me.chkUseWindowsAuth.Text = "&Windows Authentication"
        Me.chkUseWindowsAuth.UseVisualStyleBackColor = True
        '
        'btnBrowse
        '
        Me.btnBrowse.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.btnBrowse.Location = New System.Drawing.Point(275, 127)
        Me.btnBrowse.Name = "btnBrowse"
        Me.btnBrowse.Size = New System.Drawing.Size(62, 21)
        Me.btnBrowse.TabIndex = 5
        Me.btnBrowse.Text = "BROWSE..."
        Me.btnBrowse.UseVisualStyleBackColor = True
        Me.btnBrowse.Visible = False
        '
        'cmbDatabaseType
        '
        Me.cmbDatabaseType.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbDatabaseType.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbDatabaseType.FormattingEnabled = True
        Me.cmbDatabaseType.Items.AddRange(New Object() {"SQL Server", "Access", "MySQL"})
        Me.cmbDatabaseType.Location = New System.Drawing.Point(138, 95)
        Me.cmbDatabaseType.Name = "cmbDatabaseType"
        Me.cmbDatabaseType.Size = New System.Drawing.Size(198, 25)
        Me.cmbDatabaseType.TabIndex = 3
        '
        'lblPort
        '
        Me.lblPort.AutoSize = True
        Me.lblPort.CausesValidation = False
        Me.lblPort.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPort.Location = New System.Drawing.Point(346, 128)
        Me.lblPort.Name = "lblPort"
        Me.lblPort.Size = New System.Drawing.Size(35, 17)
        Me.lblPort.TabIndex = 66
        Me.lblPort.Text = "P&ort:"
        '
        'txtPort
        '
        Me.txtPort.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtPort.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPort.Location = New System.Drawing.Point(384, 126)
        Me.txtPort.Name = "txtPort"
        Me.txtPort.Size = New System.Drawing.Size(61, 18)
        Me.txtPort.TabIndex = 6
        '
        'txtDatabaseName
        '
        Me.txtDatabaseName.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtDatabaseName.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDatabaseName.Location = New System.Drawing.Point(139, 155)
        Me.txtDatabaseName.Name = "txtDatabaseName"
        Me.txtDatabaseName.Size = New System.Drawing.Size(198, 18)
        Me.txtDatabaseName.TabIndex = 7
        Me.txtDatabaseName.Text = "NorleviaSQL"
        '
        'btnCancel
        '
        Me.btnCancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCancel.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.btnCancel.Location = New System.Drawing.Point(443, 271)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(85, 24)
        Me.btnCancel.TabIndex = 14
        Me.btnCancel.Text = "&CANCEL"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnOk
        '
        Me.btnOk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnOk.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.btnOk.Location = New System.Drawing.Point(352, 271)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(85, 24)
        Me.btnOk.TabIndex = 13
        Me.btnOk.Text = "&OK"
        Me.btnOk.UseVisualStyleBackColor = True
        '
        'txtDescription
        '
        Me.txtDescription.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtDescription.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescription.Location = New System.Drawing.Point(138, 39)
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.Size = New System.Drawing.Size(385, 18)
        Me.txtDescription.TabIndex = 1
        '
        'epDatabaseDetails
        '
        Me.epDatabaseDetails.ContainerControl = Me
        '
        'txtServer
        '
        Me.txtServer.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtServer.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtServer.Location = New System.Drawing.Point(138, 128)
        Me.txtServer.Name = "txtServer"
        Me.txtServer.Size = New System.Drawing.Size(198, 18)
        Me.txtServer.TabIndex = 4
        '
        'lblProcessCompleted
        '
        Me.lblProcessCompleted.AutoSize = True
        Me.lblProcessCompleted.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProcessCompleted.ForeColor = System.Drawing.Color.ForestGreen
        Me.lblProcessCompleted.Location = New System.Drawing.Point(3, 277)
        Me.lblProcessCompleted.Name = "lblProcessCompleted"
        Me.lblProcessCompleted.Size = New System.Drawing.Size(245, 17)
        Me.lblProcessCompleted.TabIndex = 87
        Me.lblProcessCompleted.Text = "✔ The process completed successfully."
        Me.lblProcessCompleted.Visible = False
        '
        'tmr
        '
        Me.tmr.Interval = 1500
        '
        'lblOptional
        '
        Me.lblOptional.AutoSize = True
        Me.lblOptional.BackColor = System.Drawing.Color.Transparent
        Me.lblOptional.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOptional.Location = New System.Drawing.Point(68, 187)
        Me.lblOptional.Name = "lblOptional"
        Me.lblOptional.Size = New System.Drawing.Size(66, 17)
        Me.lblOptional.TabIndex = 112
        Me.lblOptional.Text = "(Optional)"
        Me.lblOptional.Visible = False
        '
        'lblDatabaseName
        '
        Me.lblDatabaseName.CausesValidation = False
        Me.lblDatabaseName.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDatabaseName.Location = New System.Drawing.Point(15, 155)
        Me.lblDatabaseName.Name = "lblDatabaseName"
        Me.lblDatabaseName.Size = New System.Drawing.Size(118, 17)
        Me.lblDatabaseName.TabIndex = 114
        Me.lblDatabaseName.Text = "&Database Name:"
        Me.lblDatabaseName.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblUsername
        '
        Me.lblUsername.AutoSize = True
        Me.lblUsername.BackColor = System.Drawing.Color.Transparent
        Me.lblUsername.CausesValidation = False
        Me.lblUsername.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUsername.Location = New System.Drawing.Point(62, 187)
        Me.lblUsername.Name = "lblUsername"
        Me.lblUsername.Size = New System.Drawing.Size(70, 17)
        Me.lblUsername.TabIndex = 110
        Me.lblUsername.Text = "&Username:"
        Me.lblUsername.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblServer
        '
        Me.lblServer.CausesValidation = False
        Me.lblServer.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblServer.Location = New System.Drawing.Point(31, 128)
        Me.lblServer.Name = "lblServer"
        Me.lblServer.Size = New System.Drawing.Size(101, 21)
        Me.lblServer.TabIndex = 113
        Me.lblServer.Text = "&Server Address:"
        Me.lblServer.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblPassword
        '
        Me.lblPassword.AutoSize = True
        Me.lblPassword.BackColor = System.Drawing.Color.Transparent
        Me.lblPassword.CausesValidation = False
        Me.lblPassword.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPassword.Location = New System.Drawing.Point(65, 215)
        Me.lblPassword.Name = "lblPassword"
        Me.lblPassword.Size = New System.Drawing.Size(67, 17)
        Me.lblPassword.TabIndex = 111
        Me.lblPassword.Text = "&Password:"
        Me.lblPassword.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblDatabaseType
        '
        Me.lblDatabaseType.AutoSize = True
        Me.lblDatabaseType.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDatabaseType.Location = New System.Drawing.Point(35, 98)
        Me.lblDatabaseType.Name = "lblDatabaseType"
        Me.lblDatabaseType.Size = New System.Drawing.Size(98, 17)
        Me.lblDatabaseType.TabIndex = 115
        Me.lblDatabaseType.Text = "Database Type:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(57, 40)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(77, 17)
        Me.Label3.TabIndex = 117
        Me.Label3.Text = "Description:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(25, 70)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(108, 17)
        Me.Label2.TabIndex = 116
        Me.Label2.Text = "Connection Type:"
        '
        'pnlFendeviaPrefix
        '
        Me.pnlFendeviaPrefix.Controls.Add(Me.txtTablePrefix)
        Me.pnlFendeviaPrefix.Controls.Add(Me.Label4)
        Me.pnlFendeviaPrefix.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlFendeviaPrefix.Location = New System.Drawing.Point(343, 66)
        Me.pnlFendeviaPrefix.Name = "pnlFendeviaPrefix"
        Me.pnlFendeviaPrefix.Size = New System.Drawing.Size(181, 25)
        Me.pnlFendeviaPrefix.TabIndex = 118
        Me.pnlFendeviaPrefix.Visible = False
        '
        'txtTablePrefix
        '
        Me.txtTablePrefix.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtTablePrefix.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTablePrefix.Location = New System.Drawing.Point(157, 3)
        Me.txtTablePrefix.Name = "txtTablePrefix"
        Me.txtTablePrefix.Size = New System.Drawing.Size(24, 18)
        Me.txtTablePrefix.TabIndex = 0
        Me.txtTablePrefix.Text = "1"
        Me.txtTablePrefix.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(9, 3)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(144, 17)
        Me.Label4.TabIndex = 84
        Me.Label4.Text = "Fendevia Table Prefix:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(86, 13)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(46, 17)
        Me.Label1.TabIndex = 119
        Me.Label1.Text = "Name:"
        '
        'frmEditConnection
        '
        Me.AcceptButton = Me.btnOk
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(541, 310)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.pnlFendeviaPrefix)
        Me.Controls.Add(Me.lblOptional)
        Me.Controls.Add(Me.lblDatabaseName)
        Me.Controls.Add(Me.lblUsername)
        Me.Controls.Add(Me.lblServer)
        Me.Controls.Add(Me.lblPassword)
        Me.Controls.Add(Me.lblDatabaseType)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lblProcessCompleted)
        Me.Controls.Add(Me.btnBrowse)
        Me.Controls.Add(Me.txtServer)
        Me.Controls.Add(Me.txtUserName)
        Me.Controls.Add(Me.txtDescription)
        Me.Controls.Add(Me.txtPassword)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.chkUseWindowsAuth)
        Me.Controls.Add(Me.btnOk)
        Me.Controls.Add(Me.cmbConnectionType)
        Me.Controls.Add(Me.txtName)
        Me.Controls.Add(Me.chkUserInstance)
        Me.Controls.Add(Me.btnBrowseMDF)
        Me.Controls.Add(Me.cmbDatabaseType)
        Me.Controls.Add(Me.txtPort)
        Me.Controls.Add(Me.txtDatabaseName)
        Me.Controls.Add(Me.lblPort)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmEditConnection"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        CType(Me.epDatabaseDetails, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlFendeviaPrefix.ResumeLayout(False)
        Me.pnlFendeviaPrefix.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cmbConnectionType As System.Windows.Forms.ComboBox
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents chkUserInstance As System.Windows.Forms.CheckBox
    Friend WithEvents btnBrowseMDF As System.Windows.Forms.Button
    Friend WithEvents txtUserName As System.Windows.Forms.TextBox
    Friend WithEvents txtPassword As System.Windows.Forms.TextBox
    Friend WithEvents chkUseWindowsAuth As System.Windows.Forms.CheckBox
    Friend WithEvents btnBrowse As System.Windows.Forms.Button
    Friend WithEvents cmbDatabaseType As System.Windows.Forms.ComboBox
    Friend WithEvents lblPort As System.Windows.Forms.Label
    Friend WithEvents txtPort As System.Windows.Forms.TextBox
    Friend WithEvents txtDatabaseName As System.Windows.Forms.TextBox
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnOk As System.Windows.Forms.Button
    Friend WithEvents txtDescription As System.Windows.Forms.TextBox
    Friend WithEvents epDatabaseDetails As System.Windows.Forms.ErrorProvider
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents txtServer As System.Windows.Forms.TextBox
    Friend WithEvents lblProcessCompleted As System.Windows.Forms.Label
    Friend WithEvents tmr As System.Windows.Forms.Timer
    Friend WithEvents lblOptional As System.Windows.Forms.Label
    Friend WithEvents lblDatabaseName As System.Windows.Forms.Label
    Friend WithEvents lblUsername As System.Windows.Forms.Label
    Friend WithEvents lblServer As System.Windows.Forms.Label
    Friend WithEvents lblPassword As System.Windows.Forms.Label
    Friend WithEvents lblDatabaseType As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents pnlFendeviaPrefix As System.Windows.Forms.Panel
    Friend WithEvents txtTablePrefix As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
