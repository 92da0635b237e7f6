' Runs a three-step wizard that copies language strings between an Excel workbook and the
' tblNorleviaLanguageStrings table of a SQL Server database, in either direction. In step 1 the
' user picks import or export and a connection. A successful connection test loads the languages
' and reads the database version into shared fields. In step 2 the user picks a language and
' either a sheet with column mappings (import) or a save path (export), while a timer decides when
' the run button is enabled. Step 3 runs ImportXls or ExportXls, which log each row through
' AppendLog and count exceptions in numErrors for the final message.
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports NLog
Imports NLog.Targets

Public Class usrMainNorleviaLanguage

#Region "Variables"
    ''' <summary>
    ''' Counts exceptions in the current run. InitializeUpdate resets it, ImportXls and ExportXls
    ''' increment it, and btnImportExport_Click reads it to choose the finished message.
    ''' </summary>
    Dim numErrors As Integer = 0
    ''' <summary>
    ''' Set from MAX(CFG_VersionAdded) on each connection check; ImportXls reads it to decide
    ''' whether the update is wrapped in trigger statements.
    ''' </summary>
    Dim sngNorleviaVersion As Single

#End Region

#Region "Stuff for conversion"
    ''' <summary>
    ''' Holds the text "Norlevia v&lt;version&gt;" passed to DatabaseDetected and shown in
    ''' lblStep1Info; it is emptied when the database check fails.
    ''' </summary>
    Dim strDest As String
    ''' <summary>
    ''' Path of the workbook picked for import, set by the browse button and written into the import
    ''' log header.
    ''' </summary>
    Dim strFilePath As String = Nothing
    ''' <summary>
    ''' Workbook beside the executable that ExportXls copies to the chosen destination before
    ''' inserting rows.
    ''' </summary>
    Dim strTemplatePath As String = Application.StartupPath & "\stringstemplate.xls"
    Dim xlsCommand As OleDbCommand
    Dim xlsAdapter As OleDbDataAdapter
    ''' <summary>
    ''' Rebuilt for each browsed file; LoadFileSettings opens and closes it to list sheets, and the
    ''' sheet adapter fills from it.
    ''' </summary>
    Dim xlsConnection As OleDbConnection
    ''' <summary>
    ''' Rebuilt on every successful connection test and shared by GetLanguageStrings and ImportXls;
    ''' each of them leaves it closed.
    ''' </summary>
    Dim connSQL As SqlConnection
    ''' <summary>
    ''' ds is cleared and refilled for every sheet selection, and dt then points at its first table,
    ''' whose rows ImportXls walks.
    ''' </summary>
    Dim ds As New DataSet
    Dim dt As New DataTable

#End Region

