<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMainWindow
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMainWindow))
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.usrCtrlMenu = New NorlaZo.usrMenu()
        Me.tbMainTabs = New System.Windows.Forms.TabControl()
        Me.tbHome = New System.Windows.Forms.TabPage()
        Me.UsrHome1 = New NorlaZo.usrHome()
        Me.tbNorleviaUpgrade = New System.Windows.Forms.TabPage()
        Me.usrCtrlNorleviaUpgrade = New NorlaZo.usrMainNorleviaUpgrade()
        Me.tbFendeviaUpgrade = New System.Windows.Forms.TabPage()
        Me.usrCtrlFendeviaUpgrade = New NorlaZo.usrMainFendeviaUpgrade()
        Me.tbDataFileUpdate = New System.Windows.Forms.TabPage()
        Me.usrCtrlDataFileUpdate = New NorlaZo.usrMainDataFileUpdate()
        Me.tbNorleviaLanguage = New System.Windows.Forms.TabPage()
        Me.usrCtrlNorleviaLanguage = New NorlaZo.usrMainNorleviaLanguage()
        Me.tbExecuteSQL = New System.Windows.Forms.TabPage()
        Me.usrCrtlExecuteSQL = New NorlaZo.usrMainExecuteSQL()
        Me.tbResetPassword = New System.Windows.Forms.TabPage()
        Me.usrCtrlResetPassword = New NorlaZo.usrMainResetPassword()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.tbMainTabs.SuspendLayout()
        Me.tbHome.SuspendLayout()
        Me.tbNorleviaUpgrade.SuspendLayout()
        Me.tbFendeviaUpgrade.SuspendLayout()
        Me.tbDataFileUpdate.SuspendLayout()
        Me.tbNorleviaLanguage.SuspendLayout()
        Me.tbExecuteSQL.SuspendLayout()
        Me.tbResetPassword.SuspendLayout()
        Me.SuspendLayout()
        '
        'SplitContainer1
        '
        Me.SplitContainer1.BackColor = System.Drawing.SystemColors.Control
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainer1.IsSplitterFixed = True
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.AutoScroll = True
        Me.SplitContainer1.Panel1.Controls.Add(Me.usrCtrlMenu)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.SplitContainer1.Panel2.Controls.Add(Me.tbMainTabs)
        Me.SplitContainer1.Panel2.Padding = New System.Windows.Forms.Padding(30)
        Me.SplitContainer1.Size = New System.Drawing.Size(1054, 461)
        Me.SplitContainer1.SplitterDistance = 277
        Me.SplitContainer1.TabIndex = 0
        '
        'usrCtrlMenu
        '
        Me.usrCtrlMenu.AutoScroll = True
        Me.usrCtrlMenu.BackColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(61, Byte), Integer))
        Me.usrCtrlMenu.Dock = System.Windows.Forms.DockStyle.Left
        Me.usrCtrlMenu.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.usrCtrlMenu.Location = New System.Drawing.Point(0, 0)
        Me.usrCtrlMenu.Margin = New System.Windows.Forms.Padding(0)
        Me.usrCtrlMenu.Name = "usrCtrlMenu"
        Me.usrCtrlMenu.Size = New System.Drawing.Size(275, 461)
        Me.usrCtrlMenu.TabIndex = 0
        '
        'tbMainTabs
        '
        Me.tbMainTabs.Appearance = System.Windows.Forms.TabAppearance.FlatButtons
        Me.tbMainTabs.Controls.Add(Me.tbHome)
        Me.tbMainTabs.Controls.Add(Me.tbNorleviaUpgrade)
        Me.tbMainTabs.Controls.Add(Me.tbFendeviaUpgrade)
        Me.tbMainTabs.Controls.Add(Me.tbDataFileUpdate)
        Me.tbMainTabs.Controls.Add(Me.tbNorleviaLanguage)
        Me.tbMainTabs.Controls.Add(Me.tbExecuteSQL)
        Me.tbMainTabs.Controls.Add(Me.tbResetPassword)
        Me.tbMainTabs.DrawMode = System.Windows.Forms.TabDrawMode.OwnerDrawFixed
        Me.tbMainTabs.Location = New System.Drawing.Point(14, 0)
        Me.tbMainTabs.Margin = New System.Windows.Forms.Padding(0)
        Me.tbMainTabs.Name = "tbMainTabs"
        Me.tbMainTabs.Padding = New System.Drawing.Point(0, 0)
        Me.tbMainTabs.SelectedIndex = 0
        Me.tbMainTabs.Size = New System.Drawing.Size(740, 750)
        Me.tbMainTabs.TabIndex = 0
        '
        'tbHome
        '
        Me.tbHome.BackColor = System.Drawing.Color.Transparent
        Me.tbHome.Controls.Add(Me.UsrHome1)
        Me.tbHome.Location = New System.Drawing.Point(4, 25)
        Me.tbHome.Margin = New System.Windows.Forms.Padding(0)
        Me.tbHome.Name = "tbHome"
        Me.tbHome.Size = New System.Drawing.Size(732, 721)
        Me.tbHome.TabIndex = 4
        Me.tbHome.Text = "Home"
        '
        'UsrHome1
        '
        Me.UsrHome1.BackColor = System.Drawing.Color.Transparent
        Me.UsrHome1.Location = New System.Drawing.Point(1, -6)
        Me.UsrHome1.Name = "UsrHome1"
        Me.UsrHome1.Size = New System.Drawing.Size(710, 365)
        Me.UsrHome1.TabIndex = 0
        '
        'tbNorleviaUpgrade
        '
        Me.tbNorleviaUpgrade.Controls.Add(Me.usrCtrlNorleviaUpgrade)
        Me.tbNorleviaUpgrade.Location = New System.Drawing.Point(4, 25)
        Me.tbNorleviaUpgrade.Name = "tbNorleviaUpgrade"
        Me.tbNorleviaUpgrade.Padding = New System.Windows.Forms.Padding(3)
        Me.tbNorleviaUpgrade.Size = New System.Drawing.Size(732, 671)
        Me.tbNorleviaUpgrade.TabIndex = 0
        Me.tbNorleviaUpgrade.Text = "Norlevia Upgrade"
        Me.tbNorleviaUpgrade.UseVisualStyleBackColor = True
        '
        'usrCtrlNorleviaUpgrade
        '
        Me.usrCtrlNorleviaUpgrade.BackColor = System.Drawing.Color.Transparent
        Me.usrCtrlNorleviaUpgrade.Location = New System.Drawing.Point(0, -6)
        Me.usrCtrlNorleviaUpgrade.Name = "usrCtrlNorleviaUpgrade"
        Me.usrCtrlNorleviaUpgrade.Size = New System.Drawing.Size(985, 730)
        Me.usrCtrlNorleviaUpgrade.TabIndex = 0
        '
        'tbFendeviaUpgrade
        '
        Me.tbFendeviaUpgrade.Controls.Add(Me.usrCtrlFendeviaUpgrade)
        Me.tbFendeviaUpgrade.Location = New System.Drawing.Point(4, 25)
        Me.tbFendeviaUpgrade.Name = "tbFendeviaUpgrade"
        Me.tbFendeviaUpgrade.Padding = New System.Windows.Forms.Padding(3)
        Me.tbFendeviaUpgrade.Size = New System.Drawing.Size(732, 671)
        Me.tbFendeviaUpgrade.TabIndex = 1
        Me.tbFendeviaUpgrade.Text = "Fendevia Upgrade"
        Me.tbFendeviaUpgrade.UseVisualStyleBackColor = True
        '
        'usrCtrlFendeviaUpgrade
        '
        Me.usrCtrlFendeviaUpgrade.AutoSize = True
        Me.usrCtrlFendeviaUpgrade.BackColor = System.Drawing.Color.Transparent
        Me.usrCtrlFendeviaUpgrade.Location = New System.Drawing.Point(0, -6)
        Me.usrCtrlFendeviaUpgrade.Name = "usrCtrlFendeviaUpgrade"
        Me.usrCtrlFendeviaUpgrade.Size = New System.Drawing.Size(740, 1000)
        Me.usrCtrlFendeviaUpgrade.TabIndex = 0
        '
        'tbDataFileUpdate
        '
        Me.tbDataFileUpdate.Controls.Add(Me.usrCtrlDataFileUpdate)
        Me.tbDataFileUpdate.Location = New System.Drawing.Point(4, 25)
        Me.tbDataFileUpdate.Name = "tbDataFileUpdate"
        Me.tbDataFileUpdate.Padding = New System.Windows.Forms.Padding(3)
        Me.tbDataFileUpdate.Size = New System.Drawing.Size(732, 671)
        Me.tbDataFileUpdate.TabIndex = 2
        Me.tbDataFileUpdate.Text = "Data File Update"
        Me.tbDataFileUpdate.UseVisualStyleBackColor = True
        '
        'usrCtrlDataFileUpdate
        '
        Me.usrCtrlDataFileUpdate.BackColor = System.Drawing.Color.Transparent
        Me.usrCtrlDataFileUpdate.Location = New System.Drawing.Point(0, -6)
        Me.usrCtrlDataFileUpdate.Name = "usrCtrlDataFileUpdate"
        Me.usrCtrlDataFileUpdate.Size = New System.Drawing.Size(740, 1000)
        Me.usrCtrlDataFileUpdate.TabIndex = 0
        '
        'tbNorleviaLanguage
        '
        Me.tbNorleviaLanguage.Controls.Add(Me.usrCtrlNorleviaLanguage)
        Me.tbNorleviaLanguage.Location = New System.Drawing.Point(4, 25)
        Me.tbNorleviaLanguage.Name = "tbNorleviaLanguage"
        Me.tbNorleviaLanguage.Padding = New System.Windows.Forms.Padding(3)
        Me.tbNorleviaLanguage.Size = New System.Drawing.Size(732, 671)
        Me.tbNorleviaLanguage.TabIndex = 3
        Me.tbNorleviaLanguage.Text = "Norlevia Language"
        Me.tbNorleviaLanguage.UseVisualStyleBackColor = True
        '
        'usrCtrlNorleviaLanguage
        '
        Me.usrCtrlNorleviaLanguage.Location = New System.Drawing.Point(0, -6)
        Me.usrCtrlNorleviaLanguage.Name = "usrCtrlNorleviaLanguage"
        Me.usrCtrlNorleviaLanguage.Size = New System.Drawing.Size(740, 1000)
        Me.usrCtrlNorleviaLanguage.TabIndex = 0
        '
        'tbExecuteSQL
        '
        Me.tbExecuteSQL.Controls.Add(Me.usrCrtlExecuteSQL)
        Me.tbExecuteSQL.Location = New System.Drawing.Point(4, 25)
        Me.tbExecuteSQL.Name = "tbExecuteSQL"
        Me.tbExecuteSQL.Padding = New System.Windows.Forms.Padding(3)
        Me.tbExecuteSQL.Size = New System.Drawing.Size(732, 671)
        Me.tbExecuteSQL.TabIndex = 5
        Me.tbExecuteSQL.Text = "Execute SQL"
        Me.tbExecuteSQL.UseVisualStyleBackColor = True
        '
        'usrCrtlExecuteSQL
        '
        Me.usrCrtlExecuteSQL.BackColor = System.Drawing.Color.Transparent
        Me.usrCrtlExecuteSQL.Location = New System.Drawing.Point(0, -6)
        Me.usrCrtlExecuteSQL.Name = "usrCrtlExecuteSQL"
        Me.usrCrtlExecuteSQL.Size = New System.Drawing.Size(740, 1000)
        Me.usrCrtlExecuteSQL.TabIndex = 0
        '
        'tbResetPassword
        '
        Me.tbResetPassword.Controls.Add(Me.usrCtrlResetPassword)
        Me.tbResetPassword.Location = New System.Drawing.Point(4, 25)
        Me.tbResetPassword.Name = "tbResetPassword"
        Me.tbResetPassword.Padding = New System.Windows.Forms.Padding(3)
        Me.tbResetPassword.Size = New System.Drawing.Size(732, 671)
        Me.tbResetPassword.TabIndex = 6
        Me.tbResetPassword.Text = "TabPage1"
        Me.tbResetPassword.UseVisualStyleBackColor = True
        '
        'usrCtrlResetPassword
        '
        Me.usrCtrlResetPassword.BackColor = System.Drawing.Color.Transparent
        Me.usrCtrlResetPassword.Location = New System.Drawing.Point(0, 0)
        Me.usrCtrlResetPassword.Name = "usrCtrlResetPassword"
        Me.usrCtrlResetPassword.Size = New System.Drawing.Size(740, 1000)
        Me.usrCtrlResetPassword.TabIndex = 0
        '
        'frmMainWindow
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(1054, 461)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(1070, 500)
        Me.Name = "frmMainWindow"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Show
        Me.Text = "frmMainWindow"
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        Me.tbMainTabs.ResumeLayout(False)
        Me.tbHome.ResumeLayout(False)
        Me.tbNorleviaUpgrade.ResumeLayout(False)
        Me.tbFendeviaUpgrade.ResumeLayout(False)
        Me.tbFendeviaUpgrade.PerformLayout()
        Me.tbDataFileUpdate.ResumeLayout(False)
        Me.tbNorleviaLanguage.ResumeLayout(False)
        Me.tbExecuteSQL.ResumeLayout(False)
        Me.tbResetPassword.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents tbMainTabs As TabControl
    Friend WithEvents tbNorleviaUpgrade As TabPage
    Friend WithEvents tbFendeviaUpgrade As TabPage
    Friend WithEvents usrCtrlMenu As usrMenu
    Friend WithEvents usrCtrlNorleviaUpgrade As usrMainNorleviaUpgrade
    Friend WithEvents tbDataFileUpdate As TabPage
    Friend WithEvents usrCtrlFendeviaUpgrade As usrMainFendeviaUpgrade
    Friend WithEvents usrCtrlDataFileUpdate As usrMainDataFileUpdate
    Friend WithEvents tbNorleviaLanguage As TabPage
    Friend WithEvents usrCtrlNorleviaLanguage As usrMainNorleviaLanguage
    Friend WithEvents tbExecuteSQL As TabPage
    Friend WithEvents usrCrtlExecuteSQL As usrMainExecuteSQL
    Friend WithEvents tbHome As TabPage
    Friend WithEvents UsrHome1 As usrHome
    Friend WithEvents tbResetPassword As TabPage
    Friend WithEvents usrCtrlResetPassword As usrMainResetPassword
End Class
