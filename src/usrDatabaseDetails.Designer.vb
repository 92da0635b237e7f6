<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class usrDatabaseDetails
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblSavedConnection = New System.Windows.Forms.Label()
        Me.cmbSavedConnections = New System.Windows.Forms.ComboBox()
        Me.btnNew = New System.Windows.Forms.Button()
        Me.btnEdit = New System.Windows.Forms.Button()
        Me.lblConnectionDetails = New System.Windows.Forms.Label()
        Me.btnTest = New System.Windows.Forms.Button()
        Me.lblDatabaseDetected = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'lblSavedConnection
        '
        Me.lblSavedConnection.AutoSize = True
        Me.lblSavedConnection.Location = New System.Drawing.Point(8, 12)
        Me.lblSavedConnection.Name = "lblSavedConnection"
        Me.lblSavedConnection.Size = New System.Drawing.Size(104, 15)
        Me.lblSavedConnection.TabIndex = 0
        Me.lblSavedConnection.Text = "Saved connection:"
        '
        'cmbSavedConnections
        '
        Me.cmbSavedConnections.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSavedConnections.Location = New System.Drawing.Point(125, 8)
        Me.cmbSavedConnections.Name = "cmbSavedConnections"
        Me.cmbSavedConnections.Size = New System.Drawing.Size(200, 23)
        Me.cmbSavedConnections.TabIndex = 1
        '
        'btnNew
        '
        Me.btnNew.Location = New System.Drawing.Point(335, 7)
        Me.btnNew.Name = "btnNew"
        Me.btnNew.Size = New System.Drawing.Size(65, 25)
        Me.btnNew.TabIndex = 2
        Me.btnNew.Text = "New..."
        '
        'btnEdit
        '
        Me.btnEdit.Location = New System.Drawing.Point(405, 7)
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.Size = New System.Drawing.Size(65, 25)
        Me.btnEdit.TabIndex = 3
        Me.btnEdit.Text = "Edit..."
        '
        'lblConnectionDetails
        '
        Me.lblConnectionDetails.AutoSize = True
        Me.lblConnectionDetails.Location = New System.Drawing.Point(122, 38)
        Me.lblConnectionDetails.Name = "lblConnectionDetails"
        Me.lblConnectionDetails.Size = New System.Drawing.Size(0, 15)
        Me.lblConnectionDetails.TabIndex = 4
        '
        'btnTest
        '
        Me.btnTest.Location = New System.Drawing.Point(475, 7)
        Me.btnTest.Name = "btnTest"
        Me.btnTest.Size = New System.Drawing.Size(130, 25)
        Me.btnTest.TabIndex = 5
        Me.btnTest.Text = "Test Connection"
        '
        'lblDatabaseDetected
        '
        Me.lblDatabaseDetected.AutoSize = True
        Me.lblDatabaseDetected.Location = New System.Drawing.Point(475, 38)
        Me.lblDatabaseDetected.Name = "lblDatabaseDetected"
        Me.lblDatabaseDetected.Size = New System.Drawing.Size(0, 15)
        Me.lblDatabaseDetected.TabIndex = 6
        '
        'usrDatabaseDetails
        '
        Me.Controls.Add(Me.lblSavedConnection)
        Me.Controls.Add(Me.cmbSavedConnections)
        Me.Controls.Add(Me.btnNew)
        Me.Controls.Add(Me.btnEdit)
        Me.Controls.Add(Me.lblConnectionDetails)
        Me.Controls.Add(Me.btnTest)
        Me.Controls.Add(Me.lblDatabaseDetected)
        Me.Name = "usrDatabaseDetails"
        Me.Size = New System.Drawing.Size(643, 92)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblSavedConnection As System.Windows.Forms.Label
    Friend WithEvents cmbSavedConnections As System.Windows.Forms.ComboBox
    Friend WithEvents btnNew As System.Windows.Forms.Button
    Friend WithEvents btnEdit As System.Windows.Forms.Button
    Friend WithEvents lblConnectionDetails As System.Windows.Forms.Label
    Friend WithEvents btnTest As System.Windows.Forms.Button
    Friend WithEvents lblDatabaseDetected As System.Windows.Forms.Label
End Class
