Imports System.IO
Imports System.Web.Security
Imports Microsoft.VisualBasic.FileIO.FileSystem
Imports NorlaZo.usrMainDataFileUpdate

Module MainModule
    ''' <summary>
    ''' A Windows Forms executable has no console of its own, so display output needs one allocated.
    ''' </summary>
    Private Declare Auto Function AllocConsole Lib "kernel32.dll" () As Boolean
    Private blnOutputToDisplay As Boolean = False

    ''' <summary>
    ''' Command line tool to auto import data
    ''' </summary>
    ''' <param name="args">/mode:[ignore | update | deleteall] -> what to do with existing data</param>
    ''' <param name="args">/file:[file] -> csv or excel file</param>
    ''' <param name="args">/dbserver:[server|SQLsrv]</param>
    ''' <param name="args">/usewindowsauth if specified, we will connect using existing windows user, and no need to have /dbuser, /dbpass above</param>
    ''' <param name="args">/dbuser:[user]</param>
    ''' <param name="args">/dbpass:[pass]</param>
    ''' <param name="args">/dbname:[dbname]</param>
    ''' <param name="args">/output:[logfile(default)|display]</param>
    ''' <param name="args">/help otherwise displays help</param>
    Sub Main(ByVal args() As String)

        ' With no arguments the window opens instead. Saved connections are loaded before the form
        ' is shown, and the rest of Main is skipped.
        If args.Length = 0 Then
            Application.EnableVisualStyles()
            Application.SetCompatibleTextRenderingDefault(False)
            DTConnectionManager.LoadConnections()
            Dim frm As New frmMainWindow
            frm.ShowDialog()
            Exit Sub
        End If

        ' Is in console mode
        usrMainDataFileUpdate.blnConsoleMode = True

        Dim fs As FileStream = Nothing
        Dim sw As StreamWriter = Nothing
        Dim blnHelp As Boolean = False
        Dim blnTestMode As Boolean = False
        Dim blnEncrypt As Boolean = False
        Dim Hash As String = ""

        ' Check for any help or display request
        For Each arg As String In args
            ' Output and help are found in a separate first pass because the log file or console
            ' has to be in place before anything is written. This pass lowercases each argument,
            ' and InStr's position is taken as True whenever it is non-zero.
            If InStr(arg.ToLower, "/output:display") Then
                blnOutputToDisplay = True
            ElseIf InStr(arg.ToLower, "/help") Then
                blnHelp = True
                ' Help forces display so the usage text is shown rather than written to a log.
                blnOutputToDisplay = True
            End If
        Next

        If blnOutputToDisplay Then
            ' Only Windows has kernel32; elsewhere the process already writes to its console.
            If Environment.OSVersion.Platform = PlatformID.Win32NT Then AllocConsole()
        Else
            ' Creates or opens a log file (text), insert current time to name
            fs = New FileStream(Application.StartupPath & "\logs\KDTLog_" & Now.ToFileTime.ToString & ".txt", FileMode.CreateNew)
            sw = New StreamWriter(fs)
            ' Many paths leave Main through Exit Sub before the sw.Close at the end. AutoFlush is
            ' what gets their lines into the log.
            sw.AutoFlush = True
            ' Redirect output stream to the text file
            Console.SetOut(sw)
        End If

        Console.WriteLine(" =============================================")
        Console.WriteLine(" NORLAZO V" & General.DATATOOL_VERSION & " COMMAND LINE MODE")
        Console.WriteLine(" =============================================")
        Console.WriteLine("")

        Dim strHost As String = ""
        Dim strUser As String = ""
        Dim strPass As String = ""
        Dim strDBname As String = ""
        Dim strMode As String = ""
        Dim strFile As String = ""
        Dim strParamError As String = ""
        Dim strDataWorkSheet As String = ""
        Dim strOptionsWorkSheet As String = ""
        Dim blnUseWindowsAuth As Boolean = False

        ' Help exits before parsing, so no other switch takes effect.
        If blnHelp Then
            WriteHelptoScreen()
            Exit Sub
        End If

        ' Each argument is matched by substring, and the first branch that matches wins. InStr and
        ' Mid are both 1-based, so adding the switch length starts just past the colon. Example:
        ' "/mode:update" gives InStr = 1, and Mid(arg, 7) returns "update".
        For Each arg As String In args
            If InStr(arg, "/mode:") > 0 Then
                strMode = Mid(arg, InStr(arg, "/mode:") + 6)
                Console.WriteLine(" /mode:" & strMode)
            ElseIf InStr(arg, "/file:") > 0 Then
                strFile = Mid(arg, InStr(arg, "/file:") + 6)
                Console.WriteLine(" /file:" & strFile)
            ElseIf InStr(arg, "/datasheet:") > 0 Then
                strDataWorkSheet = Mid(arg, InStr(arg, "/datasheet:") + 11)
                Console.WriteLine(" /datasheet:" & strDataWorkSheet)
            ElseIf InStr(arg, "/optionssheet:") > 0 Then
                strOptionsWorkSheet = Mid(arg, InStr(arg, "/optionssheet:") + 14)
                Console.WriteLine(" /optionssheet:" & strOptionsWorkSheet)
            ElseIf InStr(arg, "/dbserver:") > 0 Then
                strHost = Mid(arg, InStr(arg, "/dbserver:") + 10)
                Console.WriteLine(" /dbserver:" & strHost)
            ElseIf InStr(arg, "/dbuser:") > 0 Then
                strUser = Mid(arg, InStr(arg, "/dbuser:") + 8)
                Console.WriteLine(" /dbuser:" & strUser)
            ElseIf InStr(arg, "/dbpass:") > 0 Then
                strPass = Mid(arg, InStr(arg, "/dbpass:") + 8)
                ' The password is masked in the echo, as is the hash below.
                Console.WriteLine(" /dbpass:********")
            ElseIf InStr(arg, "/dbname:") > 0 Then
                strDBname = Mid(arg, InStr(arg, "/dbname:") + 8)
                Console.WriteLine("/ dbname:" & strDBname)
            ElseIf InStr(arg, "/usewindowsauth") > 0 Then
                blnUseWindowsAuth = True
                Console.WriteLine(" /usewindowsauth")
            ElseIf InStr(arg, "/sourceimagesfolder:") > 0 Then
                ' These set module-level folders that ProcessImage and the image checks read
                ' later.
                IMAGE_SOURCE_FOLDER = Mid(arg, InStr(arg, "/sourceimagesfolder:") + 20)
                Console.WriteLine(" /sourceimagesfolder:" & IMAGE_SOURCE_FOLDER)
            ElseIf InStr(arg, "/norleviaimagesfolder:") > 0 Then
                IMAGE_UPLOADS_FOLDER = Mid(arg, InStr(arg, "/norleviaimagesfolder:") + 22)
                Console.WriteLine(" /norleviaimagesfolder:" & IMAGE_UPLOADS_FOLDER)
            ElseIf InStr(arg, "/help") > 0 Then
                Console.WriteLine("/ help")
            ElseIf InStr(arg, "/output:") > 0 Then
                Console.WriteLine(" /output:")
            ElseIf InStr(arg, "/test") > 0 Then
                blnTestMode = True
                Console.WriteLine(" /test")
            ElseIf InStr(arg, "/hash:") > 0 Then
                blnEncrypt = True
                blnTestMode = True
                Hash = Mid(arg, InStr(arg, "/hash:") + 6)
                Console.WriteLine(" /hash:********")
            Else
                ' we don't know what? skip task but show help!
                WriteHelptoScreen(" UNKNOWN PARAMETER ->" & arg)
                Exit Sub
            End If
        Next

        If blnTestMode Then
            Console.WriteLine(vbCrLf & " TEST MODE: ON")
        End If

        Dim intOperation As Integer

        Console.WriteLine("")
        Console.Write(" Checking parameters... ")

        ' Compared exactly as typed. The 1, 2 and 3 values are passed on to the RetrieveOrAdd and
        ' AddUpdateVersion helpers. On an empty or invalid mode, intOperation stays 0, but it is
        ' used only when there is no parameter error.
        Select Case strMode
            Case "ignore"
                intOperation = 1
            Case "update"
                intOperation = 2
            Case "deleteall"
                intOperation = 3
            Case "" 'Required parameter
                strParamError = " Required parameter -> /mode:"

            Case Else 'Not valid parameter
                strParamError = " Invalid parameter -> " & strMode

        End Select

        ' With Windows authentication, any /dbuser or /dbpass given is ignored, because the
        ' connection string below uses Integrated Security.
        If Not blnUseWindowsAuth Then

            'These are only required if not using windows authentication
            If String.IsNullOrEmpty(strUser) Then
                'strUser in this case is actually /dbuser specified
                strParamError += vbCrLf & " Required parameter -> /dbuser:"
            End If

            If String.IsNullOrEmpty(strPass) Then
                'strPass - /dbpass specified
                strParamError += vbCrLf & " Required parameter -> /dbpass:"
            End If

        End If

        If String.IsNullOrEmpty(strHost) Then
            'strHost - /dbserver specified
            strParamError += vbCrLf & " Required parameter -> /dbserver:"
        End If

        If String.IsNullOrEmpty(strDBname) Then
            'strDBname - /dbname specified
            strParamError += vbCrLf & " Required parameter -> /dbname:"
        End If

        If String.IsNullOrEmpty(strFile) Then
            'strFile - /file specified
            strParamError += vbCrLf & " Required parameter -> /file:"
        End If

        'Get into datasheet if it's an xls file
        If LCase(strFile).EndsWith(".xls") OrElse LCase(strFile).EndsWith(".xlsx") Then
            If String.IsNullOrEmpty(strDataWorkSheet) Then
                strParamError += vbCrLf & " Required parameter -> /datasheet:"
            End If
        End If

        If String.IsNullOrEmpty(strParamError) Then

            Console.Write("[ok]")
            Console.WriteLine("")
            Console.Write(vbCrLf & " Testing connection to Norlevia database...")

            ' Norlevia database connection string
            Dim strConnection As String
            strConnection = "Data Source=" & strHost & ";Initial Catalog=" & strDBname
            If blnUseWindowsAuth Then
                strConnection &= ";Integrated Security=True"
            Else
                strConnection &= ";uid=" & strUser & ";password=" & strPass & ";Persist Security Info=True"
            End If
            ' CONNECTION TO NORLEVIA DB
            Dim NorleviaConnection As New SqlClient.SqlConnection(strConnection)
            'Wrote connection string to log (useful for user testing, debugging)
            Console.Write(vbCrLf & "Connection string: " & vbCrLf & strConnection.Replace(";password=" & strPass & ";", ";password=********;"))
            ' ExecuteNonQuery throws when the products table is missing, and the catch then
            ' reports that the target is not the expected database.
            Dim NorleviaCommand As New SqlClient.SqlCommand("Select P_ID FROM tblNorleviaProducts", NorleviaConnection)
            Try
                'Check if we have a Norlevia database
                NorleviaCommand.Connection.Open()

                'Check if this is a non empty norlevia database
                NorleviaCommand.ExecuteNonQuery()

                ' The highest CFG_VersionAdded is taken as the database version. Below, the
                ' options sheet is read only when this value is 1.4 or more.
                NorleviaCommand.CommandText = "SELECT MAX(CFG_VersionAdded) FROM tblNorleviaConfig"
                sngNorleviaVersion = NorleviaCommand.ExecuteScalar()

                Console.Write(" v" & sngNorleviaVersion & " [ok]")

            Catch ex As Exception
                WriteErrortoScreen(" Norlevia Database Check Error. Can't verify if destination is Norlevia database." & ex.Message)
                Exit Sub
            Finally
                ' The connection is left closed because later commands on it open and close it
                ' themselves, as the price and quantity updates below do.
                If NorleviaCommand.Connection.State = ConnectionState.Open Then
                    NorleviaCommand.Connection.Close()
                End If
            End Try

            'The main loop where we're reading CSV or XLS file and store in DB
            ' Checking file presence
            Console.Write(vbCrLf & " Checking file location... ")
            If File.Exists(strFile) Then

                Console.Write("[ok]")
                Console.WriteLine("")

                Dim strFilePath As String = ""
                Dim strFileName As String = ""

                'Try catch block used in readtextfile and increment function
                Try

                    ' Example: "c:\data\items.csv" has its last backslash at 0-based index 7.
                    ' Left(s, 7) gives "c:\data". Mid(s, 9) is 1-based, so it skips the backslash
                    ' and gives "items.csv".
                    If InStr(strFile, Path.DirectorySeparatorChar) > 0 Then
                        ' we have a physical path
                        strFilePath = Strings.Left(strFile, strFile.LastIndexOf(Path.DirectorySeparatorChar))
                        strFileName = Mid(strFile, strFile.LastIndexOf(Path.DirectorySeparatorChar) + 2)
                    Else
                        ' file is in same folder
                        strFilePath = Application.StartupPath
                        strFileName = strFile
                    End If

                    Console.WriteLine("")
                    Console.Write(" Attempting to read file (" & strFileName & ")...")

                    ' Read the first row worksheet specified in /datasheet:
                    Console.WriteLine("[Data Sheet] " & ReadCSVFileConsole(strFilePath, strFileName, intNoOfColumns, strDataWorkSheet, False) & " records/lines detected.")

                    ' The column count decides the import layout. 29 or more is a full import,
                    ' exactly 2 is a price or quantity update, and anything else stops the run.
                    Console.WriteLine("")

                    'Check the data sheet structure for cols (29 and 2 (for quantity or price updates as option a))
                    If intNoOfColumns >= 29 Then
                        Console.WriteLine(" Format looks okay with " & intNoOfColumns & " fields.")
                    ElseIf intNoOfColumns = 2 Then
                        'Option A, updating quantities and prices
                        strMode = "update"
                        ' Forcing "update" also keeps the deleteall clear below from running, and
                        ' turns the image offset on. intOperation keeps the value chosen from
                        ' /mode.
                        Console.WriteLine(" Mode set to -> Version quantity or price update.")
                    Else
                        WriteErrortoScreen(" Unexpected number of columns -> " & intNoOfColumns & ". Please select another file/sheet.")
                        Exit Sub
                    End If

                    'Check the options sheet if norlevia version 1.4 or higher and OptionsSheet not empty
                    If sngNorleviaVersion >= 1.4F AndAlso Not String.IsNullOrEmpty(strOptionsWorkSheet) Then

                        ' Read the FIRST ROW of the second worksheet specified /optionssheet: on 1.4 or above
                        Console.WriteLine("[Options Sheet] " & ReadCSVFileConsole(strFilePath, strFileName, intNoOfOptionsColumns, strOptionsWorkSheet, True) & " records/lines detected.")

                        ' Fewer than 8 columns on the options sheet stops the run. Otherwise the
                        ' module-level flag makes the import process options first.
                        If intNoOfOptionsColumns >= 8 Then
                            blnImportProductOptions = True
                            Console.WriteLine(" Format looks okay with " & intNoOfOptionsColumns & " fields.")
                        Else
                            WriteErrortoScreen(" Unexpected number of columns -> " & intNoOfOptionsColumns & ". Please select another file/sheet.")
                            Exit Sub
                        End If

                    End If

                Catch ex As Exception
                    WriteErrortoScreen(ex.Message)
                    Exit Sub
                End Try

                Console.WriteLine("")

                'Calculate if we need to apply extra offset for images! Not possible to include this into read CSV
                Dim blnPlusOffset As Boolean = False
                If Not String.IsNullOrEmpty(IMAGE_UPLOADS_FOLDER) Then
                    Console.WriteLine("")
                    Console.Write(" Checking Norlevia images folder... ")
                    Try
                        ' The images folder is checked before any database change, so a bad path
                        ' stops the run with nothing written.
                        If Not New DirectoryInfo(IMAGE_UPLOADS_FOLDER).Exists Then
                            ' Console application will simply terminate here
                            Throw New Exception(" Norlevia images folder doesn't exist")
                        End If

                        Console.Write("[ok]")
                        ' The offset flag goes to ProcessImage for every mode except "ignore".
                        ' Fifth-level category images always pass False.
                        blnPlusOffset = (Not strMode = "ignore")
                    Catch ex As Exception
                        Console.Write("[fail!]")
                        WriteErrortoScreen(ex.Message)
                        Exit Sub
                    End Try
                End If

                Dim dteStart As Date = Now

                ' Test mode, including /hash, skips the whole import. The Else branch either
                ' re-hashes passwords or only reports that the checks passed.
                If Not blnTestMode Then 'default mode
                    Console.WriteLine("")
                    Console.WriteLine(" ======= Data Update Started on " & dteStart & "... ======== ")
                    Console.WriteLine("")
                    Console.WriteLine(" Import Option: " & UCase(strMode))
                    Console.WriteLine("")

                    Application.DoEvents()

                    ' let's start reading data file now.
                    'Are we using Excel or CSV Norlevia Import Masters format?
                    Dim strprovider As String
                    'Will hold the data from the file base
                    'OLEDB connection to the CSV file - allows us to read it!
                    Dim cnData As OleDb.OleDbConnection
                    'And we use a command to read the items
                    Dim cmRead As OleDb.OleDbCommand

                    'Delete existing product data if "deleteall" selected
                    ' (only when we have valid structure)
                    If strMode = "deleteall" And intNoOfColumns >= 29 Then

                        ' Runs only with the full 29-column layout. A failure here cancels the run
                        ' before the data file is opened, so nothing is imported into a partly
                        ' cleared database.
                        Try

                            'Removing the whole data from norlevia
                            Console.Write(vbCrLf & " Clearing Norlevia Database Products Data...")

                            General.ExecuteSQLScript(NorleviaConnection, "F", Nothing, Nothing, Nothing, True, 0)

                            Console.Write(" [ok]")
                            Application.DoEvents()

                        Catch ex As Exception
                            Console.WriteLine(" Error on clearing Norlevia Product Data. Process cancelled. --- " & ex.Message)
                            Exit Sub
                        End Try

                    End If

                    Application.DoEvents()

                    Dim strStoredProcedure As String = ""
                    ' Check if first worksheet is actually an excel file
                    If LCase(strFileName).EndsWith(".xls") OrElse LCase(strFileName).EndsWith(".xlsx") Then
                        ' Excel goes through the ACE 12.0 provider, which must be installed. CSV
                        ' goes through the Jet text driver: its data source is the folder, and the
                        ' file name serves as the table name in the SELECT below. IMEX=1 reads
                        ' mixed columns as text, and MAXSCANROWS=1 lets column types be guessed
                        ' from the first row only.
                        strprovider = "Provider=Microsoft.ACE.OLEDB.12.0;data source=" & strFilePath & "\" & strFileName & _
                                        ";Extended Properties=Excel 12.0"
                    Else
                        strprovider = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & strFilePath & _
                                        ";Extended Properties='text;HDR=Yes;FMT=Delimited;MAXSCANROWS=1;IMEX=1'"
                    End If

                    'Opening our CSV/XLS file
                    cnData = New OleDb.OleDbConnection(strprovider)
                    cnData.Open()

                    Console.WriteLine("")
                    Console.WriteLine(" Processing file... ")

                    'Processing options sheet first, we need to save records on DB
                    If blnImportProductOptions Then

                        ' The options sheet goes first because IsValidOption, used for the data
                        ' sheet's Options column, looks groups and options up in the database.
                        ' They must already be written when the data rows are read.
                        Dim cmdReadOptions As New OleDb.OleDbCommand("SELECT * FROM [" & strOptionsWorkSheet & "$]", cnData)
                        Dim dtrOptions As OleDb.OleDbDataReader = cmdReadOptions.ExecuteReader
                        Dim strOptionGroupName As String
                        Dim strOptionGroupDisplay As String
                        Dim strOptionName As String
                        Dim intOptionGroupSort, intOptionSort As Integer
                        Dim dblOptionPriceChange, dblOptionWeightChange As Double
                        Dim blnIsCheckBox As Boolean
                        Dim refCountTotalLine As Integer = 0
                        Dim refCountWithOptions As Integer = 0
                        Dim refCountNullOptions As Integer = 0

                        'We can't have duplicate for option groups (option name can be same between different groups)
                        Dim dicOptionGroups As New Dictionary(Of String, Integer)
                        Dim dicOptions As New Dictionary(Of String, Integer)

                        ' Reset option counters
                        intUpdatedOptionGroup = 0   ' Number of updated option groups
                        intAddedOptionGroups = 0    ' Number of new option groups
                        intUpdatedOptions = 0       ' Number of updated options
                        intAddedOptions = 0         ' Number of new options
                        'Let's begin reading Options into DT and populate DB

                        Console.WriteLine("")
                        Console.WriteLine(" Processing options sheet... ")

                        refCountTotalLine = 0

                        Application.DoEvents()

                        While dtrOptions.Read
                            ' refCountTotalLine counts the returned rows from 0, as messages number them.
                                Try
                                    'Reading From Data Row --------------------------------------------------

                                    strOptionGroupName = FixNullFromDB(dtrOptions("OptionGroup_Name"))
                                    ' Later only the first letter counts. Anything starting with
                                    ' "l" or "L" becomes "l", and everything else, including an
                                    ' empty value, becomes "d".
                                    strOptionGroupDisplay = FixNullFromDB(dtrOptions("OptionGroup_Display"))
                                    ' The value is converted to Integer implicitly. Non-numeric
                                    ' text throws, and the row is counted as skipped.
                                    intOptionGroupSort = FixNullFromDB(dtrOptions("OptionGroup_SortValue"))

                                    'reply gets only the first letter
                                    strOptionGroupDisplay = IIf(Strings.Left(LCase(strOptionGroupDisplay), 1) = "l", "l", "d")

                                    ' Rows with an invalid group name are counted neither as
                                    ' processed nor as skipped.
                                    If IsValidName(strOptionGroupName) Then

                                        'Adding data to DB -------------------------------
                                        Dim intOptionGroupID As Integer = RetrieveOrAddOptionGroup(strOptionGroupName, strOptionGroupDisplay, intOptionGroupSort, NorleviaConnection, dicOptionGroups)

                                        'When we add option group
                                        If intOptionGroupID > 0 Then

                                            'Reading From Data Row --------------------------------------------------
                                            strOptionName = FixNullFromDB(dtrOptions("Option_Name"))
                                            ' Only a value equal to 1 marks a checkbox option.
                                            blnIsCheckBox = IIf(FixNullFromDB(dtrOptions("Option_IsCheckBox")) = 1, True, False)
                                            dblOptionPriceChange = FixNullFromDB(dtrOptions("Option_PriceChange"))
                                            dblOptionWeightChange = FixNullFromDB(dtrOptions("Option_WeightChange"))
                                            intOptionSort = FixNullFromDB(dtrOptions("Option_SortValue"))

                                            'We want to add option to database ----------------------------
                                            If RetrieveOrAddOption(intOptionGroupID, strOptionName, blnIsCheckBox, dblOptionPriceChange, dblOptionWeightChange, intOptionSort, NorleviaConnection, dicOptions) > 0 Then
                                                'This is where option add to database is success
                                                refCountWithOptions = refCountWithOptions + 1
                                            Else
                                                'Failed adding option!
                                                Throw New Exception("Writing options data! Record #" & refCountTotalLine)
                                            End If

                                        Else
                                            ' Failed adding option group!
                                            Throw New Exception("Writing option group data! Record #" & refCountTotalLine)
                                        End If

                                    End If

                                Catch ex As Exception
                                    ' Write adds no line break, so consecutive skip messages run
                                    ' together on one line. The loop carries on with the next row.
                                    Console.Write(" Line skipped, - Error: " & ex.Message) 'Line optionally skipped, continuing - skip error!
                                    refCountNullOptions = refCountNullOptions + 1
                                End Try

                            refCountTotalLine = refCountTotalLine + 1

                            Application.DoEvents()
                        End While

                        ' Only the reader is closed. cnData stays open for the data sheet.
                        dtrOptions.Close()

                        Console.WriteLine(" " & refCountWithOptions & " lines processed with options.")
                        If refCountNullOptions > 0 Then
                            Console.WriteLine(" " & refCountNullOptions & " lines with options skipped.")
                        End If

                        Console.WriteLine("----------------------------------------")

                        'Reset counters for main worksheet
                        refCountWithOptions = 0
                        refCountNullOptions = 0

                    End If


                    'Read the main worksheet structure
                    Console.WriteLine("")
                    Console.WriteLine(" Processing data sheet...")
                    Console.WriteLine("")

                    If LCase(strFileName).EndsWith(".xls") OrElse LCase(strFileName).EndsWith(".xlsx") Then

                        'in case of excel file, you can specify which worksheet to read
                        cmRead = New OleDb.OleDbCommand("SELECT * FROM [" & strDataWorkSheet & "$]", cnData)

                    Else

                        cmRead = New OleDb.OleDbCommand("SELECT * FROM " & strFileName, cnData)

                    End If

                    Dim dtr2 As OleDb.OleDbDataReader = cmRead.ExecuteReader

                    'Initialise variables
                    Dim intTotalLines As Integer = 0
                    Dim refCountVersions As Integer = 0
                    Dim refCountErrors As Integer = 0
                    Dim blnBreakOnExcessErrors As Boolean = False
                    ' These caches live for the whole data sheet and are handed to the
                    ' RetrieveOrAdd helpers along with the connection.
                    Dim refCATList As New Dictionary(Of String, Long)
                    Dim refPRODUCTList As New Dictionary(Of String, Long)
                    Dim refPRODAssignedPriceTypes As New Dictionary(Of Double, Integer)
                    'To store or read attributes of products
                    Dim refATTList As New Dictionary(Of String, Integer)
                    Dim refATTValueList As New Dictionary(Of String, Integer)

                    Dim refProductHasRightCodeNumber As New Dictionary(Of String, Boolean)

                    'Reset counters
                    intUpdatedVersions = 0      ' Number of updated versions 
                    intAddedVersions = 0        ' Number of new versions 
                    Dim intTotalProductPriceAddFailed As Integer = 0

                    ' Reset import status counters
                    intAddedProducts = 0        ' Number of new products 
                    intAddedCategories = 0      ' Number of new categories 
                    intTotalLines = 0
                    ' Beginning of main loop (line loop)
                    Application.DoEvents()
                    While dtr2.Read
                        ' These two have initializers, so they start as Nothing for each row. The
                        ' &= below turns Nothing into a string.
                        Dim strOptionGroupReturn As String = Nothing
                        Dim strOptionOptionReturn As String = Nothing
                            Try

                                Dim strVN1, strVD1, strVI, strTaxExtra, strNewSupplier As String
                                ' Variables declared in a loop body without an initializer keep
                                ' their value from the previous row, as VB locals do. Only CC, PC,
                                ' strPN1, strOptionGroupReturn and strOptionOptionReturn are reset
                                ' for every row. So VC and the read values carry over from the
                                ' last row whenever the current row leaves them unassigned.
                                Dim CC As Long = 0, PC As Long = 0, VC As Long
                                Dim snglTAXRATE, snglTAXRATE2, snglWEIGHT, snglPRICE, snglRRP, snglQty As Double
                                Dim intCounter2 As Short
                                Dim strA1, strA2 As String
                                Dim strCN5, strCD5, strCI5 As String
                                Dim strCN1, strCD1, strCI As String
                                Dim sPN As String
                                Dim strPN1() As String = Nothing
                                Dim chrProductType As Char
                                Dim VPT As Char
                                Dim intAttributeID As Integer

                                'Reading From Data Row --------------------------------------------------
                                Dim strV_Codenumber As String = Trim(FixNullFromDB(dtr2("V_CodeNumber")))

                                'Check if Version Codenumber Valid
                                If IsValidName(strV_Codenumber) Then

                                    'Go
                                    If intNoOfColumns >= 29 Then
                                        'Reading more details (when data worksheet contains 29+ cols)

                                        strVN1 = Trim(FixNullFromDB(dtr2("V_Name1")))
                                        strVD1 = Trim(FixNullFromDB(dtr2("V_Desc1")))
                                        strVI = Trim(FixNullFromDB(dtr2("V_Image")))
                                        snglPRICE = FixNullFromDB(dtr2("V_Price"))
                                        snglQty = FixNullFromDB(dtr2("V_Quantity"))
                                        snglWEIGHT = FixNullFromDB(dtr2("V_Weight"))
                                        snglRRP = FixNullFromDB(dtr2("V_RRP"))
                                        snglTAXRATE = FixNullFromDB(dtr2("T_TaxRate"))
                                        snglTAXRATE2 = FixNullFromDB(dtr2("T_TaxRate2"))
                                        strTaxExtra = FixNullFromDB(dtr2("V_TaxExtra"))
                                        VPT = FixNullFromDB(dtr2("V_Type"))

                                        'Make 'v' if not a valid name.
                                        If Not IsValidName(VPT) OrElse String.IsNullOrEmpty(VPT) OrElse VPT = Nothing Then VPT = "v"

                                        'Reading From Data Row -----------------------------------------------
                                        'Read Category Name and Description and Image file from Excel data sheet
                                        strCN5 = FixNullFromDB(dtr2("CAT5_Name1"))

                                        'If category name valid, we start adding products etc
                                        If IsValidName(strCN5) Then

                                            ' The fifth level is the top, so it is created with
                                            ' parent "0".
                                            strCD5 = FixNullFromDB(dtr2("CAT5_Desc1"))
                                            strCI5 = FixNullFromDB(dtr2("CAT5_Image"))
                                            '----------------------Fifth Level-------------------------
                                            CC = RetrieveOrAddCATID(strCN5, strCD5, NorleviaConnection, "0", refCATList, strStoredProcedure, intOperation)
                                            'If category exists and image is valid
                                            If CC > 0 And Not String.IsNullOrEmpty(IMAGE_UPLOADS_FOLDER) And IsValidName(strCI5) Then
                                                ProcessImage(IMAGE_SOURCE_FOLDER, strCI5, CC, "c", blnPlusOffset, 0, "")
                                            End If

                                            '--------------------- Level 1 to 4 ---------------------------------
                                            For intCounter2 = 4 To 1 Step -1
                                                ' Levels run from 4 down to 1, and each valid name
                                                ' is created under the category found just before
                                                ' it. So CC ends as the deepest category given, and
                                                ' a blank level is passed over. Example: CAT5
                                                ' "Clothes", CAT4 blank, CAT3 "Shirts" makes Shirts
                                                ' a child of Clothes, and the product goes into
                                                ' Shirts.
                                                strCN1 = FixNullFromDB(dtr2("CAT" & intCounter2 & "_Name1"))
                                                strCD1 = FixNullFromDB(dtr2("CAT" & intCounter2 & "_Desc1"))
                                                strCI = FixNullFromDB(dtr2("CAT" & intCounter2 & "_Image"))

                                                If IsValidName(strCN1) Then

                                                    CC = RetrieveOrAddCATID(strCN1, strCD1, NorleviaConnection, CC.ToString(), refCATList, strStoredProcedure, intOperation)
                                                    'If category exists and image is valid
                                                    If CC > 0 And Not String.IsNullOrEmpty(IMAGE_UPLOADS_FOLDER) And IsValidName(strCI) Then
                                                        ProcessImage(IMAGE_SOURCE_FOLDER, strCI, CC, "c", blnPlusOffset, 0, "")
                                                    End If
                                                End If
                                            Next

                                            'Read Product Name and Description from Excel Sheet and write to database
                                            ' AUTO! --------------------------------------------------
                                            sPN = FixNullFromDB(dtr2("P_Name1"))

                                            ' A product is written only when its name is valid and
                                            ' a category was resolved.
                                            If (IsValidName(sPN)) And CC > 0 Then
                                                sPN = sPN.Trim()
                                                strA1 = FixNullFromDB(dtr2("P_Desc1"))
                                                If Not String.IsNullOrEmpty(FixNullFromDB(dtr2("P_Image"))) Then
                                                    strPN1 = Split(FixNullFromDB(dtr2("P_Image")), ";")
                                                End If
                                                strA2 = FixNullFromDB(dtr2("P_Strapline1"))
                                                strNewSupplier = FixNullFromDB(dtr2("Supplier"))
                                                ' "b" and "c" versions make the product type "o";
                                                ' any other type gives "m".
                                                chrProductType = IIf(LCase(VPT) = "b" OrElse LCase(VPT) = "c", "o", "m")

                                                'First version, we add product, save it's ID for import
                                                Dim blnProductResult As Boolean = False
                                                PC = RetrieveOrAddPRODID(sPN, strA1, strA2, strNewSupplier, chrProductType, NorleviaConnection, CC.ToString(), refPRODUCTList, refATTList, intOperation, strStoredProcedure, blnProductResult)

                                                'Add checking, if product is already exists, it must contain base version with the same codenumber as product
                                                If chrProductType = "o" Then
                                                    ' Keyed by product name and true once any of its
                                                    ' rows has V_Type "b". A true entry is never set
                                                    ' back to false. Names still false after the loop
                                                    ' get a base version added automatically.
                                                    If refProductHasRightCodeNumber.ContainsKey(sPN) = False Then
                                                        refProductHasRightCodeNumber.Add(sPN, IIf(LCase(VPT) = "b", True, False))
                                                    Else
                                                        If refProductHasRightCodeNumber(sPN) = False Then
                                                            refProductHasRightCodeNumber(sPN) = IIf(LCase(VPT) = "b", True, False)
                                                        End If
                                                    End If
                                                End If

                                                'Do nothing if not added succesfully!
                                                If PC > 0 Then
                                                    'Only try to add/replace images when PC doesnt fail
                                                    If Not String.IsNullOrEmpty(IMAGE_UPLOADS_FOLDER) AndAlso Not strPN1 Is Nothing Then

                                                        ' Images come from P_Image split on ";", and each
                                                        ' gets a position prefix. Format(1, "00_") gives
                                                        ' "01_", Format(2, "00_") gives "02_".
                                                        For intImageLoop As Integer = 0 To strPN1.Length - 1
                                                            If IsValidName(strPN1(intImageLoop)) Then
                                                                'adds index 01_ or 02_ to image name
                                                                ProcessImage(IMAGE_SOURCE_FOLDER, strPN1(intImageLoop), PC, "p", blnPlusOffset, 0, Format((intImageLoop + 1), "00_"))
                                                            End If
                                                        Next
                                                    End If

                                                    'This section is for attributes
                                                    If dtr2.FieldCount > 32 Then

                                                        ' The attributes column is read only when there are
                                                        ' more than 32 fields. Its format is Name{{Value}}
                                                        ' items joined by "||". Example:
                                                        ' "Colour{{Red}}||Size{{L}}" gives ("Colour", "Red")
                                                        ' and ("Size", "L"). Any error in this block skips
                                                        ' the row.
                                                        Try
                                                            Dim strAttributeName, strAttributeValue As String

                                                            Dim strTmp1() As String = Split(FixNullFromDB(dtr2("Attributes")), "||")
                                                            For intAttributeLoop As Integer = 0 To strTmp1.Length - 1
                                                                If IsValidName(strTmp1(intAttributeLoop)) Then
                                                                    If strTmp1(intAttributeLoop).Contains("{{") AndAlso strTmp1(intAttributeLoop).Contains("}}") Then

                                                                        Dim strTmp2() As String = Split(strTmp1(intAttributeLoop), "{{")
                                                                        strAttributeName = strTmp2(0).Trim()
                                                                        strAttributeValue = strTmp2(1).Replace("}}", "").Trim()

                                                                        'Return or add attribute Name ID to DB when needed (tblNorleviaAttributeNames)
                                                                        intAttributeID = RetrieveOrAddAttributeID(strAttributeName, NorleviaConnection, refATTValueList, strStoredProcedure)

                                                                        If intAttributeID > 0 Then
                                                                            'Add record to db Values table (tblNorleviaAttributeValues)
                                                                            _AddAttributeValue(PC, intAttributeID, strAttributeValue, NorleviaConnection, strStoredProcedure)
                                                                        End If

                                                                    End If
                                                                End If
                                                            Next

                                                        Catch exAttribute As Exception
                                                            Throw
                                                        End Try

                                                    End If

                                                    'Adding product option elements
                                                    ' here we need to build strings for this version only
                                                    If dtr2.FieldCount > 33 Then
                                                        'This is for adding options!
                                                        If LCase(VPT) = "c" Then

                                                            ' Options are read only for V_Type "c" and only when
                                                            ' there are more than 33 fields, using the same
                                                            ' Name{{Option}} format. An option not found in the
                                                            ' database throws before the version is written, so
                                                            ' the whole row is skipped.
                                                            Dim strOptionName As String
                                                            Dim strOptionOption As String

                                                            Dim strOptionTmp() As String = Split(FixNullFromDB(dtr2("Options")), "||")

                                                            For intOptionLoop As Integer = 0 To strOptionTmp.Length - 1

                                                                If IsValidName(strOptionTmp(intOptionLoop)) Then

                                                                    If strOptionTmp(intOptionLoop).Contains("{{") AndAlso strOptionTmp(intOptionLoop).Contains("}}") Then

                                                                        Dim strTmp2() As String = Split(strOptionTmp(intOptionLoop), "{{")
                                                                        strOptionName = strTmp2(0).Trim()
                                                                        strOptionOption = strTmp2(1).Replace("}}", "").Trim()


                                                                        Dim strCurrentOptionGroupName As String = Nothing
                                                                        Dim strCurrentOptionName As String = Nothing

                                                                        'Check that the option group and option exist
                                                                        If IsValidOption(strOptionName, strOptionOption, NorleviaConnection, strCurrentOptionGroupName, strCurrentOptionName) Then
                                                                            strOptionGroupReturn &= strCurrentOptionGroupName & ";"
                                                                            strOptionOptionReturn &= strOptionName & "::" & strOptionOption & ";;"
                                                                        Else
                                                                            intTotalProductPriceAddFailed = intTotalProductPriceAddFailed + 1
                                                                            Throw New Exception("Reading: " & strCurrentOptionName & "! Skipping Record #" & intTotalLines)
                                                                        End If

                                                                    End If
                                                                End If
                                                            Next

                                                            'Cleanup last char
                                                            If Not String.IsNullOrEmpty(strOptionGroupReturn) AndAlso strOptionGroupReturn.EndsWith(";") Then
                                                                ' TrimEnd removes every trailing ";". Example:
                                                                ' "Size::L;;Colour::Red;;" becomes
                                                                ' "Size::L;;Colour::Red".
                                                                strOptionGroupReturn = strOptionGroupReturn.TrimEnd(";")
                                                            End If

                                                            If Not String.IsNullOrEmpty(strOptionOptionReturn) AndAlso strOptionOptionReturn.EndsWith(";;") Then
                                                                strOptionOptionReturn = strOptionOptionReturn.TrimEnd(";")
                                                            End If

                                                        End If
                                                    End If
                                                End If

                                            End If

                                        End If

                                        ' For bundles and customizable, we need to add options
                                        If CC > 0 And PC > 0 Then

                                            ' A version is written only when both a category and a
                                            ' product were resolved.
                                            VC = AddUpdateVersion(strVN1, strVD1, strV_Codenumber, PC, VPT, snglPRICE, snglQty, snglWEIGHT, snglRRP, snglTAXRATE, snglTAXRATE2, strTaxExtra, NorleviaConnection, refPRODAssignedPriceTypes, strStoredProcedure, intOperation)

                                            If VC > 0 Then
                                                'Version Added Successfully, so now make sure Image folder is specified by user and Image name is valid
                                                ' OR allow blank image field to use same image from product main
                                                If Not String.IsNullOrEmpty(IMAGE_UPLOADS_FOLDER) And IsValidName(strVI) Then
                                                    ProcessImage(IMAGE_SOURCE_FOLDER, strVI, VC, "v", blnPlusOffset, PC, "")
                                                End If

                                                'Try to add product options
                                                If Not String.IsNullOrEmpty(strOptionGroupReturn) Then

                                                    ' Each group entry is split on ":" and both parts
                                                    ' are passed, so an entry without a ":" throws on
                                                    ' index (1) and the row is skipped. If adding an
                                                    ' option fails, the version just written is deleted
                                                    ' and the row is counted as failed.
                                                    Dim arrOptionGroups() As String = strOptionGroupReturn.Split(";"c)
                                                    Dim arrOptionValues() As String = strOptionOptionReturn.Split(New String() {";;"}, StringSplitOptions.None)
                                                    Dim refError As String = Nothing

                                                    For iLoop As Integer = 0 To arrOptionGroups.Length - 1
                                                        'Every Option, split so we have groupid:optionid
                                                        If Not AddProductVersionOption(NorleviaConnection, PC, VC, Split(arrOptionGroups(iLoop), ":")(0), Split(arrOptionGroups(iLoop), ":")(1), arrOptionValues(iLoop).Replace("::", ":"), refError) Then
                                                            If DeleteVersion(VC, NorleviaConnection) Then
                                                                'Line Skipped
                                                                intTotalProductPriceAddFailed = intTotalProductPriceAddFailed + 1
                                                                Throw New Exception("Writing: " & refError & "! Skipping Record #" & intTotalLines)
                                                            End If
                                                        End If
                                                    Next

                                                End If

                                                refCountVersions = refCountVersions + 1

                                            Else
                                                ' version error
                                                intTotalProductPriceAddFailed = intTotalProductPriceAddFailed + 1
                                            End If

                                        Else
                                            'Line Skipped
                                            Throw New Exception("Error reading category/product data! Skipping... - " & dtr2.ToString)
                                        End If

                                    Else

                                        ' There's no enough data on sheet, try updating from sheet only to save time.
                                        ' Some users may create cheat sheets to save time on data entry and use this tool only to
                                        ' update prices/quantities.

                                        Dim blnValidPrice As Boolean = False

                                        ' On the two-column layout, reading V_Price throws when
                                        ' that column is missing. A throw here means the sheet
                                        ' holds quantities instead.
                                        Try
                                            ' Here we try to read price first
                                            snglPRICE = FixNullFromDB(dtr2("V_Price"))
                                            blnValidPrice = True ' No errors, so we're okay with prices.

                                        Catch

                                            'ok, we're have a quantity update here.
                                            blnValidPrice = False

                                        End Try

                                        'If price column header exists, then full price data update only otherwise quantity update.
                                        If blnValidPrice Then

                                            ' Let's update prices here

                                            'Load new command string
                                            Dim cmdprice As New SqlClient.SqlCommand

                                            ' set sql command connection
                                            cmdprice.Connection = NorleviaConnection

                                            'Update Version sql command
                                            cmdprice.CommandText = "UPDATE tblNorleviaVersions SET " & _
                                                            "V_Price=@V_Price" & _
                                                            " WHERE V_CodeNumber=@V_CodeNumber"
                                            ' Every version with this code number is updated, but
                                            ' the counter rises only when exactly one row changed.
                                            cmdprice.Parameters.AddWithValue("@V_Price", snglPRICE)
                                            cmdprice.Parameters.AddWithValue("@V_CodeNumber", strV_Codenumber)

                                            ' The shared connection is opened and closed for each
                                            ' row, so it must be closed whenever this is reached.
                                            cmdprice.Connection.Open()
                                            Try
                                            If cmdprice.ExecuteNonQuery = 1 Then
                                                'Increments counters in Version --------------
                                                intUpdatedVersions = intUpdatedVersions + 1 ' Number of updated versions
                                            End If
                                            Finally
                                            If cmdprice.Connection.State = ConnectionState.Open Then
                                                cmdprice.Connection.Close()
                                            End If
                                            End Try
                                            cmdprice = Nothing

                                            refCountVersions = refCountVersions + 1
                                        Else
                                            '-----------------------------------------------------------------------
                                            ' Try quantity update Here
                                            '-----------------------------------------------------------------------
                                            ' This is when we fail both columns, indicating quantity only update

                                            Try

                                                ' Reading quantity data from the excel sheet
                                                snglQty = FixNullFromDB(dtr2("V_Quantity"))

                                                'Load new command string
                                                Dim cmdQty As New SqlClient.SqlCommand

                                                ' set sql command connection
                                                cmdQty.Connection = NorleviaConnection

                                                'Update Version sql command
                                                cmdQty.CommandText = "UPDATE tblNorleviaVersions SET " & _
                                                                "V_Quantity=@V_Quantity" & _
                                                                " WHERE V_CodeNumber=@V_CodeNumber"
                                                cmdQty.Parameters.AddWithValue("@V_Quantity", snglQty)
                                                cmdQty.Parameters.AddWithValue("@V_CodeNumber", strV_Codenumber)

                                                cmdQty.Connection.Open()
                                                Try
                                                If cmdQty.ExecuteNonQuery = 1 Then
                                                    'Increments counters in Version --------------
                                                    intUpdatedVersions = intUpdatedVersions + 1 ' Number of updated versions
                                                End If
                                                Finally
                                                If cmdQty.Connection.State = ConnectionState.Open Then
                                                    cmdQty.Connection.Close()
                                                End If
                                                End Try
                                                cmdQty = Nothing

                                            Catch

                                                ' When neither column can be read, the row is
                                                ' skipped and counted as an error.
                                                Throw New Exception("neither V_Quantity nor V_Price")

                                            End Try

                                            refCountVersions = refCountVersions + 1

                                        End If

                                    End If

                                Else

                                    Throw New Exception("Cannot Read V_CodeNumber on this record! Skipping... -" & strV_Codenumber & "-" & dtr2.ToString)

                                End If

                            Catch ex As Exception
                                Console.WriteLine(" Line skipped - error: " & ex.Message & " -> Can't find field - around line " & intTotalLines + 2 & " of file.")
                                refCountErrors = refCountErrors + 1
                                'Line skipped
                            End Try

                        intTotalLines = intTotalLines + 1
                        Application.DoEvents()

                        ' The flag keeps this check from firing again once 100 errors are passed.
                        ' Console mode always continues, since no one is there to answer.
                        If refCountErrors > 100 And Not blnBreakOnExcessErrors Then
                            blnBreakOnExcessErrors = True
                            If Not blnConsoleMode Then
                                If MessageBox.Show("There we're more than 100 lines skipped due to errors. " & vbCrLf & vbCrLf _
                                                   & "Do you still want to continue?", "Errors", _
                                                   MessageBoxButtons.YesNo, MessageBoxIcon.Error) = Windows.Forms.DialogResult.No Then
                                    'Continue does not work anyway! Go to last table row
                                    Exit While
                                End If
                            Else
                                Console.WriteLine("There we're more than 100 lines skipped due to errors... continuing now as nobody to click continue in command line mode ...")
                            End If
                        End If

                    End While
                    'End of main line loop

                    'Clean up--------------------------------------

                    'Close it all up!
                    dtr2.Close()
                    cnData.Close()

                    'Automatically add version for Products on Insert
                    If refProductHasRightCodeNumber.Count > 0 Then 'Only if we have some new products added, we need to add this

                        ' Keys here are product names (sPN). Each one is wrapped in single quotes
                        ' with embedded quotes doubled, e.g. O'Neil becomes 'O''Neil', and the
                        ' names are joined by commas into one list for AddBaseVersionForProducts.
                        Dim strProductCodeNumbers As String = String.Empty

                        For Each entry As KeyValuePair(Of String, Boolean) In refProductHasRightCodeNumber

                            If entry.Value = False Then
                                strProductCodeNumbers &= "'" & entry.Key.Replace("'", "''") & "',"
                            End If

                        Next

                        ' Example: "'A','B'," becomes "'A','B'".
                        If strProductCodeNumbers.EndsWith(",") Then strProductCodeNumbers = strProductCodeNumbers.TrimEnd(",")

                        If Not String.IsNullOrEmpty(strProductCodeNumbers) Then
                            Console.WriteLine(vbCrLf & "Start adding base versions automatically ...")
                            AddBaseVersionForProducts(strProductCodeNumbers, NorleviaConnection)
                        End If
                    End If

                    Console.WriteLine(vbCrLf & " Processed " & refCountVersions & " line records")
                    If refCountErrors > 0 Then
                        Console.WriteLine(vbCrLf & refCountErrors & " lines skipped")
                    End If

                    'We need some summary!
                    Console.WriteLine(vbCrLf & vbCrLf & " ======= Summary =======", Color.Black)
                    Console.WriteLine(" " & intAddedCategories & " new categories")
                    Console.WriteLine(" " & intAddedProducts & " new products")
                    Console.WriteLine(" " & intAddedVersions & " new versions")
                    Console.WriteLine(" " & intUpdatedCategories & " existing categories updated")
                    Console.WriteLine(" " & intUpdatedProducts & " existing products updated")
                    Console.WriteLine(" " & intUpdatedVersions & " existing versions updated")
                    If intAddedBaseVersions > 0 Then Console.WriteLine(intAddedBaseVersions & " Automatically Added Base Versions")
                    If blnImportProductOptions Then
                        Console.WriteLine(intAddedOptionGroups & " New Option Groups")
                        Console.WriteLine(intAddedOptions & " New Options")
                    End If

                    Application.DoEvents()

                    Application.DoEvents()

                    ' Elapsed seconds are divided by 60 and rounded to 2 places. Example: 135
                    ' seconds gives 2.25 mins.
                    Console.WriteLine(vbCrLf & " ====== Data Update finished on " & Now() & ". Total Elapsed Time: " & Math.Round(DateDiff(DateInterval.Second, dteStart, Now()) / 60, 2) & " mins. ====== " & vbCrLf)

                Else

                    'Encryption Mode: We have a separate procedure for this, only for internal purposes! blnEncrypt=true when /hash: param exits
                    '--------------------------------------------------------------------------------
                    Console.WriteLine(vbCrLf & " ====== Encrypting passwords: starting " & Now() & "====== " & vbCrLf)
                    ' Only /hash reaches this loop. Plain /test just prints the closing message.
                    If blnEncrypt Then

                        Dim intUID As Integer = 0
                        Dim strPassword As String = ""
                        Dim intUpdatedPasswords As Integer = 0

                        Dim strprovider As String

                        'Changes to make sure this works with real database
                        'Will hold the data from the csv base
                        'OLEDB connection to the CSV file - allows us to read it!
                        Dim cnData As OleDb.OleDbConnection
                        'And we use a command to read the items
                        Dim cmRead As OleDb.OleDbCommand

                        Dim strSalt As String = ""

                        ' This path opens .xls through Jet with Excel 8.0 properties and .xlsx
                        ' through the ACE provider the import uses.
                        If LCase(strFileName).EndsWith(".xls") OrElse LCase(strFileName).EndsWith(".xlsx") Then
                            ' the user has selected an excel file

                            strprovider = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & strFilePath & _
                                            "\" & strFileName & ";Extended Properties='Excel 8.0;HDR=Yes;MAXSCANROWS=1;IMEX=1'"
                            If LCase(strFileName).EndsWith(".xlsx") Then strprovider = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & strFilePath & "\" & strFileName & ";Extended Properties='Excel 12.0 Xml;HDR=Yes;MAXSCANROWS=1;IMEX=1'"

                        Else
                            ' the user has selected a csv file

                            strprovider = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & strFilePath & _
                            ";Extended Properties='text;HDR=Yes;FMT=Delimited;MAXSCANROWS=1;IMEX=1'"

                        End If

                        cnData = New OleDb.OleDbConnection(strprovider)
                        'Open it up
                        cnData.Open()

                        If LCase(strFileName).EndsWith(".xls") OrElse LCase(strFileName).EndsWith(".xlsx") Then

                            'in case of excel file, you can specify which worksheet to read
                            cmRead = New OleDb.OleDbCommand("SELECT * FROM [" & strDataWorkSheet & "$]", cnData)

                        Else

                            cmRead = New OleDb.OleDbCommand("SELECT * FROM " & strFileName, cnData)

                        End If

                        Dim dtr As OleDb.OleDbDataReader = cmRead.ExecuteReader

                        Console.WriteLine("")
                        Console.WriteLine("[Solmevel Internal] Starting Update...")

                        While dtr.Read

                            Try
                                ' A conversion failure jumps to the catch. The message then shows
                                ' the U_ID left from the previous row.
                                intUID = FixNullFromDB(dtr("U"))
                                ' Column U holds the user ID and P the plain password. The salt
                                ' generated next is 20 characters with no required
                                ' non-alphanumeric characters. It is new for each row and stored
                                ' beside the hash.
                                strPassword = FixNullFromDB(dtr("P"))

                                'Generate Random SaltValue
                                strSalt = Membership.GeneratePassword(20, 0)

                                'Encrypt Password
                                strPassword = General.EncryptPassword(strSalt, strPassword, Hash)

                                Console.WriteLine(vbCrLf & " U_ID = " & intUID & " [ok]")

                                ' Rows with an empty hash or an ID of 0 or less are passed over
                                ' without a message.
                                If strPassword <> "" And intUID > 0 Then

                                    'Load new command string
                                    Dim cmdpwd As New SqlClient.SqlCommand

                                    ' set sql command connection
                                    cmdpwd.Connection = NorleviaConnection

                                    cmdpwd.CommandText = "UPDATE tblNorleviaUsers SET U_Password = @U_Password, U_SaltValue = @U_SaltValue WHERE U_ID = @U_ID;"
                                    cmdpwd.Parameters.AddWithValue("@U_Password", strPassword)
                                    cmdpwd.Parameters.AddWithValue("@U_SaltValue", strSalt)
                                    cmdpwd.Parameters.AddWithValue("@U_ID", intUID)

                                    cmdpwd.Connection.Open()
                                    Try
                                    If cmdpwd.ExecuteNonQuery = 1 Then
                                        'Increments counter of updated passwords --------------
                                        intUpdatedPasswords = intUpdatedPasswords + 1 ' Number of updated passwords
                                    End If
                                    Finally
                                    If cmdpwd.Connection.State = ConnectionState.Open Then
                                        cmdpwd.Connection.Close()
                                    End If
                                    End Try
                                    cmdpwd = Nothing
                                End If

                            Catch
                                Console.WriteLine(intUID & " skipped.")
                            End Try
                        End While
                        dtr.Close()
                        cnData.Close()

                        Console.WriteLine(vbCrLf & "Update done! " & intUpdatedPasswords & " updated.")
                    Else
                        'Test Mode OK.
                        '--------------------------------------------------------------------------------
                        Console.WriteLine(vbCrLf & vbCrLf & "TESTS DONE. Everything seems ok. Remove " & Chr(34) & "/test" & Chr(34) & " parameter to process records.")

                    End If

                End If

                ' The pause keeps the allocated console open until a key is pressed.
                If blnOutputToDisplay Then
                    Console.Write("Press any key to continue...")
                    Console.ReadKey(True)
                End If

            Else
                Console.Write("[fail!]")
                WriteErrortoScreen("File doesn't exist -> " & strFile)
                Exit Sub
            End If
        Else
            'Parameters error!
            WriteErrortoScreen(strParamError)
            Exit Sub
        End If

        ' Only the log stream needs closing here. Paths that leave through Exit Sub skip this.
        If Not blnOutputToDisplay Then ' close the file stream
            sw.Close()
        End If

    End Sub

    ''' <summary>
    ''' Write Error to Output
    ''' </summary>
    ''' <param name="strError"></param>
    Public Sub WriteErrortoScreen(ByVal strError As String)
        Console.WriteLine("")
        Console.WriteLine("")
        Console.WriteLine("Errors:")
        Console.WriteLine(strError)
        Console.WriteLine("")
        If blnOutputToDisplay Then
            Console.WriteLine("Press any key to continue...")
            Console.ReadKey(True)
        End If
    End Sub

    ''' <summary>
    ''' The optional message is printed after the usage text. Unknown parameters use it.
    ''' </summary>
    Private Sub WriteHelptoScreen(Optional ByVal strMessage As String = "")
        Console.WriteLine("Import a CSV or Excel file from command line.")
        Console.WriteLine("")
        Console.WriteLine("PARAMETERS:")
        Console.WriteLine("")
        Console.WriteLine("/MODE:[ignore|update|deleteall] -> what to do with existing product data")
        Console.WriteLine("")
        Console.WriteLine("/FILE:[csv_or_xls_file]")
        Console.WriteLine("")
        Console.WriteLine("/DATASHEET:[worksheet_name_of_data_in_xls_file] (XLS only)")
        Console.WriteLine("/OPTIONSSHEET:[options_sheet_name_if_excel_file_and_v1.4]")
        Console.WriteLine("")
        Console.WriteLine("/DBSERVER:[servername:port]")
        Console.WriteLine("/USEWINDOWSAUTH (optional)")
        Console.WriteLine("/DBUSER:[username]")
        Console.WriteLine("/DBPASS:[password]")
        Console.WriteLine("/DBNAME:[databasename]")
        Console.WriteLine("")
        Console.WriteLine("/OUTPUT:[logfile(default)|display] (optional)")
        Console.WriteLine("/SOURCEIMAGESFOLDER:[folderpath] (optional)")
        Console.WriteLine("/NORLEVIAIMAGESFOLDER:[folderpath] (optional)")
        Console.WriteLine("/TEST (optional) (no processing - just check if parameters are all correct")
        Console.WriteLine("")
        Console.WriteLine("/HASH:[hashsalt_value_from_web_config_of_site]")
        Console.WriteLine("")
        Console.WriteLine("e.g.")
        Console.WriteLine("NorlaZo /mode:update /file:c:\user\desktop\exampledata.xls /datasheet:sheet1 /dbserver:localhost\sqlexpress /usewindowsauth /dbname:norleviaSQL")
        Console.WriteLine("NorlaZo /mode:update /file:c:\user\desktop\exampledata_14000.xls /datasheet:sheet1 /optionssheet:sheet2 /dbserver:localhost\sqlexpress /usewindowsauth /dbname:norleviaSQL_1.4")
        Console.WriteLine("")
        Console.WriteLine("")
        If Not String.IsNullOrEmpty(strMessage) Then
            Console.WriteLine(strMessage)
            Console.WriteLine("")
        End If
        If blnOutputToDisplay Then
            Console.Write("Press any key to continue...")
            Console.ReadKey(True)
        End If
    End Sub

End Module
