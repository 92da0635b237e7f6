<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class usrMenu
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
        Me.lblVersion = New System.Windows.Forms.Label()
        Me.ttpMenuTooltips = New System.Windows.Forms.ToolTip(Me.components)
        Me.lblAbout = New System.Windows.Forms.Label()
        Me.btnLogoHome = New System.Windows.Forms.Button()
        Me.btnSavedConnections = New System.Windows.Forms.Button()
        Me.btnImportExportLanguage = New System.Windows.Forms.Button()
        Me.btnUpdateFromFile = New System.Windows.Forms.Button()
        Me.btnFendeviaToNorlevia = New System.Windows.Forms.Button()
        Me.btnNorleviaToNorlevia = New System.Windows.Forms.Button()
        Me.btnReset = New System.Windows.Forms.Button()
        Me.btnExecuteSQL = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lblVersion
        '
        Me.lblVersion.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblVersion.AutoSize = True
        Me.lblVersion.BackColor = System.Drawing.Color.Transparent
        Me.lblVersion.ForeColor = System.Drawing.Color.Silver
        Me.lblVersion.Location = New System.Drawing.Point(213, 578)
        Me.lblVersion.Margin = New System.Windows.Forms.Padding(0, 0, 6, 6)
        Me.lblVersion.Name = "lblVersion"
        Me.lblVersion.Padding = New System.Windows.Forms.Padding(0, 0, 6, 6)
        Me.lblVersion.Size = New System.Drawing.Size(40, 19)
        Me.lblVersion.TabIndex = 17
        Me.lblVersion.Text = "v1.00"
        Me.lblVersion.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'ttpMenuTooltips
        '
        Me.ttpMenuTooltips.IsBalloon = True
        Me.ttpMenuTooltips.OwnerDraw = True
        '
        'lblAbout
        '
        Me.lblAbout.AutoSize = True
        Me.lblAbout.BackColor = System.Drawing.Color.Transparent
        Me.lblAbout.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lblAbout.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAbout.ForeColor = System.Drawing.Color.Silver
        Me.lblAbout.Location = New System.Drawing.Point(0, 590)
        Me.lblAbout.Name = "lblAbout"
        Me.lblAbout.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.lblAbout.Size = New System.Drawing.Size(155, 13)
        Me.lblAbout.TabIndex = 20
        Me.lblAbout.Text = "ABOUT NORLAZO"
        '
        'btnLogoHome
        '
        Me.btnLogoHome.BackColor = System.Drawing.Color.Transparent
        Me.btnLogoHome.FlatAppearance.BorderSize = 0
        Me.btnLogoHome.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnLogoHome.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnLogoHome.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLogoHome.Font = New System.Drawing.Font("Segoe UI Semibold", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLogoHome.ForeColor = System.Drawing.Color.White
        Me.btnLogoHome.Image = Global.NorlaZo.My.Resources.Resources.norlevia_logo
        Me.btnLogoHome.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.btnLogoHome.Location = New System.Drawing.Point(13, 19)
        Me.btnLogoHome.Margin = New System.Windows.Forms.Padding(0)
        Me.btnLogoHome.Name = "btnLogoHome"
        Me.btnLogoHome.Size = New System.Drawing.Size(114, 114)
        Me.btnLogoHome.TabIndex = 19
        Me.btnLogoHome.Tag = "home"
        Me.btnLogoHome.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.btnLogoHome.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnLogoHome.UseVisualStyleBackColor = False
        '
        'btnSavedConnections
        '
        Me.btnSavedConnections.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnSavedConnections.FlatAppearance.BorderSize = 0
        Me.btnSavedConnections.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Black
        Me.btnSavedConnections.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSavedConnections.Font = New System.Drawing.Font("Segoe UI Semilight", 12.0!)
        Me.btnSavedConnections.ForeColor = System.Drawing.Color.White
        Me.btnSavedConnections.Image = Global.NorlaZo.My.Resources.Resources.icon_connections
        Me.btnSavedConnections.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSavedConnections.Location = New System.Drawing.Point(0, 392)
        Me.btnSavedConnections.Margin = New System.Windows.Forms.Padding(0)
        Me.btnSavedConnections.Name = "btnSavedConnections"
        Me.btnSavedConnections.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.btnSavedConnections.Size = New System.Drawing.Size(274, 40)
        Me.btnSavedConnections.TabIndex = 6
        Me.btnSavedConnections.Text = "Sa&ved connections"
        Me.btnSavedConnections.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSavedConnections.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnSavedConnections.UseVisualStyleBackColor = True
        '
        'btnImportExportLanguage
        '
        Me.btnImportExportLanguage.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnImportExportLanguage.FlatAppearance.BorderSize = 0
        Me.btnImportExportLanguage.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Black
        Me.btnImportExportLanguage.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnImportExportLanguage.Font = New System.Drawing.Font("Segoe UI Semilight", 12.0!)
        Me.btnImportExportLanguage.ForeColor = System.Drawing.Color.White
        Me.btnImportExportLanguage.Image = Global.NorlaZo.My.Resources.Resources.icon_language
        Me.btnImportExportLanguage.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnImportExportLanguage.Location = New System.Drawing.Point(0, 272)
        Me.btnImportExportLanguage.Margin = New System.Windows.Forms.Padding(0)
        Me.btnImportExportLanguage.Name = "btnImportExportLanguage"
        Me.btnImportExportLanguage.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.btnImportExportLanguage.Size = New System.Drawing.Size(274, 40)
        Me.btnImportExportLanguage.TabIndex = 3
        Me.btnImportExportLanguage.Tag = "NorleviaLanguage"
        Me.btnImportExportLanguage.Text = "&Language pack file"
        Me.btnImportExportLanguage.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnImportExportLanguage.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnImportExportLanguage.UseVisualStyleBackColor = True
        '
        'btnUpdateFromFile
        '
        Me.btnUpdateFromFile.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnUpdateFromFile.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnUpdateFromFile.FlatAppearance.BorderSize = 0
        Me.btnUpdateFromFile.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Black
        Me.btnUpdateFromFile.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnUpdateFromFile.Font = New System.Drawing.Font("Segoe UI Semilight", 12.0!)
        Me.btnUpdateFromFile.ForeColor = System.Drawing.Color.White
        Me.btnUpdateFromFile.Image = Global.NorlaZo.My.Resources.Resources.icon_document
        Me.btnUpdateFromFile.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnUpdateFromFile.Location = New System.Drawing.Point(0, 152)
        Me.btnUpdateFromFile.Margin = New System.Windows.Forms.Padding(0)
        Me.btnUpdateFromFile.Name = "btnUpdateFromFile"
        Me.btnUpdateFromFile.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.btnUpdateFromFile.Size = New System.Drawing.Size(274, 40)
        Me.btnUpdateFromFile.TabIndex = 0
        Me.btnUpdateFromFile.Tag = "DataFileUpdate"
        Me.btnUpdateFromFile.Text = "Import CSV or Excel &file"
        Me.btnUpdateFromFile.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnUpdateFromFile.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnUpdateFromFile.UseVisualStyleBackColor = True
        '
        'btnFendeviaToNorlevia
        '
        Me.btnFendeviaToNorlevia.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnFendeviaToNorlevia.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnFendeviaToNorlevia.FlatAppearance.BorderSize = 0
        Me.btnFendeviaToNorlevia.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Black
        Me.btnFendeviaToNorlevia.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnFendeviaToNorlevia.Font = New System.Drawing.Font("Segoe UI Semilight", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFendeviaToNorlevia.ForeColor = System.Drawing.Color.White
        Me.btnFendeviaToNorlevia.Image = Global.NorlaZo.My.Resources.Resources.icon_import
        Me.btnFendeviaToNorlevia.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnFendeviaToNorlevia.Location = New System.Drawing.Point(0, 192)
        Me.btnFendeviaToNorlevia.Margin = New System.Windows.Forms.Padding(0)
        Me.btnFendeviaToNorlevia.Name = "btnFendeviaToNorlevia"
        Me.btnFendeviaToNorlevia.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.btnFendeviaToNorlevia.Size = New System.Drawing.Size(274, 40)
        Me.btnFendeviaToNorlevia.TabIndex = 1
        Me.btnFendeviaToNorlevia.Tag = "FendeviaUpgrade"
        Me.btnFendeviaToNorlevia.Text = "Import &FendeVia data"
        Me.btnFendeviaToNorlevia.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnFendeviaToNorlevia.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnFendeviaToNorlevia.UseVisualStyleBackColor = True
        '
        'btnNorleviaToNorlevia
        '
        Me.btnNorleviaToNorlevia.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnNorleviaToNorlevia.FlatAppearance.BorderSize = 0
        Me.btnNorleviaToNorlevia.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Black
        Me.btnNorleviaToNorlevia.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnNorleviaToNorlevia.Font = New System.Drawing.Font("Segoe UI Semilight", 12.0!)
        Me.btnNorleviaToNorlevia.ForeColor = System.Drawing.Color.White
        Me.btnNorleviaToNorlevia.Image = Global.NorlaZo.My.Resources.Resources.icon_import
        Me.btnNorleviaToNorlevia.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnNorleviaToNorlevia.Location = New System.Drawing.Point(0, 232)
        Me.btnNorleviaToNorlevia.Margin = New System.Windows.Forms.Padding(0)
        Me.btnNorleviaToNorlevia.Name = "btnNorleviaToNorlevia"
        Me.btnNorleviaToNorlevia.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.btnNorleviaToNorlevia.Size = New System.Drawing.Size(274, 40)
        Me.btnNorleviaToNorlevia.TabIndex = 2
        Me.btnNorleviaToNorlevia.Tag = "NorleviaUpgrade"
        Me.btnNorleviaToNorlevia.Text = "Import &Norlevia data"
        Me.btnNorleviaToNorlevia.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnNorleviaToNorlevia.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnNorleviaToNorlevia.UseVisualStyleBackColor = True
        '
        'btnReset
        '
        Me.btnReset.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnReset.FlatAppearance.BorderSize = 0
        Me.btnReset.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Black
        Me.btnReset.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnReset.Font = New System.Drawing.Font("Segoe UI Semilight", 12.0!)
        Me.btnReset.ForeColor = System.Drawing.Color.White
        Me.btnReset.Image = Global.NorlaZo.My.Resources.Resources.icon_password
        Me.btnReset.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnReset.Location = New System.Drawing.Point(0, 352)
        Me.btnReset.Margin = New System.Windows.Forms.Padding(0)
        Me.btnReset.Name = "btnReset"
        Me.btnReset.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.btnReset.Size = New System.Drawing.Size(274, 40)
        Me.btnReset.TabIndex = 5
        Me.btnReset.Tag = "resetpassword"
        Me.btnReset.Text = "&Reset admin password"
        Me.btnReset.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnReset.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnReset.UseVisualStyleBackColor = True
        '
        'btnExecuteSQL
        '
        Me.btnExecuteSQL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnExecuteSQL.FlatAppearance.BorderSize = 0
        Me.btnExecuteSQL.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Black
        Me.btnExecuteSQL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnExecuteSQL.Font = New System.Drawing.Font("Segoe UI Semilight", 12.0!)
        Me.btnExecuteSQL.ForeColor = System.Drawing.Color.White
        Me.btnExecuteSQL.Image = Global.NorlaZo.My.Resources.Resources.icon_database
        Me.btnExecuteSQL.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnExecuteSQL.Location = New System.Drawing.Point(0, 312)
        Me.btnExecuteSQL.Margin = New System.Windows.Forms.Padding(0)
        Me.btnExecuteSQL.Name = "btnExecuteSQL"
        Me.btnExecuteSQL.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.btnExecuteSQL.Size = New System.Drawing.Size(274, 40)
        Me.btnExecuteSQL.TabIndex = 4
        Me.btnExecuteSQL.Tag = "ExecuteSQL"
        Me.btnExecuteSQL.Text = "&Execute an SQL script"
        Me.btnExecuteSQL.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnExecuteSQL.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnExecuteSQL.UseVisualStyleBackColor = True
        '
        'usrMenu
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(61, Byte), Integer))
        Me.Controls.Add(Me.lblVersion)
        Me.Controls.Add(Me.lblAbout)
        Me.Controls.Add(Me.btnLogoHome)
        Me.Controls.Add(Me.btnSavedConnections)
        Me.Controls.Add(Me.btnImportExportLanguage)
        Me.Controls.Add(Me.btnUpdateFromFile)
        Me.Controls.Add(Me.btnFendeviaToNorlevia)
        Me.Controls.Add(Me.btnNorleviaToNorlevia)
        Me.Controls.Add(Me.btnReset)
        Me.Controls.Add(Me.btnExecuteSQL)
        Me.Name = "usrMenu"
        Me.Size = New System.Drawing.Size(274, 603)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnImportExportLanguage As Button
    Friend WithEvents btnUpdateFromFile As Button
    Friend WithEvents btnFendeviaToNorlevia As Button
    Friend WithEvents btnNorleviaToNorlevia As Button
    Friend WithEvents btnReset As Button
    Friend WithEvents btnExecuteSQL As Button
    Friend WithEvents lblVersion As Label
    Friend WithEvents btnSavedConnections As Button
    Friend WithEvents ttpMenuTooltips As ToolTip
    Friend WithEvents btnLogoHome As Button
    Friend WithEvents lblAbout As Label
End Class
