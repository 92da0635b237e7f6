<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMySQLError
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

    'This method is required for Windows Forms designer support.
    'Do not change the method contents inside the source code editor. The Forms designer might
    'not be able to load this method if it was changed manually.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMySQLError))
        Me.OKButton = New System.Windows.Forms.Button()
        Me.HeaderLabel = New System.Windows.Forms.Label()
        Me.IconBox = New System.Windows.Forms.PictureBox()
        Me.DetailLabel = New System.Windows.Forms.Label()
        Me.MyOdbcUrlLink = New System.Windows.Forms.LinkLabel()
        CType(Me.IconBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'OKButton
        '
        Me.OKButton.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OKButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OKButton.Location = New System.Drawing.Point(201, 100)
        Me.OKButton.Name = "OK_Button"
        Me.OKButton.Size = New System.Drawing.Size(67, 26)
        Me.OKButton.TabIndex = 0
        Me.OKButton.Text = "OK"
        '
        'HeaderLabel
        '
        Me.HeaderLabel.AutoSize = True
        Me.HeaderLabel.Location = New System.Drawing.Point(68, 22)
        Me.HeaderLabel.Name = "Label1"
        Me.HeaderLabel.Size = New System.Drawing.Size(429, 13)
        Me.HeaderLabel.TabIndex = 1
        Me.HeaderLabel.Text = "An error to the MySQL database has occured. Please make sure you have the MySQL O" & _
            "DBC driver installed."
        '
        'IconBox
        '
        Me.IconBox.Image = Global.NorlaZo.My.Resources.Resources.Info
        Me.IconBox.Location = New System.Drawing.Point(7, 18)
        Me.IconBox.Name = "PictureBox1"
        Me.IconBox.Size = New System.Drawing.Size(53, 50)
        Me.IconBox.TabIndex = 2
        Me.IconBox.TabStop = False
        '
        'DetailLabel
        '
        Me.DetailLabel.AutoSize = True
        Me.DetailLabel.Location = New System.Drawing.Point(68, 46)
        Me.DetailLabel.Name = "Label2"
        Me.DetailLabel.Size = New System.Drawing.Size(200, 13)
        Me.DetailLabel.TabIndex = 3
        Me.DetailLabel.Text = "You can download and install it here:"
        '
        'MyOdbcUrlLink
        '
        Me.MyOdbcUrlLink.AutoSize = True
        Me.MyOdbcUrlLink.Location = New System.Drawing.Point(68, 71)
        Me.MyOdbcUrlLink.Name = "llMyODBCURL"
        Me.MyOdbcUrlLink.Size = New System.Drawing.Size(325, 13)
        Me.MyOdbcUrlLink.TabIndex = 4
        Me.MyOdbcUrlLink.TabStop = True
        Me.MyOdbcUrlLink.Text = "http://downloads.mysql.com/archives.php?p=connector-odbc-5.1&v=5.1"
        '
        'frmMySQLError
        '
        Me.AcceptButton = Me.OKButton
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(491, 146)
        Me.Controls.Add(Me.MyOdbcUrlLink)
        Me.Controls.Add(Me.DetailLabel)
        Me.Controls.Add(Me.IconBox)
        Me.Controls.Add(Me.HeaderLabel)
        Me.Controls.Add(Me.OKButton)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmMySQLError"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "MySQLError"
        CType(Me.IconBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents OKButton As System.Windows.Forms.Button
    Friend WithEvents HeaderLabel As System.Windows.Forms.Label
    Friend WithEvents IconBox As System.Windows.Forms.PictureBox
    Friend WithEvents DetailLabel As System.Windows.Forms.Label
    Friend WithEvents MyOdbcUrlLink As System.Windows.Forms.LinkLabel

End Class
