<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class usrMainResetPassword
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
        Me.EditButton = New System.Windows.Forms.Button()
        Me.DatabaseGroup = New System.Windows.Forms.GroupBox()
        Me.DatabaseDetails = New NorlaZo.usrDatabaseDetails()
        Me.WebConfigGroup = New System.Windows.Forms.GroupBox()
        Me.WebConfigPath = New System.Windows.Forms.TextBox()
        Me.BrowseWebConfigButton = New System.Windows.Forms.Button()
        Me.DescriptionPanel = New System.Windows.Forms.Panel()
        Me.DescriptionTitle = New System.Windows.Forms.Label()
        Me.DescriptionText = New System.Windows.Forms.Label()
        Me.ResetButton = New System.Windows.Forms.Button()
        Me.NewLoginGroup = New System.Windows.Forms.GroupBox()
        Me.AutoNoteLabel = New System.Windows.Forms.Label()
        Me.PasswordValue = New System.Windows.Forms.Label()
        Me.UsernameValue = New System.Windows.Forms.Label()
        Me.PasswordPrompt = New System.Windows.Forms.Label()
        Me.UsernamePrompt = New System.Windows.Forms.Label()
        Me.ResetErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.DatabaseGroup.SuspendLayout()
        Me.WebConfigGroup.SuspendLayout()
        Me.DescriptionPanel.SuspendLayout()
        Me.NewLoginGroup.SuspendLayout()
        CType(Me.ResetErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'EditButton
        '
        Me.EditButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EditButton.Location = New System.Drawing.Point(600, 132)
        Me.EditButton.Name = "btnEdit"
        Me.EditButton.Size = New System.Drawing.Size(57, 23)
        Me.EditButton.TabIndex = 10
        Me.EditButton.Text = "Help"
        Me.EditButton.UseVisualStyleBackColor = True
        Me.EditButton.Visible = False
        '
        'DatabaseGroup
        '
        Me.DatabaseGroup.BackColor = System.Drawing.Color.Transparent
        Me.DatabaseGroup.Controls.Add(Me.DatabaseDetails)
        Me.DatabaseGroup.Controls.Add(Me.EditButton)
        Me.DatabaseGroup.Enabled = False
        Me.DatabaseGroup.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DatabaseGroup.Location = New System.Drawing.Point(9, 141)
        Me.DatabaseGroup.Name = "gbNorleviaDB"
        Me.DatabaseGroup.Size = New System.Drawing.Size(663, 171)
        Me.DatabaseGroup.TabIndex = 9
        Me.DatabaseGroup.TabStop = False
        Me.DatabaseGroup.Text = "Norlevia Database"
        '
        'DatabaseDetails
        '
        Me.DatabaseDetails.BackColor = System.Drawing.Color.Transparent
        Me.DatabaseDetails.DatabaseName = ""
        Me.DatabaseDetails.DatabaseType = Nothing
        Me.DatabaseDetails.Location = New System.Drawing.Point(7, 20)
        Me.DatabaseDetails.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.DatabaseDetails.Name = "usrDatabaseDetails"
        Me.DatabaseDetails.Password = ""
        Me.DatabaseDetails.Port = 21
        Me.DatabaseDetails.ServerName = ""
        Me.DatabaseDetails.Size = New System.Drawing.Size(637, 183)
        Me.DatabaseDetails.SQLServerOnly = True
        Me.DatabaseDetails.TabIndex = 0
        Me.DatabaseDetails.UserName = ""
        Me.DatabaseDetails.UseUserInstance = False
        Me.DatabaseDetails.UseWindowsAuthentication = False
        '
        'WebConfigGroup
        '
        Me.WebConfigGroup.BackColor = System.Drawing.Color.Transparent
        Me.WebConfigGroup.Controls.Add(Me.WebConfigPath)
        Me.WebConfigGroup.Controls.Add(Me.BrowseWebConfigButton)
        Me.WebConfigGroup.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WebConfigGroup.Location = New System.Drawing.Point(9, 88)
        Me.WebConfigGroup.Name = "gbBrowseWebConfig"
        Me.WebConfigGroup.Size = New System.Drawing.Size(349, 47)
        Me.WebConfigGroup.TabIndex = 13
        Me.WebConfigGroup.TabStop = False
        Me.WebConfigGroup.Text = "Browse for your Web.config"
        '
        'WebConfigPath
        '
        Me.WebConfigPath.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.WebConfigPath.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.FileSystem
        Me.WebConfigPath.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WebConfigPath.Location = New System.Drawing.Point(7, 19)
        Me.WebConfigPath.Name = "txtWebConfig"
        Me.WebConfigPath.Size = New System.Drawing.Size(256, 20)
        Me.WebConfigPath.TabIndex = 5
        '
        'BrowseWebConfigButton
        '
        Me.BrowseWebConfigButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BrowseWebConfigButton.Location = New System.Drawing.Point(269, 16)
        Me.BrowseWebConfigButton.Name = "btnBrowseWebConfig"
        Me.BrowseWebConfigButton.Size = New System.Drawing.Size(57, 23)
        Me.BrowseWebConfigButton.TabIndex = 6
        Me.BrowseWebConfigButton.Text = "Browse"
        Me.BrowseWebConfigButton.UseVisualStyleBackColor = True
        '
        'DescriptionPanel
        '
        Me.DescriptionPanel.BackColor = System.Drawing.Color.White
        Me.DescriptionPanel.Controls.Add(Me.DescriptionTitle)
        Me.DescriptionPanel.Controls.Add(Me.DescriptionText)
        Me.DescriptionPanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.DescriptionPanel.Location = New System.Drawing.Point(0, 0)
        Me.DescriptionPanel.Name = "pnlDescription"
        Me.DescriptionPanel.Size = New System.Drawing.Size(684, 71)
        Me.DescriptionPanel.TabIndex = 14
        '
        'DescriptionTitle
        '
        Me.DescriptionTitle.AutoSize = True
        Me.DescriptionTitle.BackColor = System.Drawing.Color.Transparent
        Me.DescriptionTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DescriptionTitle.Location = New System.Drawing.Point(11, 9)
        Me.DescriptionTitle.Name = "Label5"
        Me.DescriptionTitle.Size = New System.Drawing.Size(259, 15)
        Me.DescriptionTitle.TabIndex = 11
        Me.DescriptionTitle.Text = "Data Tool Reset Password "
        '
        'DescriptionText
        '
        Me.DescriptionText.BackColor = System.Drawing.Color.Transparent
        Me.DescriptionText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DescriptionText.Location = New System.Drawing.Point(11, 29)
        Me.DescriptionText.Name = "Label4"
        Me.DescriptionText.Size = New System.Drawing.Size(643, 36)
        Me.DescriptionText.TabIndex = 10
        Me.DescriptionText.Text = "If you have lost your Data Tool password, then using this utility you can reset i" & _
            "t. Browse for your web.config file and then enter a new username and password fo" & _
            "r your Data Tool account."
        '
        'ResetButton
        '
        Me.ResetButton.Enabled = False
        Me.ResetButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ResetButton.Location = New System.Drawing.Point(569, 403)
        Me.ResetButton.Name = "btnReset"
        Me.ResetButton.Size = New System.Drawing.Size(103, 35)
        Me.ResetButton.TabIndex = 15
        Me.ResetButton.Text = "Reset"
        Me.ResetButton.UseVisualStyleBackColor = True
        '
        'NewLoginGroup
        '
        Me.NewLoginGroup.Controls.Add(Me.AutoNoteLabel)
        Me.NewLoginGroup.Controls.Add(Me.PasswordValue)
        Me.NewLoginGroup.Controls.Add(Me.UsernameValue)
        Me.NewLoginGroup.Controls.Add(Me.PasswordPrompt)
        Me.NewLoginGroup.Controls.Add(Me.UsernamePrompt)
        Me.NewLoginGroup.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NewLoginGroup.Location = New System.Drawing.Point(9, 330)
        Me.NewLoginGroup.Name = "gbNewLoginDetails"
        Me.NewLoginGroup.Size = New System.Drawing.Size(541, 108)
        Me.NewLoginGroup.TabIndex = 16
        Me.NewLoginGroup.TabStop = False
        Me.NewLoginGroup.Text = "New Login Details"
        '
        'AutoNoteLabel
        '
        Me.AutoNoteLabel.AutoSize = True
        Me.AutoNoteLabel.BackColor = System.Drawing.Color.Transparent
        Me.AutoNoteLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AutoNoteLabel.ForeColor = System.Drawing.Color.DarkGreen
        Me.AutoNoteLabel.Location = New System.Drawing.Point(307, 35)
        Me.AutoNoteLabel.Name = "lblAutoNote"
        Me.AutoNoteLabel.Size = New System.Drawing.Size(195, 13)
        Me.AutoNoteLabel.TabIndex = 4
        Me.AutoNoteLabel.Text = "This password was auto-generated."
        Me.AutoNoteLabel.Visible = False
        '
        'PasswordValue
        '
        Me.PasswordValue.BackColor = System.Drawing.SystemColors.Info
        Me.PasswordValue.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PasswordValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.PasswordValue.Location = New System.Drawing.Point(120, 62)
        Me.PasswordValue.Name = "Label2"
        Me.PasswordValue.Size = New System.Drawing.Size(181, 20)
        Me.PasswordValue.TabIndex = 3
        Me.PasswordValue.Text = "-"
        Me.PasswordValue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UsernameValue
        '
        Me.UsernameValue.BackColor = System.Drawing.SystemColors.Info
        Me.UsernameValue.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.UsernameValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.UsernameValue.Location = New System.Drawing.Point(120, 31)
        Me.UsernameValue.Name = "Label1"
        Me.UsernameValue.Size = New System.Drawing.Size(181, 20)
        Me.UsernameValue.TabIndex = 2
        Me.UsernameValue.Text = "-"
        Me.UsernameValue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PasswordPrompt
        '
        Me.PasswordPrompt.AutoSize = True
        Me.PasswordPrompt.BackColor = System.Drawing.Color.Transparent
        Me.PasswordPrompt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.PasswordPrompt.Location = New System.Drawing.Point(27, 62)
        Me.PasswordPrompt.Name = "lblPassword"
        Me.PasswordPrompt.Size = New System.Drawing.Size(56, 13)
        Me.PasswordPrompt.TabIndex = 1
        Me.PasswordPrompt.Text = "Password:"
        '
        'UsernamePrompt
        '
        Me.UsernamePrompt.AutoSize = True
        Me.UsernamePrompt.BackColor = System.Drawing.Color.Transparent
        Me.UsernamePrompt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.UsernamePrompt.Location = New System.Drawing.Point(22, 31)
        Me.UsernamePrompt.Name = "lblUsername"
        Me.UsernamePrompt.Size = New System.Drawing.Size(58, 13)
        Me.UsernamePrompt.TabIndex = 0
        Me.UsernamePrompt.Text = "Username:"
        '
        'ResetErrorProvider
        '
        Me.ResetErrorProvider.ContainerControl = Me
        '
        'usrMainResetPassword
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(684, 449)
        Me.Controls.Add(Me.NewLoginGroup)
        Me.Controls.Add(Me.ResetButton)
        Me.Controls.Add(Me.DescriptionPanel)
        Me.Controls.Add(Me.WebConfigGroup)
        Me.Controls.Add(Me.DatabaseGroup)
        Me.Name = "usrMainResetPassword"
        Me.Text = "NorlaZo :: Reset Data Tool Login Details"
        Me.DatabaseGroup.ResumeLayout(False)
        Me.WebConfigGroup.ResumeLayout(False)
        Me.WebConfigGroup.PerformLayout()
        Me.DescriptionPanel.ResumeLayout(False)
        Me.DescriptionPanel.PerformLayout()
        Me.NewLoginGroup.ResumeLayout(False)
        Me.NewLoginGroup.PerformLayout()
        CType(Me.ResetErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents EditButton As System.Windows.Forms.Button
    Friend WithEvents DatabaseGroup As System.Windows.Forms.GroupBox
    Friend WithEvents DatabaseDetails As NorlaZo.usrDatabaseDetails
    Friend WithEvents WebConfigGroup As System.Windows.Forms.GroupBox
    Friend WithEvents WebConfigPath As System.Windows.Forms.TextBox
    Friend WithEvents BrowseWebConfigButton As System.Windows.Forms.Button
    Friend WithEvents DescriptionPanel As System.Windows.Forms.Panel
    Friend WithEvents DescriptionTitle As System.Windows.Forms.Label
    Friend WithEvents DescriptionText As System.Windows.Forms.Label
    Friend WithEvents ResetButton As System.Windows.Forms.Button
    Friend WithEvents NewLoginGroup As System.Windows.Forms.GroupBox
    Friend WithEvents PasswordPrompt As System.Windows.Forms.Label
    Friend WithEvents UsernamePrompt As System.Windows.Forms.Label
    Friend WithEvents PasswordValue As System.Windows.Forms.Label
    Friend WithEvents UsernameValue As System.Windows.Forms.Label
    Friend WithEvents ResetErrorProvider As System.Windows.Forms.ErrorProvider
    Friend WithEvents AutoNoteLabel As System.Windows.Forms.Label
End Class
