<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmImportXML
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmImportXML))
        Me.ImportXmlButton = New System.Windows.Forms.Button()
        Me.ImportXmlErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.XmlGroupBox = New System.Windows.Forms.GroupBox()
        Me.FileNameTextBox = New System.Windows.Forms.TextBox()
        Me.BrowseFileButton = New System.Windows.Forms.Button()
        Me.ImportSettingsButton = New System.Windows.Forms.Button()
        Me.NorleviaDbGroupBox = New System.Windows.Forms.GroupBox()
        Me.EditButton = New System.Windows.Forms.Button()
        Me.LogTextBox = New System.Windows.Forms.RichTextBox()
        Me.SaveLogToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.ImportProgressBar = New System.Windows.Forms.ProgressBar()
        Me.WebConfigGroupBox = New System.Windows.Forms.GroupBox()
        Me.WebConfigTextBox = New System.Windows.Forms.TextBox()
        Me.BrowseWebConfigButton = New System.Windows.Forms.Button()
        Me.WebConfigErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.SaveLogButton = New System.Windows.Forms.Button()
        Me.DatabaseDetailsControl = New DatabaseConnectionControl()
        CType(Me.ImportXmlErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XmlGroupBox.SuspendLayout()
        Me.NorleviaDbGroupBox.SuspendLayout()
        Me.WebConfigGroupBox.SuspendLayout()
        CType(Me.WebConfigErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ImportXmlButton
        '
        Me.ImportXmlButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ImportXmlButton.Location = New System.Drawing.Point(538, 220)
        Me.ImportXmlButton.Name = "ImportXmlButton"
        Me.ImportXmlButton.Size = New System.Drawing.Size(79, 30)
        Me.ImportXmlButton.TabIndex = 0
        Me.ImportXmlButton.Text = "Import..."
        Me.ImportXmlButton.UseVisualStyleBackColor = True
        '
        'ImportXmlErrorProvider
        '
        Me.ImportXmlErrorProvider.ContainerControl = Me
        '
        'XmlGroupBox
        '
        Me.XmlGroupBox.BackColor = System.Drawing.Color.Transparent
        Me.XmlGroupBox.Controls.Add(Me.FileNameTextBox)
        Me.XmlGroupBox.Controls.Add(Me.BrowseFileButton)
        Me.XmlGroupBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XmlGroupBox.Location = New System.Drawing.Point(11, 167)
        Me.XmlGroupBox.Name = "XmlGroupBox"
        Me.XmlGroupBox.Size = New System.Drawing.Size(330, 47)
        Me.XmlGroupBox.TabIndex = 0
        Me.XmlGroupBox.TabStop = False
        Me.XmlGroupBox.Text = "Browse for XML file"
        '
        'FileNameTextBox
        '
        Me.FileNameTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FileNameTextBox.Location = New System.Drawing.Point(7, 18)
        Me.FileNameTextBox.Name = "FileNameTextBox"
        Me.FileNameTextBox.Size = New System.Drawing.Size(245, 20)
        Me.FileNameTextBox.TabIndex = 5
        '
        'BrowseFileButton
        '
        Me.BrowseFileButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BrowseFileButton.Location = New System.Drawing.Point(258, 18)
        Me.BrowseFileButton.Name = "BrowseFileButton"
        Me.BrowseFileButton.Size = New System.Drawing.Size(57, 23)
        Me.BrowseFileButton.TabIndex = 6
        Me.BrowseFileButton.Text = "Browse"
        Me.BrowseFileButton.UseVisualStyleBackColor = True
        '
        'ImportSettingsButton
        '
        Me.ImportSettingsButton.Enabled = False
        Me.ImportSettingsButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ImportSettingsButton.Location = New System.Drawing.Point(447, 220)
        Me.ImportSettingsButton.Name = "ImportSettingsButton"
        Me.ImportSettingsButton.Size = New System.Drawing.Size(85, 30)
        Me.ImportSettingsButton.TabIndex = 7
        Me.ImportSettingsButton.Text = "Select File..."
        Me.ImportSettingsButton.UseVisualStyleBackColor = True
        '
        'NorleviaDbGroupBox
        '
        Me.NorleviaDbGroupBox.BackColor = System.Drawing.Color.Transparent
        Me.NorleviaDbGroupBox.Controls.Add(Me.DatabaseDetailsControl)
        Me.NorleviaDbGroupBox.Controls.Add(Me.EditButton)
        Me.NorleviaDbGroupBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NorleviaDbGroupBox.Location = New System.Drawing.Point(11, 3)
        Me.NorleviaDbGroupBox.Name = "NorleviaDbGroupBox"
        Me.NorleviaDbGroupBox.Size = New System.Drawing.Size(672, 158)
        Me.NorleviaDbGroupBox.TabIndex = 0
        Me.NorleviaDbGroupBox.TabStop = False
        Me.NorleviaDbGroupBox.Text = "Norlevia database settings"
        '
        'EditButton
        '
        Me.EditButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EditButton.Location = New System.Drawing.Point(600, 129)
        Me.EditButton.Name = "EditButton"
        Me.EditButton.Size = New System.Drawing.Size(57, 23)
        Me.EditButton.TabIndex = 8
        Me.EditButton.Text = "Edit..."
        Me.EditButton.UseVisualStyleBackColor = True
        Me.EditButton.Visible = False
        '
        'LogTextBox
        '
        Me.LogTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.LogTextBox.Location = New System.Drawing.Point(10, 256)
        Me.LogTextBox.Name = "LogTextBox"
        Me.LogTextBox.ReadOnly = True
        Me.LogTextBox.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
        Me.LogTextBox.Size = New System.Drawing.Size(672, 206)
        Me.LogTextBox.TabIndex = 9
        Me.LogTextBox.Text = ""
        '
        'SaveLogToolTip
        '
        Me.SaveLogToolTip.IsBalloon = True
        Me.SaveLogToolTip.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.SaveLogToolTip.ToolTipTitle = "Save log file"
        '
        'ImportProgressBar
        '
        Me.ImportProgressBar.Location = New System.Drawing.Point(11, 220)
        Me.ImportProgressBar.Name = "ImportProgressBar"
        Me.ImportProgressBar.Size = New System.Drawing.Size(430, 30)
        Me.ImportProgressBar.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ImportProgressBar.TabIndex = 11
        Me.ImportProgressBar.Visible = False
        '
        'WebConfigGroupBox
        '
        Me.WebConfigGroupBox.BackColor = System.Drawing.Color.Transparent
        Me.WebConfigGroupBox.Controls.Add(Me.WebConfigTextBox)
        Me.WebConfigGroupBox.Controls.Add(Me.BrowseWebConfigButton)
        Me.WebConfigGroupBox.Enabled = False
        Me.WebConfigGroupBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WebConfigGroupBox.Location = New System.Drawing.Point(353, 167)
        Me.WebConfigGroupBox.Name = "WebConfigGroupBox"
        Me.WebConfigGroupBox.Size = New System.Drawing.Size(330, 47)
        Me.WebConfigGroupBox.TabIndex = 12
        Me.WebConfigGroupBox.TabStop = False
        Me.WebConfigGroupBox.Text = "Browse for web.config file"
        '
        'WebConfigTextBox
        '
        Me.WebConfigTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WebConfigTextBox.Location = New System.Drawing.Point(7, 19)
        Me.WebConfigTextBox.Name = "WebConfigTextBox"
        Me.WebConfigTextBox.Size = New System.Drawing.Size(245, 20)
        Me.WebConfigTextBox.TabIndex = 5
        '
        'BrowseWebConfigButton
        '
        Me.BrowseWebConfigButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BrowseWebConfigButton.Location = New System.Drawing.Point(258, 19)
        Me.BrowseWebConfigButton.Name = "BrowseWebConfigButton"
        Me.BrowseWebConfigButton.Size = New System.Drawing.Size(57, 23)
        Me.BrowseWebConfigButton.TabIndex = 6
        Me.BrowseWebConfigButton.Text = "Browse"
        Me.BrowseWebConfigButton.UseVisualStyleBackColor = True
        '
        'WebConfigErrorProvider
        '
        Me.WebConfigErrorProvider.ContainerControl = Me
        '
        'SaveLogButton
        '
        Me.SaveLogButton.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.SaveLogButton.Location = New System.Drawing.Point(623, 220)
        Me.SaveLogButton.Name = "SaveLogButton"
        Me.SaveLogButton.Size = New System.Drawing.Size(59, 30)
        Me.SaveLogButton.TabIndex = 10
        Me.SaveLogButton.Text = "Save log"
        Me.SaveLogButton.UseVisualStyleBackColor = True
        Me.SaveLogButton.Visible = False
        '
        'DatabaseDetailsControl
        '
        Me.DatabaseDetailsControl.BackColor = System.Drawing.Color.Transparent
        Me.DatabaseDetailsControl.SetDatabaseName("")
        Me.DatabaseDetailsControl.SetDatabaseType("SQLServer")
        Me.DatabaseDetailsControl.Location = New System.Drawing.Point(4, -22)
        Me.DatabaseDetailsControl.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.DatabaseDetailsControl.Name = "DatabaseDetailsControl"
        Me.DatabaseDetailsControl.SetPassword("")
        Me.DatabaseDetailsControl.SetPort(1433)
        Me.DatabaseDetailsControl.SetServerName("")
        Me.DatabaseDetailsControl.Size = New System.Drawing.Size(640, 182)
        Me.DatabaseDetailsControl.SetFileDatabase(True)
        Me.DatabaseDetailsControl.TabIndex = 0
        Me.DatabaseDetailsControl.SetUserName("")
        Me.DatabaseDetailsControl.SetUserInstance(False)
        Me.DatabaseDetailsControl.SetUseWindowsAuth(False)
        '
        'frmImportXML
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(696, 474)
        Me.Controls.Add(Me.ImportProgressBar)
        Me.Controls.Add(Me.WebConfigGroupBox)
        Me.Controls.Add(Me.NorleviaDbGroupBox)
        Me.Controls.Add(Me.SaveLogButton)
        Me.Controls.Add(Me.LogTextBox)
        Me.Controls.Add(Me.XmlGroupBox)
        Me.Controls.Add(Me.ImportSettingsButton)
        Me.Controls.Add(Me.ImportXmlButton)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmImportXML"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Import XML file"
        CType(Me.ImportXmlErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XmlGroupBox.ResumeLayout(False)
        Me.XmlGroupBox.PerformLayout()
        Me.NorleviaDbGroupBox.ResumeLayout(False)
        Me.WebConfigGroupBox.ResumeLayout(False)
        Me.WebConfigGroupBox.PerformLayout()
        CType(Me.WebConfigErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ImportXmlButton As System.Windows.Forms.Button
    Friend WithEvents ImportXmlErrorProvider As System.Windows.Forms.ErrorProvider
    Friend WithEvents XmlGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents FileNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ImportSettingsButton As System.Windows.Forms.Button
    Friend WithEvents BrowseFileButton As System.Windows.Forms.Button
    Friend WithEvents NorleviaDbGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents DatabaseDetailsControl As DatabaseConnectionControl
    Friend WithEvents EditButton As System.Windows.Forms.Button
    Friend WithEvents LogTextBox As System.Windows.Forms.RichTextBox
    Friend WithEvents SaveLogButton As System.Windows.Forms.Button
    Friend WithEvents SaveLogToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents ImportProgressBar As System.Windows.Forms.ProgressBar
    Friend WithEvents WebConfigGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents WebConfigTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BrowseWebConfigButton As System.Windows.Forms.Button
    Friend WithEvents WebConfigErrorProvider As System.Windows.Forms.ErrorProvider

End Class
