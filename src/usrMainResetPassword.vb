' Walks an operator through resetting the one admin tool login. A web.config is chosen in a dialog
' or typed as a path, and the salt in its appSettings is read into the shared HASHSALT, which
' unlocks the database details group. A passed connection test raises ConnectionSuccess, which
' reads the first user row into UsernameValue and enables the reset. The reset generates a random
' password, hashes it with the salt using SHA-256, writes the Base64 hash to that user's row and
' shows the plain password once for copying. LoadUserControl clears this state each time the
' screen is chosen, because HASHSALT is Shared by every instance of the control.
Imports System.IO
Imports System.Web.Security
Imports System.Xml
Imports System.Text
Imports System.Security.Cryptography
Imports System.Data.SqlClient

Public Class usrMainResetPassword
    ''' <summary>
    ''' Salt read from web.config. While empty, ResetButton_Click does nothing, and LoadHashSalt
    ''' clears it again on every load attempt.
    ''' </summary>
    Public Shared HASHSALT As String = String.Empty

    ''' <summary>
    ''' Called by the main window each time the screen is chosen from the menu: back to the
    ''' web.config step with no salt, no path, blank labels and the database group and buttons
    ''' locked.
    ''' </summary>
    Public Sub LoadUserControl()
        HASHSALT = String.Empty
        WebConfigPath.Text = String.Empty
        ' The "-" placeholder is what ResetButton_Click and the PasswordValue handlers compare
        ' against to tell that no user or password is loaded yet.
        UsernameValue.Text = "-"
        PasswordValue.Text = "-"
        AutoNoteLabel.Visible = False
        DatabaseGroup.Enabled = False
        EditButton.Visible = False
        ResetButton.Enabled = False
    End Sub

#Region "Browse Buttons"
    Private Sub BrowseWebConfig(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BrowseWebConfigButton.Click
        Dim ofd As New OpenFileDialog
        With ofd
            .Title = "Locate the web.config within your Norlevia site."
            .InitialDirectory = Application.StartupPath
            .FileName = "web.config"
            .Filter = "All files (*.*)|*.*|Config file (*.config)|*.config"
            ' FilterIndex is 1-based, so 2 selects the *.config filter rather than All files.
            .FilterIndex = 2
            .RestoreDirectory = True
        End With

        If ofd.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' CopyFilename defaults to True, so the picked path is written into WebConfigPath only
            ' once a usable salt has been found.
            LoadHashSalt(ofd.FileName)
        End If

    End Sub
#End Region


#Region "Methods"
    ''' <summary>
    ''' Runs after a passed connection test. Only the first row of the admin tool user table
    ''' is used. With no row, the database group is reopened so the details can be corrected.
    ''' </summary>
    Private Sub CheckExists() Handles DatabaseDetails.ConnectionSuccess
        ' Reset is enabled before the query runs, and the Catch below only shows a message, so a
        ' failed read leaves the buttons in this state.
        EditButton.Visible = True
        DatabaseGroup.Enabled = False
        ResetButton.Enabled = True

        Dim myConnection As New SqlClient.SqlConnection(DatabaseDetails.ConnectionString)
        Dim myCommand As New SqlCommand
        Dim idr As SqlDataReader = Nothing

        Try
        With myCommand
            .CommandType = CommandType.Text
            ' There is no ORDER BY or WHERE, so which row comes back first is up to the server,
            ' and only that row is used.
            .CommandText = "SELECT * FROM tblNorleviaAdminTooLUser"

            .Connection = myConnection

            .Connection.Open()

            idr = .ExecuteReader

            ' Read returns False on an empty table, which sends control to the Else branch that
            ' reopens the details for correction.
            If idr.Read Then
                ' This name later becomes the WHERE key of the UPDATE in ResetButton_Click.
                UsernameValue.Text = idr.Item("AdminTooLUserName")
                AutoNoteLabel.Visible = True
                ResetButton.Focus()
            Else
                UsernameValue.Text = "Missing Username"
                DatabaseGroup.Enabled = True
                AutoNoteLabel.Visible = False
                EditButton.Visible = False
                DatabaseDetails.Focus()
            End If

            .Connection.Close()
            .Dispose()
        End With
        Catch ex As Exception
            MsgBox("There was an error when reading the admin tool user:" & vbCrLf & vbCrLf & ex.Message, MsgBoxStyle.Exclamation, "E R R O R")
        Finally
            ' The Finally repeats the cleanup for the path where an exception skipped the Close
            ' and Dispose inside the With block.
            If idr IsNot Nothing Then idr.Close()
            myConnection.Close()
            myCommand.Dispose()
        End Try

    End Sub

    Private Sub EditButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles EditButton.Click
        DatabaseGroup.Enabled = True
        DatabaseDetails.Focus()
    End Sub

    Private Sub ResetButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ResetButton.Click
        'Create a new password for the user, and showing it just this once to the user to update in the web.config.
        If String.IsNullOrEmpty(HASHSALT) = False And UsernameValue.Text <> "-" Then
            'GENERATE THE NEW PASSWORD AND HASH IT
            Try
                ' Makes a password of 8 characters, at least 2 of them non-alphanumeric.
                Dim NewPassword As String = Membership.GeneratePassword(8, 2)

                'convert password string into byte array'
                Dim byteInput() As Byte
                Dim byteOutput() As Byte
                Dim HashedPassword As String
                Dim hashAlgorithm As SHA256Managed

                'convert to a byte array, and add a salt value.
                byteInput = New UnicodeEncoding().GetBytes(NewPassword & HASHSALT)

                hashAlgorithm = New SHA256Managed()

                'Hash the password
                byteOutput = hashAlgorithm.ComputeHash(byteInput)
                ' SHA-256 always gives 32 bytes, so this is always a 44-character Base64 string
                ' ending in one "=".
                HashedPassword = Convert.ToBase64String(byteOutput)

                'WRITE HASHED PASSWORD TO DATABASE
                If String.IsNullOrEmpty(HashedPassword) = False Then
                    'have generated a salt and hashed the password, so update the database with the new password
                    Dim myConnection As New SqlClient.SqlConnection(DatabaseDetails.ConnectionString)
                    Dim myCommand As New SqlCommand

                    Try
                    With myCommand
                        .CommandType = CommandType.Text
                        ' Parameters carry the hash and the name, so neither is pasted into the
                        ' SQL text.
                        .CommandText = "UPDATE tblNorleviaAdminTooLUser SET AdminTooLUserPass = @AdminTooLUserPass WHERE AdminTooLUserName = @AdminTooLUserName"
                        .Parameters.AddWithValue("@AdminTooLUserPass", HashedPassword)
                        .Parameters.AddWithValue("@AdminTooLUserName", UsernameValue.Text)

                        .Connection = myConnection

                        .Connection.Open()

                        ' Zero rows affected means the name read earlier no longer matches a row.
                        ' Throwing here jumps to the outer Catch, so the new password is never
                        ' shown.
                        If .ExecuteNonQuery() = 0 Then Throw New ApplicationException("No user named " & UsernameValue.Text & " was found to update.")

                        .Connection.Close()
                        .Dispose()
                    End With
                    Finally
                        myConnection.Close()
                        myCommand.Dispose()
                    End Try

                    ' The password is displayed only after the update succeeded, and this control
                    ' keeps it nowhere but this label.
                    PasswordValue.Text = NewPassword

                    MsgBox("The password for the " & UsernameValue.Text & " user has been reset." & vbCrLf & vbCrLf & _
                           "You can copy the password from the password text box, or by clicking it and pasting it into your web.config file.  " & _
                           "The password will not be shown again.", MsgBoxStyle.Information, "L O G I N    D E T A I L S    R E S E T")

                End If

            Catch ex As Exception
                MsgBox("There was an error when resetting your password:" & vbCrLf & vbCrLf & ex.Message, MsgBoxStyle.Exclamation, "E R R O R : PASSWORD RESET ISSUE")
            End Try

        End If

    End Sub

    Private Sub PasswordValue_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PasswordValue.Click
        ' The "-" placeholder stops a copy before any reset has produced a password.
        If PasswordValue.Text <> "-" Then
            'copy text to clipboard
            Clipboard.Clear()
            Clipboard.SetText(PasswordValue.Text)

            MsgBox("The new password has been copied to the clipboard." & vbCrLf & vbCrLf & _
        "This can be updated as needed in the appSettings section within the web.config file of your site.", MsgBoxStyle.Information, "I N F O R M A T I O N")
        End If
    End Sub

    Private Sub PasswordValue_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PasswordValue.MouseDown
        If PasswordValue.Text <> "-" Then
            ' Turns grey while pressed and is restored on MouseUp, as feedback that the password
            ' label can be clicked.
            PasswordValue.BackColor = Color.LightGray
        End If
    End Sub

    Private Sub PasswordValue_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PasswordValue.MouseUp
        If PasswordValue.Text <> "-" Then
            PasswordValue.BackColor = Color.WhiteSmoke
        End If
    End Sub

    Private Sub WebConfigPath_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles WebConfigPath.LostFocus
        If String.IsNullOrEmpty(WebConfigPath.Text) = False Then
            'run a test to see if the path leads to a valid web config
            If IO.File.Exists(WebConfigPath.Text) Then
                ' CopyFilename is False because the typed path is already in the box, so
                ' LoadHashSalt must not refocus it or rewrite it.
                LoadHashSalt(WebConfigPath.Text, False)
            Else
                MsgBox("It is recommended that you browse for your web.config file." & vbCrLf & vbCrLf & _
                       "The location entered is either incorrect or the file is unavaliable, as a result " & _
                       "this tool will be unable to gather the hash salt required.", MsgBoxStyle.Exclamation, "W A R N I N G")
            End If
        End If
    End Sub

    Private Sub LoadHashSalt(ByVal ConfigFilePath As String, Optional ByVal CopyFilename As Boolean = True)
        Dim HashSaltNodeList As XmlNodeList, _
            xNode As XmlNode
        ' Cleared first, so a failed or saltless load never keeps a salt from an earlier file.
        HASHSALT = String.Empty
        Dim fs As FileStream = Nothing

        Try
            'read the web.config file
            fs = New FileStream(ConfigFilePath, FileMode.Open, FileAccess.Read, FileShare.ReadWrite)
            Dim InputXml As New XmlDocument()
            ' With no resolver, external DTDs or entities referenced by the file are not fetched.
            InputXml.XmlResolver = Nothing
            InputXml.Load(fs)
            ' Only the first appSettings element in the document is searched.
            HashSaltNodeList = InputXml.GetElementsByTagName("appSettings")
            'Check if appSettings node within web.config, if yes look for hash salt
            If HashSaltNodeList.Count > 0 Then
                For Each xNode In HashSaltNodeList.Item(0).ChildNodes
                    If LCase(xNode.Name) = "add" Then
                        Try
                            ' Compares the first attribute case-insensitively and takes the
                            ' second, so attribute order matters. An add element with no
                            ' attributes, or a matching one without a second attribute, throws
                            ' into the inner Catch, which reports it, clears the salt and keeps
                            ' scanning.
                            If xNode.Attributes.Item(0).Value.ToLower = "passwordhashsalt" Then
                                'We've found the hash salt value in the web.config
                                HASHSALT = xNode.Attributes.Item(1).Value
                                Exit For
                            End If
                        Catch ex As Exception
                            MsgBox("Problem identifying Hash Salt in web.config, error: " & ex.Message)
                            HASHSALT = String.Empty
                        End Try
                    End If
                Next
            End If
            fs.Close()
        Catch ex As Exception
            MsgBox("Problem identifying Hash Salt in web.config, error: " + ex.Message)
            HASHSALT = String.Empty
            If fs IsNot Nothing Then fs.Close()
            ' Leaves without touching the path box or the database group.
            Exit Sub
        End Try

        ' A salt equal to "trial" in any case is reported and stops here, so the database group is
        ' not unlocked.
        If HASHSALT.ToLower = "trial" Then
            'error for hosted trial subscriptions - cannot change web.config
            MsgBox("Unfortunately, hosted.example trial subscriptions do not allow you to amend your web.config files.", MsgBoxStyle.Exclamation, "E R R O R")
        Else
            ' Because of Trim, a whitespace-only salt counts as missing, while HASHSALT itself
            ' keeps the untrimmed text.
            If String.IsNullOrEmpty(Trim(HASHSALT)) Then
                'unable to find the hash salt value so inform user
                MsgBox("The appSettings/PasswordHashSalt key was not found in the web.config file." & _
                        vbNewLine & "Unable to reset password without this value.", MsgBoxStyle.Exclamation, "E R R O R")
                ' With the box cleared, the next LostFocus skips the file check entirely.
                WebConfigPath.Text = String.Empty
            Else
                Me.ResetErrorProvider.Clear()

                If CopyFilename Then
                    With WebConfigPath
                        .Focus()
                        .Text = ConfigFilePath
                        ' Puts the caret at the end and scrolls to it, so the file name shows
                        ' rather than the start of a long path.
                        .SelectionStart = .TextLength
                        .ScrollToCaret()
                    End With
                End If

                ' Unlocks the connection details. The reset itself still waits for
                ' ConnectionSuccess to reach CheckExists.
                DatabaseGroup.Enabled = True
                DatabaseDetails.Focus()
            End If
        End If

    End Sub

#End Region

End Class
