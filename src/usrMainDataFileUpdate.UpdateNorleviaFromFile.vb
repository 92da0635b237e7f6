' Reads a product spreadsheet or CSV file through the Jet OLE DB provider and writes its rows into
' a SQL Server product database, one row at a time. With 29 or more columns, each row is a full
' record. Its category chain is resolved from level 5 down to level 1, then its product, images,
' attributes and options, and last the version keyed by V_CodeNumber. With fewer columns, only
' V_Price or V_Quantity of an existing version is updated. All row helpers share one SqlConnection
' and a set of dictionaries that live for the whole run, and the Shared counters collect the
' totals for the closing summary. When the database version is below 2, triggers are disabled
' before any write and re-enabled at the end and before each early return; a failing row is logged
' and skipped without stopping the run.
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports NorlaZo.General

Partial Public Class usrMainDataFileUpdate
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' When checked, category, product and version images are passed to ProcessImage from
    ''' IMAGE_SOURCE_FOLDER; when unchecked, no image is touched.
    ''' </summary>
    Friend WithEvents chkImportImages As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Index 0 leaves blnKeepUpdatingExistingData False and any other index sets it True. Index 3
    ''' with a full column set also clears product data before the import, and the index is passed
    ''' to every RetrieveOrAdd and AddUpdateVersion call.
    ''' </summary>
    Friend WithEvents cmbUpdateOption As System.Windows.Forms.ComboBox
    Friend WithEvents lblpbCurrentTable As System.Windows.Forms.Label
    ''' <summary>
    ''' Its Maximum is set from numTotalDataRecords and its Value is clamped to that Maximum,
    ''' because a ProgressBar throws if Value goes above Maximum.
    ''' </summary>
    Friend WithEvents pbExport As System.Windows.Forms.ProgressBar
    ''' <summary>
    ''' For Excel files, the selected item names the worksheet to read. For CSV files, it is passed
    ''' to ReadCSVFile.
    ''' </summary>
    Friend WithEvents cbDataSheets As System.Windows.Forms.ComboBox

    ''' <summary>
    ''' For Excel files, this is the folder combined with strFileName to form the Data Source. For
    ''' CSV files, the folder alone is the Data Source and the file name becomes the table name.
    ''' </summary>
    Dim strFilePath As String
    ''' <summary>
    ''' Below 2, the import is wrapped in DisableNorleviaTriggers and EnableNorleviaTriggers; at 2
    ''' or above, neither is called.
    ''' </summary>
    Public Shared sngNorleviaVersion As Single
    ''' <summary>
    ''' Sets the progress bar range. For CSV files it is recounted by ReadCSVFile, and for Excel
    ''' files the value already held in the field is used.
    ''' </summary>
    Public numTotalDataRecords As Long
    ''' <summary>
    ''' Folder passed as the image source to every ProcessImage call.
    ''' </summary>
    Public Shared IMAGE_SOURCE_FOLDER As String
    ''' <summary>
    ''' Counts versions updated by the price-only or quantity-only path when exactly one row
    ''' matched; it is reset to 0 before the row loop.
    ''' </summary>
    Public Shared intUpdatedVersions As Long
    Public Shared intUpdatedProducts As Long
    Public Shared intUpdatedCategories As Long
    Public Shared intAddedVersions As Long
    Public Shared intAddedProducts As Long
    Public Shared intAddedCategories As Long
    Public Shared intAddedBaseVersions As Long
    Public Shared intAddedOptionGroups As Long
    Public Shared intAddedOptions As Long
    Public Shared intUpdatedAttributes As Integer
    Public Shared intAddedAttributes As Integer
    Public Shared intAddedAttributeValues As Integer
    ''' <summary>
    ''' Chooses the import path. With 29 or more columns, each row is a full
    ''' category/product/version record and the clear option is allowed; below 29, only price or
    ''' quantity is updated by V_CodeNumber.
    ''' </summary>
    Public Shared intNoOfColumns As Integer
    ''' <summary>
    ''' Forced to False for CSV files. When True, ImportProductOptions runs before the main sheet
    ''' and the option group and option totals appear in the summary.
    ''' </summary>
    Public Shared blnImportProductOptions As Boolean

    ''' <summary>
    ''' Works in phases: disable triggers if needed, optionally clear data, open the file, import
    ''' option definitions, loop over rows, add missing base versions, log the summary and re-enable
    ''' triggers. Each row is handled inside its own Try, so one bad line only adds to
    ''' numSkippedDataRecords.
    ''' </summary>
    Public Sub UpdateNorleviaFromFile()
        'reset counter
        intAddedAttributeValues = 0

        ' Kept so the closing log line can report the elapsed minutes.
        Dim dtStartTime As DateTime = Now
        AppendLog(" ======= Data Update Started on " & dtStartTime & "... ======== " & vbCrLf, "info")
        ' Lets the form repaint the log before the slow database work starts; the later DoEvents
        ' calls do the same between phases and rows.
        Application.DoEvents()

        ' Passed to every helper. Price-only and stock-only updates use NorleviaConnection instead,
        ' opening and closing it for each row.
        Dim NorleviaClient As New System.Data.SqlClient.SqlConnection(usrDestinationDetails.ConnectionString)

        Application.DoEvents()

        'Disable Norlevia triggers and relationships on older versions, stop if this fails
        If Not (sngNorleviaVersion < 2) OrElse DisableNorleviaTriggers(NorleviaClient) Then

            ' For a database below version 2, the body runs only if DisableNorleviaTriggers
            ' returns True. On False, nothing below runs, so no file is opened and no summary is
            ' logged.
            AppendLog(vbCrLf & vbCrLf & " Import Option: " & UCase(cmbUpdateOption.Text) & vbCrLf, "info")

            'Clear existing product data first if this option is chosen
            If cmbUpdateOption.SelectedIndex = 3 And intNoOfColumns >= 29 Then
                ' On failure, triggers are re-enabled for older databases and the method returns
                ' before the file is opened, so no row is imported over half-cleared data.
                Try
                    AppendLog(vbCrLf & "Clearing Norlevia database product data...", "info")
                    ' Runs the "P" script on the shared client connection; the remaining arguments
                    ' are passed as Nothing, False and 0.
                    General.ExecuteSQLScript(NorleviaClient, "P", Nothing, Nothing, Nothing, False, 0)
                    AppendLog(" Done.", "info")
                    Application.DoEvents()
                Catch ex As Exception
                    numErrors += 1
                    AppendLog(vbCrLf & " Error on clearing Norlevia Product Data. Process cancelled. --- " & ex.Message, "error")
                    If sngNorleviaVersion < 2 Then EnableNorleviaTriggers(NorleviaClient)
                    Exit Sub
                End Try
            End If

            Application.DoEvents()

            'Declare database things
            Dim connection As OleDbConnection
            Dim sSpreadsheetConnectionString As String
            Dim command As OleDbCommand
            Dim reader As OleDbDataReader
            Dim tmpStr As String = ""
            ' A second connection used only by the price and quantity path, which opens and closes
            ' it around each UPDATE.
            Dim NorleviaConnection As New System.Data.SqlClient.SqlConnection(usrDestinationDetails.ConnectionString)

            '=============================================================
            'Get correct connection string for kind of spreadsheet we're 
            'loading in
            '=============================================================

            If LCase(strFileName).EndsWith(".xls") Or LCase(strFileName).EndsWith(".xlsx") Then
                ' HDR=Yes makes the first row supply the column names that every reader("...")
                ' lookup below depends on. IMEX=1 with MAXSCANROWS=1 makes Jet read mixed-type
                ' columns as text after looking at one row.
                sSpreadsheetConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & strFilePath & "\" & strFileName _
                    & ";Extended Properties='Excel 8.0;HDR=Yes;MAXSCANROWS=1;IMEX=1'"
            Else
                ' The text driver treats the folder as the database and each file in it as a
                ' table, which is why strFileName is used as the table name in the SELECT below.
                sSpreadsheetConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & strFilePath _
                    & ";Extended Properties='text;HDR=Yes;FMT=Delimited;CharacterSet=65001;MAXSCANROWS=1;IMEX=1'"

                ' CSV input cannot carry the separate option sheet, so option import is turned off
                ' for it.
                blnImportProductOptions = False

            End If

            'Try and open the connection
            'Can fail if file aleady open in excel (needs closing),
            'Or if unsaved changes in excel window
            connection = New OleDbConnection(sSpreadsheetConnectionString)
            ' If the open fails, the error is logged and shown, triggers are re-enabled for older
            ' databases, and the method returns before anything is read.
            Try
                connection.Open()
            Catch ex As Exception
                numErrors += 1
                AppendLog(vbCrLf & " Make sure the file is not in use" & vbCrLf & ex.Message, "error")
                MessageBox.Show(" Make sure the file is not in use" & vbCrLf & ex.Message, "File error!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                If sngNorleviaVersion < 2 Then EnableNorleviaTriggers(NorleviaClient)
                Exit Sub
            End Try

            'Process file
            AppendLog(vbCrLf & " Processing file..." & vbCrLf, "info")
            'If file is a Norlevia Data Template for Norlevia 2.x, then import Options
            If blnImportProductOptions Then
                ' Runs before the data sheet is read on the same open connection, so option groups
                ' and options can already exist when IsValidOption checks the Options column of
                ' the rows.
                ImportProductOptions(connection, NorleviaClient)
            End If

            'If file is a xls/xlsx file then read sheet or if file is a csv file then read csv
            If LCase(strFileName).EndsWith(".xls") Or LCase(strFileName).EndsWith(".xlsx") Then
                ' Jet addresses a worksheet as a table named after the sheet with a trailing $,
                ' for example [Products$].
                command = New OleDbCommand("SELECT * FROM [" & cbDataSheets.SelectedItem & "$]", connection)
            Else
                command = New OleDbCommand("SELECT * FROM [" & strFileName & "]", connection)

                'Count CSV rows and populate cbDataSheet with csv file header data
                numTotalDataRecords = ReadCSVFile(strFilePath, strFileName, intNoOfColumns, cbDataSheets.SelectedItem, False)
            End If

            ' Math.Max keeps a negative count from becoming an invalid Maximum.
            pbExport.Maximum = Math.Max(0, numTotalDataRecords)
            ' Rows are read forward only, and each one is written to the database as soon as it is
            ' read.
            reader = command.ExecuteReader


            'Use datareader to read in line from data sheet
            'Check relevant data to writing and import.
            'Populate arrays but only write once we have been
            'throught all the lines, to save database calls

            Dim numRowCount As Integer = 0
            Dim numOKDataRecords As Integer = 0
            Dim blnKeepUpdatingExistingData As Boolean = False
            Dim blnAbortProcess As Boolean = False

            ' These dictionaries live for the whole run and are passed to the helpers on every
            ' row, so anything a helper stores in them carries over from one row to the next.
            Dim htCategoriesRecord As New Dictionary(Of String, Long)
            Dim htProductsRecord As New Dictionary(Of String, Long)
            Dim htTaxRatesRecord As New Dictionary(Of Double, Integer)
            Dim htAttributesRecord As New Dictionary(Of String, Integer)
            Dim htOptionAttributesRecord As New Dictionary(Of String, Integer)

            ' Keyed by product name. The value is True once any row of that option-type product
            ' has version type "b", and it drives the automatic base versions added after the
            ' loop.
            Dim htAddBaseVersionsRecords As New Dictionary(Of String, Boolean)

            'Versions
            intUpdatedVersions = 0
            intAddedVersions = 0
            Dim intAddedVersionID As Long

            'Attributes
            intUpdatedAttributes = 0
            intAddedAttributes = 0
            Dim intAddedOptionsToProductVersion As Integer = 0

            Dim intAddedAttributeID As Integer

            'Price and quantity of the current line
            Dim sngPrice As Double
            Dim sngQuantity As Double

            'Category and product ID numbers
            Dim lngCategoryID As Long
            Dim lngProductID As Long

            'Reset counters initially 
            intAddedProducts = 0
            intAddedCategories = 0
            intUpdatedProducts = 0
            intUpdatedCategories = 0
            intAddedBaseVersions = 0

            ' True for every update option except index 0. It is passed to ProcessImage as the
            ' keep-updating flag.
            If (cmbUpdateOption.SelectedIndex <> 0) Then blnKeepUpdatingExistingData = True

            'Count amount of records on data sheet
            AppendLog(vbCrLf & " Processing data sheet..." & vbCrLf, "info")

            'write imported categories, products and versions into table
            'things are added based on the V_CodeNumber, so process those lines
            pbExport.Value = 0
            numRowCount = 0
            Application.DoEvents()

            'Loop through all lines in data sheet
            While reader.Read

                ' Declared with an initializer inside the loop, so both strings start as Nothing
                ' on every row and options never leak from one row into the next.
                Dim sProductOptionGroupStr As String = Nothing
                Dim sOptionCodes As String = Nothing


                    Dim strVersionCode As String = Nothing

                    Try

                        ' Read inside the Try, so a missing V_CodeNumber column or an invalid
                        ' value leads to a logged, skipped row rather than an aborted run.
                        strVersionCode = FixNullFromDB(reader("V_CodeNumber"))
                        Dim strCategoryName As String
                        Dim strCategoryDesc As String


                        'Check if V_CodeNumber isn't null and has a correct value
                        If IsValidName(strVersionCode) Then

                            'Only read the rest of the line if the codenumber is valid
                            If intNoOfColumns >= 29 Then 'Excel already has the sheet imported. Otherwise matching columns by mapping!

                                Dim strVersionName As String
                                Dim strVersionDescription As String
                                Dim strProductName As String
                                Dim strProductDescription As String
                                Dim strNewProductImage As String
                                Dim strStrapLine As String
                                Dim strSupplier As String

                                Dim sngWeight As Double
                                Dim sngRRP As Double
                                Dim sngTax As Double
                                Dim sngTax2 As Double
                                Dim strExtraTax As String

                                Dim chProductType As Char
                                Dim chVersionType As Char

                                ' On this path every listed column must exist; a missing one
                                ' throws, and the row catch skips the row.
                                strVersionName = FixNullFromDB(reader("V_Name1"))
                                strVersionDescription = FixNullFromDB(reader("V_Desc1"))
                                strNewProductImage = FixNullFromDB(reader("V_Image"))
                                sngPrice = FixNullFromDB(reader("V_Price"))
                                sngQuantity = FixNullFromDB(reader("V_Quantity"))
                                sngWeight = FixNullFromDB(reader("V_Weight"))
                                sngRRP = FixNullFromDB(reader("V_RRP"))
                                sngTax = FixNullFromDB(reader("T_TaxRate"))
                                sngTax2 = FixNullFromDB(reader("T_TaxRate2"))
                                strExtraTax = FixNullFromDB(reader("V_TaxExtra"))
                                chVersionType = FixNullFromDB(reader("V_Type"))

                                'For larger files with V_Type missing on some lines, default to product version
                                If Not IsValidName(CStr(chVersionType)) OrElse String.IsNullOrEmpty(chVersionType) OrElse chVersionType = Nothing Then
                                    ' A blank or unusable V_Type is treated as a plain version
                                    ' "v", which later makes its product a mother product "m".
                                    chVersionType = "v"
                                End If

                                ' Reset on each row, so a row that fails to resolve its category
                                ' or product cannot reuse the IDs of the previous row.
                                lngCategoryID = 0
                                lngProductID = 0
                                strCategoryName = FixNullFromDB(reader("CAT5_Name1"))

                                'Check if category name is valid otherwise exit loop
                                If IsValidName(strCategoryName) Then

                                    ' CAT5 is the top level and is looked up with parent "0"; each
                                    ' lower level then uses the ID just found as its parent.
                                    strCategoryDesc = FixNullFromDB(reader("CAT5_Desc1"))
                                    Dim strCategoryImage As String = FixNullFromDB(reader("CAT5_Image"))

                                    'Start looping through categories 5 to 1
                                    'Loop through categories, find lowest valid value to add version under.
                                    'We need this to write the version first with the lowest category
                                    lngCategoryID = RetrieveOrAddCATID(strCategoryName, strCategoryDesc, NorleviaClient, "0", htCategoriesRecord, tmpStr, cmbUpdateOption.SelectedIndex)

                                    ' Logged when the lookup returns 0. A 0 here also keeps the
                                    ' product and the version from being written for this row.
                                    If (lngCategoryID = 0) Then
                                        AppendLog(vbCrLf & " Category exists already - " & lngCategoryID & " - " & strCategoryName, "info")
                                    End If

                                    'Add categories and product info (also options groups, option and attributes.
                                    'We need to save the strCategoryID as we build down through the categories,
                                    'appending each until we reach the lowest. This forms the version code
                                    If lngCategoryID > 0 And chkImportImages.Checked = True And IsValidName(strCategoryImage) Then
                                        ' A category image is processed only for a valid ID, with
                                        ' the image box checked and a usable file name.
                                        ProcessImage(IMAGE_SOURCE_FOLDER, strCategoryImage, lngCategoryID, "c", blnKeepUpdatingExistingData, 0, "")
                                    End If

                                    'Now loop through categories 4 through 1
                                    For i As Int16 = 4 To 1 Step -1
                                        ' Each level that has a name is chained under the last ID
                                        ' found. Example: CAT5 "Clothing" gives 10, CAT4 "Shirts"
                                        ' is looked up under "10" and gives 25, CAT3 is blank and
                                        ' skipped, and CAT2 "Formal" under "25" gives 31, so the
                                        ' product is placed under 31.
                                        Dim strSubCategoryName As String = FixNullFromDB(reader("CAT" & i & "_Name1"))
                                        Dim strSubCategoryDesc As String = FixNullFromDB(reader("CAT" & i & "_Desc1"))
                                        Dim strSubCategoryImage As String = FixNullFromDB(reader("CAT" & i & "_Image"))
                                        If IsValidName(strSubCategoryName) Then
                                            lngCategoryID = RetrieveOrAddCATID(strSubCategoryName, strSubCategoryDesc, NorleviaClient,
                                            lngCategoryID.ToString, htCategoriesRecord, tmpStr,
                                            cmbUpdateOption.SelectedIndex)

                                            If lngCategoryID > 0 AndAlso chkImportImages.Checked AndAlso IsValidName(strSubCategoryImage) Then
                                                ProcessImage(IMAGE_SOURCE_FOLDER, strSubCategoryImage, lngCategoryID, "c", blnKeepUpdatingExistingData, 0, "")
                                            End If
                                        End If
                                    Next

                                    'Get product data if product name field not empty 
                                    strProductName = FixNullFromDB(reader("P_Name1"))

                                    ' Products need both a usable name and a resolved lowest
                                    ' category. Without them, lngProductID stays 0 and the row is
                                    ' rejected below.
                                    If IsValidName(strProductName) AndAlso lngCategoryID > 0 Then
                                        strProductName = strProductName.Trim
                                        strProductDescription = FixNullFromDB(reader("P_Desc1"))
                                        Dim aNewProductImage() As String = Nothing
                                        If Not String.IsNullOrEmpty(FixNullFromDB(reader("P_Image"))) Then
                                            ' Commas and semicolons both separate images, and a
                                            ' space after a separator is dropped. Example: "a.jpg,
                                            ' b.jpg,c.jpg" becomes "a.jpg;b.jpg;c.jpg" and splits
                                            ' into three names.
                                            aNewProductImage = Split(Replace(Replace(FixNullFromDB(reader("P_Image")), ",", ";"), "; ", ";"), ";")
                                        End If
                                        strStrapLine = FixNullFromDB(reader("P_Strapline1"))
                                        strSupplier = FixNullFromDB(reader("Supplier"))

                                        'Determine whether type "m" or "o" (mother or option) needs to be entered
                                        chProductType = IIf(LCase(chVersionType) = "b" OrElse LCase(chVersionType) = "c", "o", "m")

                                        ' Version types "b" and "c" make the product an
                                        ' option-type product "o"; anything else makes it "m".
                                        lngProductID = RetrieveOrAddPRODID(strProductName, strProductDescription, strStrapLine, strSupplier, chProductType, NorleviaClient, lngCategoryID.ToString, _
                                                htProductsRecord, htAttributesRecord, cmbUpdateOption.SelectedIndex, tmpStr, False)

                                        ' Once a product has True it stays True, because a later
                                        ' "c" row cannot reset it. Example: rows c, b, c for one
                                        ' product end at True.
                                        If chProductType = "o" Then
                                            If Not (htAddBaseVersionsRecords.ContainsKey(strProductName)) Then
                                                htAddBaseVersionsRecords.Add(strProductName, IIf(LCase(chVersionType) = "b", True, False))
                                            Else
                                                If Not htAddBaseVersionsRecords.Item(strProductName) Then
                                                    htAddBaseVersionsRecords.Item(strProductName) = IIf(LCase(chVersionType) = "b", True, False)
                                                End If
                                            End If
                                        End If

                                        If (lngProductID > 0) Then

                                            'Update product image
                                            If chkImportImages.Checked Then
                                                If Not aNewProductImage Is Nothing Then
                                                    For i As Integer = 0 To aNewProductImage.Length - 1
                                                        If IsValidName(aNewProductImage(i)) Then
                                                            ' Images are numbered by position with a two-digit
                                                            ' prefix, so the first is passed "01_" and the
                                                            ' second "02_".
                                                            ProcessImage(IMAGE_SOURCE_FOLDER, aNewProductImage(i), lngProductID, "p", blnKeepUpdatingExistingData, 0, Format(i + 1, "00_"))
                                                        End If
                                                    Next
                                                End If
                                            End If

                                            'Process product attributes
                                            If reader.FieldCount > 32 Then
                                                Try
                                                    ' Example: "Colour{{Red}}||Size{{L}}" splits into
                                                    ' two entries. Each entry is cut at "{{" into the
                                                    ' name "Colour" and the value "Red}}", which becomes
                                                    ' "Red" once "}}" is removed and the text trimmed.
                                                    Dim aAttributesList() As String = Split(FixNullFromDB(reader("Attributes")), "||")
                                                    Dim strAttributeName As String
                                                    Dim strAttributeValue As String

                                                    'Delete the attribute values to product that are already in the table for update mode
                                                    If InStr(FixNullFromDB(reader("Attributes")), "||") > 0 Then
                                                        ' Existing values are cleared only when the text
                                                        ' holds "||", that is, when at least two entries are
                                                        ' present. A single entry is added without this
                                                        ' call.
                                                        _DeleteAttributeValues(lngProductID, NorleviaClient, tmpStr)
                                                    End If

                                                    For i As Integer = 0 To aAttributesList.Length - 1
                                                        If IsValidName(aAttributesList(i)) AndAlso aAttributesList(i).Contains("{{") AndAlso aAttributesList(i).Contains("}}") Then
                                                            Dim aAttributes As String() = Split(aAttributesList(i), "{{")
                                                            strAttributeName = aAttributes(0).Trim
                                                            ' Only the text between the first "{{" and the
                                                            ' removed "}}" is kept as the value; an entry
                                                            ' without both markers is ignored.
                                                            strAttributeValue = aAttributes(1).Replace("}}", "").Trim

                                                            'add/update the attribute
                                                            'Add product attributes
                                                            intAddedAttributeID = RetrieveOrAddAttributeID(strAttributeName, NorleviaClient, htOptionAttributesRecord, tmpStr)

                                                            ' A value is written only when
                                                            ' RetrieveOrAddAttributeID returns a positive ID.
                                                            If intAddedAttributeID > 0 Then
                                                                'and add product attribute value
                                                                _AddAttributeValue(lngProductID, intAddedAttributeID, strAttributeValue, NorleviaClient, tmpStr)
                                                            End If
                                                        End If
                                                    Next
                                                Catch ex As Exception
                                                    ' Rethrows, so an attribute failure reaches the row
                                                    ' catch, is logged and skips the rest of the row,
                                                    ' including its version.
                                                    Throw
                                                End Try

                                            End If

                                            'Process Option groups and options
                                            If reader.FieldCount > 33 Then
                                                ' Options are parsed only for version type "c" and
                                                ' only when the sheet has more than 33 columns.
                                                If LCase(chVersionType) = "c" Then
                                                    Dim sProductOptions() As String = Split(FixNullFromDB(reader("Options")), "||")
                                                    Dim strOptionGroupName As String
                                                    Dim strOptionName As String

                                                    For i As Integer = 0 To sProductOptions.Length - 1
                                                        If IsValidName(sProductOptions(i)) AndAlso sProductOptions(i).Contains("{{") AndAlso sProductOptions(i).Contains("}}") Then
                                                            Dim aProductOptions() As String = Split(sProductOptions(i), "{{")
                                                            strOptionGroupName = aProductOptions(0).Trim
                                                            strOptionName = aProductOptions(1).Replace("}}", "").Trim
                                                            Dim strOptionCode As String = Nothing
                                                            Dim strErrorLocation As String = Nothing

                                                            ' IsValidOption fills strOptionCode on success and
                                                            ' strErrorLocation on failure. The code is later
                                                            ' split at ":" into two parts, so it is expected to
                                                            ' hold exactly one colon-joined pair.
                                                            If IsValidOption(strOptionGroupName, strOptionName, NorleviaClient, strOptionCode, strErrorLocation) Then
                                                                sProductOptionGroupStr &= strOptionCode & ";"
                                                                sOptionCodes &= strOptionGroupName & "::" & strOptionName & ";;"
                                                            Else
                                                                intAddedOptionsToProductVersion += 1
                                                                ' One unknown option rejects the whole row before
                                                                ' its version is written.
                                                                Throw New Exception("Reading: " & strErrorLocation & "! Skipping Record #" & numRowCount)
                                                            End If
                                                        End If
                                                    Next

                                                    ' TrimEnd removes every trailing ";". Example:
                                                    ' "x:1;y:2;" becomes "x:1;y:2", and sOptionCodes
                                                    ' "Size::L;;Colour::Red;;" becomes
                                                    ' "Size::L;;Colour::Red", so both lists split into
                                                    ' the same number of entries.
                                                    If Not String.IsNullOrEmpty(sProductOptionGroupStr) AndAlso sProductOptionGroupStr.EndsWith(";") Then sProductOptionGroupStr = sProductOptionGroupStr.TrimEnd(New Char() {";"c})
                                                    If Not String.IsNullOrEmpty(sOptionCodes) AndAlso sOptionCodes.EndsWith(";;") Then sOptionCodes = sOptionCodes.TrimEnd(New Char() {";"c})

                                                End If
                                            End If

                                        End If

                                    End If

                                End If

                                'Add version with all data
                                If lngCategoryID > 0 And lngProductID > 0 Then


                                    'If everything's been imported ok, add version 
                                    intAddedVersionID = AddUpdateVersion(strVersionName, strVersionDescription, strVersionCode, _
                                                                            lngProductID, chVersionType, sngPrice, sngQuantity, sngWeight, sngRRP, sngTax, sngTax2, strExtraTax, NorleviaClient, htTaxRatesRecord, tmpStr, cmbUpdateOption.SelectedIndex)

                                    ' A returned ID of 0 or less counts the row in
                                    ' intAddedOptionsToProductVersion, but not in the skipped or
                                    ' OK totals.
                                    If intAddedVersionID > 0 Then

                                        'if we've got this far, we've got everything we need to add the version
                                        If chkImportImages.Checked Then
                                            ' The version image is passed the product ID as well,
                                            ' together with the version ID and type "v".
                                            If IsValidName(strNewProductImage) Then
                                                'Add this product version's image

                                                ProcessImage(IMAGE_SOURCE_FOLDER, strNewProductImage, intAddedVersionID, "v", blnKeepUpdatingExistingData, lngProductID, "")

                                            End If


                                        End If

                                        If Not String.IsNullOrEmpty(sProductOptionGroupStr) Then

                                            ' Entry i of each list belongs to the same option.
                                            ' Example: "12:7" gives the two ID parts 12 and 7, and
                                            ' "Size::L" becomes the label "Size:L".
                                            Dim aOptionsList As String() = sProductOptionGroupStr.Split(";"c)
                                            Dim aOptionList As String() = sOptionCodes.Split(New String() {";;"}, StringSplitOptions.None)
                                            Dim strOptionError As String = Nothing

                                            ' When an option cannot be written, the version just
                                            ' added is deleted, and only if DeleteVersion returns
                                            ' True is the row thrown out. On False, the loop goes
                                            ' on to the next option.
                                            For i As Integer = 0 To aOptionsList.Length - 1
                                                'Add product version options, take error handling
                                                If Not (AddProductVersionOption(NorleviaClient, lngProductID, intAddedVersionID, Split(aOptionsList(i), ":")(0), Split(aOptionsList(i), ":")(1), aOptionList(i).Replace("::", ":"), strOptionError)) Then
                                                    'Option already deleted by version. Do not need to delete again
                                                    If DeleteVersion(intAddedVersionID, NorleviaClient) Then
                                                        intAddedOptionsToProductVersion += 1
                                                        Throw New Exception("Writing: " & strOptionError & "! Skipping Record #" & numRowCount)
                                                    End If
                                                End If
                                            Next

                                        End If

                                        'Increment number of OK records
                                        numOKDataRecords += 1

                                    Else
                                        'If for some reason version wasn't added that increment skipped records
                                        intAddedOptionsToProductVersion += 1

                                    End If

                                Else
                                    'If for some reason category of product included for the data import doesn't exits
                                    Throw New Exception("Reading category/product data! Skipping... - Record #" & numRowCount)

                                End If
                            Else
                                ' Below 29 columns, a row only updates one field of an existing
                                ' version, found by V_CodeNumber.
                                Dim ExportedFromNorlevia As Boolean = False
                                'Need to try get V_Price fields for special update if first column is not codenumber
                                Try
                                    ' Reading a column the sheet lacks throws, which selects the
                                    ' quantity path instead of price.
                                    sngPrice = FixNullFromDB(reader("V_Price"))
                                    ExportedFromNorlevia = True
                                Catch ex2 As Exception
                                    ExportedFromNorlevia = False
                                End Try

                                If ExportedFromNorlevia Then
                                    Dim command2 As New SqlCommand
                                    command2.Connection = NorleviaConnection
                                    ' Parameters carry the values, so quotes in a code number do
                                    ' not alter the SQL.
                                    command2.CommandText = "UPDATE tblNorleviaVersions SET V_Price=@V_Price WHERE V_CodeNumber=@V_CodeNumber"
                                    command2.Parameters.AddWithValue("@V_Price", sngPrice)
                                    command2.Parameters.AddWithValue("@V_CodeNumber", strVersionCode)
                                    command2.Connection.Open()
                                    Try
                                        ' A count of 1 is an update. 0 means no version has that
                                        ' code, and the row is still counted as OK below.
                                        If command2.ExecuteNonQuery = 1 Then intUpdatedVersions += 1
                                    Finally
                                        ' Closing in Finally frees the connection for the next
                                        ' row's Open even when the UPDATE throws.
                                        If command2.Connection.State = ConnectionState.Open Then command2.Connection.Close()
                                    End Try
                                    command2 = Nothing
                                    numOKDataRecords += 1
                                Else
                                    'Need to try get V_Quantity fields for special update if first column is not codenumber
                                    Try
                                        ' Any failure in this block is reported with the same
                                        ' missing-fields message, even when the column exists and
                                        ' the database call is what failed.
                                        sngQuantity = FixNullFromDB(reader("V_Quantity"))
                                        Dim command2 As New SqlCommand
                                        command2.Connection = NorleviaConnection
                                        command2.CommandText = "UPDATE tblNorleviaVersions SET V_Quantity=@V_Quantity WHERE V_CodeNumber=@V_CodeNumber"
                                        command2.Parameters.AddWithValue("@V_Quantity", sngQuantity)
                                        command2.Parameters.AddWithValue("@V_CodeNumber", strVersionCode)
                                        command2.Connection.Open()
                                        If command2.ExecuteNonQuery = 1 Then intUpdatedVersions += 1
                                        If command2.Connection.State = ConnectionState.Open Then command2.Connection.Close()
                                        command2 = Nothing
                                    Catch ex As Exception
                                        ' Closes the connection before rethrowing, so the next row
                                        ' can open it again.
                                        If NorleviaConnection.State = ConnectionState.Open Then NorleviaConnection.Close()
                                        Throw New Exception("Can't find neither V_Quantity nor V_Price fields")
                                    End Try
                                    numOKDataRecords += 1
                                End If

                            End If 'end intNoOfColumns >= 29

                        Else
                            ' Reached when V_CodeNumber is not a valid name; the message carries
                            ' the zero-based record number.
                            Throw New Exception("Reading V_CodeNumber! Skipping... - Record #" & numRowCount)
                        End If 'IsValidName(strVersionCode)

                    Catch ex As Exception
                        ' Every exception raised for the row ends here, so the loop moves on to
                        ' the next line.
                        AppendLog(vbCrLf & "line skipped V_CodeNumber " & strVersionCode & " - Error " & ex.Message, "error")
                        numSkippedDataRecords += 1
                    End Try


                ' Counts every record read. Log messages number the records from 0.
                numRowCount += 1
                ' Clamping is needed because the reader can return more rows than
                ' numTotalDataRecords allowed for.
                If numRowCount > pbExport.Maximum Then
                    pbExport.Value = pbExport.Maximum
                Else
                    pbExport.Value = numRowCount
                End If
                ' Processes pending UI messages after each row, so the progress bar and log
                ' repaint and the prompt below can be shown.
                Application.DoEvents()

                'If large number of rows being skipped due to errors,
                'check with user if they want to go on or quit
                If numSkippedDataRecords > 100 And blnAbortProcess = False Then
                    'set flag as we only need to do this once.
                    blnAbortProcess = True
                    ' The flag is set before asking, so the question comes up at most once per run
                    ' whatever the answer.
                    If MessageBox.Show("There we're more than 100 lines skipped due to errors. " & vbCrLf & vbCrLf & "Do you still want to continue?", "Errors", MessageBoxButtons.YesNo, MessageBoxIcon.Error) = DialogResult.No Then
                        AppendLog(vbCrLf & vbCrLf & "Cancelled on user request.", "error")
                        pbExport.Value = pbExport.Maximum
                        ' Leaving the loop still runs the cleanup, the base-version step, the
                        ' summary and the trigger re-enable below.
                        Exit While
                    End If
                End If

            End While

            'Close the datareader and the conenction to the datasheet
            reader.Close()
            ' Releases the file, so it can be opened in a spreadsheet program again once reading
            ' is done.
            connection.Close()

            'Add base versions for products which automainly added if base vs option product type is chosen on excel file
            If htAddBaseVersionsRecords.Count > 0 Then
                ' Builds a quoted SQL list from products that never saw a "b" row, doubling single
                ' quotes. Example: A false, B true, Bob's false gives 'A','Bob''s'.
                Dim tmpKey As String = String.Empty
                For Each tmpProduct As KeyValuePair(Of String, Boolean) In htAddBaseVersionsRecords
                    If tmpProduct.Value = False Then
                        tmpKey &= "'" & Replace(tmpProduct.Key, "'", "''") & "',"
                    End If
                Next
                If tmpKey.EndsWith(",") Then tmpKey = tmpKey.TrimEnd(New Char() {","c})
                If Not String.IsNullOrEmpty(tmpKey) Then
                    AppendLog(vbCrLf & " Start adding base versions automatically ..." & vbCrLf, "info")
                    ' Called only when at least one product needs a base version, on the same
                    ' client connection.
                    AddBaseVersionForProducts(tmpKey, NorleviaClient)
                End If
            End If

            ' OK records cover full-path rows whose version was added, plus each price or quantity
            ' row that ran without error.
            AppendLog(vbCrLf & " Processed " & numOKDataRecords & " line records", "info")
            If numSkippedDataRecords > 0 Then
                AppendLog(vbCrLf & numSkippedDataRecords & " lines skipped", "error")
            End If

            'update summary information
            AppendLog(vbCrLf & vbCrLf & " ======= Summary =======", "info")
            AppendLog(vbCrLf & " " & intAddedCategories & " new categories", "info")
            AppendLog(vbCrLf & " " & intAddedProducts & " new products", "info")
            AppendLog(vbCrLf & " " & intAddedVersions & " new versions", "info")

            AppendLog(vbCrLf & " " & intAddedAttributes & " new attributes", "info")

            AppendLog(vbCrLf & " " & intUpdatedCategories & " existing categories updated", "info")
            AppendLog(vbCrLf & " " & intUpdatedProducts & " existing products updated", "info")
            AppendLog(vbCrLf & " " & intUpdatedVersions & " existing versions updated", "info")
            AppendLog(vbCrLf & " " & intAddedAttributeValues & " attribute values added/updated", "info")

            ' Base-version and option totals are logged only when they apply to this run.
            If intAddedBaseVersions > 0 Then AppendLog(vbCrLf & " " & intAddedBaseVersions & " automatically added base versions", "info")
            ' intAddedOptionGroups and intAddedOptions are not reset in this method; they are only
            ' reported here.
            If blnImportProductOptions Then
                AppendLog(vbCrLf & intAddedOptionGroups & " new option groups", "info")
                AppendLog(vbCrLf & intAddedOptions & " new options", "info")
            End If

            Application.DoEvents()

            'Re-enable Norlevia triggers and relationships
            If sngNorleviaVersion < 2 Then
                ' Matches the disabling at the start. The early exits above re-enable them
                ' themselves.
                EnableNorleviaTriggers(NorleviaClient)
            End If

            Application.DoEvents()

            'reset current table label
            lblpbCurrentTable.Text = ""
            ' DateDiff gives whole seconds, which are turned into minutes rounded to two places.
            ' Example: 135 seconds shows as 2.25 mins.
            AppendLog(vbCrLf & " ======= Data Update finished on " & Now & ". Total Elapsed Time: " & System.Math.Round(DateDiff(DateInterval.Second, dtStartTime, Now) / 60, 2) & " mins. ====== " & vbCrLf & vbCrLf, "info")

        End If

    End Sub

End Class