#Region "Language stuff"

    ''' <summary>
    ''' Combo item pairing an ID with a display name; ToString returns Name so combo boxes show it.
    ''' It holds LANG_ID for languages, the column ordinal for sheet columns, and -1 for the NONE
    ''' description entry.
    ''' </summary>
    Class clsItem
        Public Name As String
        Public ID As Integer
        Public Sub New(ID As Integer, Name As String)
            Me.ID = ID
            Me.Name = Name
        End Sub

        Public Overrides Function ToString() As String
            Return Me.Name
        End Function
    End Class
#End Region

#Region "Sub/Functions"

    ''' <summary>
    ''' This will be used when moving to the control from other one, 
    ''' when class has different controls and needs to call 
    ''' InitializeComponents every time user goes back to control
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub LoadUserControl()
        ' Delegates to InitializeUpdate so every return to the control starts again at step 1.
        Me.InitializeUpdate()
    End Sub

    ''' <summary>
    ''' Resets the wizard to step 1. It clears the connection, disables Next and the run button,
    ''' empties the info labels, log box and progress bar, and sets numErrors back to 0. Setting
    ''' cbImportOrExport to index 0 raises its SelectedIndexChanged handler only when the index
    ''' actually changes.
    ''' </summary>
    Private Sub InitializeUpdate()
        tcMainContainer.Location = New Point(tcMainContainer.Location.X, 70)
        Me.Height = 730

        usrConnectionDetails.ClearConnection()
        btnNextToStep2.Enabled = False

        btnImportExport.Enabled = False
        btnRestart.Visible = False

        cbImportOrExport.SelectedIndex = 0

        lblStep1Info.Text = String.Empty
        lblStep2Info.Text = String.Empty
        lblStep3Info.Text = String.Empty
        ' Restores green because a previous run with errors turned this label red.
        lblStep3Info.ForeColor = Color.ForestGreen
        numErrors = 0
        pbProcess.Value = 0
        rtxtDetails.Clear()
        ChangeTab("step1")
    End Sub

    ''' <summary>
    ''' Each title label keeps its plain text in Tag. All three are reset to grey plain text, and
    ''' then the chosen one gets the arrow and black. A name other than step1, step2 or step3 leaves
    ''' all three grey and keeps the current tab.
    ''' </summary>
    Public Sub ChangeTab(strTab As String)


        lblStep1Title.ForeColor = Color.Silver
        lblStep2Title.ForeColor = Color.Silver
        lblStep3Title.ForeColor = Color.Silver
        lblStep1Title.Text = lblStep1Title.Tag
        lblStep2Title.Text = lblStep2Title.Tag
        lblStep3Title.Text = lblStep3Title.Tag

        Select Case strTab.ToLower
            Case "step1"
                lblStep1Title.Text = "⇒ " & lblStep1Title.Tag
                lblStep1Title.ForeColor = Color.Black
                Me.tcMainContainer.SelectedTab = tbStep1
            Case "step2"
                lblStep2Title.Text = "⇒ " & lblStep2Title.Tag
                lblStep2Title.ForeColor = Color.Black
                Me.tcMainContainer.SelectedTab = tbStep2
            Case "step3"
                lblStep3Title.Text = "⇒ " & lblStep3Title.Tag
                lblStep3Title.ForeColor = Color.Black
                ' Step 3 also shows a processing note and hides the log and restart buttons until
                ' btnImportExport_Click finishes the run.
                lblStep3Info.Text = "Processing now ..."
                btnViewLog.Enabled = False
                btnRestart.Visible = False
                Me.tcMainContainer.SelectedTab = tbStep3
        End Select
    End Sub

    ''' <summary>
    ''' Index 1 means import and index 2 means export; any other index disables the connection
    ''' control. Every change hides both option panels and clears the tested flag, so the connection
    ''' must be tested again.
    ''' </summary>
    Private Sub cbImportOrExport_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbImportOrExport.SelectedIndexChanged
        btnNextToStep2.Enabled = False
        pnlExportOptions.Visible = False
        pnlImportOptions.Visible = False
        usrConnectionDetails.IsTestedSuccessfully = False

        If cbImportOrExport.SelectedIndex = 1 Then
            usrConnectionDetails.Enabled = True
            usrConnectionDetails.ConnectionType = "Norlevia Database (Destination)"
            btnImportExport.Text = "IMPORT"
        ElseIf cbImportOrExport.SelectedIndex = 2 Then
            usrConnectionDetails.Enabled = True
            usrConnectionDetails.ConnectionType = "Norlevia Database (Source)"
            btnImportExport.Text = "EXPORT"

        Else
            usrConnectionDetails.Enabled = False
        End If
        usrConnectionDetails.ClearConnection()
    End Sub

    ''' <summary>
    ''' A new Jet connection in Excel 8.0 format is built only when the chosen path exists, and the
    ''' sheet list is then reloaded.
    ''' </summary>
    Private Sub btnBrowseLanguageFile_Click(sender As Object, e As EventArgs) Handles btnBrowseLanguageFile.Click
        If dlgOpen.ShowDialog() = Windows.Forms.DialogResult.OK Then
            txtLanguageFile.Text = dlgOpen.FileName
            strFilePath = txtLanguageFile.Text
            If Not String.IsNullOrEmpty(strFilePath) AndAlso IO.File.Exists(strFilePath) Then
                xlsConnection = New OleDbConnection("provider=Microsoft.Jet.OLEDB.4.0;data source=" & strFilePath & ";Extended Properties=Excel 8.0")
                LoadFileSettings()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Fills cbSheets with the worksheet names of the workbook. If the file cannot be opened, a
    ''' warning is shown and the combo stays empty and disabled.
    ''' </summary>
    Public Sub LoadFileSettings()
        cbSheets.Enabled = False
        cbSheets.Items.Clear()
        Try
            xlsConnection.Open()

        Catch ex As Exception
            MessageBox.Show("Make sure the file is of the correct type and is not in use" & vbCrLf & ex.Message, "File error!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End Try

        Dim dt As DataTable = xlsConnection.GetOleDbSchemaTable(OleDb.OleDbSchemaGuid.Tables, Nothing)
        For Each row As DataRow In dt.Rows
            ' Jet lists worksheets as table names ending in "$", quoted when they contain spaces.
            ' For example, 'My Sheet$' becomes My Sheet$ and then My Sheet; entries without a
            ' trailing $ are skipped.
            If row("Table_Name").ToString().Replace("'", "").EndsWith("$") Then
                cbSheets.Items.Add(row("Table_Name").ToString().Replace("'", "").TrimEnd("$"))
            End If
        Next

        If xlsConnection.State = ConnectionState.Open Then
            xlsConnection.Close()
        End If
        ' The sheet combo is enabled only when at least one worksheet was found.
        If cbSheets.Items.Count > 0 Then
            cbSheets.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Runs after the connection control reports success. It builds connSQL, loads the languages
    ''' that have both names set, and reads the database version. On any failure it clears the
    ''' tested flag so Next stays disabled.
    ''' </summary>
    Private Sub usrConnectionDetails_ConnectionSuccess() Handles usrConnectionDetails.ConnectionSuccess
        'we make label6 select to remove it's selected from database name text input
        Label6.Select()

        connSQL = New SqlConnection(usrConnectionDetails.ConnectionString)

        Dim cmd As New SqlCommand("Select LANG_ID, LANG_BackName FROM tblNorleviaLanguages WHERE LANG_BackName is not NULL and LANG_FrontName is not NULL", connSQL)
        Try
            Dim ds As New DataSet

            Dim da As New SqlDataAdapter(cmd)
            ' The data adapter opens and closes the connection itself, which is why the scalar
            ' query below needs an explicit Open.
            da.Fill(ds)
            If ds.Tables(0).Rows.Count > 0 Then
                LoadLanguages(ds.Tables(0))
            Else
                ' With no languages the handler returns here, after Finally but before
                ' DatabaseDetected and the Next button update run.
                MessageBox.Show("Norlevia database has no languages!", "Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                usrConnectionDetails.IsTestedSuccessfully = False
                Exit Sub
            End If


            'alternative we can check for spUpdateTool
            cmd.CommandText = "SELECT MAX(CFG_VersionAdded) FROM tblNorleviaConfig"
            cmd.Connection.Open()
            ' The highest CFG_VersionAdded is taken as the database version, e.g. 1.4 gives
            ' strDest "Norlevia v1.4". A value below 2 later changes the import statement.
            sngNorleviaVersion = cmd.ExecuteScalar
            strDest = "Norlevia v" & sngNorleviaVersion

        Catch ex As Exception
            MessageBox.Show("Norlevia database check error - can't verify Norlevia database." & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            strDest = ""
            usrConnectionDetails.IsTestedSuccessfully = False
        Finally
            ' Leaves connSQL closed, so later ImportXls and GetLanguageStrings calls start from a
            ' closed connection.
            If cmd.Connection.State = ConnectionState.Open Then
                cmd.Connection.Close()
            End If
        End Try

        ' Receives an empty string when the check failed.
        usrConnectionDetails.DatabaseDetected(strDest)

        If usrConnectionDetails.IsTestedSuccessfully Then
            btnNextToStep2.Enabled = True
            lblStep1Info.Text = "✔ " & strDest
        Else
            btnNextToStep2.Enabled = False
            lblStep1Info.Text = String.Empty
        End If
    End Sub

    ''' <summary>
    ''' Any edit to the connection details voids the step 1 result until a new success event.
    ''' </summary>
    Private Sub usrConnectionDetails_ConnectionChanged() Handles usrConnectionDetails.ConnectionChanged

        btnNextToStep2.Enabled = False
        lblStep1Info.Text = String.Empty
    End Sub

    ''' <summary>
    ''' Replaces the language combo items with one clsItem per row, built from LANG_ID and
    ''' LANG_BackName.
    ''' </summary>
    Public Sub LoadLanguages(dt As DataTable)

        cbLanguage.Items.Clear()
        For Each row As DataRow In dt.Rows

            cbLanguage.Items.Add(New clsItem(CInt(row("LANG_ID")), CStr(row("LANG_BackName"))))
        Next

    End Sub

    ''' <summary>
    ''' Starts the run in step 3. DoEvents lets the tab switch paint before the run starts, because
    ''' the run is synchronous on the UI thread. Index 1 imports and any other index exports.
    ''' </summary>
    Private Sub btnImportExport_Click(sender As Object, e As EventArgs) Handles btnImportExport.Click
        ChangeTab("step3")

        Windows.Forms.Application.DoEvents()

        If cbImportOrExport.SelectedIndex = 1 Then
            ImportXls()
            ' Only exceptions raise numErrors, so rows that updated zero or several records are
            ' logged in red but still count as success here.
            If numErrors > 0 Then
                lblStep3Info.Text = "✖ Import finished with errors!"
                lblStep3Info.ForeColor = Color.Red
                MessageBox.Show("Import finished with errors!", "Import finished", MessageBoxButtons.OK, MessageBoxIcon.Error)

            Else
                lblStep3Info.Text = "✔ Import finished successfully!"
                lblStep3Info.ForeColor = Color.ForestGreen
                MessageBox.Show("Import finished successfully.", "Import finished", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        Else
            ExportXls()
            If numErrors > 0 Then
                lblStep3Info.Text = "✖ Export finished with errors!"
                lblStep3Info.ForeColor = Color.Red
                MessageBox.Show("Export finished with errors!", "Export finished", MessageBoxButtons.OK, MessageBoxIcon.Error)

            Else
                lblStep3Info.Text = "✔ Export finished successfully!"
                lblStep3Info.ForeColor = Color.ForestGreen
                MessageBox.Show("Export finished successfully.", "Export finished", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End If
        btnViewLog.Enabled = True
        btnRestart.Visible = True
    End Sub

    ''' <summary>
    ''' Updates one database string per sheet row in dt, using the four column mappings chosen in
    ''' step 2, for the selected language.
    ''' </summary>
    Public Sub ImportXls()

        ' Stops the timer, so the run button state is not recomputed again until a sheet is
        ' selected once more.
        tmr.Enabled = False
        General.InitializeNewLog("Import Norlevia Language")
        AppendLog(" ======= File:" & strFilePath & " Sheet:" & cbSheets.SelectedItem & " >> Database:" & usrConnectionDetails.DatabaseName & " Language:" & DirectCast(cbLanguage.SelectedItem, clsItem).Name & " =======" & vbCrLf, "info")
        ' The cast throws if no language is selected; the timer only enables the run button after
        ' the column mappings are set.
        Dim langID As Integer = CType(cbLanguage.SelectedItem, clsItem).ID

        Dim bolIncludeDesc As Boolean = True

        Dim strToSQL As String = " UPDATE tblNorleviaLanguageStrings SET LS_Value =@PH_VALUE, LS_Description=@PH_DESC  WHERE LS_FrontBack = @PH_FB AND LS_Name = @PH_NAME AND LS_LangID = " & CStr(langID) & "; "
        If sngNorleviaVersion < 2 Then
            strToSQL = "DISABLE TRIGGER trigNorleviaLanguageStrings_DML ON dbo.tblNorleviaLanguageStrings; " & strToSQL & "ENABLE TRIGGER trigNorleviaLanguageStrings_DML ON dbo.tblNorleviaLanguageStrings;"
        End If

        ' Each mapping's Name is a sheet column header, used below to index the DataRow.
        Dim LSValue As String = DirectCast(cbLSValue.SelectedItem, clsItem).Name
        Dim LSDescription As String = DirectCast(cbLSDescription.SelectedItem, clsItem).Name
        Dim FB As String = DirectCast(cbFrontBack.SelectedItem, clsItem).Name
        Dim LSName As String = DirectCast(cbLSName.SelectedItem, clsItem).Name

        ' The NONE entry inserted in cbSheets_SelectedIndexChanged carries ID -1.
        If DirectCast(cbLSDescription.SelectedItem, clsItem).ID = -1 Then
            'Not including the desc in the update query
            strToSQL = strToSQL.Replace(", LS_Description=@PH_DESC", "")
            bolIncludeDesc = False
        End If

        Dim sbErrors As New Text.StringBuilder("")

        Try
            ' A failed open counts as one error and ends the import before any row is processed.
            connSQL.Open()
        Catch ex As Exception
            numErrors += 1
            AppendLog("Error:" & ex.Message & vbCrLf & vbCrLf, Color.Red, FontStyle.Italic)
            Exit Sub
        End Try
        Dim cmd As SqlCommand
        Dim intReturnValue As Integer = 0
        ' The maximum counts every row, but the value only advances for rows that pass the
        ' front/back check, so the bar can stop short of full.
        pbProcess.Maximum = dt.Rows.Count
        pbProcess.Value = 0
        For Each row As DataRow In dt.Rows
            ' A row is processed only when its front/back cell reads "f" or "b". An empty cell
            ' becomes Nothing through FixNullFromDB, and it, "x" or any other value is skipped
            ' without a log line.
            If Not ((FixNullFromDB(row(FB)) Is Nothing) OrElse (FixNullFromDB(row(FB)) <> "f" AndAlso FixNullFromDB(row(FB)) <> "b")) Then
                pbProcess.Value += 1
                AppendLog("Updating " & IIf(FixNullFromDB(row(FB)) = "f", "Frontend", "Backend") & " String '" & FixNullFromDB(row(LSName)) & "'." & vbCrLf, "info")

                ' A new command is built on the one open connection for each row. Cells are bound
                ' as parameters, and only langID is part of the SQL text.
                cmd = New SqlCommand(strToSQL, connSQL)
                ' Empty or null cells are bound as DBNull, so the column is set to NULL.
                cmd.Parameters.AddWithValue("@PH_VALUE", FixNullToParam(row(LSValue)))
                If bolIncludeDesc Then
                    cmd.Parameters.AddWithValue("@PH_DESC", FixNullToParam(row(LSDescription)))
                End If
                cmd.Parameters.AddWithValue("@PH_FB", FixNullToParam(row(FB)))
                cmd.Parameters.AddWithValue("@PH_NAME", FixNullToParam(row(LSName)))

                Try

                    intReturnValue = cmd.ExecuteNonQuery()
                    ' ExecuteNonQuery returns the affected row count. A count of 0 means no string
                    ' matched the name, 1 is the expected result, and more than 1 means several
                    ' strings matched.
                    Select Case intReturnValue
                        Case 0
                            ' The name passes through FixNullToDB, so an apostrophe is shown
                            ' doubled, e.g. O'Neil is logged as O''Neil.
                            AppendLog("No records have been updated, seems '" & FixNullToDB(row(LSName), "s") & "' is not in the database." & vbCrLf & vbCrLf, Color.Red, FontStyle.Italic)
                        Case 1
                            AppendLog("Successfully updated, 1 record affected." & vbCrLf & vbCrLf, Color.Green, FontStyle.Bold)
                        Case Else
                            AppendLog("Update done, but with " & intReturnValue & " records affected! Check if the primary key exists." & vbCrLf & vbCrLf, Color.Red, FontStyle.Italic)
                    End Select

                Catch ex As Exception
                    numErrors += 1
                    AppendLog("Error:" & ex.Message & vbCrLf & vbCrLf, Color.Red, FontStyle.Italic)
                End Try
            End If
        Next

        ' Errors while closing are ignored, so they never add to numErrors.
        Try
            If connSQL.State = ConnectionState.Open Then
                connSQL.Close()
            End If
        Catch ex As Exception

        End Try

        AppendLog("Done." & vbCrLf, "info")


    End Sub
    ''' <summary>
    ''' Writes every string of the selected language to a fresh copy of the template workbook at the
    ''' chosen path, one inserted sheet row per database row.
    ''' </summary>
    Public Sub ExportXls()

        General.InitializeNewLog("Export Norlevia Language")
        AppendLog(" ======= Database:" & usrConnectionDetails.DatabaseName & " Language:" & DirectCast(cbLanguage.SelectedItem, clsItem).Name & " >> File:" & txtSaveAs.Text & " Sheet:" & cbSheets.SelectedItem & " =======" & vbCrLf, "info")
        ' The copy below overwrites any file at this path.
        Dim destPath As String = txtSaveAs.Text

        ' The strings are read before the template is copied; when the read fails nothing is written.
        Dim st As DataTable = GetLanguageStrings(CType(cbLanguage.SelectedItem, clsItem).ID)
        If st Is Nothing Then
            numErrors += 1
            Exit Sub
        End If
        'first we copy the template to the requested path
        IO.File.Copy(strTemplatePath, destPath, True)
        ' Resets the copy to normal attributes, clearing any read-only flag carried over from the
        ' template, so Jet can write to it.
        Dim attributesRead As New IO.FileAttributes
        attributesRead = IO.FileAttributes.Normal
        IO.File.SetAttributes(destPath, attributesRead)
        'now we create query for data and parameters

        Dim queryString As String = Nothing
        Dim xlsFileConnection As New OleDbConnection("provider=Microsoft.Jet.OLEDB.4.0;data source=" & destPath & ";Extended Properties=Excel 8.0")

        xlsFileConnection.Open()
        ' One command is reused for every row, with its text and parameters reset inside the loop.
        Dim xlsInsertCommand As OleDbCommand = New OleDbCommand(queryString, xlsFileConnection)

        pbProcess.Maximum = st.Rows.Count
        pbProcess.Value = 0
        For Each row As DataRow In st.Rows
            Try
                pbProcess.Value += 1
                AppendLog("INSERTING " & IIf(FixNullFromDB(row("LS_FrontBack")) = "f", "Frontend", "Backend") & " String '" & FixNullFromDB(row("LS_Name")) & "'." & vbCrLf, "info")
                ' Rows always go to sheet1 of the copy, whatever sheet cbSheets shows. The four
                ' names must match header cells in that sheet.
                xlsInsertCommand.CommandText = "INSERT INTO [sheet1$] (LS_FrontBack, LS_Name, LS_Value, LS_Description) " &
                    "VALUES (?, ?, ?, ?)"
                ' OleDb binds ? placeholders by position, so the Add order below must follow the
                ' column list in the INSERT.
                xlsInsertCommand.Parameters.Clear()
                ' FixNullToText writes an empty string for null fields, so those cells get empty
                ' text.
                xlsInsertCommand.Parameters.Add("LS_FrontBack", OleDbType.LongVarWChar).Value = FixNullToText(row("LS_FrontBack"))
                xlsInsertCommand.Parameters.Add("LS_Name", OleDbType.LongVarWChar).Value = FixNullToText(row("LS_Name"))
                xlsInsertCommand.Parameters.Add("LS_Value", OleDbType.LongVarWChar).Value = FixNullToText(row("LS_Value"))
                xlsInsertCommand.Parameters.Add("LS_Description", OleDbType.LongVarWChar).Value = FixNullToText(row("LS_Description"))
                xlsInsertCommand.ExecuteNonQuery()
            Catch ex As Exception

                numErrors += 1
                AppendLog("Error:" & ex.Message & vbCrLf & vbCrLf, Color.Red, FontStyle.Italic)

            End Try

        Next
        Try

            If xlsFileConnection.State = ConnectionState.Open Then
                xlsFileConnection.Close()
            End If
        Catch ex As Exception

        End Try
        AppendLog("Done." & vbCrLf, "info")
    End Sub

    ''' <summary>
    ''' Reads all columns of the strings for one language. On failure it shows a message and returns
    ''' Nothing, which ExportXls counts as a single error.
    ''' </summary>
    Public Function GetLanguageStrings(numLanguageID As Integer) As DataTable
        Dim cmd As New SqlCommand("Select * FROM tblNorleviaLanguageStrings WHERE LS_LangID =" & numLanguageID, connSQL)
        Try
            Dim ds As New DataSet

            Dim da As New SqlDataAdapter(cmd)
            da.Fill(ds)
            Return ds.Tables(0)

        Catch ex As Exception
            MessageBox.Show("Can't load language strings for " & DirectCast(cbLanguage.SelectedItem, clsItem).Name & "." & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

        Finally
            ' The adapter has already closed the connection; this check only matters if it was
            ' opened elsewhere.
            If cmd.Connection.State = ConnectionState.Open Then
                cmd.Connection.Close()
            End If
        End Try

        Return Nothing
    End Function

    ''' <summary>
    ''' Appends coloured, styled text to the log box and forwards it to the logger. Once the box
    ''' reaches General.intMaxLines lines, it is cleared first. Red text goes to the logger as an
    ''' error and any other colour as info, with line breaks removed.
    ''' </summary>
    Private Sub AppendLog(strText As String, FontColor As Color, FontStyle As FontStyle)
        With rtxtDetails
            If .Lines.Length >= General.intMaxLines Then
                .Text = ""
            End If
            ' The selection font and colour are set before AppendText so only the new text is
            ' styled, then restored so the next append starts plain.
            Dim Font As Font = .SelectionFont
            Dim oldColor As Color = .SelectionColor
            .SelectionFont = New Font(Font.FontFamily, Font.Size, FontStyle)
            .SelectionColor = FontColor
            .AppendText(strText)
            .SelectionFont = Font
            .SelectionColor = oldColor
            .ScrollToCaret()
            Windows.Forms.Application.DoEvents()

        End With
        If FontColor <> Color.Red Then
            General.logger.Info(Replace(strText, vbCrLf, ""))
        End If
        If FontColor = Color.Red Then
            General.logger.Error(Replace(strText, vbCrLf, ""))
        End If

    End Sub
    ''' <summary>
    ''' The plain overload is used for progress lines. strType "info" or "error" picks the logger
    ''' level, and any other value writes only to the log box.
    ''' </summary>
    Private Sub AppendLog(strText As String, Optional strType As String = "info")

        If rtxtDetails.Lines.Length >= General.intMaxLines Then
            rtxtDetails.Text = ""
        End If
        If rtxtDetails IsNot Nothing Then
            rtxtDetails.AppendText(strText)
            rtxtDetails.ScrollToCaret()
            Windows.Forms.Application.DoEvents()
        End If

        If strType = "info" Then

            General.logger.Info(Replace(strText, vbCrLf, ""))

        End If
        If strType = "error" Then
            General.logger.Error(Replace(strText, vbCrLf, ""))
        End If

    End Sub

    ''' <summary>
    ''' Recomputes on each tick whether the execute button is enabled. Import needs all four column
    ''' mappings; export needs a language with an ID above 0 and a file to save to.
    ''' </summary>
    Private Sub tmr_Tick(sender As Object, e As EventArgs) Handles tmr.Tick

        If cbImportOrExport.SelectedIndex = 1 Then

            ' The NONE entry counts as a selected description column, so import can run without
            ' descriptions.
            If cbFrontBack.SelectedItem IsNot Nothing AndAlso cbLSName.SelectedItem IsNot Nothing AndAlso cbLSValue.SelectedItem IsNot Nothing AndAlso cbLSDescription.SelectedItem IsNot Nothing Then
                btnImportExport.Enabled = True
            Else
                btnImportExport.Enabled = False
            End If
        Else
            If cbImportOrExport.SelectedIndex = 2 Then
                Try
                    ' With nothing selected the cast yields Nothing and reading ID throws, which
                    ' the Catch turns into a disabled button.
                    If CType(cbLanguage.SelectedItem, clsItem).ID > 0 AndAlso txtSaveAs.Text <> "" Then
                        btnImportExport.Enabled = True
                    Else
                        btnImportExport.Enabled = False
                    End If

                Catch ex As Exception
                    btnImportExport.Enabled = False
                End Try

            Else
                btnImportExport.Enabled = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Converts a value for the database by type code. "s" maps empty to DBNull and otherwise
    ''' doubles quotes; "i" and "g" map 0 to DBNull; "b" maps Nothing to False; "d" maps Nothing to
    ''' DBNull. Other codes return the input unchanged. This file calls it only with "s".
    ''' </summary>
    Public Function FixNullToDB(objInput As Object, Optional chrType As Char = "s"c) As Object
        '$$ Function to convert .net null data type to sql null data type.
        Select Case chrType
            Case "s"c
                ' OrElse stops at DBNull or Nothing before the "" comparison is reached, e.g.
                ' DBNull gives DBNull and "it's" gives "it''s".
                Return If(objInput Is DBNull.Value OrElse objInput Is Nothing OrElse objInput = "", DBNull.Value, SQLSafe(objInput))
            Case "i"c
                Return If(objInput Is Nothing OrElse objInput = 0, DBNull.Value, CInt(objInput))
            Case "b"c
                Return If(objInput Is Nothing, False, CBool(objInput))
            Case "d"c
                Return If(objInput Is Nothing, DBNull.Value, CDbl(objInput))
            Case "c"c
                Return If(objInput = "" OrElse objInput Is Nothing, DBNull.Value, CChar(objInput))
            Case "g"c
                Return If(objInput Is Nothing OrElse objInput = 0.0, DBNull.Value, CSng((objInput)))
            Case Else 'Case "e", "f", "h"
                Return objInput
        End Select
    End Function

    ''' <summary>
    ''' Maps DBNull to Nothing; any other value is turned into a string with its apostrophes
    ''' doubled. ImportXls uses it for the f/b check and for log text.
    ''' </summary>
    Public Function FixNullFromDB(objInput As Object) As Object
        Return If(objInput Is DBNull.Value, Nothing, SQLSafe(objInput))
    End Function

    ''' <summary>
    ''' Doubles single quotes, e.g. "can't" becomes "can''t".
    ''' </summary>
    Public Function SQLSafe(strInput As String) As String
        Return Replace(strInput, "'", "''")
    End Function

    ''' <summary>
    ''' Builds a parameter value. DBNull, Nothing and "" all become DBNull, and anything else
    ''' becomes its string form without quote doubling, so apostrophes are stored as typed.
    ''' </summary>
    Private Function FixNullToParam(objInput As Object) As Object
        If objInput Is DBNull.Value OrElse objInput Is Nothing OrElse objInput = "" Then
            Return DBNull.Value
        End If
        Return CStr(objInput)
    End Function

    ''' <summary>
    ''' Null values become "" rather than DBNull, so every exported cell gets a text value.
    ''' </summary>
    Private Function FixNullToText(objInput As Object) As String
        If objInput Is DBNull.Value OrElse objInput Is Nothing Then
            Return ""
        End If
        Return CStr(objInput)
    End Function

#End Region

#Region "buttons and labels"
    Private Sub btnSaveFile_Click(sender As Object, e As EventArgs) Handles btnSaveFile.Click
        ' Suggests "<language>_Strings.xls" as the file name; the cast throws if no language is
        ' selected yet.
        dlgSave.FileName = DirectCast(cbLanguage.SelectedItem, clsItem).Name & "_Strings.xls"
        If dlgSave.ShowDialog() = Windows.Forms.DialogResult.OK Then
            txtSaveAs.Text = dlgSave.FileName
            btnImportExport.Enabled = True
        End If
    End Sub

#End Region
    ''' <summary>
    ''' A language with an ID above 0 shows the option panel for the current mode and names the
    ''' value and description labels after the language. Otherwise both panels are hidden and the
    ''' run button is disabled.
    ''' </summary>
    Private Sub cbLanguage_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbLanguage.SelectedIndexChanged
        If CType(cbLanguage.SelectedItem, clsItem).ID > 0 Then
            If cbImportOrExport.SelectedIndex = 1 Then
                pnlExportOptions.Visible = False
                pnlImportOptions.Visible = True
                lblStep2Info.Text = "✔ Import " & DirectCast(cbLanguage.SelectedItem, clsItem).Name & " Language"
            ElseIf cbImportOrExport.SelectedIndex = 2 Then
                pnlExportOptions.Visible = True
                pnlImportOptions.Visible = False
                lblStep2Info.Text = "✔ Export " & DirectCast(cbLanguage.SelectedItem, clsItem).Name & " Language"

            End If
            lblLSValue.Text = "Value (" & DirectCast(cbLanguage.SelectedItem, clsItem).Name & ") Column:"
            lblLSDescription.Text = "Description (" & DirectCast(cbLanguage.SelectedItem, clsItem).Name & ") Column:"
        Else
            lblStep2Info.Text = ""
            pnlExportOptions.Visible = False
            pnlImportOptions.Visible = False
            btnImportExport.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Loads the chosen sheet into ds and dt, shows it in the sample grid, and offers its columns
    ''' for the four mappings. Fill opens and closes xlsConnection itself. An empty selection skips
    ''' the reload but still starts the timer.
    ''' </summary>
    Private Sub cbSheets_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbSheets.SelectedIndexChanged
        grpMapping.Visible = False
        If cbSheets.SelectedItem <> "" Then
            cbFrontBack.Items.Clear()
            cbLSName.Items.Clear()
            cbLSValue.Items.Clear()
            cbLSDescription.Items.Clear()
            Try

                ' Clearing first keeps the new sheet at Tables(0).
                ds.Tables.Clear()

                xlsAdapter = New OleDbDataAdapter("select * from [" & cbSheets.SelectedItem & "$]", xlsConnection)

                xlsAdapter.Fill(ds)
                dt = ds.Tables(0)
            Catch ex As Exception
                MessageBox.Show("The selected sheet doesn't have data.", "No data found", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                dgvSample.DataSource = Nothing
                Exit Sub
            End Try
            If dt.Rows.Count = 0 Then
                MessageBox.Show("The selected sheet doesn't have data.", "No data found", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                dgvSample.DataSource = Nothing
                Exit Sub
            End If

            Dim boldFont As New Font(dgvSample.Font, FontStyle.Regular)
            dgvSample.Font = boldFont
            dgvSample.DataSource = dt

            ' Each column becomes one clsItem shared by all four combos. Only headers named
            ' exactly LS_FrontBack and LS_Name are preselected; value and description are left for
            ' the user.
            For Each column As DataColumn In dt.Columns
                Dim col As New clsItem(column.Ordinal, column.ColumnName)
                cbFrontBack.Items.Add(col)
                cbLSName.Items.Add(col)
                cbLSValue.Items.Add(col)
                cbLSDescription.Items.Add(col)
                Select Case col.Name
                    Case "LS_FrontBack" : cbFrontBack.SelectedItem = col
                    Case "LS_Name" : cbLSName.SelectedItem = col
                End Select

            Next

            ' The NONE entry is added only to the description combo, at index 0 with ID -1, and
            ' ImportXls then drops the description from its update.
            cbLSDescription.Items.Insert(0, New clsItem(-1, "NONE"))
            grpMapping.Visible = True

        End If
        ' Starts the timer that keeps the run button state in step with the mappings.
        tmr.Enabled = True
    End Sub


#Region "navigation"

    Private Sub btnNextToStep2_Click(sender As Object, e As EventArgs) Handles btnNextToStep2.Click
        ChangeTab("step2")
    End Sub

    Private Sub btnBackToStep1_Click(sender As Object, e As EventArgs) Handles btnBackToStep1.Click
        ChangeTab("step1")
    End Sub


    ''' <summary>
    ''' Goes back to a full reset at step 1, clearing the connection and the previous run's log and
    ''' counts.
    ''' </summary>
    Private Sub btnRestart_Click(sender As Object, e As EventArgs) Handles btnRestart.Click
        InitializeUpdate()
    End Sub

    Private Sub picClose_Click(sender As Object, e As EventArgs)

    End Sub


    ''' <summary>
    ''' Opens the current log file with the program the system associates with its type.
    ''' </summary>
    Private Sub btnViewLog_Click(sender As Object, e As EventArgs) Handles btnViewLog.Click
        Process.Start(General.strLogFileName)
    End Sub
#End Region


End Class
