''' <summary>
''' Settings dialog of the XML import and of the older upgrade form frmNorleviaUpgrade: what the
''' import does to the database before and after it, which upgrade scripts run and which tables
''' are copied, read by frmImportXML, frmNorleviaUpgrade and DatabaseImporter through the form's
''' default instance.
''' </summary>
Public Class frmImportSettings

    Private Sub btnOk_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnOk.Click
        Me.Close()
    End Sub
End Class
