''' <summary>
''' Form class whose only handler is empty, so RichTextBox1 text changes run no code.
''' </summary>
Public Class frmLicense

    Private Sub RichTextBox1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RichTextBox1.TextChanged

    End Sub
End Class
