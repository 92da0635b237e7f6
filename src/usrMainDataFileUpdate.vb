' A four-step wizard control that updates a database from a data file. LoadUserControl and the
' restart path both go through InitializeUpdate, which clears the connection, file, options,
' folders and counters and returns to step 1. ChangeTab is the only place that marks the current
' step title and selects its tab page. btnUpdate_Click moves to step 4, opens a new log, runs the
' update, then reads the shared error and skip counters to set the final status.
Partial Public Class usrMainDataFileUpdate
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Name of the data file, written into the log header at the start of each run;
    ''' InitializeUpdate does not clear it.
    ''' </summary>
    Dim strFileName As String
    ''' <summary>
    ''' Any value above zero after a run turns the step 4 status red; reset to zero by
    ''' InitializeUpdate.
    ''' </summary>
    Dim numErrors As Integer
    ''' <summary>
    ''' Skipped data and option record counts, reset together with numErrors and read after a run
    ''' only when there were no errors.
    ''' </summary>
    Dim numSkippedDataRecords As Integer
    Dim numSkippedOptionRecords As Integer

    Friend WithEvents tbStep3 As System.Windows.Forms.TabPage
    Friend WithEvents tbStep4 As System.Windows.Forms.TabPage
    Friend WithEvents btnViewLog As System.Windows.Forms.Button
    Friend WithEvents btnRestart As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents lblStep4Info As System.Windows.Forms.Label
    Friend WithEvents lblStep4Title As System.Windows.Forms.Label
    Friend WithEvents lblStep1Title As System.Windows.Forms.Label
    Friend WithEvents lblStep2Title As System.Windows.Forms.Label
    Friend WithEvents lblStep3Title As System.Windows.Forms.Label
    Friend WithEvents tcMainContainer As System.Windows.Forms.TabControl
    Friend WithEvents tbStep2 As System.Windows.Forms.TabPage
    Friend WithEvents tbStep1 As System.Windows.Forms.TabPage
    Friend WithEvents usrDestinationDetails As NorlaZo.usrDatabaseDetails

    Public Sub LoadUserControl()
        InitializeUpdate()
    End Sub

    ''' <summary>
    ''' Brings the wizard back to step 1 with the connection, file, options and counters cleared.
    ''' First load and Start over both come here.
    ''' </summary>
    Private Sub InitializeUpdate()
        ' Pins the tab control's top edge at 70 pixels and keeps its horizontal position.
        tcMainContainer.Location = New System.Drawing.Point(tcMainContainer.Location.X, 70)

        ' The destination type is set before the connection is cleared, so each restart begins
        ' from an empty SQL Server connection.
        usrDestinationDetails.DatabaseType = "SQL Server"
        usrDestinationDetails.ClearConnection()

        sngNorleviaVersion = 0
        btnNextToStep2.Enabled = False
        txtDataFile.Text = String.Empty
        pnlDataSheet.Visible = False
        ResetImportFileStep()
        InitializeUpdateOptions()
        txtUploadsFolder.Text = String.Empty
        IMAGE_SOURCE_FOLDER = String.Empty
        IMAGE_UPLOADS_FOLDER = String.Empty
        btnUpdate.Enabled = False
        btnRestart.Visible = False

        lblStep1Info.Text = String.Empty
        lblStep2Info.Text = String.Empty
        lblStep3Info.Text = String.Empty
        lblStep4Info.Text = String.Empty
        ' Restores the green status colour, because a run with errors leaves this label red.
        lblStep4Info.ForeColor = Color.ForestGreen
        numErrors = 0
        numSkippedDataRecords = 0
        numSkippedOptionRecords = 0
        pbExport.Value = 0
        rtxtDetails.Clear()
        ' Called last, so step 1 is shown only after every field has been reset.
        ChangeTab("step1")
    End Sub

#Region "Wizard Steps"

    ''' <summary>
    ''' Resets all four titles to grey with their Tag text, then gives only the chosen step an arrow
    ''' prefix and black text and selects its page. Matching ignores case, so "Step2" works. An
    ''' unknown name leaves every title grey and the tab unchanged.
    ''' </summary>
    Public Sub ChangeTab(ByVal strTab As String)
        lblStep1Title.ForeColor = Color.Silver
        lblStep2Title.ForeColor = Color.Silver
        lblStep3Title.ForeColor = Color.Silver
        lblStep4Title.ForeColor = Color.Silver
        lblStep1Title.Text = lblStep1Title.Tag
        lblStep2Title.Text = lblStep2Title.Tag
        lblStep3Title.Text = lblStep3Title.Tag
        lblStep4Title.Text = lblStep4Title.Tag
        Select Case strTab.ToLower
            Case "step1"
                lblStep1Title.Text = "⇒ " & lblStep1Title.Tag
                lblStep1Title.ForeColor = Color.Black
                tcMainContainer.SelectedTab = tbStep1
                Label6.Select()
            Case "step2"
                lblStep2Title.Text = "⇒ " & lblStep2Title.Tag
                lblStep2Title.ForeColor = Color.Black
                tcMainContainer.SelectedTab = tbStep2
                Label6.Select()
            Case "step3"
                lblStep3Title.Text = "⇒ " & lblStep3Title.Tag
                lblStep3Title.ForeColor = Color.Black
                tcMainContainer.SelectedTab = tbStep3
                Label6.Select()
            Case "step4"
                lblStep4Title.Text = "⇒ " & lblStep4Title.Tag
                lblStep4Title.ForeColor = Color.Black
                ' Hides the log and restart buttons while a run is in progress; btnUpdate_Click
                ' shows them again afterwards.
                lblStep4Info.Text = "Processing now..."
                btnViewLog.Enabled = False
                btnViewLog.Visible = False
                btnRestart.Visible = False
                tcMainContainer.SelectedTab = tbStep4
                Label6.Select()
        End Select
    End Sub

#End Region

    Private Sub btnUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdate.Click
        ChangeTab("step4")
        ' Lets step 4 repaint before the update call runs on the UI thread and blocks it.
        Application.DoEvents()

        ' Each run starts a new log before appending a header line that names the file and the
        ' destination database.
        General.InitializeNewLog("Data File Update")
        AppendLog(" ======= File:" & strFileName & " >> Database:" & usrDestinationDetails.DatabaseName & " =======" & vbCrLf, "info")
        UpdateNorleviaFromFile()

        'status: 
        If numErrors > 0 Then
            ' Errors take precedence, so skipped records do not change a red status.
            lblStep4Info.Text = "Update finished with errors!"
            lblStep4Info.ForeColor = Color.Red
        Else
            If numSkippedDataRecords > 0 OrElse numSkippedOptionRecords > 0 Then
                lblStep4Info.Text = "✔ Update complete"
                MessageBox.Show("The update is complete", "Transfer Finished", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else
                lblStep4Info.Text = "✔ Update complete"
                MessageBox.Show("The update is complete", "Transfer Finished", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End If

        ' These lines are reached only if UpdateNorleviaFromFile returns without throwing.
        btnViewLog.Enabled = True
        btnViewLog.Visible = True
        btnRestart.Visible = True
    End Sub

End Class
