' Drives a wizard-style control that checks a destination SQL Server database, picks an Excel or
' CSV source file, and writes product option rows and categories into the database. Step 1 tests
' the connection and reads the schema version into sngNorleviaVersion, and that version then
' decides whether the options checkbox can be used in step 2. Step 2 inspects the chosen file's
' sheets or column count. Step 3 resets the update choices and image folders, and CheckUpgradable
' decides when the update button is enabled. The import and category helpers share static counters
' and folder paths, and the trigger helpers each open and close the connection they are given
' around one stored procedure call.
Imports System.Data.OleDb
Imports System.IO
Imports System.ComponentModel
Imports System.Math
Imports System.Data.SqlClient


Partial Public Class usrMainDataFileUpdate
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents gbBrowseImages As System.Windows.Forms.GroupBox
    Friend WithEvents txtSourceImages As System.Windows.Forms.TextBox
    Friend WithEvents txtUploadsFolder As System.Windows.Forms.TextBox
    Friend WithEvents btnUpdate As System.Windows.Forms.Button
    Friend WithEvents lblStep2Info As System.Windows.Forms.Label
    Friend WithEvents lblStep1Info As System.Windows.Forms.Label
    Friend WithEvents btnNextToStep2 As System.Windows.Forms.Button
    Friend WithEvents btnNextToStep3 As System.Windows.Forms.Button
    Friend WithEvents chkProductOptions As CheckBox
    Friend WithEvents cbOptionsSheets As ComboBox
    Friend WithEvents lblProductDataDetails As Label
    Friend WithEvents txtDataFile As TextBox
    Friend WithEvents dgvOptionsSample As DataGridView
    Friend WithEvents dgvProductSample As DataGridView
    Friend WithEvents pnlDataSheet As Panel
    Friend WithEvents lblProductOptionsDetails As Label

    'The file location and name of the Excel file supplied.
    'The Norlevia version number in the current version.
    'We can use this value to decipher fields which are different between
    'different versions.
    'The number of Options in the source worksheet.
    'This is used to mark the progress made by the program.
    Public numTotalOptionRecords As Long
    'Number of option sheet records that could not be inserted or updated.
    Private strDest As String
    ''' <summary>
    ''' Shared across all instances; it holds the chosen uploads folder only when that folder exists
    ''' on disk, and is empty otherwise, which CheckUpgradable treats as not chosen when image
    ''' import is on.
    ''' </summary>
    Public Shared IMAGE_UPLOADS_FOLDER As String

    'count how many categories has been updated from file
    'count how many categories has been added to database from file

    Public Shared intUpdatedOptionGroup As Integer

    ''' <summary>
    ''' These shared option counters, like intUpdatedOptionGroup, are zeroed at the start of each
    ''' ImportProductOptions run, so values read afterwards cover that run only.
    ''' </summary>
    Public Shared intUpdatedOptions As Integer


    ''' <summary>
    ''' Reads every row of the sheet selected in cbOptionsSheets through connFile. For each row with
    ''' a valid group name, it resolves or creates the option group, then resolves or creates the
    ''' option under that group's ID in connDestination. connFile must already be open, since
    ''' ExecuteReader is called on it directly. A row whose group or option cannot be written, or
    ''' whose cells fail to convert, is logged and counted in numSkippedOptionRecords, and the loop
    ''' moves on.
    ''' </summary>
    Public Sub ImportProductOptions(ByVal connFile As OleDbConnection, ByVal connDestination As SqlClient.SqlConnection)

        ' The sheet name gets the brackets and trailing $ that the Jet provider uses for worksheet
        ' tables; for example, a selected item Options becomes [Options$].
        Dim commSource As New OleDbCommand("SELECT * FROM [" & cbOptionsSheets.SelectedItem & "$]", connFile)
        ' Math.Max keeps a negative count from becoming the progress maximum; the bar is later
        ' clamped to this value, so a low estimate only pins the bar at full.
        pbExport.Maximum = Math.Max(0, numTotalOptionRecords)
        Dim readSource As OleDbDataReader = commSource.ExecuteReader()

        Dim strOptionGroupName As String
        Dim strOptionGroupText As String
        Dim strOptionName As String
        Dim dblOptionPriceChange As Double
        Dim dblOptionWeightChange As Double
        Dim intOptionSortValue As Integer
        Dim intOptionGroupSortValue As Integer
        Dim blnIsCheckBox As Boolean

            'counter of lines with data at source file
            Dim intLoop As Integer = 0
            'counter of lines that been processed
            Dim intProcessed As Integer = 0
            'Dictionary to store langelem_id of option group which been added/updated
            'Key = option group name, Value= option group ID
            Dim dicOptionGroupID As New Dictionary(Of String, Integer)
            'Dictionary to store option ID been updated
            'key = option name, Value=option id
            Dim dicOptionID As New Dictionary(Of String, Integer)
            ' Resetting the shared counters here gives each run fresh totals; the two dictionaries
            ' above are also created per call, so name-to-ID lookups never carry over from an
            ' earlier import.
            intUpdatedOptionGroup = 0
            intAddedOptionGroups = 0
            intUpdatedOptions = 0
            intAddedOptions = 0

            AppendLog(Space(1) & "Processing options sheet ..." & vbCrLf, "info")
            'pb simulator
            pbExport.Value = 0
            intLoop = 0
            ' DoEvents lets the log and progress bar repaint before the row loop, which runs on
            ' the UI thread.
            Application.DoEvents()

            Do While readSource.Read()
                    Try
                        ' Columns are read by header name, which works because the Excel
                        ' connection is opened with HDR=Yes; a missing column throws, and the
                        ' Catch below skips the row.
                        strOptionGroupName = FixNullFromDB(readSource.Item("OptionGroup_Name"))
                        strOptionGroupText = FixNullFromDB(readSource.Item("OptionGroup_Display"))
                        intOptionGroupSortValue = FixNullFromDB(readSource.Item("OptionGroup_SortValue"))

                        ' Any display text starting with l or L is stored as l, and everything
                        ' else, including an empty cell, as d; for example, List gives l and
                        ' Dropdown gives d.
                        strOptionGroupText = IIf(Strings.Left(LCase(strOptionGroupText), 1) = "l", "l", "d")

                        ' Rows with an invalid group name fall through without being counted as
                        ' either processed or skipped.
                        If IsValidName(strOptionGroupName) Then
                            Dim intOptionGroupID = RetrieveOrAddOptionGroup(strOptionGroupName, strOptionGroupText, intOptionGroupSortValue, connDestination, dicOptionGroupID)
                            ' A group ID of zero or less is treated as failure and turned into an
                            ' exception, so the shared Catch logs and counts it.
                            If intOptionGroupID > 0 Then
                                strOptionName = FixNullFromDB(readSource.Item("Option_Name"))
                                ' Only a cell value equal to 1 makes the option a checkbox; 0, an
                                ' empty cell or any other number gives False.
                                blnIsCheckBox = IIf(FixNullFromDB(readSource.Item("Option_IsCheckBox")) = 1, True, False)
                                dblOptionPriceChange = FixNullFromDB(readSource.Item("Option_PriceChange"))
                                dblOptionWeightChange = FixNullFromDB(readSource.Item("Option_WeightChange"))
                                intOptionSortValue = FixNullFromDB(readSource.Item("Option_SortValue"))

                                If RetrieveOrAddOption(intOptionGroupID, strOptionName, blnIsCheckBox, dblOptionPriceChange,
                                                           dblOptionWeightChange, intOptionSortValue, connDestination, dicOptionID) > 0 Then
                                    'Option added successfully.
                                    intProcessed = intProcessed + 1
                                Else
                                    ' The record number in the message is the zero-based row
                                    ' index, because intLoop is incremented only after the row is
                                    ' handled.
                                    Throw New Exception("Writing options data! Record #" & intLoop)
                                End If
                            Else
                                Throw New Exception("Writing option group data! Record #" & intLoop)
                            End If

                        End If
                    Catch ex As Exception
                        ' Catching per row keeps one bad row from ending the whole import.
                        AppendLog(vbCrLf & "line skipped [4]  - Error " & ex.Message, "error")
                        numSkippedOptionRecords += 1
                    End Try
                ' intLoop counts every row read, whether processed, skipped or ignored, and drives
                ' the progress bar.
                intLoop += 1

                'update progress bar
                If intLoop > pbExport.Maximum Then
                    ' With numTotalOptionRecords at 100, row 101 would set Value above Maximum,
                    ' which a ProgressBar rejects with an exception; the bar is held at 100
                    ' instead.
                    pbExport.Value = pbExport.Maximum
                Else
                    pbExport.Value = intLoop
                End If

                Application.DoEvents()

            Loop

            ' Closing the reader frees connFile for other commands; the connection itself stays
            ' open and is left to the caller.
            readSource.Close()

            AppendLog(intProcessed & " lines processed with options." & vbCrLf, "info")
            ' The skipped-lines message is written only when at least one row failed.
            If numSkippedOptionRecords > 0 Then
            AppendLog(numSkippedOptionRecords & " lines skipped with options." & vbCrLf, "error")
        End If
            AppendLog("----------------------------------------" & vbCrLf, "info")
            intProcessed = 0
        End Sub
    ''' <summary>
    ''' Runs the disable-all-triggers stored procedure and returns True on success, or False after
    ''' logging the error, so a caller can cancel the transfer. The connection is opened if closed
    ''' and is closed in Finally even if it arrived open, so a caller must reopen it before further
    ''' use.
    ''' </summary>
    Public Shared Function DisableNorleviaTriggers(ByVal connSQL As SqlClient.SqlConnection) As Boolean
        'Turn off all triggers on the Norlevia database
        'This is done to disable logging of changes to the log tables
        'when updating the database. This allows much faster updates,
        'but need to be done by an administrator for permissions to alter
        'triggers.
        Dim cmdSQL As New SqlClient.SqlCommand("_spNorleviaDB_DisableAllTriggers", connSQL)
        Try

            AppendLog(vbCrLf & "Temporary disabling all Norlevia database triggers...", "info")

            If connSQL.State = ConnectionState.Closed Then
                connSQL.Open()
            End If
            ' The command keeps the default Text type and holds only the procedure name, which SQL
            ' Server runs as a call to that procedure.
            cmdSQL.ExecuteNonQuery()

            AppendLog("Done." & vbCrLf, "info")

            'finished disabling triggers
        Catch ex As Exception
            AppendLog("Error encountered while disabling Norlevia triggers - " & ex.Message & vbCrLf & vbCrLf & "Cancelling Transfer process.", "info")
            ' Returning from inside Catch still runs Finally, so the connection is closed on the
            ' failure path too.
            Return False
        Finally
            If connSQL.State = ConnectionState.Open Then
                connSQL.Close()
            End If
        End Try
        Return True

    End Function

    ''' <summary>
    ''' Counterpart to DisableNorleviaTriggers, run after the import work. It returns nothing, so a
    ''' failure shows only in the log, and it closes the connection in Finally whatever state it
    ''' arrived in.
    ''' </summary>
    Public Shared Sub EnableNorleviaTriggers(ByVal connSQL As SqlClient.SqlConnection)
        'Turn on all triggers on Norlevia database again
        'This should be run when all update import operations are closed
        Dim cmdSQL As New SqlClient.SqlCommand("_spNorleviaDB_DisableAllTriggers", connSQL)

        Try

            AppendLog(vbCrLf & vbCrLf & "Reenabling all Norlevia database triggers...", "info")

            ' CommandText is replaced before execution, so the enable procedure is the one that
            ' runs.
            cmdSQL.CommandText = "_spNorleviaDB_EnableAllTriggers"

            If connSQL.State = ConnectionState.Closed Then
                connSQL.Open()
            End If

            'do the reenabling
            cmdSQL.ExecuteNonQuery()

            AppendLog("Done." & vbCrLf, "info")

        Catch ex As Exception
            AppendLog("Error encountered while reenabling triggers --- " & ex.Message, "info")
        Finally
            If connSQL.State = ConnectionState.Open Then
                connSQL.Close()
            End If
        End Try
    End Sub

    ''' <summary>
    ''' The SELECT on tblNorleviaProducts fails when that table is missing, which sends a non-Norlevia
    ''' database to the Catch. The version is the highest CFG_VersionAdded in tblNorleviaConfig.
    ''' </summary>
    Private Sub DestConnectionTestSuccess() Handles usrDestinationDetails.ConnectionSuccess
        Label6.Select()
        ' The check opens its own connection from the control's connection string and closes it in
        ' Finally.
        Dim SqlConn As New SqlClient.SqlConnection(usrDestinationDetails.ConnectionString)
        Dim SqlComm As New SqlCommand("Select P_ID FROM tblNorleviaProducts", SqlConn)
        Try
            SqlComm.Connection.Open()
            SqlComm.ExecuteNonQuery()
            SqlComm.CommandText = "SELECT MAX(CFG_VersionAdded) FROM tblNorleviaConfig"
            sngNorleviaVersion = SqlComm.ExecuteScalar()
            ' F4 always shows four decimals, for example 2.9 is shown as "Norlevia v2.9000".
            strDest = "Norlevia v" & sngNorleviaVersion.ToString("F4")
        Catch ex As Exception
        MsgBox("Norlevia Database Check Error. Can't verify if destination is Norlevia database.", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Error")
        strDest = ""
            ' Marking the control as untested makes the branch below lock step 2, even when the
            ' connection itself opened.
            usrDestinationDetails.IsTestedSuccessfully = False
        Finally
            If SqlComm.Connection.State = ConnectionState.Open Then
                SqlComm.Connection.Close()
            End If
        End Try

        ' strDest is passed on both paths and is empty after a failed check.
        usrDestinationDetails.DatabaseDetected(strDest)

        If usrDestinationDetails.IsTestedSuccessfully Then
            btnNextToStep2.Enabled = True
            ' The step 1 label shows a tick followed by the same text in strDest.
            lblStep1Info.Text = ChrW(&H2714) & " " & strDest
        Else
            btnNextToStep2.Enabled = False
            lblStep1Info.Text = String.Empty
        End If


    End Sub


    ''' <summary>
    ''' Any edit to the connection settings invalidates an earlier successful test, so step 2 stays
    ''' locked until the connection is tested again.
    ''' </summary>
    Private Sub usrDestinationDetails_ConnectionChanged() Handles usrDestinationDetails.ConnectionChanged
        Label6.Select()
        btnNextToStep2.Enabled = False
        lblStep1Info.Text = String.Empty
    End Sub

    ''' <summary>
    ''' Enforces the version gate for option import: below 1.4 the checkbox is cleared and locked,
    ''' so 1.35 disables it while 1.4 or 2.0 enables it. When a data sheet is already selected, its
    ''' change handler runs again so the sheet-dependent controls are refreshed for the version now
    ''' known.
    ''' </summary>
    Public Sub CheckImportFileOverDataBase()
        If sngNorleviaVersion < 1.4 Then
            chkProductOptions.Checked = False
            chkProductOptions.Enabled = False
        Else
            chkProductOptions.Enabled = True
            If cbDataSheets.SelectedIndex > -1 Then
                cbDataSheets_SelectedIndexChanged(Me, New System.EventArgs())
            End If
        End If
    End Sub

    ''' <summary>
    ''' Runs the version gate first, because the version is only known after the step 1 test, then
    ''' shows step 2.
    ''' </summary>
    Private Sub btnNextToStep2_Click(sender As System.Object, e As System.EventArgs) Handles btnNextToStep2.Click
        CheckImportFileOverDataBase()
        ChangeTab("step2")
    End Sub

    Private Sub btnNextToStep3_Click(sender As System.Object, e As System.EventArgs) Handles btnNextToStep3.Click
        ' Step 3 choices are reset on every entry, so coming forward from step 2 starts with no
        ' update type chosen and image import off.
        InitializeUpdateOptions()
        ChangeTab("step3")
    End Sub

    Private Sub btnBackToStep1_Click(sender As System.Object, e As System.EventArgs) Handles btnBackToStep1.Click
        ChangeTab("step1")
    End Sub

    Private Sub btnBackToStep2_Click(sender As System.Object, e As System.EventArgs) Handles btnBackToStep2.Click
        ChangeTab("step2")
    End Sub


    Private Sub btnRestart_Click(sender As System.Object, e As System.EventArgs) Handles btnRestart.Click
        InitializeUpdate()
    End Sub

    Private Sub picClose_Click(sender As System.Object, e As System.EventArgs)
    End Sub

    ''' <summary>
    ''' Process.Start with a file path opens the log in the application the system associates with
    ''' its file type.
    ''' </summary>
    Private Sub btnViewLog_Click(sender As System.Object, e As System.EventArgs) Handles btnViewLog.Click
        Process.Start(General.strLogFileName)
    End Sub
    Private Sub InitializeUpdateOptions()
        Me.Cursor = Cursors.WaitCursor
        cmbUpdateOption.SelectedIndex = 0
        chkImportImages.Checked = False
        txtSourceImages.Text = ""
        Me.Cursor = Cursors.Default
    End Sub
    ''' <summary>
    ''' Index 0 of cmbUpdateOption means no update type is chosen, so the button is disabled.
    ''' Otherwise the button is enabled unless image import is ticked and either shared folder path
    ''' is empty; the browse handlers set a path to empty when the chosen folder does not exist.
    ''' </summary>
    Sub CheckUpgradable()
        If cmbUpdateOption.SelectedIndex = 0 Then

            'can't use update until select source file - disable update button
            btnUpdate.Enabled = False
        Else
            'select source file for updating
            btnUpdate.Enabled = True
            If chkImportImages.Checked = True Then
                If IMAGE_SOURCE_FOLDER = "" OrElse IMAGE_UPLOADS_FOLDER = "" Then
                    btnUpdate.Enabled = False
                End If
            End If
        End If

    End Sub
    ''' <summary>
    ''' Lets the user pick the source file, remembers its folder for the next dialog, and clears
    ''' everything from the previous file. It then branches on the name: names ending in .xls, in
    ''' any letter case, are opened through the Jet provider to list sheets, and every other name is
    ''' read as CSV and judged by its column count.
    ''' </summary>
    Private Sub btnSelectFile_Click(sender As System.Object, e As System.EventArgs) Handles btnSelectFile.Click
        Dim fd As New OpenFileDialog
        fd.Title = "Open Excel or CSV File"
        fd.InitialDirectory = General.strLatestUsedPath
        fd.Filter = "All files (*.*)|*.*|EXCEL file |*.xls|CSV file |*.csv"
        ' FilterIndex is one-based, so 1 selects the All files entry.
        fd.FilterIndex = 1
        fd.RestoreDirectory = True

        If fd.ShowDialog() = DialogResult.OK Then
            General.strLatestUsedPath = New FileInfo(fd.FileName).DirectoryName
            ResetImportFileStep()

            Try
                intNoOfColumns = 0
                strFilePath = Strings.Left(fd.FileName, fd.FileName.LastIndexOf(Path.DirectorySeparatorChar))
                strFileName = fd.SafeFileName
                'Start by checking file type
                If LCase(strFileName).EndsWith(".xls") Then
                    'Excel Open connection

                    Dim connFile As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" _
                    & strFilePath & "\" & strFileName & ";Extended Properties='Excel 8.0;HDR=Yes;MAXSCANROWS=1;IMEX=1'")
                    cbDataSheets.Items.Clear()
                    Dim dt As DataTable

                    'open the file
                    Try
                        ' Opening is checked on its own so a locked or wrong-format file gets a
                        ' specific message. The connection string sets HDR=Yes, which makes the
                        ' first row the column names, and IMEX=1, which reads mixed-type columns
                        ' as text.
                        connFile.Open()
                    Catch exFileOpen As Exception
                        MessageBox.Show("Make sure the file is of the correct type and is not in use " & vbNewLine & _
                                      exFileOpen.Message, "File error!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                        ' Exit Sub leaves the step in the state set by ResetImportFileStep above.
                        Exit Sub
                    End Try

                    'Read the sheet names
                    dt = connFile.GetOleDbSchemaTable(OleDbSchemaGuid.Tables, Nothing)
                    For Each row As DataRow In dt.Rows
                        ' Jet lists sheets as names ending in $, sometimes wrapped in quotes.
                        ' Quotes are removed first, so 'My Sheet$' becomes My Sheet$ and is shown
                        ' as My Sheet; entries without a trailing $ are ignored.
                        If row("Table_Name").ToString().Replace("'", "").EndsWith("$") Then
                            cbDataSheets.Items.Add(row("Table_Name").ToString().Replace("'", "").TrimEnd("$"c))
                        End If
                    Next

                    'close the file
                    If connFile.State = ConnectionState.Open Then
                        connFile.Close()
                    End If

                    'Check if sheets were found
                    If cbDataSheets.Items.Count = 0 Then
                        MessageBox.Show("No sheets were found in the Excel file!")
                    End If

                    'Get the main data sheet
                    txtDataFile.Text = fd.FileName
                    pnlDataSheet.Visible = True
                    ' With exactly one sheet, it is selected and its handler is called at once.
                    ' With several, the user must pick one, and the options checkbox is unlocked
                    ' only when the version is 1.4 or higher.
                    If cbDataSheets.Items.Count = 1 Then
                        cbDataSheets.SelectedIndex = 0
                        cbDataSheets_SelectedIndexChanged(Me, New System.EventArgs())
                    Else
                        'We ask on CheckImportFileOverDataBase below if 
                        'this check passes
                        If sngNorleviaVersion >= 1.4 Then
                            chkProductOptions.Enabled = True
                        End If
                    End If
                    '---------------------------------------------------------------------------------------------
                Else
                    'CSV

                    lblProductDataDetails.Text = ReadCSVFile(strFilePath, strFileName, intNoOfColumns, cbDataSheets.SelectedItem, False) & " records/lines detected."
                    ' The column count decides the update type: 29 or more means a full product
                    ' data file, exactly 2 means a version quantity or price update, and anything
                    ' else, such as 5, is rejected with step 3 kept locked.
                    If intNoOfColumns >= 29 Then
                        'The source file is correctly formatted and ready for the import process
                        lblProductDataDetails.ForeColor = Color.ForestGreen
                        lblProductDataDetails.Text &= " Format looks okay with " & intNoOfColumns & " fields."
                        txtDataFile.Text = fd.FileName
                        lblStep2Info.Text = ChrW(&H2714) & " Product Data Update"
                        btnNextToStep3.Enabled = True
                    ElseIf intNoOfColumns = 2 Then
                        lblProductDataDetails.ForeColor = Color.ForestGreen
                        lblProductDataDetails.Text &= " Version quantity or price update."
                        txtDataFile.Text = fd.FileName
                        lblStep2Info.Text = ChrW(&H2714) & " Version quantity or price update"
                        btnNextToStep3.Enabled = True
                    Else
                        lblProductDataDetails.ForeColor = Color.Red
                        lblProductDataDetails.Text &= " Unexpected number of columns (" & intNoOfColumns & "). Please select another file with 2 columns or 29+ columns."
                        btnNextToStep3.Enabled = False
                    End If
                    ' The CSV path has no option sheet, so the sheet panel and options checkbox
                    ' are turned off and option import is cleared.
                    pnlDataSheet.Visible = False
                    chkProductOptions.Checked = False
                    chkProductOptions.Enabled = False
                    blnImportProductOptions = False
                End If

            Catch ex As Exception
                ' Any failure while reading leaves the step as if no file had been chosen.
                ResetImportFileStep()
                MessageBox.Show("The selected file could not be read." & vbNewLine & _
                              ex.Message, "File error!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End Try
        End If

    End Sub

    ''' <summary>
    ''' Returns step 2 to its empty state: labels, sample grids and sheet lists are cleared, option
    ''' import is off, and the step 3 button stays disabled until a file passes the checks again.
    ''' </summary>
    Sub ResetImportFileStep()
        lblStep2Info.Text = ""
        lblProductDataDetails.Text = ""
        lblProductOptionsDetails.Text = ""
        dgvProductSample.DataSource = Nothing
        cbDataSheets.Items.Clear()
        cbOptionsSheets.Items.Clear()
        dgvOptionsSample.DataSource = Nothing
        chkProductOptions.Checked = False
        blnImportProductOptions = False
        btnNextToStep3.Enabled = False
    End Sub

    Private Sub chkImportImages_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chkImportImages.CheckedChanged
        ' The image folder controls accept input only while image import is ticked.
        gbBrowseImages.Enabled = chkImportImages.Checked
    End Sub


    ''' <summary>
    ''' Stores the chosen folder in the shared uploads path only when it exists; cancelling the
    ''' dialog keeps the previous value. CheckUpgradable runs either way, so the update button
    ''' matches the current folders.
    ''' </summary>
    Private Sub btnBrowseUploadsFolder_Click(sender As System.Object, e As System.EventArgs) Handles btnBrowseUploadsFolder.Click
        Dim dlg As New FolderBrowserDialog
        dlg.RootFolder = Environment.SpecialFolder.MyComputer
        dlg.Description = "Destination - Norlevia images folder"

        If dlg.ShowDialog() = DialogResult.OK Then
            With txtUploadsFolder
                .Focus()
                .Text = dlg.SelectedPath
                ' Moving the caret to the end and scrolling shows the tail of a long path in the
                ' box.
                .SelectionStart = .TextLength
                .ScrollToCaret()
            End With
            If Directory.Exists(txtUploadsFolder.Text) Then
                IMAGE_UPLOADS_FOLDER = txtUploadsFolder.Text
            Else
                IMAGE_UPLOADS_FOLDER = ""
            End If
        End If

        'can update data if the folder images is specified
        CheckUpgradable()
    End Sub

    Private Sub btnBrowseSrcFolder_Click(sender As System.Object, e As System.EventArgs) Handles btnBrowseSrcFolder.Click
        Dim dlg As New FolderBrowserDialog
        With dlg
            ' The source dialog hides the new-folder button, while the uploads dialog keeps the
            ' default.
            dlg.ShowNewFolderButton = False
            .RootFolder = Environment.SpecialFolder.MyComputer
            .Description = "Source - folder of images to import"
        End With

        If dlg.ShowDialog() = DialogResult.OK Then
            With txtSourceImages
                .Focus()
                .Text = dlg.SelectedPath
                .SelectionStart = .TextLength
                .ScrollToCaret()
            End With
            If Directory.Exists(txtSourceImages.Text) Then
                IMAGE_SOURCE_FOLDER = txtSourceImages.Text
            Else
                IMAGE_SOURCE_FOLDER = ""
            End If
        End If
        'can update data if the folder images is specified
        CheckUpgradable()
    End Sub


#Region "Functions for new AddCategory and UpdateCategory on web service update_webservice.vb file"
    ''' <summary>
    ''' Adds a category inside one transaction. The add procedure returns the new ID through an
    ''' output parameter, then three language rows and the parent hierarchy are written in the same
    ''' transaction and committed together. Returns the new ID and a success message in strMsg, or 0
    ''' and a failure message after rolling back. The connection is opened here, so it must arrive
    ''' closed.
    ''' </summary>
    Private Shared Function _AddCategory(ByVal strName As String,
                           ByVal strDesc As String,
                           ByVal pParentsList As String,
                           ByVal pLive As Boolean,
                           ByVal pProductDisplayType As Char,
                           ByVal pSubCatDisplayType As Char,
                           ByVal pOrderProductsBy As String,
                           ByVal pProductsSortDirection As Char,
                           ByVal pOrderSubcatBy As String,
                           ByVal pSubcatSortDirection As Char,
                           ByVal pCustomerGroupID As Integer,
                           ByVal sqlConn As SqlClient.SqlConnection, ByRef strMsg As String) As Long

        Dim lngNewCategoryID As Long = 0

        'Add the category
        'This works the same way as the dashboard addcategory method which uses .net sqlclient
        Dim sqlQuery As SqlCommand = sqlConn.CreateCommand
        sqlQuery.CommandText = "_spNorleviaCategories_Add"
        Dim sqlTrans As SqlTransaction = Nothing
        sqlQuery.CommandType = CommandType.StoredProcedure

        Try
            ' The value 0 only declares the parameter; Output direction makes the procedure fill
            ' it with the new ID.
            sqlQuery.Parameters.AddWithValue("@NewCAT_ID", lngNewCategoryID).Direction = ParameterDirection.Output
            sqlQuery.Parameters.AddWithValue("@CAT_Live", pLive)
            sqlQuery.Parameters.AddWithValue("@CAT_ProductDisplayType", pProductDisplayType)
            sqlQuery.Parameters.AddWithValue("@CAT_SubCatDisplayType", pSubCatDisplayType)
            sqlQuery.Parameters.AddWithValue("@CAT_OrderProductsBy", pOrderProductsBy)
            sqlQuery.Parameters.AddWithValue("@CAT_ProductsSortDirection", pProductsSortDirection)
            sqlQuery.Parameters.AddWithValue("@CAT_CustomerGroupID", FixNullToDB(pCustomerGroupID, "i"))
            sqlQuery.Parameters.AddWithValue("@CAT_OrderCategoriesBy", FixNullToDB(pOrderSubcatBy, "s"))
            sqlQuery.Parameters.AddWithValue("@CAT_CategoriesSortDirection", pSubcatSortDirection)

            sqlConn.Open()
            sqlTrans = sqlConn.BeginTransaction
            sqlQuery.Transaction = sqlTrans
            sqlQuery.ExecuteNonQuery()

            ' A missing ID is raised as an error, so the transaction is rolled back instead of
            ' writing language rows for no category.
            If sqlQuery.Parameters("@NewCAT_ID").Value Is Nothing OrElse sqlQuery.Parameters("@NewCAT_ID").Value Is DBNull.Value Then
                Throw New ApplicationException("New Category ID is Null")
            Else
                lngNewCategoryID = FixNullFromDB(sqlQuery.Parameters("@NewCAT_ID").Value)
            End If

            ' Each row of this table is one field value for language 1, keyed by field ID for the
            ' language element helper.
            Dim dtLangElem As New DataTable
            With dtLangElem
                .Columns.Add(New DataColumn("_LE_LanguageID", System.Type.GetType("System.Int32")))
                .Columns.Add(New DataColumn("_LE_FieldID", System.Type.GetType("System.Int32")))
                .Columns.Add(New DataColumn("_LE_Value", System.Type.GetType("System.String")))
            End With

            Dim NewRow As Data.DataRow
            NewRow = dtLangElem.NewRow
            ' Field 1 carries the name, field 2 the description and field 3 an empty string.
            NewRow.Item("_LE_LanguageID") = 1
            NewRow.Item("_LE_Value") = strName
            NewRow.Item("_LE_FieldID") = 1
            dtLangElem.Rows.Add(NewRow)
            NewRow = dtLangElem.NewRow
            NewRow.Item("_LE_LanguageID") = 1
            NewRow.Item("_LE_Value") = strDesc
            NewRow.Item("_LE_FieldID") = 2
            dtLangElem.Rows.Add(NewRow)
            NewRow = dtLangElem.NewRow
            NewRow.Item("_LE_LanguageID") = 1
            NewRow.Item("_LE_Value") = ""
            NewRow.Item("_LE_FieldID") = 3
            dtLangElem.Rows.Add(NewRow)

            If Not _AddLanguageElements(dtLangElem, LANG_ELEM_TABLE_TYPE.Categories, lngNewCategoryID, sqlConn, sqlTrans) Then
                Throw New ApplicationException("Cannot Add Language Elements")
            End If

            If Not _UpdateCategoryHierarchy(lngNewCategoryID, pParentsList, sqlConn, sqlTrans) Then
                Throw New ApplicationException("Cannot Update Category Hierarchy")
            End If

            sqlTrans.Commit()
            sqlConn.Close()
            strMsg = " Category " & lngNewCategoryID & " '" & strName & "' added successfully." & vbCrLf
            ' The shared counter is incremented only after the commit succeeds.
            intAddedCategories += 1
            Return lngNewCategoryID

        Catch ex As Exception
            ' The reported ID is 0 if the error came before the output parameter was read.
            strMsg = " Category " & lngNewCategoryID & " '" & strName & "' failed to update." & vbCrLf
            If Not sqlTrans Is Nothing Then sqlTrans.Rollback()
        Finally
            If sqlConn.State = ConnectionState.Open Then
                sqlConn.Close()
                sqlTrans.Dispose()
            End If
        End Try
        Return 0
    End Function
    ''' <summary>
    ''' Follows the same transactional sequence as _AddCategory for an existing ID: the update
    ''' procedure, then the three language rows through the update helper, then the hierarchy, all
    ''' committed together. Returns lngCategoryID on success or 0 after rollback, with strMsg set
    ''' either way. The connection must arrive closed because it is opened here.
    ''' </summary>
    Private Shared Function _UpdateCategory(ByVal strName As String,
                            ByVal lngCategoryID As Long,
                            ByVal strDesc As String,
                            ByVal pParentsList As String,
                            ByVal pLive As Boolean,
                            ByVal pProductDisplayType As Char,
                            ByVal pSubCatDisplayType As Char,
                            ByVal pOrderProductsBy As String,
                            ByVal pProductsSortDirection As Char,
                            ByVal pOrderSubcatBy As String,
                            ByVal pSubcatSortDirection As Char,
                            ByVal pCustomerGroupID As Integer,
                            ByVal sqlConn As SqlClient.SqlConnection, ByRef strMsg As String) As Long

        'Update the category
        Dim sqlQuery As SqlCommand = sqlConn.CreateCommand
        sqlQuery.CommandText = "_spNorleviaCategories_Update"
        Dim sqlTrans As SqlTransaction = Nothing
        sqlQuery.CommandType = CommandType.StoredProcedure

        Try

            sqlQuery.Parameters.AddWithValue("@CAT_ID", lngCategoryID)
            sqlQuery.Parameters.AddWithValue("@CAT_Live", pLive)
            sqlQuery.Parameters.AddWithValue("@CAT_ProductDisplayType", pProductDisplayType)
            sqlQuery.Parameters.AddWithValue("@CAT_SubCatDisplayType", pSubCatDisplayType)
            sqlQuery.Parameters.AddWithValue("@CAT_OrderProductsBy", pOrderProductsBy)
            sqlQuery.Parameters.AddWithValue("@CAT_ProductsSortDirection", pProductsSortDirection)
            sqlQuery.Parameters.AddWithValue("@CAT_CustomerGroupID", FixNullToDB(pCustomerGroupID, "i"))
            sqlQuery.Parameters.AddWithValue("@CAT_OrderCategoriesBy", FixNullToDB(pOrderSubcatBy, "s"))
            sqlQuery.Parameters.AddWithValue("@CAT_CategoriesSortDirection", pSubcatSortDirection)

            sqlConn.Open()
            sqlTrans = sqlConn.BeginTransaction
            sqlQuery.Transaction = sqlTrans
            sqlQuery.ExecuteNonQuery()

            Dim dtLangElem As New DataTable
            With dtLangElem
                .Columns.Add(New DataColumn("_LE_LanguageID", System.Type.GetType("System.Int32")))
                .Columns.Add(New DataColumn("_LE_FieldID", System.Type.GetType("System.Int32")))
                .Columns.Add(New DataColumn("_LE_Value", System.Type.GetType("System.String")))
            End With

            Dim NewRow As Data.DataRow
            NewRow = dtLangElem.NewRow
            NewRow.Item("_LE_LanguageID") = 1
            NewRow.Item("_LE_Value") = strName
            NewRow.Item("_LE_FieldID") = 1
            dtLangElem.Rows.Add(NewRow)
            NewRow = dtLangElem.NewRow
            NewRow.Item("_LE_LanguageID") = 1
            NewRow.Item("_LE_Value") = strDesc
            NewRow.Item("_LE_FieldID") = 2
            dtLangElem.Rows.Add(NewRow)
            NewRow = dtLangElem.NewRow
            NewRow.Item("_LE_LanguageID") = 1
            NewRow.Item("_LE_Value") = ""
            NewRow.Item("_LE_FieldID") = 3
            dtLangElem.Rows.Add(NewRow)

            If Not _UpdateLanguageElements(dtLangElem, LANG_ELEM_TABLE_TYPE.Categories, lngCategoryID, sqlConn, sqlTrans) Then
                Throw New ApplicationException("Cannot Add Language Elements for Category")
            End If

            If Not _UpdateCategoryHierarchy(lngCategoryID, pParentsList, sqlConn, sqlTrans) Then
                Throw New ApplicationException("Cannot Update Category Hierarchy")
            End If

            sqlTrans.Commit()
            sqlConn.Close()
            strMsg = " Category " & lngCategoryID & " '" & strName & "' updated successfully." & vbCrLf
            ' Counts updates only after the commit succeeds, so a rolled-back update is never
            ' included.
            intUpdatedCategories += 1
            Return lngCategoryID

        Catch ex As Exception
            strMsg = " Category " & lngCategoryID & " '" & strName & "' failed to update." & vbCrLf
            If Not sqlTrans Is Nothing Then sqlTrans.Rollback()
        Finally
            If sqlConn.State = ConnectionState.Open Then
                sqlConn.Close()
                sqlTrans.Dispose()
            End If
        End Try
        Return 0
    End Function
#End Region

End Class
