<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmImportSettings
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.rbPreserve = New System.Windows.Forms.RadioButton()
        Me.ckInsertTableData = New System.Windows.Forms.CheckBox()
        Me.cklanguageId = New System.Windows.Forms.CheckBox()
        Me.ckDisableTriggers = New System.Windows.Forms.CheckBox()
        Me.chkDBDropConstraints = New System.Windows.Forms.CheckBox()
        Me.chkDeleteNorleviaDBStoredProcedures = New System.Windows.Forms.CheckBox()
        Me.radDBDropTables = New System.Windows.Forms.RadioButton()
        Me.cboDBManagementAfterImport = New System.Windows.Forms.ComboBox()
        Me.grpEncrypt = New System.Windows.Forms.GroupBox()
        Me.rbDnothing = New System.Windows.Forms.CheckBox()
        Me.btnOk = New System.Windows.Forms.Button()
        Me.clbTables = New System.Windows.Forms.CheckedListBox()
        Me.cbLanguages = New System.Windows.Forms.CheckBox()
        Me.cbProducts = New System.Windows.Forms.CheckBox()
        Me.cbOrders = New System.Windows.Forms.CheckBox()
        Me.cboImportMode = New System.Windows.Forms.ComboBox()
        Me.grpEncrypt.SuspendLayout()
        Me.SuspendLayout()
        '
        'rbPreserve
        '
        Me.rbPreserve.AutoSize = True
        Me.rbPreserve.Location = New System.Drawing.Point(12, 12)
        Me.rbPreserve.Name = "rbPreserve"
        Me.rbPreserve.TabIndex = 0
        Me.rbPreserve.Text = "Preserve existing data"
        '
        'ckInsertTableData
        '
        Me.ckInsertTableData.AutoSize = True
        Me.ckInsertTableData.Location = New System.Drawing.Point(12, 38)
        Me.ckInsertTableData.Name = "ckInsertTableData"
        Me.ckInsertTableData.TabIndex = 1
        Me.ckInsertTableData.Text = "Disable constraints while inserting table data"
        '
        'cklanguageId
        '
        Me.cklanguageId.AutoSize = True
        Me.cklanguageId.Location = New System.Drawing.Point(12, 64)
        Me.cklanguageId.Name = "cklanguageId"
        Me.cklanguageId.TabIndex = 2
        Me.cklanguageId.Text = "Change language ID 6 to 1"
        '
        'ckDisableTriggers
        '
        Me.ckDisableTriggers.AutoSize = True
        Me.ckDisableTriggers.Location = New System.Drawing.Point(12, 90)
        Me.ckDisableTriggers.Name = "ckDisableTriggers"
        Me.ckDisableTriggers.TabIndex = 3
        Me.ckDisableTriggers.Text = "Disable triggers"
        '
        'chkDBDropConstraints
        '
        Me.chkDBDropConstraints.AutoSize = True
        Me.chkDBDropConstraints.Location = New System.Drawing.Point(12, 116)
        Me.chkDBDropConstraints.Name = "chkDBDropConstraints"
        Me.chkDBDropConstraints.TabIndex = 4
        Me.chkDBDropConstraints.Text = "Drop triggers and constraints"
        '
        'chkDeleteNorleviaDBStoredProcedures
        '
        Me.chkDeleteNorleviaDBStoredProcedures.AutoSize = True
        Me.chkDeleteNorleviaDBStoredProcedures.Location = New System.Drawing.Point(12, 142)
        Me.chkDeleteNorleviaDBStoredProcedures.Name = "chkDeleteNorleviaDBStoredProcedures"
        Me.chkDeleteNorleviaDBStoredProcedures.TabIndex = 5
        Me.chkDeleteNorleviaDBStoredProcedures.Text = "Delete stored procedures"
        '
        'radDBDropTables
        '
        Me.radDBDropTables.AutoSize = True
        Me.radDBDropTables.Location = New System.Drawing.Point(12, 168)
        Me.radDBDropTables.Name = "radDBDropTables"
        Me.radDBDropTables.TabIndex = 6
        Me.radDBDropTables.Text = "Drop tables"
        '
        'cboDBManagementAfterImport
        '
        Me.cboDBManagementAfterImport.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDBManagementAfterImport.Items.AddRange(New Object() {"Clear Norlevia database tables", "Keep Norlevia database tables"})
        Me.cboDBManagementAfterImport.Location = New System.Drawing.Point(12, 194)
        Me.cboDBManagementAfterImport.Size = New System.Drawing.Size(360, 23)
        Me.cboDBManagementAfterImport.SelectedIndex = 0
        Me.cboDBManagementAfterImport.Name = "cboDBManagementAfterImport"
        Me.cboDBManagementAfterImport.TabIndex = 7
        '
        'grpEncrypt
        '
        Me.grpEncrypt.Controls.Add(Me.rbDnothing)
        Me.grpEncrypt.Location = New System.Drawing.Point(12, 226)
        Me.grpEncrypt.Size = New System.Drawing.Size(360, 55)
        Me.grpEncrypt.Name = "grpEncrypt"
        Me.grpEncrypt.TabIndex = 8
        Me.grpEncrypt.Text = "Passwords"
        '
        'rbDnothing
        '
        Me.rbDnothing.AutoSize = True
        Me.rbDnothing.Location = New System.Drawing.Point(12, 22)
        Me.rbDnothing.Name = "rbDnothing"
        Me.rbDnothing.TabIndex = 9
        Me.rbDnothing.Text = "Leave passwords as they are"
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(297, 451)
        Me.btnOk.Size = New System.Drawing.Size(75, 25)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.TabIndex = 10
        Me.btnOk.Text = "OK"
        '
        'cbLanguages
        '
        Me.cbLanguages.AutoSize = True
        Me.cbLanguages.Location = New System.Drawing.Point(12, 291)
        Me.cbLanguages.Name = "cbLanguages"
        Me.cbLanguages.TabIndex = 11
        Me.cbLanguages.Text = "Upgrade languages"
        '
        'cbProducts
        '
        Me.cbProducts.AutoSize = True
        Me.cbProducts.Location = New System.Drawing.Point(140, 291)
        Me.cbProducts.Name = "cbProducts"
        Me.cbProducts.TabIndex = 12
        Me.cbProducts.Text = "Upgrade products"
        '
        'cbOrders
        '
        Me.cbOrders.AutoSize = True
        Me.cbOrders.Location = New System.Drawing.Point(265, 291)
        Me.cbOrders.Name = "cbOrders"
        Me.cbOrders.TabIndex = 13
        Me.cbOrders.Text = "Upgrade orders"
        '
        'cboImportMode
        '
        Me.cboImportMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboImportMode.Items.AddRange(New Object() {"Add imported data and update duplicates", "Add imported data and ignore duplicates"})
        Me.cboImportMode.Location = New System.Drawing.Point(12, 317)
        Me.cboImportMode.Size = New System.Drawing.Size(360, 23)
        Me.cboImportMode.SelectedIndex = 0
        Me.cboImportMode.Name = "cboImportMode"
        Me.cboImportMode.TabIndex = 14
        '
        'clbTables
        '
        Me.clbTables.Location = New System.Drawing.Point(12, 346)
        Me.clbTables.Size = New System.Drawing.Size(360, 94)
        Me.clbTables.Name = "clbTables"
        Me.clbTables.TabIndex = 15
        '
        'frmImportSettings
        '
        Me.ClientSize = New System.Drawing.Size(384, 491)
        Me.Controls.Add(Me.rbPreserve)
        Me.Controls.Add(Me.ckInsertTableData)
        Me.Controls.Add(Me.cklanguageId)
        Me.Controls.Add(Me.ckDisableTriggers)
        Me.Controls.Add(Me.chkDBDropConstraints)
        Me.Controls.Add(Me.chkDeleteNorleviaDBStoredProcedures)
        Me.Controls.Add(Me.radDBDropTables)
        Me.Controls.Add(Me.cboDBManagementAfterImport)
        Me.Controls.Add(Me.grpEncrypt)
        Me.Controls.Add(Me.cbLanguages)
        Me.Controls.Add(Me.cbProducts)
        Me.Controls.Add(Me.cbOrders)
        Me.Controls.Add(Me.cboImportMode)
        Me.Controls.Add(Me.clbTables)
        Me.Controls.Add(Me.btnOk)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "frmImportSettings"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Import Settings"
        Me.grpEncrypt.ResumeLayout(False)
        Me.grpEncrypt.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents rbPreserve As System.Windows.Forms.RadioButton
    Friend WithEvents ckInsertTableData As System.Windows.Forms.CheckBox
    Friend WithEvents cklanguageId As System.Windows.Forms.CheckBox
    Friend WithEvents ckDisableTriggers As System.Windows.Forms.CheckBox
    Friend WithEvents chkDBDropConstraints As System.Windows.Forms.CheckBox
    Friend WithEvents chkDeleteNorleviaDBStoredProcedures As System.Windows.Forms.CheckBox
    Friend WithEvents radDBDropTables As System.Windows.Forms.RadioButton
    Friend WithEvents cboDBManagementAfterImport As System.Windows.Forms.ComboBox
    Friend WithEvents grpEncrypt As System.Windows.Forms.GroupBox
    Friend WithEvents rbDnothing As System.Windows.Forms.CheckBox
    Friend WithEvents btnOk As System.Windows.Forms.Button
    Friend WithEvents clbTables As System.Windows.Forms.CheckedListBox
    Friend WithEvents cbLanguages As System.Windows.Forms.CheckBox
    Friend WithEvents cbProducts As System.Windows.Forms.CheckBox
    Friend WithEvents cbOrders As System.Windows.Forms.CheckBox
    Friend WithEvents cboImportMode As System.Windows.Forms.ComboBox
End Class
