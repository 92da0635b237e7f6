''' <summary>
''' Dialog form that closes with an OK or Cancel result, or closes and opens its link label's text
''' when the link is clicked.
''' </summary>
Public Class frmMySQLError
    Private Sub OKButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OKButton.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub MyOdbcUrlLink_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles MyOdbcUrlLink.LinkClicked
        Me.Close()
        ' The label's visible text is the target handed to Process.Start, so editing that text
        ' changes what opens.
        System.Diagnostics.Process.Start(MyOdbcUrlLink.Text)
    End Sub

End Class
