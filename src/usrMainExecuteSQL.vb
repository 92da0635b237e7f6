' Lets the user browse for a script file, checks that it exists, and runs it against the database
' chosen in the embedded connection control. Script selection and execution stay disabled until
' that control raises ConnectionSuccess; the Edit button locks them again. Running a script splits
' the file on a delimiter and sends each non-empty piece as a separate command inside one
' transaction, committing only if every piece succeeds. Progress goes to a bar and label, and
' messages go both to the text box and to DatabaseImporter's log writer. The last script path is
' restored on load and saved when the control's handle is destroyed.
Imports System.Data.SqlClient

''' <summary>
''' Screen that runs a chosen script file against the selected database as one transaction, writing
''' progress to the log box and the log file.
''' </summary>
Public Class usrMainExecuteSQL

#Region "CLASS VARIABLES"

    Private _CompressedFileName As String = String.Empty

#End Region

#Region "CONSTRUCTOR"

    Public Sub New()
        InitializeComponent()
    End Sub

#End Region

#Region "WINDOW EVENTS"

    ''' <summary>
    ''' Called by the main window each time the screen is chosen from the menu.
    ''' </summary>
    Public Sub LoadUserControl()
        ' The Load handler is called directly so that errors, locked controls and the saved path
        ' are reset each time the screen is chosen, not only on the first Load.
        usrMainExecuteSQL_Load(Me, EventArgs.Empty)
    End Sub

    Private Sub btnBrowseFile_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBrowseFile.Click

        Dim Dialog As New OpenFileDialog

        With Dialog
            .Title = "Select SQL Script File..."
            .Filter = "SQL Files (*.sql)|*.sql|All files (*.*)|*.*"
            ' FilterIndex is 1-based, so 2 selects "All files (*.*)" as the default filter rather
            ' than the .sql filter.
            .FilterIndex = 2
            .RestoreDirectory = True
        End With

        If Dialog.ShowDialog = Windows.Forms.DialogResult.OK Then
            _CompressedFileName = Dialog.FileName
            ' Clear error when file is selected.
            epExecuteSQL.Clear()
            ' Clear the log.
            txtLog.Text = String.Empty
            With txtFileName
                ' Set focus.
                .Focus()
                ' Write the file path.
                .Text = Dialog.FileName
                ' Reset cursor position.
                .SelectionStart = .TextLength
                ' With the caret at the end, a path longer than the box shows its file name rather
                ' than its drive and folders.
                .ScrollToCaret()
            End With
            ' Set focus on "Execute SQL script" button.
            btnExecuteSQL.Focus()
        End If

    End Sub

    ''' <summary>
    ''' Runs on ConnectionSuccess: locks the connection settings and unlocks script selection;
    ''' btnEdit_Click undoes this.
    ''' </summary>
    Private Sub btnValidate_Click() Handles UsrDatabaseDetails.ConnectionSuccess

        btnEdit.Visible = True
        gbXML.Enabled = True
        btnExecuteSQL.Enabled = True

        txtFileName.Focus()

        ' Locking the connection group keeps the settings used for execution from changing until
        ' Edit is pressed.
        gbNorleviaDB.Enabled = False

    End Sub

    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click

        btnEdit.Visible = False
        gbXML.Enabled = False
        btnExecuteSQL.Enabled = False

        ' Restores the state set by the Load handler, so no script can run until the connection is
        ' validated again.
        gbNorleviaDB.Enabled = True
        UsrDatabaseDetails.Focus()

    End Sub

    Private Sub btnExecuteSQL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExecuteSQL.Click

        ' Validating
        ' Remove spaces
        Dim strFileName As String = Trim(txtFileName.Text)

        ' Check if SQL script is selected.
        If Not System.IO.File.Exists(strFileName) Then
            ' Either not selected....
            If strFileName = String.Empty Then
                ' The ErrorProvider marks the text box, and nothing runs; the error is cleared on
                ' the next successful browse or on Load.
                epExecuteSQL.SetError(txtFileName, "Please select a script file...")
            Else
                ' ...or not exist.
                epExecuteSQL.SetError(txtFileName, "Could not find the file...")
            End If
        Else
            ' File validated,
            ' Get connection string.
            Dim strConnectionString As New SqlConnection(UsrDatabaseDetails.ConnectionString)

            ' The log link is hidden during the run and shown again afterwards, once the log file
            ' has this run's entries.
            lnkLogFile.Visible = False
            ' ConfigureLogging is called before any Log call in this handler, since Log writes
            ' through DatabaseImporter.LogWriter.
            DatabaseImporter.ConfigureLogging("Execute SQL")
            Log("Executing script file " & strFileName & " against database " & UsrDatabaseDetails.DatabaseName & ResourceStrings.GetString(639737113), ResourceStrings.GetString(639737098))
            Log(ResourceStrings.GetString(639742305) & strFileName & ResourceStrings.GetString(639742346) & CStr(Now) & ResourceStrings.GetString(639745267), ResourceStrings.GetString(639737098))

            ' An empty string, not Nothing, makes ExecuteSQLScript return its error here instead
            ' of showing a message box.
            Dim exSQLError As String = String.Empty
            ' Execute the script.
            ExecuteSQLScript(strFileName, strConnectionString, exSQLError)

            ' Show error if happens
            If Not exSQLError = String.Empty Then
                ' This runs after ExecuteSQLScript has already logged the failing command and
                ' rolled back, so it adds the exception text.
                Log("Error while execute you query:" & vbCrLf + exSQLError, ResourceStrings.GetString(639735607))
            End If
            Log("Script " & strFileName & ResourceStrings.GetString(639742346) & CStr(Now) & ResourceStrings.GetString(639735614), ResourceStrings.GetString(639737098))

            ' Set focus.
            txtLogSetFocus()

            lnkLogFile.Visible = True
        End If

    End Sub

    Private Sub txtLogSetFocus()

        With txtLog
            .Focus()
            .SelectionStart = txtLog.TextLength
            .ScrollToCaret()
        End With

    End Sub

    Private Sub usrMainExecuteSQL_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Clear error messages.
        epExecuteSQL.Clear()

        ' Disable script file selection.
        gbXML.Enabled = False

        ' Disable "Execute Script" button.
        btnExecuteSQL.Enabled = False

        ' Display previusly saved script file path
        txtFileName.Text = My.Settings.LastUsedSQLScript

    End Sub

    ''' <summary>
    ''' HandleDestroyed acts as the closing point, saving whatever is in the text box, including a
    ''' path typed by hand.
    ''' </summary>
    Private Sub usrMainExecuteSQL_Closing(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.HandleDestroyed
        ' Save last used script file path
        My.Settings.LastUsedSQLScript = txtFileName.Text
        ' Save setting
        My.Settings.Save()
    End Sub

    Private Sub lnkLogFile_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lnkLogFile.Click
        ' Open the log file.
        Process.Start(DatabaseImporter.LogFilePath)
    End Sub

#End Region

#Region "METHODS"

    Private Sub ExecuteSQLScript(ByVal strFileName As String, ByVal objConnection As SqlConnection)

        Dim objCommand As New SqlCommand

        Try
            objCommand.CommandType = CommandType.Text
            objCommand.Connection = objConnection
            objConnection.Open()

            Dim objReader As New System.IO.StreamReader(strFileName)
            Dim strScript As String = objReader.ReadToEnd()
            strScript = Replace(strScript, ResourceStrings.GetString(639742422), ResourceStrings.GetString(639745813))

            Dim chrSeparators() As Char = ResourceStrings.GetString(639745813).ToCharArray()
            Dim arrQueries() As String = strScript.Split(chrSeparators)

            For i As Integer = 0 To UBound(arrQueries)
                objCommand.CommandText = arrQueries(i)
                objCommand.ExecuteNonQuery()
            Next

            objReader.Close()
            objReader = Nothing
            objCommand = Nothing
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            objConnection.Close()
        End Try

    End Sub

    Private Sub ExecuteSQLScript(ByVal strFileName As String, ByVal objConnection As SqlConnection, ByRef strErrorMessage As String)

        Dim chrSeparator As Char
        Dim objCommand As New SqlCommand
        Dim i, intPercent As Integer
        Dim objTransaction As SqlTransaction
        ' The reader, connection and transaction are opened before the main Try, so a failure there
        ' is reported without the rollback or logging below.
        Dim objReader As New System.IO.StreamReader(strFileName)

        ' Chr(0) is used as the internal split character, so the delimiter text in the script can
        ' be any string.
        chrSeparator = Chr(0)

        objCommand.CommandType = CommandType.Text
        objCommand.Connection = objConnection
        Try
            ' A failure to open or begin the transaction is handled before the main Try, whose
            ' Catch and Finally use objTransaction.
            objConnection.Open()

            objTransaction = objConnection.BeginTransaction()
        Catch ex As Exception
            objReader.Close()
            objReader = Nothing
            objConnection.Close()

            If strErrorMessage Is Nothing Then
                MsgBox(ex.Message)
            Else
                strErrorMessage = ex.Message
            End If
            Exit Sub
        End Try
        ' A SqlCommand on a connection with a pending local transaction must have its Transaction
        ' set, or ExecuteNonQuery throws.
        objCommand.Transaction = objTransaction

        Try
            Dim strScript As String = objReader.ReadToEnd()
            ' A resource string is appended before each delimiter occurrence becomes Chr(0), and
            ' pieces that are blank after Trim are skipped at the execution step.
            strScript = Replace(strScript & ResourceStrings.GetString(639735614), ResourceStrings.GetString(639742415), CStr(chrSeparator))

            Dim arrQueries() As String = strScript.Split(New Char() {chrSeparator})

            ' Show the progress.
            pnlStatus.Visible = True
            pnlStatus.BackColor = BackColor
            pnlStatus.Refresh()
            lblStatus.BackColor = BackColor
            lblStatus.Refresh()

            ' With Minimum at LBound (0) and Maximum at UBound, every index i in the loop is a
            ' valid progress value.
            pgrStatus.Maximum = UBound(arrQueries)
            pgrStatus.Minimum = LBound(arrQueries)

            For i = 0 To UBound(arrQueries)
                pgrStatus.Value = i

                ' For 5 pieces UBound is 4, so i = 2 gives 2 / 4 * 100 = 50; with a single piece
                ' UBound is 0, and 100 avoids dividing by zero.
                If UBound(arrQueries) <> 0 Then
                    intPercent = CInt(i / UBound(arrQueries) * 100)
                Else
                    intPercent = 100
                End If

                ' At i = 0 the percentage is 0, so the label keeps its earlier text until the
                ' second piece.
                If intPercent > 0 Then
                    lblStatus.Text = CStr(Math.Round(intPercent)) & ResourceStrings.GetString(639745821)
                    lblStatus.Refresh()
                End If

                If Trim(arrQueries(i)) <> String.Empty Then
                    objCommand.CommandText = arrQueries(i)
                    objCommand.ExecuteNonQuery()
                End If
            Next

            objReader.Close()
            objReader = Nothing

            Log(ResourceStrings.GetString(639742460), ResourceStrings.GetString(639737098))
        Catch ex As Exception
            ' Rolling back undoes every piece already run, so a failure partway leaves the
            ' database as before the script.
            objTransaction.Rollback()

            objReader.Close()
            objReader = Nothing

            If strErrorMessage Is Nothing Then
                MsgBox(ex.Message)
            Else
                strErrorMessage = ex.Message
                ' CommandText still holds the piece that threw, so the log shows which command
                ' failed.
                Log(ResourceStrings.GetString(639741974) & objCommand.CommandText, ResourceStrings.GetString(639735607))
            End If

            Log(ResourceStrings.GetString(639742025), ResourceStrings.GetString(639735607))
            txtLogSetFocus()
        Finally
            ' After Rollback the transaction's Connection becomes Nothing, so Commit here runs
            ' only when the loop finished without an exception.
            If objTransaction.Connection IsNot Nothing Then
                objTransaction.Commit()
            End If
            objConnection.Close()
        End Try

        objCommand = Nothing
        pnlStatus.Visible = False

    End Sub

    ''' <summary>
    ''' strStatus selects the writer: one resource value sends the message to Info, another to
    ''' Error, and any other value only reaches the text box. The file copy has a resource string
    ''' removed, while the text box gets the full message.
    ''' </summary>
    Private Sub Log(ByVal strMessage As String, ByVal strStatus As String)

        ' Clear the log when it gets too long.
        If txtLog.Lines.Length >= DatabaseImporter.MaxLogLines Then
            txtLog.Text = String.Empty
        End If

        If txtLog IsNot Nothing Then
            If strStatus = ResourceStrings.GetString(639737098) Then
                DatabaseImporter.LogWriter.Info(Replace(strMessage, ResourceStrings.GetString(639735614), String.Empty))
            End If
            If strStatus = ResourceStrings.GetString(639735607) Then
                DatabaseImporter.LogWriter.Error(Replace(strMessage, ResourceStrings.GetString(639735614), String.Empty))
            End If

            txtLog.AppendText(strMessage)
            txtLog.ScrollToCaret()
        End If

    End Sub

#End Region

End Class
