<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DatabaseConnectionControl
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
        Me.btnTestConnection = New System.Windows.Forms.Button()
        Me.lblPort = New System.Windows.Forms.Label()
        Me.txtPort = New System.Windows.Forms.TextBox()
        Me.lblDatabaseName = New System.Windows.Forms.Label()
        Me.txtDatabaseName = New System.Windows.Forms.TextBox()
        Me.epDatabaseDetails = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.lblServer = New System.Windows.Forms.Label()
        Me.cmbDatabaseType = New System.Windows.Forms.ComboBox()
        Me.lblDatabaseType = New System.Windows.Forms.Label()
        Me.btnBrowse = New System.Windows.Forms.Button()
        Me.chkUserInstance = New System.Windows.Forms.CheckBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.lblOptional = New System.Windows.Forms.Label()
        Me.txtUserName = New System.Windows.Forms.TextBox()
        Me.lblUsername = New System.Windows.Forms.Label()
        Me.lblPassword = New System.Windows.Forms.Label()
        Me.txtPassword = New System.Windows.Forms.TextBox()
        Me.chkUseWindowsAuth = New System.Windows.Forms.CheckBox()
        Me.btnBrowseMDF = New System.Windows.Forms.Button()
        Me.cmbServerName = New System.Windows.Forms.ComboBox()
        CType(Me.epDatabaseDetails, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnTestConnection
        '
        Me.btnTestConnection.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTestConnection.Location = New System.Drawing.Point(326, 118)
        Me.btnTestConnection.Name = "btnTestConnection"
        Me.btnTestConnection.Size = New System.Drawing.Size(135, 23)
        Me.btnTestConnection.TabIndex = 11
        Me.btnTestConnection.Text = "Test Connection"
        Me.btnTestConnection.UseVisualStyleBackColor = True
        '
        'lblPort
        '
        Me.lblPort.AutoSize = True
        Me.lblPort.CausesValidation = False
        Me.lblPort.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPort.Location = New System.Drawing.Point(326, 39)
        Me.lblPort.Name = "lblPort"
        Me.lblPort.Size = New System.Drawing.Size(32, 15)
        Me.lblPort.TabIndex = 2
        Me.lblPort.Text = "Port:"
        '
        'txtPort
        '
        Me.txtPort.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPort.Location = New System.Drawing.Point(355, 36)
        Me.txtPort.Name = "txtPort"
        Me.txtPort.Size = New System.Drawing.Size(61, 21)
        Me.txtPort.TabIndex = 3
        '
        'lblDatabaseName
        '
        Me.lblDatabaseName.AutoSize = True
        Me.lblDatabaseName.CausesValidation = False
        Me.lblDatabaseName.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDatabaseName.Location = New System.Drawing.Point(323, 67)
        Me.lblDatabaseName.Name = "lblDatabaseName"
        Me.lblDatabaseName.Size = New System.Drawing.Size(100, 15)
        Me.lblDatabaseName.TabIndex = 5
        Me.lblDatabaseName.Text = "Database name:"
        '
        'txtDatabaseName
        '
        Me.txtDatabaseName.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDatabaseName.Location = New System.Drawing.Point(326, 87)
        Me.txtDatabaseName.Name = "txtDatabaseName"
        Me.txtDatabaseName.Size = New System.Drawing.Size(135, 21)
        Me.txtDatabaseName.TabIndex = 6
        Me.txtDatabaseName.Text = "NorlaZo"
        '
        'epDatabaseDetails
        '
        Me.epDatabaseDetails.ContainerControl = Me
        '
        'lblServer
        '
        Me.lblServer.CausesValidation = False
        Me.lblServer.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblServer.Location = New System.Drawing.Point(4, 37)
        Me.lblServer.Name = "lblServer"
        Me.lblServer.Size = New System.Drawing.Size(80, 15)
        Me.lblServer.TabIndex = 0
        Me.lblServer.Text = "Database server:"
        Me.lblServer.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'cmbDatabaseType
        '
        Me.cmbDatabaseType.FormattingEnabled = True
        Me.cmbDatabaseType.Items.AddRange(New Object() {"SQL_SERVER", "ACCESS", "MySQL"})
        Me.cmbDatabaseType.Location = New System.Drawing.Point(99, 9)
        Me.cmbDatabaseType.Name = "cmbDatabaseType"
        Me.cmbDatabaseType.Size = New System.Drawing.Size(204, 21)
        Me.cmbDatabaseType.TabIndex = 21
        Me.cmbDatabaseType.Text = "SQL_SERVER"
        '
        'lblDatabaseType
        '
        Me.lblDatabaseType.AutoSize = True
        Me.lblDatabaseType.Location = New System.Drawing.Point(3, 12)
        Me.lblDatabaseType.Name = "lblDatabaseType"
        Me.lblDatabaseType.Size = New System.Drawing.Size(83, 13)
        Me.lblDatabaseType.TabIndex = 22
        Me.lblDatabaseType.Text = "Database type:"
        '
        'btnBrowse
        '
        Me.btnBrowse.Location = New System.Drawing.Point(315, 36)
        Me.btnBrowse.Name = "btnBrowse"
        Me.btnBrowse.Size = New System.Drawing.Size(57, 23)
        Me.btnBrowse.TabIndex = 23
        Me.btnBrowse.Text = "- - -"
        Me.btnBrowse.UseVisualStyleBackColor = True
        Me.btnBrowse.Visible = False
        '
        'chkUserInstance
        '
        Me.chkUserInstance.AutoSize = True
        Me.chkUserInstance.BackColor = System.Drawing.Color.Transparent
        Me.chkUserInstance.Location = New System.Drawing.Point(100, 57)
        Me.chkUserInstance.Name = "chkUserInstance"
        Me.chkUserInstance.Size = New System.Drawing.Size(155, 18)
        Me.chkUserInstance.TabIndex = 25
        Me.chkUserInstance.Text = "Separate Data Directory"
        Me.chkUserInstance.UseCompatibleTextRendering = True
        Me.chkUserInstance.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.lblOptional)
        Me.GroupBox1.Controls.Add(Me.txtUserName)
        Me.GroupBox1.Controls.Add(Me.lblUsername)
        Me.GroupBox1.Controls.Add(Me.lblPassword)
        Me.GroupBox1.Controls.Add(Me.txtPassword)
        Me.GroupBox1.Controls.Add(Me.chkUseWindowsAuth)
        Me.GroupBox1.Location = New System.Drawing.Point(9, 70)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(294, 76)
        Me.GroupBox1.TabIndex = 26
        Me.GroupBox1.TabStop = False
        '
        'lblOptional
        '
        Me.lblOptional.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblOptional.AutoSize = True
        Me.lblOptional.BackColor = System.Drawing.Color.Transparent
        Me.lblOptional.Location = New System.Drawing.Point(10, 34)
        Me.lblOptional.Name = "lblOptional"
        Me.lblOptional.Size = New System.Drawing.Size(52, 13)
        Me.lblOptional.TabIndex = 30
        Me.lblOptional.Text = "(Optional)"
        Me.lblOptional.Visible = False
        '
        'txtUserName
        '
        Me.txtUserName.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtUserName.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUserName.Location = New System.Drawing.Point(74, 29)
        Me.txtUserName.Name = "txtUserName"
        Me.txtUserName.Size = New System.Drawing.Size(204, 21)
        Me.txtUserName.TabIndex = 27
        '
        'lblUsername
        '
        Me.lblUsername.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblUsername.AutoSize = True
        Me.lblUsername.BackColor = System.Drawing.Color.Transparent
        Me.lblUsername.CausesValidation = False
        Me.lblUsername.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUsername.Location = New System.Drawing.Point(6, 29)
        Me.lblUsername.Name = "lblUsername"
        Me.lblUsername.Size = New System.Drawing.Size(68, 15)
        Me.lblUsername.TabIndex = 26
        Me.lblUsername.Text = "User name:"
        Me.lblUsername.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblPassword
        '
        Me.lblPassword.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblPassword.AutoSize = True
        Me.lblPassword.BackColor = System.Drawing.Color.Transparent
        Me.lblPassword.CausesValidation = False
        Me.lblPassword.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPassword.Location = New System.Drawing.Point(10, 50)
        Me.lblPassword.Name = "lblPassword"
        Me.lblPassword.Size = New System.Drawing.Size(64, 15)
        Me.lblPassword.TabIndex = 28
        Me.lblPassword.Text = "Password:"
        Me.lblPassword.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtPassword
        '
        Me.txtPassword.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtPassword.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPassword.Location = New System.Drawing.Point(74, 51)
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.Size = New System.Drawing.Size(204, 21)
        Me.txtPassword.TabIndex = 29
        Me.txtPassword.UseSystemPasswordChar = True
        '
        'chkUseWindowsAuth
        '
        Me.chkUseWindowsAuth.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkUseWindowsAuth.AutoSize = True
        Me.chkUseWindowsAuth.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkUseWindowsAuth.Location = New System.Drawing.Point(91, 8)
        Me.chkUseWindowsAuth.Name = "chkUseWindowsAuth"
        Me.chkUseWindowsAuth.Size = New System.Drawing.Size(181, 19)
        Me.chkUseWindowsAuth.TabIndex = 25
        Me.chkUseWindowsAuth.Text = "Use Windows Authentication"
        Me.chkUseWindowsAuth.UseVisualStyleBackColor = True
        '
        'btnBrowseMDF
        '
        Me.btnBrowseMDF.Location = New System.Drawing.Point(404, 87)
        Me.btnBrowseMDF.Name = "btnBrowseMDF"
        Me.btnBrowseMDF.Size = New System.Drawing.Size(57, 23)
        Me.btnBrowseMDF.TabIndex = 27
        Me.btnBrowseMDF.Text = "- - -"
        Me.btnBrowseMDF.UseVisualStyleBackColor = True
        Me.btnBrowseMDF.Visible = False
        '
        'cmbServerName
        '
        Me.cmbServerName.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbServerName.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbServerName.FormattingEnabled = True
        Me.cmbServerName.Location = New System.Drawing.Point(100, 34)
        Me.cmbServerName.Name = "cmbServerName"
        Me.cmbServerName.Size = New System.Drawing.Size(203, 21)
        Me.cmbServerName.TabIndex = 1
        '
        'DatabaseConnectionControl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.chkUserInstance)
        Me.Controls.Add(Me.btnBrowseMDF)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.btnBrowse)
        Me.Controls.Add(Me.lblDatabaseType)
        Me.Controls.Add(Me.cmbDatabaseType)
        Me.Controls.Add(Me.lblServer)
        Me.Controls.Add(Me.btnTestConnection)
        Me.Controls.Add(Me.lblPort)
        Me.Controls.Add(Me.txtPort)
        Me.Controls.Add(Me.lblDatabaseName)
        Me.Controls.Add(Me.txtDatabaseName)
        Me.Controls.Add(Me.cmbServerName)
        Me.Name = "DatabaseConnectionControl"
        Me.Size = New System.Drawing.Size(490, 153)
        CType(Me.epDatabaseDetails, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnTestConnection As System.Windows.Forms.Button
    Friend WithEvents lblPort As System.Windows.Forms.Label
    Friend WithEvents txtPort As System.Windows.Forms.TextBox
    Friend WithEvents lblDatabaseName As System.Windows.Forms.Label
    Friend WithEvents txtDatabaseName As System.Windows.Forms.TextBox
    Friend WithEvents epDatabaseDetails As System.Windows.Forms.ErrorProvider
    Friend WithEvents lblServer As System.Windows.Forms.Label
    Friend WithEvents lblDatabaseType As System.Windows.Forms.Label
    Friend WithEvents cmbDatabaseType As System.Windows.Forms.ComboBox
    Friend WithEvents btnBrowse As System.Windows.Forms.Button
    Friend WithEvents chkUserInstance As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents lblOptional As System.Windows.Forms.Label
    Friend WithEvents txtUserName As System.Windows.Forms.TextBox
    Friend WithEvents lblUsername As System.Windows.Forms.Label
    Friend WithEvents lblPassword As System.Windows.Forms.Label
    Friend WithEvents txtPassword As System.Windows.Forms.TextBox
    Friend WithEvents chkUseWindowsAuth As System.Windows.Forms.CheckBox
    Friend WithEvents btnBrowseMDF As System.Windows.Forms.Button
    Friend WithEvents cmbServerName As System.Windows.Forms.ComboBox
End Class
