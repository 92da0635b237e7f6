Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports System.IO

Friend Module CommandLineRunner

    ''' <summary>
    ''' AllocConsole is the Windows API call that gives the calling process a new console window.
    ''' Run calls it only when a console or usage switch was passed, so the switch-driven modes
    ''' print somewhere visible instead of into a log file. Its return value is not checked here.
    ''' </summary>
    <System.Runtime.InteropServices.DllImportAttribute("kernel32.dll", EntryPoint:="AllocConsole", _
    CharSet:=System.Runtime.InteropServices.CharSet.Auto, SetLastError:=True)> _
    Private Function AllocConsole() As Boolean
    End Function

    ''' <summary>
    ''' Module-level flag that Run, ShowError and ShowUsage all read. When True, each of them waits
    ''' for a key press before returning so the console window stays readable. Run sets it during
    ''' its first pass over the arguments and never sets it back to False.
    ''' </summary>
    Dim blnFromConsole As Boolean = False

    ''' <summary>
    ''' Run chooses the mode. With no arguments it shows the main window modally. With any argument
    ''' it parses switches, validates them, reads the data file's layout and tests the SQL
    ''' connection. It then does one of three things: imports rows, updates hashes, or only reports
    ''' that the import was skipped.
    ''' </summary>
    <STAThread()> _
    Public Sub Run(ByVal args As String())
        ' These are declared outside the row loop. Category and product IDs are reset to zero at
        ' the start of each row, so a row that fails partway never reuses an earlier row's IDs.
        ' numPrice is assigned afresh before each use.
        Dim numCategoryID As Long
        Dim numProductID As Long
        Dim numPrice As Double

        ' Only an empty argument list opens the window. Any argument at all, even an unrecognised
        ' one, takes the unattended path and no form is shown.
        If args.Length = 0 Then
            'Display the form
            Application.EnableVisualStyles()
            Application.SetCompatibleTextRenderingDefault(False)
            ' ShowDialog blocks, so Run returns only after the main window is closed.
            Dim frmMainForm As New frmMainWindow()
            frmMainForm.ShowDialog()
        Else
            ' This flag is set before any parsing or output. The error-limit check inside the row
            ' loop reads it to choose between printing a console message and asking through a
            ' dialog.
            frmDataFileUpdate.blnConsoleMode = True

            ' The writer is declared outside the Try so its Finally can close it on every exit.
            ' Closing a StreamWriter also closes the FileStream beneath it.
            Dim ON_fsNewFileStream As FileStream = Nothing
            Dim ON_swStreamWriter As StreamWriter = Nothing

            ' blnSkipImport can be set by two different switches. The hash switch also sets it,
            ' which makes the import branch give way to the hash branch further down.
            Dim blnShowUsage As Boolean = False
            Dim blnSkipImport As Boolean = False
            Dim blnHashMode As Boolean = False
            Dim strHashKey As String = String.Empty

            'Check if the arguments passed contain the console switch
            For Each strOne As String In args
                ' First pass: it only looks for the console and usage switches. Matching is a
                ' case-insensitive containment test via ToLower and InStr, so the switch text may
                ' appear anywhere inside an argument. The usage switch also turns on console mode,
                ' so the help text always reaches a visible console rather than a log file.
                If InStr(strOne.ToLower, ResourceStrings.GetString(639830332)) <> 0 Then
                    blnFromConsole = True
                ElseIf InStr(strOne.ToLower, ResourceStrings.GetString(639830314)) <> 0 Then
                    blnShowUsage = True
                    blnFromConsole = True
                End If
            Next

            ' Every exit from here on, including each Exit Sub, passes through this Try's Finally,
            ' which closes the log writer if one was created.
            Try
            ' In console mode output goes to the allocated console. Otherwise a log file is
            ' created in the startup folder. Its name includes Now.ToFileTime, a count of
            ' 100-nanosecond ticks, so successive runs get distinct names. FileMode.CreateNew
            ' throws if a file of that name already exists.
            If blnFromConsole Then
                'run as console mode
                AllocConsole()
            Else
                'Start logging
                ON_fsNewFileStream = New FileStream(Application.StartupPath & ResourceStrings.GetString(639830366) & Now.ToFileTime.ToString & ResourceStrings.GetString(639830349), FileMode.CreateNew)
                ' The writer uses the default UTF-8 encoding of StreamWriter.
                ON_swStreamWriter = New StreamWriter(ON_fsNewFileStream)
                ' AutoFlush pushes each write to disk at once. A run that stops partway still
                ' leaves a log up to its last line.
                ON_swStreamWriter.AutoFlush = True
                ' Console.SetOut redirects every later Console.Write in the process, including
                ' those in ShowError and ShowUsage, into the log file.
                Console.SetOut(ON_swStreamWriter)
            End If
            ' A banner is written first, so it appears at the top of both the console and the log.
            Console.WriteLine(ResourceStrings.GetString(639830336))
            Console.WriteLine(ResourceStrings.GetString(639830423))
            Console.WriteLine(String.Empty)

            ' These receive switch values in the second pass. strErrString collects every
            ' validation message so they can all be reported together.
            Dim strServer As String = String.Empty
            Dim strDBUser As String = String.Empty
            Dim strDBPass As String = String.Empty
            Dim strDBName As String = String.Empty
            Dim strMode As String = String.Empty
            Dim strFileName As String = String.Empty
            Dim strAction As String = String.Empty
            Dim strErrString As String = String.Empty
            Dim blnIntegratedSecurity As Boolean = False
            Dim blnDefaultLoc As Boolean = False

            ' The usage request wins over every other switch. The remaining arguments are not
            ' parsed at all.
            If blnShowUsage Then
                ShowUsage(String.Empty)
                Exit Sub
            End If

            ' Second pass: each argument is tested against the switches in this fixed ElseIf
            ' order, and the first contained switch wins. A value is taken with Mid starting a
            ' fixed count of characters after the switch's 1-based position. That count must match
            ' the switch text's length. For example, a switch found at position 1 with a count of
            ' 6 yields Mid(arg, 7).
            For Each strArg As String In args
                'Put the args in lower case
                Dim strArgLower As String = strArg.ToLower

                If InStr(strArgLower, ResourceStrings.GetString(639830438)) > 0 Then
                    ' Values are cut from the lower-cased copy. The mode, file name, server, user,
                    ' database name and image folder therefore all arrive in lower case.
                    strMode = Mid(strArgLower, InStr(strArgLower, ResourceStrings.GetString(639830438)) + 6)
                ElseIf InStr(strArgLower, ResourceStrings.GetString(639830491)) > 0 Then
                    strFileName = Mid(strArgLower, InStr(strArgLower, ResourceStrings.GetString(639830491)) + 6)
                ElseIf InStr(strArgLower, ResourceStrings.GetString(639830472)) > 0 Then
                    'Database location
                    strServer = Mid(strArgLower, InStr(strArgLower, ResourceStrings.GetString(639830472)) + 10)
                ElseIf InStr(strArgLower, ResourceStrings.GetString(639830521)) > 0 Then
                    strDBUser = Mid(strArgLower, InStr(strArgLower, ResourceStrings.GetString(639830521)) + 8)
                ElseIf InStr(strArgLower, ResourceStrings.GetString(639830504)) > 0 Then
                    ' The password is cut from the original argument, so its case is kept. The
                    ' lower-cased copy has the same length, which lets the position found in it
                    ' index the original.
                    strDBPass = Mid(strArg, InStr(strArgLower, ResourceStrings.GetString(639830504)) + 8)
                ElseIf InStr(strArgLower, ResourceStrings.GetString(639830047)) > 0 Then
                    strDBName = Mid(strArgLower, InStr(strArgLower, ResourceStrings.GetString(639830047)) + 8)
                ElseIf InStr(strArgLower, ResourceStrings.GetString(639830030)) > 0 Then
                    ' Integrated security removes the need for the user and password switches in
                    ' the validation below.
                    blnIntegratedSecurity = True
                ElseIf InStr(strArgLower, ResourceStrings.GetString(639830068)) > 0 Then
                    'Folder to put the image files in
                    frmDataFileUpdate.IMAGE_UPLOADS_FOLDER = Mid(strArgLower, InStr(strArgLower, ResourceStrings.GetString(639830068)) + 21)
                ElseIf InStr(strArgLower, ResourceStrings.GetString(639830314)) > 0 OrElse InStr(strArgLower, ResourceStrings.GetString(639830104)) > 0 Then
                    'already handled
                ElseIf InStr(strArgLower, ResourceStrings.GetString(639830095)) > 0 Then
                    ' Skipping the import still runs validation, the file read and the connection
                    ' test. Only the row processing is bypassed.
                    blnSkipImport = True
                ElseIf InStr(strArgLower, ResourceStrings.GetString(639830083)) > 0 Then
                    blnHashMode = True
                    blnSkipImport = True
                    ' Hash mode implies skipping the import. The key is cut from the original
                    ' argument, so it keeps its case.
                    strHashKey = Mid(strArg, InStr(strArgLower, ResourceStrings.GetString(639830083)) + 6)
                Else
                    'Invalid arguments
                    ShowUsage(ResourceStrings.GetString(639830128) & strArgLower)
                    ' Any argument that matches no switch stops the run. Usage is printed with the
                    ' offending text appended. Outside console mode, that goes to the log file.
                    Exit Sub
                End If
            Next

            ' The skip notice is printed before validation results so the log shows the chosen
            ' mode first.
            If blnSkipImport Then
                Console.WriteLine(ResourceStrings.GetString(639830171))
            End If
            Console.WriteLine(String.Empty)
            Console.Write(ResourceStrings.GetString(639830145))

            ' Three mode values are accepted. The first is treated specially later: it turns off
            ' image updates and passes 0 when versions are added or updated. An empty mode gets
            ' its own message, and any other value is reported back as given.
            Select Case strMode
                Case ResourceStrings.GetString(639830182)
                Case ResourceStrings.GetString(639830235), ResourceStrings.GetString(639830216)
                Case String.Empty
                    strErrString = ResourceStrings.GetString(639830264)
                Case Else
                    strErrString = ResourceStrings.GetString(639830811) & strMode
            End Select

            ' Credentials are required only without integrated security. Each missing item appends
            ' its own message to strErrString rather than stopping at the first one.
            If Not blnIntegratedSecurity Then
                If String.IsNullOrEmpty(strDBUser) Then
                    strErrString &= ResourceStrings.GetString(639830847)
                End If
                If String.IsNullOrEmpty(strDBPass) Then
                    strErrString &= ResourceStrings.GetString(639830870)
                End If
            End If
            If String.IsNullOrEmpty(strServer) Then
                strErrString &= ResourceStrings.GetString(639830893)
            End If
            If String.IsNullOrEmpty(strDBName) Then
                strErrString &= ResourceStrings.GetString(639830918)
            End If
            If String.IsNullOrEmpty(strFileName) Then
                strErrString &= ResourceStrings.GetString(639831005)
            End If

            ' Work starts only when validation added no message. Otherwise all collected messages
            ' are shown together and Run exits.
            If String.IsNullOrEmpty(strErrString) Then
                Console.Write(ResourceStrings.GetString(639831034))
                Console.WriteLine(String.Empty)
                Console.Write(ResourceStrings.GetString(639831021))
                ' The existence test uses the file name exactly as parsed, which is lower-cased.
                If File.Exists(strFileName) Then
                    Console.Write(ResourceStrings.GetString(639831034))
                    Dim strFILELOCATION As String = String.Empty
                    Dim strFILENAMEONLY As String = String.Empty
                    Try
                        ' The path is split at the last separator. LastIndexOf is 0-based, so Left
                        ' returns the folder without the separator. Mid is 1-based, so index + 2
                        ' starts just after it. For example, with the separator at index 7, the
                        ' folder is the first 7 characters and the name starts at position 9.
                        If InStr(strFileName, ResourceStrings.GetString(639734991)) > 0 Then
                            strFILELOCATION = Left(strFileName, strFileName.LastIndexOf(ResourceStrings.GetString(639734991)))
                            strFILENAMEONLY = Mid(strFileName, strFileName.LastIndexOf(ResourceStrings.GetString(639734991)) + 2)
                        Else
                            ' A bare file name is resolved against the application's startup
                            ' folder.
                            strFILELOCATION = Application.StartupPath
                            strFILENAMEONLY = strFileName
                        End If
                        Console.WriteLine(String.Empty)
                        Console.Write(ResourceStrings.GetString(639830541) & strFILENAMEONLY & ResourceStrings.GetString(639830573))
                        ' The column count checked next is read from
                        ' frmDataFileUpdate.intNoOfColumns after this call. The call's own result
                        ' is only printed.
                        Console.Write(CStr(My.Forms.frmDataFileUpdate.ReadCSVFile(strFILELOCATION, strFILENAMEONLY, frmDataFileUpdate.intNoOfColumns)) & ResourceStrings.GetString(639737991))
                        Console.WriteLine(String.Empty)
                        ' The column count picks the layout. Twenty-nine or more columns means
                        ' full rows, and columns beyond 29 are read later as attributes. Exactly
                        ' two columns is the short price-or-stock layout. Any other count, for
                        ' example 28, aborts the run.
                        If frmDataFileUpdate.intNoOfColumns >= 29 Then
                            Console.WriteLine(ResourceStrings.GetString(639830560) & CStr(frmDataFileUpdate.intNoOfColumns) & ResourceStrings.GetString(639738053))
                        ElseIf frmDataFileUpdate.intNoOfColumns = 2 Then
                            ' A two-column file forces the second accepted mode, whatever mode was
                            ' requested. This also makes the later image-update flag True.
                            strMode = ResourceStrings.GetString(639830235)
                            Console.WriteLine(ResourceStrings.GetString(639830598))
                        Else
                            ' Exceptions raised while reading the file are caught here too and
                            ' reported as errors that end the run.
                            ShowError(ResourceStrings.GetString(639830669) & CStr(frmDataFileUpdate.intNoOfColumns) & ResourceStrings.GetString(639738669))
                            Exit Sub
                        End If
                    Catch ex As Exception
                        ShowError(ex.Message)
                        Exit Sub
                    End Try

                    Console.WriteLine(String.Empty)
                    Console.Write(ResourceStrings.GetString(639830700))
                    ' The connection string is assembled from resource pieces plus the parsed
                    ' server and database. Then either the integrated-security part or the user
                    ' and password part is appended.
                    Dim strConnection As String = ResourceStrings.GetString(639830780) & strServer & ResourceStrings.GetString(639830767) & strDBName
                    If blnIntegratedSecurity Then
                        strConnection &= ResourceStrings.GetString(639831319)
                    Else
                        strConnection = strConnection & ResourceStrings.GetString(639831351) & strDBUser & ResourceStrings.GetString(639831339) & strDBPass & ResourceStrings.GetString(639831380)
                    End If

                    Dim sqlConn_UPD As New SqlConnection(strConnection)
                    ' A single test command runs before anything is written. A bad server,
                    ' database or credential therefore stops the run before the data file is
                    ' opened for import.
                    Dim sqlTestCommand As New SqlCommand(ResourceStrings.GetString(639733973), sqlConn_UPD)
                    Try
                        sqlTestCommand.Connection.Open()
                        sqlTestCommand.ExecuteNonQuery()
                        Console.Write(ResourceStrings.GetString(639831034))
                    Catch ex As Exception
                        ShowError(ResourceStrings.GetString(639734690) & ex.Message)
                        Exit Sub
                    Finally
                        If sqlTestCommand.Connection.State = ConnectionState.Open Then
                            ' The connection must be left closed. Every later command opens and
                            ' closes this same SqlConnection itself, and calling Open on an
                            ' already open connection throws.
                            sqlTestCommand.Connection.Close()
                        End If
                    End Try

                    ' The image folder is checked only if one was given. A folder that does not
                    ' exist aborts the whole run.
                    Dim blnUpdateImages As Boolean = False
                    If Not String.IsNullOrEmpty(frmDataFileUpdate.IMAGE_UPLOADS_FOLDER) Then
                        Console.WriteLine(String.Empty)
                        Console.Write(ResourceStrings.GetString(639831414))
                        Try
                            Dim dirImages As New DirectoryInfo(frmDataFileUpdate.IMAGE_UPLOADS_FOLDER)
                            If Not dirImages.Exists Then
                                Throw New Exception(ResourceStrings.GetString(639831438))
                            End If
                            Console.Write(ResourceStrings.GetString(639831034))
                            ' Image updates are on for every mode except the first accepted one.
                            ' Top-level category images below always receive False regardless of
                            ' this flag.
                            blnUpdateImages = Not (strMode = ResourceStrings.GetString(639830182))
                        Catch ex As Exception
                            Console.Write(ResourceStrings.GetString(639831456))
                            ShowError(ex.Message)
                            Exit Sub
                        End Try
                    End If

                    ' Exactly one of three branches runs: the import, the hash update, or a plain
                    ' notice when the import was skipped without hash mode.
                    If Not blnSkipImport Then
                        ' The start time is kept for the elapsed-minutes line printed after the
                        ' import.
                        Dim datStart As DateTime = Now
                        Console.WriteLine(String.Empty)
                        Console.WriteLine(String.Empty)
                        Console.WriteLine(ResourceStrings.GetString(639740138) & CStr(datStart) & ResourceStrings.GetString(639831510))
                        Console.WriteLine(String.Empty)
                        Console.WriteLine(ResourceStrings.GetString(639831490) & UCase(strMode))
                        Console.WriteLine(String.Empty)
                        Application.DoEvents()

                        ' The script runs only for this mode with a full-width file. A failure
                        ' here exits before triggers are touched, so nothing needs re-enabling.
                        If strMode = ResourceStrings.GetString(639830216) And frmDataFileUpdate.intNoOfColumns >= 29 Then
                            Try
                                Console.WriteLine(String.Empty)
                                Console.Write(ResourceStrings.GetString(639736956))
                                DatabaseImporter.ExecuteScript(sqlConn_UPD, ResourceStrings.GetString(639740788), Nothing, Nothing)
                                Console.Write(ResourceStrings.GetString(639736967))
                                Application.DoEvents()
                            Catch ex As Exception
                                Console.WriteLine(ResourceStrings.GetString(639740780) & ex.Message)
                                Exit Sub
                            End Try
                        End If

                        Application.DoEvents()
                        ' The import continues only if the trigger-disabling call returns True.
                        ' From the Try below onward, its Finally re-enables triggers on every
                        ' exit, including exceptions.
                        If Not frmDataFileUpdate.DisableNorleviaTriggers(sqlConn_UPD) Then
                            Exit Sub
                        End If

                        Try
                        Dim strErrors As String = String.Empty
                        Dim strOleConnection As String
                        If InStr(LCase(strFILENAMEONLY), ResourceStrings.GetString(639740842)) <> 0 Then
                            strOleConnection = ResourceStrings.GetString(639740893) & strFILELOCATION & ResourceStrings.GetString(639734991) & strFILENAMEONLY & ResourceStrings.GetString(639740905)
                        Else
                            strOleConnection = ResourceStrings.GetString(639740893) & strFILELOCATION & ResourceStrings.GetString(639740453)
                        End If
                        Dim oleConn As New OleDbConnection(strOleConnection)
                        oleConn.Open()
                        Dim oleCmd As OleDbCommand
                        If InStr(LCase(strFILENAMEONLY), ResourceStrings.GetString(639740842)) <> 0 Then
                            oleCmd = New OleDbCommand(ResourceStrings.GetString(639740570), oleConn)
                        Else
                            oleCmd = New OleDbCommand(ResourceStrings.GetString(639740600) & strFILENAMEONLY, oleConn)
                        End If
                        ' The reader holds the OLE DB connection open until the loop ends.
                        Dim rdrData As OleDbDataReader = oleCmd.ExecuteReader()

                        ' intRow counts every row read, including the skipped first one.
                        ' intProcessed and intErrors feed the summary. blnAsked makes sure the
                        ' error-limit prompt happens only once.
                        Dim intRow As Integer = 0
                        Dim intProcessed As Integer = 0
                        Dim intErrors As Integer = 0
                        Dim blnAllOK As Boolean = True
                        Dim blnAsked As Boolean = False
                        ' These caches live for one run and are handed to every lookup call, so
                        ' repeated names across rows share one dictionary. dicCategories serves
                        ' both top-level categories and subcategories.
                        Dim dicCategories As New Dictionary(Of String, Long)
                        Dim dicProducts As New Dictionary(Of String, Long)
                        Dim dicVersions As New Dictionary(Of Double, Integer)
                        Dim dicProductNames As New Dictionary(Of String, Integer)
                        Dim dicAttributes As New Dictionary(Of String, Integer)
                        ' The shared counters on frmDataFileUpdate are zeroed so the summary
                        ' reflects only this run.
                        frmDataFileUpdate.intUpdatedVersions = 0
                        frmDataFileUpdate.intAddedVersions = 0
                        Dim intFailed As Integer = 0
                        frmDataFileUpdate.intAddedProducts = 0
                        frmDataFileUpdate.intAddedCategories = 0

                        Console.WriteLine(String.Empty)
                        Console.WriteLine(ResourceStrings.GetString(639831528))
                        intRow = 0
                        Application.DoEvents()

                        While rdrData.Read()
                            ' The row with index 0 is skipped, so processing begins with the
                            ' second row the reader returns.
                            If intRow > 0 Then
                                Try
                                    numCategoryID = 0
                                    numProductID = 0
                                    ' Every cell goes through FixNullFromDB before conversion. A
                                    ' conversion that fails throws into this row's Catch and
                                    ' counts as one row error.
                                    Dim strVersionCode As String = Trim(CStr(frmDataFileUpdate.FixNullFromDB(rdrData(ResourceStrings.GetString(639740618)))))
                                    If frmDataFileUpdate.IsValidName(strVersionCode) Then
                                        If frmDataFileUpdate.intNoOfColumns >= 29 Then
                                            Dim strVersionName As String = Trim(CStr(frmDataFileUpdate.FixNullFromDB(rdrData(ResourceStrings.GetString(639740661)))))
                                            Dim strVersionDesc As String = Trim(CStr(frmDataFileUpdate.FixNullFromDB(rdrData(ResourceStrings.GetString(639740651)))))
                                            Dim strVersionImage As String = Trim(CStr(frmDataFileUpdate.FixNullFromDB(rdrData(ResourceStrings.GetString(639741209)))))
                                            ' The numeric conversions use CDbl. A non-numeric cell
                                            ' makes the whole row fail before any database write.
                                            numPrice = CDbl(frmDataFileUpdate.FixNullFromDB(rdrData(ResourceStrings.GetString(639741199))))
                                            Dim numStockQty As Double = CDbl(frmDataFileUpdate.FixNullFromDB(rdrData(ResourceStrings.GetString(639741245))))
                                            Dim numWeight As Double = CDbl(frmDataFileUpdate.FixNullFromDB(rdrData(ResourceStrings.GetString(639741230))))
                                            Dim numRRP As Double = CDbl(frmDataFileUpdate.FixNullFromDB(rdrData(ResourceStrings.GetString(639741277))))
                                            Dim numTaxRate As Double = CDbl(frmDataFileUpdate.FixNullFromDB(rdrData(ResourceStrings.GetString(639741265))))
                                            Dim strCategoryName As String = CStr(frmDataFileUpdate.FixNullFromDB(rdrData(ResourceStrings.GetString(639741249))))
                                            If frmDataFileUpdate.IsValidName(strCategoryName) Then
                                                Dim strCategoryDesc As String = CStr(frmDataFileUpdate.FixNullFromDB(rdrData(ResourceStrings.GetString(639741298))))
                                                Dim strCategoryImage As String = CStr(frmDataFileUpdate.FixNullFromDB(rdrData(ResourceStrings.GetString(639741283))))
                                                ' A top-level category gets a resource value as its
                                                ' parent. Subcategories below get the numeric ID of
                                                ' the category above them, converted to a string.
                                                numCategoryID = frmDataFileUpdate.RetrieveOrAddCATID(strCategoryName, strCategoryDesc, sqlConn_UPD, ResourceStrings.GetString(639731252), dicCategories, strErrors)
                                                If numCategoryID > 0 And Not String.IsNullOrEmpty(frmDataFileUpdate.IMAGE_UPLOADS_FOLDER) And frmDataFileUpdate.IsValidName(strCategoryImage) Then
                                                    frmDataFileUpdate.ProcessImage(strCategoryImage, numCategoryID, ResourceStrings.GetString(639741324), False, 0, String.Empty)
                                                End If

                                                ' Levels are walked from 4 down to 1, and each valid
                                                ' name becomes a child of the category found just
                                                ' before it. Empty levels are skipped. Example:
                                                ' category A, level 4 "B", level 3 empty, level 2
                                                ' "C" gives A > B > C, and the product goes under C.
                                                For intLevel As Short = 4 To 1 Step -1
                                                    ' Column names are built as prefix, level number,
                                                    ' suffix, so the sheet must contain those columns
                                                    ' for all four levels.
                                                    Dim strSubCatName As String = CStr(frmDataFileUpdate.FixNullFromDB(rdrData(ResourceStrings.GetString(639741316) & CStr(intLevel) & ResourceStrings.GetString(639741374))))
                                                    Dim strSubCatDesc As String = CStr(frmDataFileUpdate.FixNullFromDB(rdrData(ResourceStrings.GetString(639741316) & CStr(intLevel) & ResourceStrings.GetString(639741363))))
                                                    Dim strSubCatImage As String = CStr(frmDataFileUpdate.FixNullFromDB(rdrData(ResourceStrings.GetString(639741316) & CStr(intLevel) & ResourceStrings.GetString(639741344))))
                                                    If frmDataFileUpdate.IsValidName(strSubCatName) Then
                                                        numCategoryID = frmDataFileUpdate.RetrieveOrAddCATID(strSubCatName, strSubCatDesc, sqlConn_UPD, numCategoryID.ToString(), dicCategories, strErrors)
                                                        If numCategoryID > 0 And Not String.IsNullOrEmpty(frmDataFileUpdate.IMAGE_UPLOADS_FOLDER) And frmDataFileUpdate.IsValidName(strSubCatImage) Then
                                                            frmDataFileUpdate.ProcessImage(strSubCatImage, numCategoryID, ResourceStrings.GetString(639741324), blnUpdateImages, 0, String.Empty)
                                                        End If
                                                    End If
                                                Next

                                                Dim strProductName As String = CStr(frmDataFileUpdate.FixNullFromDB(rdrData(ResourceStrings.GetString(639741397))))
                                                ' A product is handled only when its name is valid
                                                ' and some category in the chain resolved to an ID
                                                ' above zero.
                                                If frmDataFileUpdate.IsValidName(strProductName) And numCategoryID > 0 Then
                                                    ' Names containing the resource text get a Replace
                                                    ' instead of Trim, so such names keep any
                                                    ' surrounding spaces.
                                                    If InStr(strProductName, ResourceStrings.GetString(639831057)) > 0 Then
                                                        strProductName = Replace(strProductName, ResourceStrings.GetString(639746763), ResourceStrings.GetString(639730890))
                                                    Else
                                                        strProductName = Trim(strProductName)
                                                    End If
                                                    Dim strProductDesc As String = Trim(CStr(frmDataFileUpdate.FixNullFromDB(rdrData(ResourceStrings.GetString(639741387)))))
                                                    Dim strProductImage As String = CStr(frmDataFileUpdate.FixNullFromDB(rdrData(ResourceStrings.GetString(639741433))))
                                                    Dim strProductImage2 As String
                                                    ' The second image column is optional. Reading a
                                                    ' missing column by name throws, and that is mapped
                                                    ' to an empty string.
                                                    Try
                                                        strProductImage2 = CStr(frmDataFileUpdate.FixNullFromDB(rdrData(ResourceStrings.GetString(639831041))))
                                                    Catch ex As Exception
                                                        strProductImage2 = String.Empty
                                                    End Try
                                                    Dim strProductExtra1 As String = CStr(frmDataFileUpdate.FixNullFromDB(rdrData(ResourceStrings.GetString(639741415))))
                                                    Dim strProductExtra2 As String = CStr(frmDataFileUpdate.FixNullFromDB(rdrData(ResourceStrings.GetString(639740946))))
                                                    Dim blnNewProduct As Boolean = False
                                                    ' blnNewProduct is read after this call to decide
                                                    ' whether product images are processed. Images are
                                                    ' handled only when the call reports a newly added
                                                    ' product.
                                                    numProductID = frmDataFileUpdate.RetrieveOrAddPRODID(strProductName, strProductDesc, strProductExtra1, strProductExtra2, ResourceStrings.GetString(639740929), sqlConn_UPD, numCategoryID.ToString(), dicProducts, dicProductNames, strErrors, blnNewProduct)
                                                    If numProductID > 0 Then
                                                        If blnNewProduct Then
                                                            If Not String.IsNullOrEmpty(frmDataFileUpdate.IMAGE_UPLOADS_FOLDER) AndAlso frmDataFileUpdate.IsValidName(strProductImage) Then
                                                                frmDataFileUpdate.ProcessImage(strProductImage, numProductID, ResourceStrings.GetString(639731660), blnUpdateImages, 0, ResourceStrings.GetString(639831088))
                                                            End If
                                                            ' The second image is skipped when it is the same
                                                            ' file name as the first.
                                                            If Not String.IsNullOrEmpty(frmDataFileUpdate.IMAGE_UPLOADS_FOLDER) AndAlso frmDataFileUpdate.IsValidName(strProductImage2) AndAlso strProductImage2 <> strProductImage Then
                                                                frmDataFileUpdate.ProcessImage(strProductImage2, numProductID, ResourceStrings.GetString(639731660), blnUpdateImages, 0, ResourceStrings.GetString(639831082))
                                                            End If
                                                        End If
                                                        ' Every column past the 29th is read as an attribute
                                                        ' column named by prefix plus 1, 2 and so on.
                                                        ' Example: FieldCount 31 gives two extra columns,
                                                        ' numbered 1 and 2.
                                                        If rdrData.FieldCount > 29 Then
                                                            Try
                                                                Dim intExtraColumns As Integer = rdrData.FieldCount - 29
                                                                For intCol As Integer = 1 To intExtraColumns
                                                                    Dim strAttribute As String = CStr(frmDataFileUpdate.FixNullFromDB(rdrData(ResourceStrings.GetString(639740979) & CStr(intCol))))
                                                                    If frmDataFileUpdate.IsValidName(strAttribute) Then
                                                                        Dim arrAttribute As String() = Split(strAttribute, ResourceStrings.GetString(639741021))
                                                                        ' Only values that split into exactly two parts
                                                                        ' (UBound = 1) are used, name then value. Values
                                                                        ' with no separator or several separators are
                                                                        ' ignored.
                                                                        If UBound(arrAttribute) = 1 Then
                                                                            Dim intAttributeID As Integer = CInt(frmDataFileUpdate.RetrieveOrAddAttributeID(arrAttribute(0), sqlConn_UPD, dicAttributes, strErrors))
                                                                            If intAttributeID > 0 Then
                                                                                ' CByte throws for an attribute ID above 255. That
                                                                                ' exception is swallowed by the empty Catch, which
                                                                                ' also ends the remaining attribute columns for this
                                                                                ' row. The row still counts as processed.
                                                                                frmDataFileUpdate._AddAttributeValue(CInt(numProductID), CByte(intAttributeID), arrAttribute(1), sqlConn_UPD)
                                                                            End If
                                                                        End If
                                                                    End If
                                                                Next
                                                            Catch ex As Exception
                                                            End Try
                                                        End If
                                                    End If
                                                End If
                                            End If

                                            If numCategoryID > 0 And numProductID > 0 Then
                                                ' The last argument is 0 for the first accepted mode
                                                ' and 1 for any other. The IIf result is converted
                                                ' with CInt.
                                                Dim numVersionID As Long = frmDataFileUpdate.AddUpdateVersion(strVersionName, strVersionDesc, strVersionCode, numProductID, numPrice, numStockQty, numWeight, numRRP, numTaxRate, sqlConn_UPD, dicVersions, strErrors, CInt(IIf(strMode = ResourceStrings.GetString(639830182), 0, 1)))
                                                If numVersionID > 0 Then
                                                    If Not String.IsNullOrEmpty(frmDataFileUpdate.IMAGE_UPLOADS_FOLDER) And frmDataFileUpdate.IsValidName(strVersionImage) Then
                                                        ' The version image is passed the category ID
                                                        ' together with the product ID.
                                                        frmDataFileUpdate.ProcessImage(strVersionImage, numCategoryID, ResourceStrings.GetString(639741324), blnUpdateImages, numProductID, String.Empty)
                                                    End If
                                                    ' Only a version ID above zero counts as processed.
                                                    ' Otherwise the row adds to intFailed and is not
                                                    ' reported as an error.
                                                    intProcessed += 1
                                                Else
                                                    intFailed += 1
                                                End If
                                            Else
                                                ' A full row that produced no category or no product
                                                ' counts as an error through the Catch below.
                                                Throw New Exception(ResourceStrings.GetString(639741014) & rdrData.ToString())
                                            End If
                                        Else
                                            ' In the two-column layout the price column is tried
                                            ' first. If it is missing or not numeric, the stock
                                            ' column is used instead.
                                            Dim blnHasPrice As Boolean = False
                                            Try
                                                numPrice = CDbl(frmDataFileUpdate.FixNullFromDB(rdrData(ResourceStrings.GetString(639741199))))
                                                blnHasPrice = True
                                            Catch ex As Exception
                                                blnHasPrice = False
                                            End Try
                                            If blnHasPrice Then
                                                Dim cmdUpdatePrice As New SqlCommand()
                                                With cmdUpdatePrice
                                                    .Connection = sqlConn_UPD
                                                    ' Values pass through SQLSafe before being joined
                                                    ' into the UPDATE text, which matches on the version
                                                    ' code.
                                                    .CommandText = ResourceStrings.GetString(639741080) & frmDataFileUpdate.SQLSafe(CStr(numPrice)) & ResourceStrings.GetString(639741101) & frmDataFileUpdate.SQLSafe(strVersionCode) & ResourceStrings.GetString(639731374)
                                                    .Connection.Open()
                                                    Try
                                                    If .ExecuteNonQuery() = 1 Then
                                                        frmDataFileUpdate.intUpdatedVersions += 1
                                                    End If
                                                    Finally
                                                    If .Connection.State = ConnectionState.Open Then
                                                        .Connection.Close()
                                                    End If
                                                    End Try
                                                End With
                                                intProcessed += 1
                                            Else
                                                Try
                                                    ' The same single-row update pattern is used, this
                                                    ' time with the stock value.
                                                    Dim numStock As Double = CDbl(frmDataFileUpdate.FixNullFromDB(rdrData(ResourceStrings.GetString(639741245))))
                                                    Dim cmdUpdateStock As New SqlCommand()
                                                    With cmdUpdateStock
                                                        .Connection = sqlConn_UPD
                                                        .CommandText = ResourceStrings.GetString(639741137) & frmDataFileUpdate.SQLSafe(CStr(numStock)) & ResourceStrings.GetString(639741101) & frmDataFileUpdate.SQLSafe(strVersionCode) & ResourceStrings.GetString(639731374)
                                                        .Connection.Open()
                                                        Try
                                                        If .ExecuteNonQuery() = 1 Then
                                                            frmDataFileUpdate.intUpdatedVersions += 1
                                                        End If
                                                        Finally
                                                        If .Connection.State = ConnectionState.Open Then
                                                            .Connection.Close()
                                                        End If
                                                        End Try
                                                    End With
                                                    intProcessed += 1
                                                Catch ex As Exception
                                                    ' Any failure in the stock path is replaced by a
                                                    ' fixed resource message, so the original exception
                                                    ' text is lost.
                                                    Throw New Exception(ResourceStrings.GetString(639741153))
                                                End Try
                                            End If
                                        End If
                                    Else
                                        Throw New Exception(ResourceStrings.GetString(639831132) & strVersionCode & ResourceStrings.GetString(639831137) & rdrData.ToString())
                                    End If
                                Catch ex As Exception
                                    ' The reported row number is intRow + 2. For example, intRow
                                    ' 1, the first row actually processed, is reported as 3.
                                    Console.WriteLine(ResourceStrings.GetString(639831193) & ex.Message & ResourceStrings.GetString(639831230) & CStr(intRow + 2) & ResourceStrings.GetString(639831248))
                                    intErrors += 1
                                    blnAllOK = False
                                End Try
                            End If

                            ' The counter advances for every row read, including the first one
                            ' that is skipped and rows that failed.
                            intRow += 1
                            Application.DoEvents()
                            ' Once errors pass 100, that is at the 101st, the check happens once.
                            ' In console mode the import stops at once. Otherwise a dialog
                            ' answered No stops it.
                            If intErrors > 100 And Not blnAsked Then
                                blnAsked = True
                                If Not frmDataFileUpdate.blnConsoleMode Then
                                    If MessageBox.Show(ResourceStrings.GetString(639741835), ResourceStrings.GetString(639729731), MessageBoxButtons.YesNo, MessageBoxIcon.Hand) = DialogResult.No Then
                                        Exit While
                                    End If
                                Else
                                    Console.WriteLine(ResourceStrings.GetString(639831232))
                                    Exit While
                                End If
                            End If
                        End While

                        ' The reader and the OLE DB connection are closed before the summary is
                        ' printed.
                        rdrData.Close()
                        oleConn.Close()

                        Console.WriteLine(ResourceStrings.GetString(639831859))
                        Console.WriteLine(ResourceStrings.GetString(639741440) & CStr(intProcessed) & ResourceStrings.GetString(639741484))
                        If intErrors > 0 Then
                            Console.WriteLine(ResourceStrings.GetString(639735614) & CStr(intErrors) & ResourceStrings.GetString(639741528))
                        End If
                        ' This calls the format-string overload of WriteLine. The resource text is
                        ' treated as a composite format, with Color.Black as argument 0.
                        Console.WriteLine(ResourceStrings.GetString(639741509), Color.Black)
                        Console.WriteLine(ResourceStrings.GetString(639735614) & CStr(frmDataFileUpdate.intAddedCategories) & ResourceStrings.GetString(639741558))
                        Console.WriteLine(ResourceStrings.GetString(639735614) & CStr(frmDataFileUpdate.intAddedProducts) & ResourceStrings.GetString(639741596))
                        Console.WriteLine(ResourceStrings.GetString(639735614) & CStr(frmDataFileUpdate.intAddedVersions) & ResourceStrings.GetString(639741576))
                        Console.WriteLine(ResourceStrings.GetString(639735614) & CStr(frmDataFileUpdate.intUpdatedVersions) & ResourceStrings.GetString(639741620))
                        Application.DoEvents()
                        Finally
                        ' Triggers are re-enabled whether the import loop ended normally, hit the
                        ' error limit or threw.
                        frmDataFileUpdate.EnableNorleviaTriggers(sqlConn_UPD)
                        End Try
                        Application.DoEvents()
                        ' The elapsed time is DateDiff in whole seconds divided by 60 and rounded
                        ' to two places. For example, 150 seconds prints 2.5.
                        Console.WriteLine(ResourceStrings.GetString(639741653) & CStr(Now) & ResourceStrings.GetString(639736886) & CStr(Math.Round(DateDiff(DateInterval.Second, datStart, Now) / 60, 2)) & ResourceStrings.GetString(639831847))
                    ElseIf blnHashMode Then
                        Dim intRecordID As Integer = 0
                        Dim strValue As String = String.Empty
                        Dim intUpdated As Integer = 0
                        Dim strResult As String = String.Empty
                        Dim strHashConnection As String
                        If InStr(LCase(strFILENAMEONLY), ResourceStrings.GetString(639740842)) <> 0 Then
                            strHashConnection = ResourceStrings.GetString(639740893) & strFILELOCATION & ResourceStrings.GetString(639734991) & strFILENAMEONLY & ResourceStrings.GetString(639740905)
                        Else
                            strHashConnection = ResourceStrings.GetString(639740893) & strFILELOCATION & ResourceStrings.GetString(639740453)
                        End If
                        Dim oleHashConn As New OleDbConnection(strHashConnection)
                        oleHashConn.Open()
                        Dim oleHashCmd As OleDbCommand
                        If InStr(LCase(strFILENAMEONLY), ResourceStrings.GetString(639740842)) <> 0 Then
                            oleHashCmd = New OleDbCommand(ResourceStrings.GetString(639740570), oleHashConn)
                        Else
                            oleHashCmd = New OleDbCommand(ResourceStrings.GetString(639740600) & strFILENAMEONLY, oleHashConn)
                        End If
                        Dim rdrHash As OleDbDataReader = oleHashCmd.ExecuteReader()
                        Console.WriteLine(String.Empty)
                        Console.WriteLine(ResourceStrings.GetString(639831886))
                        While rdrHash.Read()
                            Try
                                ' The record ID and value are read by column name. A row whose
                                ' conversion fails prints a message and the loop moves to the next
                                ' row.
                                intRecordID = CInt(frmDataFileUpdate.FixNullFromDB(rdrHash(ResourceStrings.GetString(639831964))))
                                strValue = CStr(frmDataFileUpdate.FixNullFromDB(rdrHash(ResourceStrings.GetString(639736975))))
                                strValue = DatabaseImporter.ComputeHash(strValue, strHashKey)
                                ' Rows with an empty hash result or an ID of zero or below are
                                ' skipped without a message.
                                If Not (strValue = String.Empty) And intRecordID > 0 Then
                                    Dim cmdUpdateHash As New SqlCommand()
                                    With cmdUpdateHash
                                        .Connection = sqlConn_UPD
                                        ' The computed hash and the ID are joined directly into
                                        ' the UPDATE text.
                                        .CommandText = ResourceStrings.GetString(639831956) & strValue & ResourceStrings.GetString(639831972) & CStr(intRecordID) & ResourceStrings.GetString(639741423)
                                        .Connection.Open()
                                        Try
                                        ' Only one affected row counts toward intUpdated. Unlike
                                        ' the import, there is no error limit in this loop.
                                        If .ExecuteNonQuery() = 1 Then
                                            intUpdated += 1
                                        End If
                                        Finally
                                        If .Connection.State = ConnectionState.Open Then
                                            .Connection.Close()
                                        End If
                                        End Try
                                    End With
                                End If
                            Catch ex As Exception
                                Console.WriteLine(CStr(intRecordID) & ResourceStrings.GetString(639744408) & ResourceStrings.GetString(639832018))
                            End Try
                        End While
                        rdrHash.Close()
                        oleHashConn.Close()
                        ' The summary reports only the rows whose update affected exactly one row.
                        Console.WriteLine(ResourceStrings.GetString(639832002) & CStr(intUpdated) & ResourceStrings.GetString(639832046))
                    Else
                        ' Reached only when the import was skipped without hash mode. Nothing is
                        ' read or written.
                        Console.WriteLine(ResourceStrings.GetString(639831582))
                    End If

                    ' In console mode a final pause keeps the window open. In log mode the process
                    ' simply continues.
                    If blnFromConsole Then
                        Console.Write(ResourceStrings.GetString(639831622))
                        Console.ReadKey(True)
                    End If
                Else
                    Console.Write(ResourceStrings.GetString(639831456))
                    ' The missing-file message shows the lower-cased path as parsed.
                    ShowError(ResourceStrings.GetString(639831649) & strFileName)
                    Exit Sub
                End If
            Else
                ' All validation messages were concatenated, so one error report lists every
                ' missing or invalid switch.
                ShowError(strErrString)
                Exit Sub
            End If

            Finally
                ' Closing the writer also closes the log file stream. Console.Out still points at
                ' this writer afterwards.
                If ON_swStreamWriter IsNot Nothing Then
                    ON_swStreamWriter.Close()
                End If
            End Try
        End If
    End Sub

    ''' <summary>
    ''' ShowError prints two blank lines, a fixed header and the given text. In console mode it then
    ''' waits for a key. When output was redirected, this goes into the log file.
    ''' </summary>
    Public Sub ShowError(ByVal strProvidedArg As String)

        Console.WriteLine(String.Empty)
        Console.WriteLine(String.Empty)

        Console.WriteLine(ResourceStrings.GetString(639831686))

        Console.WriteLine(strProvidedArg)

        Console.WriteLine(String.Empty)

        If blnFromConsole Then
            Console.WriteLine(ResourceStrings.GetString(639831622))
            Console.ReadKey(True)
        End If

    End Sub

    ''' <summary>
    ''' ShowUsage prints the fixed help text. A non-empty argument, such as the unrecognised switch
    ''' passed from Run, is printed after it.
    ''' </summary>
    Private Sub ShowUsage(ByVal strProvidedArg As String)

        Console.WriteLine(ResourceStrings.GetString(639831732))
        Console.WriteLine(String.Empty)
        Console.WriteLine(ResourceStrings.GetString(639831744))
        Console.WriteLine(String.Empty)
        Console.WriteLine(ResourceStrings.GetString(639831794))
        Console.WriteLine(String.Empty)
        Console.WriteLine(ResourceStrings.GetString(639828257))
        Console.WriteLine(String.Empty)
        Console.WriteLine(ResourceStrings.GetString(639828295))
        Console.WriteLine(ResourceStrings.GetString(639828321))
        Console.WriteLine(ResourceStrings.GetString(639828354))
        Console.WriteLine(ResourceStrings.GetString(639828395))
        Console.WriteLine(ResourceStrings.GetString(639828428))
        Console.WriteLine(String.Empty)
        Console.WriteLine(ResourceStrings.GetString(639828465))
        Console.WriteLine(ResourceStrings.GetString(639828029))
        Console.WriteLine(ResourceStrings.GetString(639828040))
        Console.WriteLine(String.Empty)
        Console.WriteLine(String.Empty)
        Console.WriteLine(ResourceStrings.GetString(639828153))
        Console.WriteLine(ResourceStrings.GetString(639828140))
        Console.WriteLine(String.Empty)
        Console.WriteLine(String.Empty)

        ' An empty string suppresses the extra line, which is how Run asks for plain usage.
        If Not String.IsNullOrEmpty(strProvidedArg) Then
            Console.WriteLine(strProvidedArg)
            Console.WriteLine(String.Empty)
        End If

        ' The pause matches ShowError's. Callers exit right after it, so the window closes only
        ' after a key press.
        If blnFromConsole Then
            Console.Write(ResourceStrings.GetString(639831622))
            Console.ReadKey(True)
        End If
    End Sub

End Module
