<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmConnections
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmConnections))
        Me.pnlDescription = New System.Windows.Forms.Panel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.epDatabaseDetails = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.lvConnections = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.btnNewConnection = New System.Windows.Forms.Button()
        Me.btnEditConnection = New System.Windows.Forms.Button()
        Me.btnDeleteConnection = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.pnlDescription.SuspendLayout()
        CType(Me.epDatabaseDetails, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlDescription
        '
        Me.pnlDescription.BackColor = System.Drawing.Color.Transparent
        Me.pnlDescription.Controls.Add(Me.Label5)
        Me.pnlDescription.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlDescription.Location = New System.Drawing.Point(0, 0)
        Me.pnlDescription.Name = "pnlDescription"
        Me.pnlDescription.Size = New System.Drawing.Size(775, 51)
        Me.pnlDescription.TabIndex = 67
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Segoe UI Light", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(9, 9)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(180, 30)
        Me.Label5.TabIndex = 11
        Me.Label5.Text = "Saved Connections"
        '
        'epDatabaseDetails
        '
        Me.epDatabaseDetails.ContainerControl = Me
        '
        'lvConnections
        '
        Me.lvConnections.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4})
        Me.lvConnections.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lvConnections.FullRowSelect = True
        Me.lvConnections.GridLines = True
        Me.lvConnections.Location = New System.Drawing.Point(8, 21)
        Me.lvConnections.Name = "lvConnections"
        Me.lvConnections.Size = New System.Drawing.Size(747, 306)
        Me.lvConnections.TabIndex = 69
        Me.lvConnections.UseCompatibleStateImageBehavior = False
        Me.lvConnections.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Connection Name"
        Me.ColumnHeader1.Width = 152
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Database Type"
        Me.ColumnHeader2.Width = 125
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Database Name"
        Me.ColumnHeader3.Width = 129
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "Description"
        Me.ColumnHeader4.Width = 315
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.lvConnections)
        Me.GroupBox2.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(6, 57)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(764, 333)
        Me.GroupBox2.TabIndex = 70
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "CONNECTIONS"
        '
        'btnNewConnection
        '
        Me.btnNewConnection.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnNewConnection.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.btnNewConnection.Location = New System.Drawing.Point(14, 8)
        Me.btnNewConnection.Name = "btnNewConnection"
        Me.btnNewConnection.Size = New System.Drawing.Size(118, 24)
        Me.btnNewConnection.TabIndex = 72
        Me.btnNewConnection.Text = "NEW CONNECTION"
        Me.btnNewConnection.UseVisualStyleBackColor = True
        '
        'btnEditConnection
        '
        Me.btnEditConnection.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnEditConnection.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.btnEditConnection.Location = New System.Drawing.Point(138, 8)
        Me.btnEditConnection.Name = "btnEditConnection"
        Me.btnEditConnection.Size = New System.Drawing.Size(118, 24)
        Me.btnEditConnection.TabIndex = 71
        Me.btnEditConnection.Text = "EDIT CONNECTION"
        Me.btnEditConnection.UseVisualStyleBackColor = True
        '
        'btnDeleteConnection
        '
        Me.btnDeleteConnection.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDeleteConnection.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.btnDeleteConnection.Location = New System.Drawing.Point(628, 8)
        Me.btnDeleteConnection.Name = "btnDeleteConnection"
        Me.btnDeleteConnection.Size = New System.Drawing.Size(133, 24)
        Me.btnDeleteConnection.TabIndex = 70
        Me.btnDeleteConnection.Text = "DELETE CONNECTION"
        Me.btnDeleteConnection.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Controls.Add(Me.btnDeleteConnection)
        Me.Panel1.Controls.Add(Me.btnNewConnection)
        Me.Panel1.Controls.Add(Me.btnEditConnection)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 396)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(775, 44)
        Me.Panel1.TabIndex = 68
        '
        'frmConnections
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(775, 440)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.pnlDescription)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmConnections"
        Me.ShowIcon = False
        Me.Text = "NorlaZo - Saved Connections"
        Me.pnlDescription.ResumeLayout(False)
        Me.pnlDescription.PerformLayout()
        CType(Me.epDatabaseDetails, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pnlDescription As System.Windows.Forms.Panel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents epDatabaseDetails As System.Windows.Forms.ErrorProvider
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents btnNewConnection As System.Windows.Forms.Button
    Friend WithEvents btnEditConnection As System.Windows.Forms.Button
    Friend WithEvents btnDeleteConnection As System.Windows.Forms.Button
    Friend WithEvents lvConnections As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
End Class
