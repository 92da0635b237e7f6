' Shows the saved database connections held by DTConnectionManager and lets the user add, edit or
' delete them. Load reads the saved settings first, then fills the list. Each add, edit or
' successful delete ends with RefreshList, so the grid is rebuilt from
' DTConnectionManager.objDTConnections rather than patched. The first column holds the connection
' name, which is the key passed back to GetConnection and DeleteConnection. The edit and delete
' buttons are enabled or disabled from the current selection.
Option Explicit On
Option Strict On

Public Class frmConnections


    Private Sub frmConnections_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'Load the saved connection settings
        DTConnectionManager.LoadConnections()
        RefreshList()
    End Sub

    Public Sub RefreshList()
        lvConnections.Items.Clear()
        ' Walks the collection backwards, so the list shows it in reverse order: with three
        ' connections at indices 0, 1 and 2, the rows appear as 2, 1, 0.
        For intItem As Integer = DTConnectionManager.objDTConnections.Count - 1 To 0 Step -1
            With DTConnectionManager.objDTConnections.Item(intItem)
                lvConnections.Items.Add(.Name)
                ' Sub-items are added to the row just added, which is always last, giving the
                ' columns name, type, database name and description.
                lvConnections.Items().Item(lvConnections.Items.Count - 1).SubItems.Add(.DatabaseType)
                lvConnections.Items().Item(lvConnections.Items.Count - 1).SubItems.Add(.DatabaseName)
                lvConnections.Items().Item(lvConnections.Items.Count - 1).SubItems.Add(.Description)
            End With
        Next
    End Sub

    Private Sub lvConnections_MouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lvConnections.MouseDoubleClick
        If lvConnections.SelectedItems(0).Index >= 0 Then
            EditConnection(lvConnections.SelectedItems(0).SubItems.Item(0).Text)
        End If
    End Sub

    Public Sub EditConnection(ByVal strConnectionName As String)
        If DTConnectionManager.GetConnection(strConnectionName) Is Nothing Then
            MessageBox.Show("Connection not found.")
        Else
            Dim frm As New frmEditConnection
            ' The dialog receives the object returned by the manager, which is looked up a second
            ' time here.
            frm.objDTConnection = DTConnectionManager.GetConnection(strConnectionName)
            frm.ShowDialog()
            frm.Dispose()
            RefreshList()
        End If
    End Sub

    Private Sub btnNewConnection_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNewConnection.Click
        Dim frm As New frmEditConnection
        ' No existing connection is given to the dialog on this path.
        frm.objDTConnection = Nothing
        frm.ShowDialog()
        frm.Dispose()
        RefreshList()
    End Sub

    Private Sub btnEditConnection_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEditConnection.Click
        Try
            If lvConnections.SelectedItems(0).Index >= 0 Then
                EditConnection(lvConnections.SelectedItems(0).SubItems.Item(0).Text)
            Else
                btnEditConnection.Enabled = False
            End If
        Catch ex As Exception
            btnEditConnection.Enabled = False
        End Try
    End Sub

    Private Sub lvConnections_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lvConnections.SelectedIndexChanged
        Try
            ' With nothing selected, SelectedItems(0) throws rather than returning an index of -1.
            ' The Catch branch is therefore what actually disables both buttons.
            If lvConnections.SelectedItems(0).Index >= 0 Then
                btnEditConnection.Enabled = True
                btnDeleteConnection.Enabled = True
            Else
                btnEditConnection.Enabled = False
                btnDeleteConnection.Enabled = False
            End If
        Catch ex As Exception
            btnEditConnection.Enabled = False
            btnDeleteConnection.Enabled = False
        End Try
    End Sub

    Private Sub btnDeleteConnection_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeleteConnection.Click
        Try
            If lvConnections.SelectedItems(0).Index >= 0 Then
                If MessageBox.Show("Are you sure to delete the selected connection ?", "Confirmation", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                    ' The list is only refreshed and the message only shown when DeleteConnection
                    ' returns True. Otherwise nothing is reported.
                    If DTConnectionManager.DeleteConnection(lvConnections.SelectedItems(0).SubItems.Item(0).Text) = True Then
                        ' The name is read from the row that is still selected, before RefreshList
                        ' clears the list.
                        MessageBox.Show("""" & lvConnections.SelectedItems(0).SubItems.Item(0).Text & """ has been successfully deleted.", "Connection Deleted", MessageBoxButtons.OK, MessageBoxIcon.Information)
                        RefreshList()
                    End If
                End If
            Else
                btnDeleteConnection.Enabled = False
            End If
        Catch ex As Exception
            btnDeleteConnection.Enabled = False
        End Try
    End Sub

End Class
