<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmNorlaZo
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
        Me.chkInstall_Category_Test_Data = New System.Windows.Forms.CheckBox()
        Me.chkInstall_Manufacturer_Test_Data = New System.Windows.Forms.CheckBox()
        Me.chkInstall_Supplier_Test_Data = New System.Windows.Forms.CheckBox()
        Me.chkInstall_Permission_Groups = New System.Windows.Forms.CheckBox()
        Me.chkInstall_Currency_Test_Data = New System.Windows.Forms.CheckBox()
        Me.chkInstall_ImageSizes_Data = New System.Windows.Forms.CheckBox()
        Me.chkInstall_Tax_Data = New System.Windows.Forms.CheckBox()
        Me.chkInstall_TaxRate_Data = New System.Windows.Forms.CheckBox()
        Me.SuspendLayout()
        '
        'chkInstall_Category_Test_Data
        '
        Me.chkInstall_Category_Test_Data.AutoSize = True
        Me.chkInstall_Category_Test_Data.Location = New System.Drawing.Point(12, 12)
        Me.chkInstall_Category_Test_Data.Name = "chkInstall_Category_Test_Data"
        Me.chkInstall_Category_Test_Data.TabIndex = 0
        Me.chkInstall_Category_Test_Data.Text = "Install category test data"
        Me.chkInstall_Category_Test_Data.UseVisualStyleBackColor = True
        '
        'chkInstall_Manufacturer_Test_Data
        '
        Me.chkInstall_Manufacturer_Test_Data.AutoSize = True
        Me.chkInstall_Manufacturer_Test_Data.Location = New System.Drawing.Point(12, 35)
        Me.chkInstall_Manufacturer_Test_Data.Name = "chkInstall_Manufacturer_Test_Data"
        Me.chkInstall_Manufacturer_Test_Data.TabIndex = 1
        Me.chkInstall_Manufacturer_Test_Data.Text = "Install manufacturer test data"
        Me.chkInstall_Manufacturer_Test_Data.UseVisualStyleBackColor = True
        '
        'chkInstall_Supplier_Test_Data
        '
        Me.chkInstall_Supplier_Test_Data.AutoSize = True
        Me.chkInstall_Supplier_Test_Data.Location = New System.Drawing.Point(12, 58)
        Me.chkInstall_Supplier_Test_Data.Name = "chkInstall_Supplier_Test_Data"
        Me.chkInstall_Supplier_Test_Data.TabIndex = 2
        Me.chkInstall_Supplier_Test_Data.Text = "Install supplier test data"
        Me.chkInstall_Supplier_Test_Data.UseVisualStyleBackColor = True
        '
        'chkInstall_Permission_Groups
        '
        Me.chkInstall_Permission_Groups.AutoSize = True
        Me.chkInstall_Permission_Groups.Location = New System.Drawing.Point(12, 81)
        Me.chkInstall_Permission_Groups.Name = "chkInstall_Permission_Groups"
        Me.chkInstall_Permission_Groups.TabIndex = 3
        Me.chkInstall_Permission_Groups.Text = "Install permission groups"
        Me.chkInstall_Permission_Groups.UseVisualStyleBackColor = True
        '
        'chkInstall_Currency_Test_Data
        '
        Me.chkInstall_Currency_Test_Data.AutoSize = True
        Me.chkInstall_Currency_Test_Data.Location = New System.Drawing.Point(12, 104)
        Me.chkInstall_Currency_Test_Data.Name = "chkInstall_Currency_Test_Data"
        Me.chkInstall_Currency_Test_Data.TabIndex = 4
        Me.chkInstall_Currency_Test_Data.Text = "Install currency test data"
        Me.chkInstall_Currency_Test_Data.UseVisualStyleBackColor = True
        '
        'chkInstall_ImageSizes_Data
        '
        Me.chkInstall_ImageSizes_Data.AutoSize = True
        Me.chkInstall_ImageSizes_Data.Location = New System.Drawing.Point(12, 127)
        Me.chkInstall_ImageSizes_Data.Name = "chkInstall_ImageSizes_Data"
        Me.chkInstall_ImageSizes_Data.TabIndex = 5
        Me.chkInstall_ImageSizes_Data.Text = "Install image sizes"
        Me.chkInstall_ImageSizes_Data.UseVisualStyleBackColor = True
        '
        'chkInstall_Tax_Data
        '
        Me.chkInstall_Tax_Data.AutoSize = True
        Me.chkInstall_Tax_Data.Location = New System.Drawing.Point(12, 150)
        Me.chkInstall_Tax_Data.Name = "chkInstall_Tax_Data"
        Me.chkInstall_Tax_Data.TabIndex = 6
        Me.chkInstall_Tax_Data.Text = "Install tax data"
        Me.chkInstall_Tax_Data.UseVisualStyleBackColor = True
        '
        'chkInstall_TaxRate_Data
        '
        Me.chkInstall_TaxRate_Data.AutoSize = True
        Me.chkInstall_TaxRate_Data.Location = New System.Drawing.Point(12, 173)
        Me.chkInstall_TaxRate_Data.Name = "chkInstall_TaxRate_Data"
        Me.chkInstall_TaxRate_Data.TabIndex = 7
        Me.chkInstall_TaxRate_Data.Text = "Install tax rates"
        Me.chkInstall_TaxRate_Data.UseVisualStyleBackColor = True
        '
        'frmNorlaZo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(260, 208)
        Me.Controls.Add(Me.chkInstall_Category_Test_Data)
        Me.Controls.Add(Me.chkInstall_Manufacturer_Test_Data)
        Me.Controls.Add(Me.chkInstall_Supplier_Test_Data)
        Me.Controls.Add(Me.chkInstall_Permission_Groups)
        Me.Controls.Add(Me.chkInstall_Currency_Test_Data)
        Me.Controls.Add(Me.chkInstall_ImageSizes_Data)
        Me.Controls.Add(Me.chkInstall_Tax_Data)
        Me.Controls.Add(Me.chkInstall_TaxRate_Data)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmNorlaZo"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Import settings"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents chkInstall_Category_Test_Data As System.Windows.Forms.CheckBox
    Friend WithEvents chkInstall_Manufacturer_Test_Data As System.Windows.Forms.CheckBox
    Friend WithEvents chkInstall_Supplier_Test_Data As System.Windows.Forms.CheckBox
    Friend WithEvents chkInstall_Permission_Groups As System.Windows.Forms.CheckBox
    Friend WithEvents chkInstall_Currency_Test_Data As System.Windows.Forms.CheckBox
    Friend WithEvents chkInstall_ImageSizes_Data As System.Windows.Forms.CheckBox
    Friend WithEvents chkInstall_Tax_Data As System.Windows.Forms.CheckBox
    Friend WithEvents chkInstall_TaxRate_Data As System.Windows.Forms.CheckBox
End Class
