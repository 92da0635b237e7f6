Imports System.Data.SqlClient
Imports System.Data.OleDb

Public Class frmDataFileUpdate

    ''' <summary>
    ''' When True, both LogEvent overloads write each message to the console and skip the form's log
    ''' box and the log writer, so the import can run without a visible form.
    ''' </summary>
    Public Shared blnConsoleMode As Boolean = False
    ''' <summary>
    ''' Set by UpdateButton_Click only after the folder is confirmed to exist. ProcessImage adds a
    ''' trailing backslash if one is missing and then builds a sub-folder per category, product or
    ''' version ID under it.
    ''' </summary>
    Public Shared IMAGE_UPLOADS_FOLDER As String = String.Empty
    ''' <summary>
    ''' When set from the form it always ends in a backslash, because ProcessImage joins it straight
    ''' onto the image file name. It is only assigned when the text box has text, so a blank box
    ''' leaves the value from any earlier run in place.
    ''' </summary>
    Public Shared IMAGE_SOURCE_FOLDER As String = String.Empty
    ''' <summary>
    ''' This counter and the added-version, added-product and added-category counters below are
    ''' Shared tallies for one run. UpdateNorleviaFromFile resets them to zero at its start. The
    ''' Add/Update helpers and the narrow-file updates raise them, and the totals are logged at the
    ''' end.
    ''' </summary>
    Public Shared intUpdatedVersions As Long = 0
    Private Shared intAllowDelete As Boolean = False
    Public Shared intAddedVersions As Long = 0
    Public Shared intAddedProducts As Long = 0
    Public Shared intAddedCategories As Long = 0
    ''' <summary>
    ''' Column count of the selected file, set through ReadCSVFile when a file is picked. At least
    ''' 29 selects the full row layout and allows re-indexing. Exactly 2 is accepted for the narrow
    ''' update layout, and any other count is rejected.
    ''' </summary>
    Public Shared intNoOfColumns As Integer = 0
    Public Shared strResourcesPath As String = Application.StartupPath + _
                                                    "\Resources\XSL's\"

    Dim intTotalTables As Integer = 0
    ''' <summary>
    ''' Folder of the selected file without a trailing backslash, paired with strFileName (file name
    ''' only). Both are used to build the OLE DB connection string and the table name in ReadCSVFile
    ''' and the import.
    ''' </summary>
    Dim strFilePath As String
    Dim strFileName As String
    Dim aryFieldNames As String() = New String(0) {}
    Dim aryFieldValues As String() = New String(0) {}
    ''' <summary>
    ''' Filled by CheckDependencies from the destination database's main currency and shown in
    ''' DetectedLabel. It is cleared when that lookup fails.
    ''' </summary>
    Dim strCurrencySymbol As String

    ''' <summary>
    ''' Kind codes passed as a parameter to the language-element stored procedures. The integer
    ''' value of the member is what gets sent, so renumbering a member changes what the database
    ''' receives.
    ''' </summary>
    Private Enum DataTableKind As Integer
        Versions = 1
        Products = 2
        Categories = 3
        Attributes = 4
        Options = 5
        OptionGroups = 6
        Promotions = 7
        Pages = 8
        ShippingMethods = 9
        ShippingZones = 10
        Destination = 11
        CustomerGroups = 12
        Currencies = 13
        AttributeValues = 14
        PromotionStrings = 15
        News = 16
        KnowledgeBase = 17
    End Enum


    ''' <summary>
    ''' Adds one numbered row to the report list: the next row number, then source, destination,
    ''' three zero counts and a "Complete" status. The sub-items are added in column order, so they
    ''' must stay in this sequence.
    ''' </summary>
    Public Sub AddNoRecordsToReport(ByVal strDestination As String, Optional ByVal strSource As String = "----")

        ' Row number is the current count plus one, so the first row shown is 1.
        ReportsListView.Items.Add((ReportsListView.Items.Count + 1).ToString())
        ReportsListView.Items(ReportsListView.Items.Count - 1).SubItems.Add(strSource)
        ReportsListView.Items(ReportsListView.Items.Count - 1).SubItems.Add(strDestination)
        ReportsListView.Items(ReportsListView.Items.Count - 1).SubItems.Add("0")
        ReportsListView.Items(ReportsListView.Items.Count - 1).SubItems.Add("0")
        ReportsListView.Items(ReportsListView.Items.Count - 1).SubItems.Add("0")
        ReportsListView.Items(ReportsListView.Items.Count - 1).SubItems.Add("Complete")

    End Sub

    ''' <summary>
    ''' Checks the image settings, then runs the whole import synchronously on the UI thread and
    ''' shows the follow-on navigation buttons afterwards.
    ''' </summary>
    Private Sub UpdateButton_Click(sender As Object, e As EventArgs) Handles UpdateButton.Click
        ' Set to True only when the image settings fail validation. A True value ends the handler
        ' before any import work starts.
        Dim blnProceed As Boolean = False

        'Check on image settings first
        If ImportImagesCheckBox.Checked Then

            ' When images are to be imported, the destination uploads folder must already exist. A
            ' missing folder is reported through the error provider and the import does not start.
            If IO.Directory.Exists(UploadsFolderTextBox.Text) Then

                IMAGE_UPLOADS_FOLDER = UploadsFolderTextBox.Text

                ' The source folder is optional. Without it, the image names in the file are used
                ' as paths on their own.
                If Not String.IsNullOrEmpty(SourceImagesTextBox.Text) Then

                    IMAGE_SOURCE_FOLDER = SourceImagesTextBox.Text

                    ' ProcessImage concatenates this folder directly with the file name from the
                    ' row, so the separator must be present. For example, "D:\pics" plus "a.jpg"
                    ' would otherwise become "D:\picsa.jpg".
                    If Not IMAGE_SOURCE_FOLDER.EndsWith("\") Then
                        IMAGE_SOURCE_FOLDER = IMAGE_SOURCE_FOLDER & "\"
                    End If

                End If

            Else

                ' An empty box and a non-existent path get different messages, but both stop the
                ' import.
                If String.IsNullOrEmpty(UploadsFolderTextBox.Text) Then
                    ImportSettingsErrorProvider.SetError(UploadsFolderTextBox, "You must enter a destination images folder")
                Else
                    ImportSettingsErrorProvider.SetError(UploadsFolderTextBox, "The destination images folder you have entered does not" + _
                                                                " appear to be valid. Please ensure this is correctly set in" + _
                                                                " your Norlevia Admin")
                End If
                ' Marks the validation failure so the check below exits before the tab changes.
                blnProceed = True

            End If

        Else
            ' With images turned off, old validation errors are cleared. The Shared folder values
            ' are left as they were.
            ImportSettingsErrorProvider.Clear()
        End If

        ' Nothing below runs when validation failed, so no database or file work starts.
        If blnProceed Then Exit Sub

        ' Switches to the progress tab and clears the log. DoEvents lets the form repaint before
        ' the long import blocks the UI thread.
        ChangeTab("Transfer")
        DetailsTextBox.Clear()
        Application.DoEvents()
        UpdateNorleviaFromFile()

        ' These navigation buttons only become visible once the import has returned, whether it
        ' finished normally or stopped early.
        MainP2Button.Visible = True
        MainP3Button.Visible = True
        MainP4Button.Visible = True
        SummaryP3Button.Visible = True
        btnSummaryP4.Visible = True

        MessageBox.Show("The update of information in the database is now complete. If" + _
                           " you have a file specified for update of images, then this" + _
                           " will now begin. Please review the progress reports for errors" + _
                           " and warnings, then click 'Continue' when you are ready to proceed to" + _
                           " the next, optional, phase of the update.", "Image Update", _
                           MessageBoxButtons.OK, _
                           MessageBoxIcon.Information)

    End Sub

    ''' <summary>
    ''' Runs the import. It optionally re-indexes, disables the variant date trigger, then reads
    ''' every row of the selected file and resolves categories, products, attributes and versions
    ''' through name-keyed caches, copying images as it goes. Each row is wrapped in its own Try, so
    ''' a bad row is logged and counted and the loop carries on. Triggers are re-enabled and totals
    ''' logged at the end.
    ''' </summary>
    Public Sub UpdateNorleviaFromFile()

        Dim lngCategory As Long
        Dim lngProduct As Long
        Dim lngVersion As Long
        Dim intCounter As Integer
        Dim intNewOptionGroupID As Integer
        Dim blnErrorPromptShown As Boolean
        Dim blnUpdateOK As Boolean
        Dim blnVersionOK As Boolean
        Dim strRef, strImage, strVName, strCatName1, strCatDescription, strCategoryImage As String
        Dim cmdFile As OleDbCommand
        Dim sqlConn As SqlConnection
        Dim sqlConnFile As OleDbConnection
        Dim sqlConnUpdate As SqlConnection
        Dim strConnectionString As String
        Dim dicAttributes As Dictionary(Of String, Integer)
        Dim dicCategory As Dictionary(Of String, Long)
        Dim dicProduct As Dictionary(Of String, Long)
        Dim dicSupplier As Dictionary(Of String, Integer)
        Dim dicTaxRate As Dictionary(Of Double, Integer)
        Dim dateStarted As DateTime
        Dim intProductUpdateCount As Integer
        Dim intErrorCount As Integer
        Dim intWarningCount As Integer
        Dim strProductSKU As String
        Dim strProductName As String
        Dim strOtherOptions As String
        Dim strSupplier As String
        Dim drVersions As OleDbDataReader
        Dim strMessage As String
        Dim strCodeNum As String
        Dim strVersionName As String
        Dim strVersionDescription As String
        Dim strVersionImage As String
        Dim snlVPrice, snlVWeight, snlVRRP As Double
        Dim snlVStockLevel As Double
        Dim snlVTaxRate As Double
        Dim intParentCounter As Short
        Dim strOtherOptionGroups As String()
        Dim intLoopCounter As Integer

        ' The log-file link is hidden while the run is in progress and shown again at the very
        ' end.
        LogFileLinkLabel.Visible = False
        ' Logging is configured before the first LogEvent call, because LogEvent writes through
        ' DatabaseImporter.LogWriter.
        DatabaseImporter.ConfigureLogging("Start of Norlevia Update from File")

        LogEvent("" + strFileName + "" + DestinationDetails.GetDatabaseName() + "", "")

        'Get current date and time
        dateStarted = Now()
        LogEvent("Date and time now: " + CStr(dateStarted) + "", "")

        Application.DoEvents()

        'Connection to the destination database
        sqlConn = New SqlConnection(DestinationDetails.BuildConnectionString())

        ' sqlConn is created closed and shared by every helper below. Each helper opens it and
        ' closes it again, and several call Open unconditionally, so it must be closed whenever a
        ' helper is entered.
        LogEvent("Import type: " + UCase(ImportOptionsComboBox.Text) + "", Color.Green, FontStyle.Bold)
        ' Re-indexing only runs for the third import option (index 2) with a full-layout file. A
        ' failure aborts the whole import before any trigger or data change is made.
        If ImportOptionsComboBox.SelectedIndex = 2 And intNoOfColumns >= 29 Then
            Try
                CurrentTableLabel.Text = "Re-indexing"
                LogEvent("Re-indexing", "")
                DatabaseImporter.ExecuteScript(sqlConn, _
                                    "sprocAdmin_IndexDelete", _
                                    Nothing, Nothing)
                LogEvent("", "")
                Application.DoEvents()
            Catch ex As Exception
                MsgBox("Error during re-indexing: " + ex.Message)
                Exit Sub
            End Try
        End If
        Application.DoEvents()


        'Disable triggers here, so that the trigger
        'which updates date fields automatically does
        'not prevent updates to products, versions etc
        'where we specify the date. Turned back on at end.
        If Not DisableNorleviaTriggers(sqlConn) Then
            ' A failed trigger change stops the import before any rows are read. The helper has
            ' already closed the connection in its Finally block.
            Exit Sub
        End If
        Application.DoEvents()

        'Place here as used in a few procedures
        strMessage = String.Empty

        'Separate SQL connection for the direct updates
        sqlConnUpdate = New SqlConnection(DestinationDetails.BuildConnectionString())

        ' Any file name containing "xlsx" in any letter case, such as "Stock.XLSX", is opened as a
        ' workbook with a header row. Any other name is read through Excel.mdb in the same folder
        ' using the older Excel properties. This choice must match the one made in ReadCSVFile.
        If InStr(LCase(strFileName), "xlsx") <> 0 Then
            strConnectionString = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source = " + _
                    strFilePath + "\" + strFileName + ";Extended Properties=""Excel 12.0;HDR=Yes;"";"
        Else
            strConnectionString = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source = " + _
                    strFilePath + "\Excel.mdb;Extended Properties=Excel 8.0;"
        End If

        ' The file connection stays open until the reader is closed after the loop. It is separate
        ' from both SQL connections.
        sqlConnFile = New OleDbConnection(strConnectionString)
        sqlConnFile.Open()

        'Get relevant version rows
        If InStr(LCase(strFileName), "xlsx") <> 0 Then
            ' Only a sheet named Sheet1 is read from a workbook. Non-workbook files use the file
            ' name itself as the table name.
            cmdFile = New OleDbCommand("SELECT * FROM [Sheet1$];", sqlConnFile)
        Else
            cmdFile = New OleDbCommand("SELECT * FROM " + strFileName, sqlConnFile)
        End If
        drVersions = cmdFile.ExecuteReader()

        intCounter = 0
        intProductUpdateCount = 0
        intErrorCount = 0
        blnVersionOK = True
        blnUpdateOK = False
        blnErrorPromptShown = False
        ' Per-run caches keyed by name (by rate for tax). A repeated category, product, supplier,
        ' attribute or tax rate hits the database only once. String keys use the default
        ' case-sensitive comparer, so "Shoes" and "shoes" are looked up separately.
        dicCategory = New Dictionary(Of String, Long)
        dicProduct = New Dictionary(Of String, Long)
        dicTaxRate = New Dictionary(Of Double, Integer)
        dicSupplier = New Dictionary(Of String, Integer)
        dicAttributes = New Dictionary(Of String, Integer)

        'Reset counters for import events. These will
        'probably exist in the version checking part
        'of the import procedure but putting them here
        'just in case.
        intUpdatedVersions = 0
        ' These Shared totals are zeroed here so each run reports only its own additions and
        ' updates.
        intAddedVersions = 0
        intWarningCount = 0
        intAddedProducts = 0
        intAddedCategories = 0

        ' Any option other than the first allows overwriting images and updating versions that
        ' already exist. With the first option, existing versions are returned unchanged by
        ' AddUpdateVersion.
        If ImportOptionsComboBox.SelectedIndex <> 0 Then
            blnUpdateOK = True
        End If

        'Get details from version export file
        LogEvent("Import of versions from file", "")
        ExportProgressBar.Value = 0
        intCounter = 0
        Application.DoEvents()

        ' Reads the rows forward only. intCounter counts every row read, including failed ones,
        ' and is used both for progress and in row error messages.
        While drVersions.Read()


                ' Any exception for this row lands in the outer Catch below, which logs it, counts
                ' an error and moves on to the next row.
                Try
                    ' The code number must be present. A row without it throws straight to the
                    ' error handler with a missing-product message.
                    strCodeNum = CStr(FixNullFromDB(drVersions("Display")))

                    If IsValidName(strCodeNum) Then

                        ' Full layout (29 or more columns) builds the whole category, product and
                        ' version chain. Narrower files take the branch below that only touches
                        ' the date or weight of existing variants.
                        If intNoOfColumns >= 29 Then

                            strVersionName = CStr(FixNullFromDB(drVersions("")))
                            strVersionDescription = CStr(FixNullFromDB(drVersions("")))
                            strVersionImage = CStr(FixNullFromDB(drVersions("")))
                            ' CDbl turns an empty cell into 0, because FixNullFromDB returns
                            ' Nothing for DBNull. Text that is not a number throws and fails the
                            ' row.
                            snlVPrice = CDbl(FixNullFromDB(drVersions("Price")))
                            snlVWeight = CDbl(FixNullFromDB(drVersions("Weight")))
                            snlVStockLevel = CDbl(FixNullFromDB(drVersions("StockLevel")))
                            snlVRRP = CDbl(FixNullFromDB(drVersions("RRP")))
                            snlVTaxRate = CDbl(FixNullFromDB(drVersions("TaxRate")))
                            strVName = CStr(FixNullFromDB(drVersions("VersionName")))
                            ' Both IDs are reset for each row, so a row without a version name
                            ' cannot reuse IDs from the previous row and ends in the
                            ' category/product exception below.
                            lngCategory = 0
                            lngProduct = 0

                            ' The version name doubles as the base category name. The whole
                            ' category and product chain is only resolved when it is present.
                            If IsValidName(strVName) Then

                                'Category Details
                                'Check for category (and add if necessary
                                'Update category dictionary with this category
                                strRef = CStr(FixNullFromDB(drVersions("CatNestCode")))
                                ' ProductImage is used as the image for this base category, copied
                                ' without overwrite.
                                strImage = CStr(FixNullFromDB(drVersions("ProductImage")))
                                ' The base category is looked up, or created with parent "0",
                                ' using CatNestCode as its description. Its ID becomes the
                                ' starting parent for the nested levels below.
                                lngCategory = RetrieveOrAddCATID(strVName, _
                                                                strRef, _
                                                                sqlConn, _
                                                                "0", _
                                                                dicCategory, _
                                                                strMessage)

                                'If user wants to import images, and there's an
                                'image specified and there's a category ID
                                If lngCategory > 0 And ImportImagesCheckBox.Checked And IsValidName(strImage) Then
                                    ' The category image goes into a folder named after the
                                    ' category ID. Because of the overwrite flag left at False, an
                                    ' existing file there is left as it is.
                                    ProcessImage(strImage, lngCategory, "Category")
                                End If

                                '-------------------------------------------
                                'PARENT CATEGORY(S)
                                '-------------------------------------------
                                'All parents must exist before children are
                                'added, so make sure by doing parent categories
                                'now, if they don't exist
                                For intParentCounter = 4 To 1 Step -1

                                    'Load the current parent from the row
                                    strCatName1 = CStr(FixNullFromDB(drVersions("CatName" + CStr(intParentCounter) + "1")))
                                    strCatDescription = CStr(FixNullFromDB(drVersions("CatName" + CStr(intParentCounter) + "")))
                                    strCategoryImage = CStr(FixNullFromDB(drVersions("CatName" + CStr(intParentCounter) + "")))

                                    ' Levels run from 4 down to 1, and each filled level becomes
                                    ' the child of the one resolved before it. For example, base
                                    ' category 10, CatName41 "A" and CatName11 "C" with levels 3
                                    ' and 2 empty gives A under 10, then C under A, and the
                                    ' product is linked to C. A name already cached or found in
                                    ' the database keeps its existing ID, and the parent passed is
                                    ' ignored.
                                    If IsValidName(strCatName1) Then

                                        'Check if category exists, if not add it
                                        lngCategory = RetrieveOrAddCATID(strCatName1, _
                                                                        strCatDescription, _
                                                                        sqlConn, _
                                                                        lngCategory.ToString(), _
                                                                        dicCategory, _
                                                                        strMessage)

                                        ' A failed add returns 0, which leaves the remaining
                                        ' levels created under parent "0" and stops the product
                                        ' step below.
                                        If lngCategory > 0 AndAlso ImportImagesCheckBox.Checked _
                                            AndAlso IsValidName(strCategoryImage) Then
                                            ProcessImage(strCategoryImage, lngCategory, "Category", blnUpdateOK)
                                        End If

                                    End If

                                Next

                                ' The product is only resolved when it has a name and the category
                                ' chain produced a valid ID.
                                strProductName = CStr(FixNullFromDB(drVersions("ProductName")))
                                If IsValidName(strProductName) AndAlso lngCategory > 0 Then

                                    ' ProdSKU is passed to the product lookup as the description,
                                    ' and ProductOtherOptions as the strapline.
                                    strProductSKU = CStr(FixNullFromDB(drVersions("ProdSKU")))

                                    'Re-arrange option groups from combined string.
                                    'Separator is ;#
                                    strOtherOptionGroups = Nothing
                                    ' A blank cell leaves strOtherOptionGroups as Nothing, which
                                    ' skips the option-image loop.
                                    If Not String.IsNullOrEmpty(CStr(FixNullFromDB(drVersions("ProductOtherOptionsGroups")))) Then
                                        ' ";#" separates the entries, so "front.jpg;#back.jpg"
                                        ' gives two image names.
                                        strOtherOptionGroups = Split(CStr(FixNullFromDB(drVersions("ProductOtherOptionsGroups"))), ";#")
                                    End If

                                    strOtherOptions = CStr(FixNullFromDB(drVersions("ProductOtherOptions")))
                                    ' The supplier text is cached by name inside
                                    ' RetrieveOrAddPRODID and only looked up when a new product
                                    ' has to be created.
                                    strSupplier = CStr(FixNullFromDB(drVersions("")))

                                    'Create/Retrieve product ID
                                    lngProduct = RetrieveOrAddPRODID(strProductName, _
                                                                        strProductSKU, _
                                                                        strOtherOptions, _
                                                                        strSupplier, _
                                                                        "", _
                                                                        sqlConn, _
                                                                        lngCategory.ToString(), _
                                                                        dicProduct, _
                                                                        dicSupplier, _
                                                                        strMessage)

                                    ' A product ID of 0 means the lookup or add failed. Option
                                    ' images and attribute values are then skipped, and the row
                                    ' later throws.
                                    If lngProduct > 0 Then

                                        'Add Image to Product, if we have the go ahead
                                        If ImportImagesCheckBox.Checked AndAlso Not strOtherOptionGroups Is Nothing Then
                                            ' Each entry is treated as an image file and copied
                                            ' into the product's folder with a two-digit order
                                            ' prefix from its position. The first entry gets "01",
                                            ' the second "02".
                                            For intLoopCounter = 0 To strOtherOptionGroups.Length - 1

                                                If IsValidName(strOtherOptionGroups(intLoopCounter)) Then

                                                    'Option group name IS THE IMAGE FILE NAME at this point.
                                                    ProcessImage(strOtherOptionGroups(intLoopCounter), _
                                                                 lngProduct, _
                                                                 "Option", _
                                                                 blnUpdateOK, _
                                                                 0, _
                                                                 Format(intLoopCounter + 1, "00"))

                                                End If

                                            Next
                                        End If

                                        'Extra columns hold option group name/value pairs
                                        'separated with a semicolon
                                        If drVersions.FieldCount > 29 Then
                                            ' The first failure in these columns (a missing column
                                            ' name, or an attribute ID above 255 in CByte) ends
                                            ' the option groups for this row only. It is counted
                                            ' as an error while the version step still goes ahead.
                                            Try
                                                Dim intGroupOptionsCount As Integer = drVersions.FieldCount - 29
                                                Dim intOptionGroupItemCounter As Integer
                                                Dim strOptionGroupName As String
                                                Dim strOptionGroupNameSplit As String()
                                                For intOptionGroupItemCounter = 1 To intGroupOptionsCount

                                                    strOptionGroupName = CStr(FixNullFromDB(drVersions("OptionGroupName" + CStr(intOptionGroupItemCounter))))

                                                    If IsValidName(strOptionGroupName) Then
                                                        ' Each cell must hold exactly one semicolon.
                                                        ' "Colour;Red" gives attribute "Colour" with value
                                                        ' "Red", while "A;B;C" or a cell with no semicolon
                                                        ' is skipped without a log entry.
                                                        strOptionGroupNameSplit = Split(strOptionGroupName, ";")

                                                        If UBound(strOptionGroupNameSplit) = 1 Then
                                                            'Check if attributes exists, if not add it
                                                            intNewOptionGroupID = CInt(RetrieveOrAddAttributeID(strOptionGroupNameSplit(0), _
                                                                                                           sqlConn, _
                                                                                                           dicAttributes, _
                                                                                                           strMessage))

                                                            ' An attribute ID of 0 means it could not be found
                                                            ' or created, so no value is added.
                                                            If intNewOptionGroupID > 0 Then
                                                                ' The new value ID returned here is not used.
                                                                ' Failures are logged inside the helper and do not
                                                                ' count toward this row's errors.
                                                                _AddAttributeValue(CInt(lngProduct), CByte(intNewOptionGroupID), strOptionGroupNameSplit(1), sqlConn)
                                                            End If

                                                        End If
                                                    End If

                                                Next

                                            Catch attrex As Exception
                                                ' intCounter is zero-based here, so the first data
                                                ' row is reported as row 0.
                                                LogEvent("Error, option group import at row " + CStr(intCounter) + ": " + attrex.Message, Color.Red, FontStyle.Regular)
                                                intErrorCount = intErrorCount + 1
                                            End Try
                                        End If

                                    End If

                                End If

                            End If

                            ' Both IDs must be valid for the version step. Otherwise the row is
                            ' reported as a category/product problem through the outer handler.
                            If lngCategory > 0 And lngProduct > 0 Then

                                'Add this version
                                lngVersion = AddUpdateVersion(strVersionName, _
                                                              strVersionDescription, _
                                                              strCodeNum, _
                                                              lngProduct, _
                                                              snlVPrice, _
                                                              snlVStockLevel, _
                                                              snlVWeight, _
                                                              snlVRRP, _
                                                              snlVTaxRate, _
                                                              sqlConn, _
                                                              dicTaxRate, _
                                                              strMessage, _
                                                              ImportOptionsComboBox.SelectedIndex)


                                ' AddUpdateVersion returns 0 only when its add or update failed
                                ' after logging. That case is counted as a warning rather than an
                                ' error.
                                If lngVersion > 0 Then

                                    ' Version images go into a folder for the product and then the
                                    ' version. They overwrite existing files when the import
                                    ' option allows updates.
                                    If ImportImagesCheckBox.Checked AndAlso IsValidName(strVersionImage) Then
                                        ProcessImage(strVersionImage, _
                                                     lngVersion, _
                                                     "", blnUpdateOK, lngProduct)
                                    End If

                                    ' Counts a successful version add, update or unchanged
                                    ' existing version.
                                    intProductUpdateCount = intProductUpdateCount + 1

                                Else

                                    intWarningCount = intWarningCount + 1

                                End If

                            Else

                                Throw New Exception("Problem with Category/Product data at row " + CStr(intCounter))

                            End If

                        Else

                            'Special: if we're in update mode, may just want to update date
                            'Save here and update if worked
                            Dim blnGoodDate As Boolean = False

                            ' The second column is read through the name Price. A missing column
                            ' or a value that is not numeric leaves blnGoodDate False and falls
                            ' through to the weight update. An empty cell converts to 0 and takes
                            ' the date path.
                            Try
                                snlVPrice = CDbl(FixNullFromDB(drVersions("Price")))
                                blnGoodDate = True
                            Catch ex As Exception
                                blnGoodDate = False
                            End Try

                            'Is this is an update mode and we have a date?
                            If blnGoodDate Then
                                'Just change date
                                Dim cmd As New SqlCommand
                                ' Narrow-file updates go through the separate update connection,
                                ' so they never touch the open or closed state of sqlConn.
                                cmd.Connection = sqlConnUpdate
                                cmd.CommandText = "UPDATE tblNorleviaVariants " + _
                                                "SET dateDateModified = @Value " + _
                                                "WHERE nvrVariantCodeNumber = @CodeNumber"
                                ' The numeric value from the Price column is written, as text,
                                ' into the variant's modified-date column. The variant is matched
                                ' by the trimmed code number.
                                cmd.Parameters.AddWithValue("@Value", Trim(CStr(snlVPrice)))
                                cmd.Parameters.AddWithValue("@CodeNumber", Trim(strCodeNum))
                                If cmd.Connection.State = ConnectionState.Closed Then cmd.Connection.Open()

                                ' Only an update that hits exactly one variant is counted as an
                                ' updated version. Zero or several matches go uncounted.
                                If cmd.ExecuteNonQuery() = 1 Then
                                    intUpdatedVersions = intUpdatedVersions + 1
                                End If

                                If cmd.Connection.State = ConnectionState.Open Then
                                    cmd.Connection.Close()
                                End If

                                cmd = Nothing

                                ' The row counter rises even when no variant matched.
                                intProductUpdateCount = intProductUpdateCount + 1

                            Else

                                'Just change other things
                                Try
                                    ' Fallback for a non-numeric or missing Price column: the
                                    ' Weight column is written to the matching variant's weight.
                                    snlVWeight = CDbl(FixNullFromDB(drVersions("Weight")))

                                    ' Built the same way as the date update, but writes the weight
                                    ' value instead.
                                    Dim cmd As New SqlCommand
                                    cmd.Connection = sqlConnUpdate
                                    cmd.CommandText = "UPDATE tblNorleviaVariants " + _
                                                    "SET fltWeight = @Value " + _
                                                    "WHERE nvrVariantCodeNumber = @CodeNumber"
                                    cmd.Parameters.AddWithValue("@Value", Trim(CStr(snlVWeight)))
                                    cmd.Parameters.AddWithValue("@CodeNumber", Trim(strCodeNum))
                                    If cmd.Connection.State = ConnectionState.Closed Then cmd.Connection.Open()

                                    If cmd.ExecuteNonQuery() = 1 Then
                                        intUpdatedVersions = intUpdatedVersions + 1
                                    End If

                                    If cmd.Connection.State = ConnectionState.Open Then
                                        cmd.Connection.Close()
                                    End If

                                    cmd = Nothing

                                    intProductUpdateCount = intProductUpdateCount + 1
                                Catch nopriceex As Exception
                                    ' Any failure here is turned into a generic message and
                                    ' rethrown to the row handler, which logs it and counts an
                                    ' error.
                                    Throw New Exception("Bad update information at row ")
                                End Try
                            End If

                        End If

                    Else

                        ' Rows without a code number are not processed further.
                        Throw New Exception("Missing product name at row " + CStr(intCounter))

                    End If

                Catch ex As Exception

                    ' Every exception in the row ends up here. Logging it and counting it lets the
                    ' loop continue with the next row.
                    LogEvent("Error, Version import: " + ex.Message + "", Color.Red, FontStyle.Regular)
                    intErrorCount = intErrorCount + 1
                    blnVersionOK = False

                End Try


            ' The counter advances for every row, failed or not, so progress always reflects rows
            ' read.
            intCounter = intCounter + 1

            ' The bar's maximum was set from the row count when the file was picked. Clamping
            ' stops a larger file from setting a value above the maximum, which would throw.
            If intCounter > ExportProgressBar.Maximum Then
                ExportProgressBar.Value = ExportProgressBar.Maximum
            Else
                ExportProgressBar.Value = intCounter
            End If

            ' Lets the UI repaint and respond between rows, since the loop runs on the UI thread.
            Application.DoEvents()

            ' The prompt appears once, when the error count first goes past 100 (at 101 errors).
            ' It is not shown again for the rest of the run.
            If intErrorCount > 100 And Not blnErrorPromptShown Then
                blnErrorPromptShown = True
                ' Answering No leaves the loop. The file is still closed and the triggers
                ' re-enabled below, because Exit While falls through to that cleanup.
                If MessageBox.Show("The number of errors have exceeded 100. Continuing may mean the entire file will not be processed. Do you want to continue?", _
                                "Errors", MessageBoxButtons.YesNo, _
                                MessageBoxIcon.Error) = Windows.Forms.DialogResult.No Then
                    LogEvent("Update terminated by user", Color.Red, FontStyle.Bold)
                    ExportProgressBar.Value = ExportProgressBar.Maximum 'stops the form thinking it's still working if closed
                    ' Leaves the row loop but not the method, so the cleanup below still runs.
                    Exit While
                End If
            End If

        End While

        'Close file
        drVersions.Close()
        ' The reader is closed before its connection.
        sqlConnFile.Close()

        ' Totals for this run, including rows that only had a date or weight changed.
        LogEvent("" + CStr(intProductUpdateCount) + " Products/Variants were updated", "")

        ' The error total is only written when at least one row failed.
        If intErrorCount > 0 Then
            LogEvent("" + CStr(intErrorCount) + "", Color.Red, FontStyle.Regular)
        End If

        LogEvent("Import Results", Color.Black, FontStyle.Bold)
        LogEvent("" + CStr(intAddedCategories) + " categories added.", Color.Green, FontStyle.Regular)
        LogEvent("" + CStr(intAddedProducts) + " products added.", Color.Green, FontStyle.Regular)
        LogEvent("" + CStr(intAddedVersions) + " versions added.", Color.Green, FontStyle.Regular)
        LogEvent("" + CStr(intUpdatedVersions) + " versions updated.", Color.Green, FontStyle.Regular)

        DetailsTextBox.ScrollToCaret()
        Application.DoEvents()

        'Re-enable triggers
        EnableNorleviaTriggers(sqlConn)
        ' The trigger is re-enabled after every run that got past the disable step, including runs
        ' the user stopped. Failures are only logged by the helper.
        Application.DoEvents()
        CurrentTableLabel.Text = String.Empty

        ' Elapsed time is whole seconds divided by 60 and rounded to two places. For example, 150
        ' seconds is logged as 2.5 minutes.
        LogEvent("Database Update Complete: " + CStr(Now()) + _
                vbCrLf + "Time Taken: " + _
                CStr(Math.Round(DateDiff(DateInterval.Second, dateStarted, Now()) / 60, 2)) + " minutes", "")

        ' The log-file link is offered again once the run has finished.
        TotalTablesTextBox.Text = CStr(intTotalTables)
        LogFileLinkLabel.Visible = True

    End Sub

    ''' <summary>
    ''' Add attribute/option group name (as old attr name/value field pairing)
    ''' May be used by versions from old system (a few years old)
    ''' </summary>
    ''' <param name="strName">String containing the name for this option</param>
    ''' <param name="numCounter">Integer containing position in count (inc parent)</param>
    ''' <remarks></remarks>
    Public Sub AddAttributeName(ByRef strName As String, ByVal numCounter As Integer)

        'Check if we're over 11, which is maximum depth,
        'if we are then just exit
        If numCounter > 11 Then Exit Sub

        'String counter tells us how many headers we have
        'by the number of forward slashes at the start of
        'the new name we're adding
        Dim strDirection As String() = New String(10) {"", "/", "//", _
                                                        "///", "////", _
                                                        "/////", "//////", _
                                                        "///////", "////////", _
                                                        "/////////", "//////////"}

        'Add the new name to the old name
        strName = strDirection(numCounter - 1) + ";" + strName

    End Sub

    ''' <summary>
    ''' Try to disable triggers on Norlevia tables, to allow
    ''' the triggers which automatically change date fields
    ''' on row update to be tuned off for the duration of the
    ''' import. Returns false if problem
    ''' </summary>
    ''' <param name="connSQL">SQL Connection</param>
    ''' <remarks></remarks>
    Public Shared Function DisableNorleviaTriggers(ByVal connSQL As SqlConnection) As Boolean

        ' The Object_ID guard makes the statement do nothing when the trigger does not exist. In
        ' that case the method still returns True.
        Dim cmd As New SqlCommand("IF Object_ID('tblNorleviaVariants_SetDBUpdateValue') IS NOT NULL " + _
                                  "ALTER TABLE tblNorleviaVariants DISABLE TRIGGER tblNorleviaVariants_SetDBUpdateValue ", connSQL)

        ' Returns True on success and False when the statement fails. The caller aborts the import
        ' on False.
        Try
            LogEvent("Attempting to disable update triggers on Norlevia tables...", "")

            ' The connection is opened only if closed, so an already open connection is reused.
            If connSQL.State = ConnectionState.Closed Then connSQL.Open()

            ' Disables the date trigger on the variants table for the rest of the import.
            cmd.ExecuteNonQuery()

            LogEvent("Successful change to version", "")

            ' Returning from inside the Try still runs the Finally, so the connection is closed
            ' before the caller continues.
            Return True

        Catch ex As Exception
            ' The failure is logged but not raised. The caller sees it only through the False
            ' result.
            LogEvent("Error removing triggers, method DisableNorleviaTriggers: " + ex.Message _
                     + vbCrLf + "Type: Report", "")
            Return False
        Finally
            ' The connection always leaves this method closed. Later helpers call Open without
            ' checking, and would throw on an open connection.
            If connSQL.State = ConnectionState.Open Then
                connSQL.Close()
            End If
        End Try

    End Function

    ''' <summary>
    ''' Turn triggers back on after update
    ''' </summary>
    ''' <param name="connSQL">SQL Connection</param>
    ''' <remarks></remarks>
    Public Shared Sub EnableNorleviaTriggers(ByVal connSQL As SqlConnection)

        ' The command is first built with the disable text and its CommandText is replaced before
        ' execution, so only the ENABLE statement is ever run.
        Dim cmd As New SqlCommand("IF Object_ID('tblNorleviaVariants_SetDBUpdateValue') IS NOT NULL " + _
                                  "ALTER TABLE tblNorleviaVariants DISABLE TRIGGER tblNorleviaVariants_SetDBUpdateValue ", connSQL)

        ' Errors are logged and swallowed, so the import's closing steps always continue.
        Try
            LogEvent("Re-enabling triggers on Norlevia variant table...", "")

            cmd.CommandText = "IF Object_ID('tblNorleviaVariants_SetDBUpdateValue') IS NOT NULL " + _
                                  "ALTER TABLE tblNorleviaVariants ENABLE TRIGGER tblNorleviaVariants_SetDBUpdateValue "

            ' Opens the shared connection only when it is closed.
            If connSQL.State = ConnectionState.Closed Then connSQL.Open()

            cmd.ExecuteNonQuery()

            LogEvent("Successful change to version", "")

        Catch ex As Exception
            ' Nothing is returned, so the caller cannot tell whether the trigger was re-enabled
            ' other than from the log.
            LogEvent("Error re-enabling triggers, method EnableNorleviaTriggers: " + ex.Message, "")

        Finally
            ' Leaves the shared connection closed, matching the state the other helpers expect.
            If connSQL.State = ConnectionState.Open Then
                connSQL.Close()
            End If

        End Try

    End Sub

    ''' <summary>
    ''' Item selected in error list
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ErrorsListBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ErrorsListBox.SelectedIndexChanged
        ' Shows the full text of the chosen entry in the larger box.
        ErrorsTextBox.Text = ErrorsListBox.SelectedItem.ToString()
    End Sub

    ''' <summary>
    ''' Check the destination database when its connection details change
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub CheckDependencies() Handles DestinationDetails.ConnectionChanged

        ' Runs whenever the destination connection changes. It reads the main currency symbol as a
        ' check that the database can be reached and has the expected tables.
        Dim cmd As SqlCommand
        ' A fresh connection is used, so the import's connections are not affected.
        Dim sqlConn As New SqlConnection(DestinationDetails.BuildConnectionString())
        cmd = New SqlCommand("SELECT nvrCurrencySymbol FROM tblNorleviaCurrencies WHERE bitMainCurrency = 1", sqlConn)

        Try
            cmd.Connection.Open()
            ' Takes the symbol from the first matching row. DBNull is passed through FixNullFromDB
            ' before conversion.
            strCurrencySymbol = CStr(FixNullFromDB(cmd.ExecuteScalar()))
            ' The update and image controls are only enabled here, after a successful lookup. A
            ' failed lookup leaves them as they were.
            UpdateButton.Enabled = True
            UpdateButton.Enabled = True
            ImportImagesCheckBox.Enabled = True
        Catch ex As Exception
            MsgBox("" + ex.Message, _
                    MsgBoxStyle.Exclamation, _
                    "")
            ' On any failure the symbol is cleared, so the label below shows nothing after its
            ' prefix.
            strCurrencySymbol = String.Empty
        Finally
            ' Closes the check connection whether the query worked or not.
            If cmd.Connection.State = ConnectionState.Open Then
                cmd.Connection.Close()
            End If
        End Try

        DetectedLabel.Text = "" + strCurrencySymbol
        ' Every connection change resets the import option to the first entry, the mode that
        ' leaves existing versions unchanged.
        ImportOptionsComboBox.SelectedIndex = 0
        ImportImagesCheckBox.Focus()

    End Sub


    ''' <summary>
    ''' Change the tab to the appropriate page for user input etc
    ''' </summary>
    ''' <param name="strTab"></param>
    ''' <remarks></remarks>
    Public Sub ChangeTab(ByVal strTab As String)
        ' Unknown tab names match no case and leave the current tab selected.
        Select Case strTab
            Case "Report"
                MainTabControl.SelectedTab = ReportTab
            Case "Transfer"
                MainTabControl.SelectedTab = TransferTab
            Case "Errors"
                MainTabControl.SelectedTab = ErrorsTab
            Case "Input Fields"
                MainTabControl.SelectedTab = tbMain
        End Select
    End Sub

    Private Sub frmDataFileUpdate_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Fixes the tab control's top at 50 and the form's height at 630 when the form loads.
        Me.MainTabControl.Location = New Point(Me.MainTabControl.Location.X, 50)
        Me.Height = 630
    End Sub

    ''' <summary>
    ''' Both error buttons share one handler that shows the errors tab.
    ''' </summary>
    Private Sub ErrorsButtons_Click(sender As Object, e As EventArgs) Handles ErrorsP4Button.Click, ErrorsP2Button.Click
        ChangeTab("Errors")
    End Sub

    ''' <summary>
    ''' Back to the input page, clearing the selected file
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub MainButtons_Click(sender As Object, e As EventArgs) Handles MainP4Button.Click, MainP3Button.Click, MainP2Button.Click
        ' Clears the file display and disables the later steps and image import, so the user must
        ' pick a file again before updating.
        FileDetailsLabel.Text = String.Empty
        txtDataFile.Text = String.Empty
        DestinationGroupBox.Enabled = False
        ImagesGroupBox.Enabled = False
        ImportImagesCheckBox.Checked = False
        UpdateButton.Enabled = False
        ChangeTab("Input Fields")
    End Sub

    ''' <summary>
    ''' Both report buttons share one handler that shows the report tab.
    ''' </summary>
    Private Sub ReportButtons_Click(sender As Object, e As EventArgs) Handles btnReportP3.Click, ReportP2Button.Click
        ChangeTab("Report")
    End Sub

    ''' <summary>
    ''' Both summary buttons return to the progress tab.
    ''' </summary>
    Private Sub SummaryButtons_Click(sender As Object, e As EventArgs) Handles btnSummaryP4.Click, SummaryP3Button.Click
        ChangeTab("Transfer")
    End Sub

    ''' <summary>
    ''' Lets the user pick a data file, counts its rows and columns, and enables the destination
    ''' step only for a layout the import understands.
    ''' </summary>
    Private Sub SelectFileButton_Click(sender As Object, e As EventArgs) Handles SelectFileButton.Click
        Dim dlgSelect As New OpenFileDialog()
        Dim ex As Exception
        With dlgSelect
            .Title = "Select File"
            .InitialDirectory = Application.StartupPath
            ' One filter entry covers workbook and database extensions together.
            .Filter = "Excel (*.xlsx; *.xls; *.mdb)|*.xlsx; *.xls; *.mdb"
            .FilterIndex = 2
            .RestoreDirectory = True
        End With
        ' Nothing changes when the dialog is cancelled.
        If dlgSelect.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Try
                ' The column count is reset first, so a read failure leaves it at 0 rather than a
                ' stale value.
                intNoOfColumns = 0
                ' Keeps everything before the last backslash. "C:\data\stock.xlsx" gives
                ' "C:\data".
                strFilePath = Strings.Left(dlgSelect.FileName, dlgSelect.FileName.LastIndexOf("\"))
                ' SafeFileName is the name without its folder, for example "stock.xlsx". It is
                ' used later as the sheet-or-table source.
                strFileName = dlgSelect.SafeFileName
                ' ReadCSVFile also sets the progress bar maximum to the row count, which the
                ' import loop relies on.
                FileDetailsLabel.Text = CStr(ReadCSVFile(strFilePath, strFileName, intNoOfColumns)) + " rows in file"
                ' 29 or more columns is the full layout that the import reads row by row.
                If intNoOfColumns >= 29 Then
                    FileDetailsLabel.ForeColor = Color.Green
                    FileDetailsLabel.Text += ", " + CStr(intNoOfColumns) + " columns in file"
                    txtDataFile.Text = dlgSelect.FileName
                    DestinationGroupBox.Enabled = True
                Else
                    ' A two-column file is accepted and handled by the narrow date/weight branch
                    ' of the import.
                    If intNoOfColumns = 2 Then
                        FileDetailsLabel.ForeColor = Color.Green
                        FileDetailsLabel.Text += vbCrLf + _
                                               "Post version 4.5.4: " + _
                                               "Used for image update, only"
                        txtDataFile.Text = dlgSelect.FileName
                        DestinationGroupBox.Enabled = True
                    Else
                        ' Any other count is rejected. The destination step stays disabled, though
                        ' strFileName already holds the new name.
                        FileDetailsLabel.ForeColor = Color.Red
                        FileDetailsLabel.Text += ", " + CStr(intNoOfColumns) + _
                                               " columns in file. Old table " + _
                                               "structure. Not compatible."
                    End If

                End If
            Catch ex
                ' A file that cannot be opened or read resets the selection state and disables the
                ' update so an old file is not imported by mistake.
                intNoOfColumns = 0
                FileDetailsLabel.Text = String.Empty
                txtDataFile.Text = String.Empty
                DestinationGroupBox.Enabled = False
                UpdateButton.Enabled = False
                MessageBox.Show("The selected file could not be read: " + ex.Message, "Select File", _
                                MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Creates one category in a single transaction: the stored procedure insert with an output ID,
    ''' its language entries, then its parent hierarchy. Any failure rolls back all three and
    ''' returns 0. The connection must be closed on entry.
    ''' </summary>
    Private Shared Function AddCategory(ByVal strName As String, ByVal strDescription As String, ByVal strParentList As String,
                                        ByVal blnLive As Boolean, ByVal chrProductDisplay As Char, ByVal chrSubCatDisplay As Char,
                                        ByVal strOrderProductsBy As String, ByVal chrProductsSortDirection As Char,
                                        ByVal strOrderCategoriesBy As String, ByVal chrCategoriesSortDirection As Char,
                                        ByVal intCustomerGroupID As Integer, ByVal sqlConn As SqlConnection,
                                        ByRef strMessage As String) As Long

        ' CreateCommand ties the command to the shared connection, which is opened further down.
        Dim cmd As SqlCommand
        Dim lngNewID As Long = 0
        cmd = sqlConn.CreateCommand()
        cmd.CommandText = ""
        ' Starts as Nothing so the Catch can tell whether a transaction was begun before rolling
        ' back.
        Dim tranAdd As SqlTransaction = Nothing
        cmd.CommandType = CommandType.StoredProcedure

        Dim tblElements As DataTable
        Dim drElement As DataRow
        Try
            ' The first parameter is the output that receives the new category ID after execution.
            cmd.Parameters.AddWithValue("", lngNewID).Direction = ParameterDirection.Output
            cmd.Parameters.AddWithValue("", blnLive)
            cmd.Parameters.AddWithValue("", chrProductDisplay)
            cmd.Parameters.AddWithValue("", chrSubCatDisplay)
            cmd.Parameters.AddWithValue("", strOrderProductsBy)
            cmd.Parameters.AddWithValue("", chrProductsSortDirection)
            cmd.Parameters.AddWithValue("", FixNullToDB(intCustomerGroupID, "i"c))
            cmd.Parameters.AddWithValue("", FixNullToDB(strOrderCategoriesBy, "s"c))
            cmd.Parameters.AddWithValue("", chrCategoriesSortDirection)

            ' Opened unconditionally. A connection left open by an earlier step would make this
            ' throw, which lands in the Catch and returns 0.
            sqlConn.Open()
            ' Every command in this method and in the two helpers it calls runs inside this
            ' transaction.
            tranAdd = sqlConn.BeginTransaction()
            cmd.Transaction = tranAdd
            cmd.ExecuteNonQuery()

            ' A missing output ID is treated as a failure and rolls the insert back.
            If cmd.Parameters("").Value Is Nothing OrElse cmd.Parameters("").Value Is DBNull.Value Then
                Throw New ApplicationException("")
            End If

            lngNewID = CLng(FixNullFromDB(cmd.Parameters("").Value))

            ' Three entries are built, each with a leading 1, the text and a number telling them
            ' apart: 1 for the name, 2 for the description and 3 for an empty entry.
            tblElements = New DataTable()
            With tblElements
                .Columns.Add(New DataColumn("", Type.GetType("")))
                .Columns.Add(New DataColumn("", Type.GetType("")))
                .Columns.Add(New DataColumn("", Type.GetType("")))

                drElement = .NewRow()
                drElement("") = 1
                drElement("") = strName
                drElement("") = 1
                .Rows.Add(drElement)

                drElement = tblElements.NewRow()
                drElement("") = 1
                drElement("") = strDescription
                drElement("") = 2
                .Rows.Add(drElement)

                drElement = .NewRow()
                drElement("") = 1
                drElement("") = String.Empty
                drElement("") = 3
                .Rows.Add(drElement)
            End With

            ' Passes the same connection and transaction, so a failed language entry undoes the
            ' category insert.
            If Not AddLanguageElements(tblElements, DataTableKind.Categories, lngNewID, sqlConn, tranAdd) Then
                Throw New ApplicationException("")
            End If

            ' The parent list here is the ID string the caller passed, for example "0" for a base
            ' category or "10" for a child of category 10.
            If Not AddCategoryHierarchy(CInt(lngNewID), strParentList, sqlConn, tranAdd) Then
                Throw New ApplicationException("")
            End If

            ' Commits only after the insert, language entries and hierarchy have all succeeded.
            tranAdd.Commit()
            sqlConn.Close()
            strMessage = ""
            ' The added-categories total is only raised after a successful commit.
            intAddedCategories = intAddedCategories + 1
            Return lngNewID

        Catch ex As Exception
            ' Failures are logged with the category name, rolled back, and reported to the caller
            ' as ID 0.
            LogEvent("" + strName + "" + ex.Message + "", Color.Red, FontStyle.Regular)
            If tranAdd IsNot Nothing Then
                tranAdd.Rollback()
            End If
            ' The caller caches this 0 against the name, so the same category is not tried again
            ' during the run.
            Return 0
        Finally
            ' Leaves the shared connection closed for the next helper.
            If sqlConn.State = ConnectionState.Open Then
                sqlConn.Close()
                tranAdd.Dispose()
            End If
        End Try

    End Function

    ''' <summary>
    ''' Creates one product in a single transaction: an insert with an output ID, four language
    ''' entries, then links to the category list. Any failure rolls back and returns 0. The
    ''' connection must be closed on entry.
    ''' </summary>
    Private Shared Function AddProduct(ByVal strName As String, ByVal strDescription As String, ByVal strStrapline As String,
                                       ByVal strParentList As String, ByVal blnLive As Boolean, ByVal bytVersionDisplay As Byte,
                                       ByVal strOrderVersionsBy As String, ByVal chrUnused As Char, ByVal chrReviews As Char,
                                       ByVal chrSortDirection As Char, ByVal intSupplierID As Integer, ByVal chrProductType As Char,
                                       ByVal intCustomerGroupID As Integer, ByVal sqlConn As SqlConnection,
                                       ByRef strMessage As String) As Long

        Dim cmd As SqlCommand
        Dim lngNewID As Long = 0
        cmd = sqlConn.CreateCommand()
        cmd.CommandText = ""
        Dim tranAdd As SqlTransaction = Nothing
        cmd.CommandType = CommandType.StoredProcedure

        Dim tblElements As DataTable
        Dim drElement As DataRow
        Try
            ' The first parameter receives the new product ID. Now is passed as the last
            ' parameter.
            cmd.Parameters.AddWithValue("", lngNewID).Direction = ParameterDirection.Output
            cmd.Parameters.AddWithValue("", blnLive)
            cmd.Parameters.AddWithValue("", bytVersionDisplay)
            cmd.Parameters.AddWithValue("", strOrderVersionsBy)
            cmd.Parameters.AddWithValue("", "")
            cmd.Parameters.AddWithValue("", chrSortDirection)
            cmd.Parameters.AddWithValue("", chrReviews)
            cmd.Parameters.AddWithValue("", FixNullToDB(intSupplierID, "i"c))
            cmd.Parameters.AddWithValue("", chrProductType)
            cmd.Parameters.AddWithValue("", FixNullToDB(intCustomerGroupID, "i"c))
            cmd.Parameters.AddWithValue("", Now)

            ' Opened unconditionally, so the connection must be closed when this is called.
            sqlConn.Open()
            tranAdd = sqlConn.BeginTransaction()
            cmd.Transaction = tranAdd
            cmd.ExecuteNonQuery()

            If cmd.Parameters("").Value Is Nothing OrElse cmd.Parameters("").Value Is DBNull.Value Then
                Throw New ApplicationException("")
            End If

            lngNewID = CLng(cmd.Parameters("").Value)

            tblElements = New DataTable()
            With tblElements
                .Columns.Add(New DataColumn("", Type.GetType("")))
                .Columns.Add(New DataColumn("", Type.GetType("")))
                .Columns.Add(New DataColumn("", Type.GetType("")))

                drElement = .NewRow()
                drElement("") = 1
                drElement("") = strName
                drElement("") = 1
                .Rows.Add(drElement)

                drElement = .NewRow()
                drElement("") = 1
                drElement("") = strDescription
                drElement("") = 2
                .Rows.Add(drElement)

                drElement = .NewRow()
                drElement("") = 1
                drElement("") = strStrapline
                drElement("") = 7
                .Rows.Add(drElement)

                drElement = .NewRow()
                drElement("") = 1
                drElement("") = String.Empty
                drElement("") = 3
                .Rows.Add(drElement)
            End With

            ' Four entries: 1 name, 2 description, 7 strapline and 3 an empty entry, all inside
            ' the product's transaction.
            If Not AddLanguageElements(tblElements, DataTableKind.Products, lngNewID, sqlConn, tranAdd) Then
                Throw New ApplicationException("")
            End If

            ' Links the product to the category ID string from the caller inside the same
            ' transaction. A failure undoes the product insert.
            If Not AddProductCategoryLinks(CInt(lngNewID), strParentList, sqlConn, tranAdd, strMessage) Then
                Throw New ApplicationException("")
            End If

            ' The added-products total is only raised after this commit.
            tranAdd.Commit()
            sqlConn.Close()
            strMessage = ""
            intAddedProducts = intAddedProducts + 1
            Return lngNewID

        Catch ex As Exception
            ' Logs the product name with the error, rolls back and returns 0.
            LogEvent("" + strName + "" + ex.Message + "", Color.Red, FontStyle.Regular)
            If tranAdd IsNot Nothing Then
                tranAdd.Rollback()
            End If
            Return 0
        Finally
            If sqlConn.State = ConnectionState.Open Then
                sqlConn.Close()
                tranAdd.Dispose()
            End If
        End Try

    End Function

    ''' <summary>
    ''' Creates one version in a single transaction: an insert whose output ID is the last
    ''' parameter, followed by name and description language entries. Any failure rolls back, logs
    ''' the code number and returns 0.
    ''' </summary>
    Private Shared Function AddVersion(ByVal strName As String, ByVal strDescription As String, ByVal strCodeNumber As String,
                                       ByVal lngProductID As Long, ByVal snlPrice As Single, ByVal bytTaxID As Byte,
                                       ByVal snlWeight As Single, ByVal bytDeliveryTime As Byte, ByVal shtQuantity As Short,
                                       ByVal shtWarnLevel As Short, ByVal blnLive As Boolean, ByVal strDownloadInfo As String,
                                       ByVal chrDownloadType As Char, ByVal snlRRP As Single, ByVal chrVersionType As Char,
                                       ByVal shtCustomerGroupID As Short, ByVal chrCustomizationType As Char,
                                       ByVal strCustomizationDesc As String, ByVal snlCustomizationCost As Single,
                                       ByVal sqlConn As SqlConnection, ByRef strMessage As String) As Long

        Dim cmd As SqlCommand = sqlConn.CreateCommand()
        cmd.CommandText = ""
        Dim tranAdd As SqlTransaction = Nothing
        cmd.CommandType = CommandType.StoredProcedure

        Dim tblElements As DataTable
        Dim lngNewID As Long
        Dim drElement As DataRow
        Try
            ' Empty strings, zero IDs and zero-character values go to the procedure as DBNull
            ' through FixNullToDB.
            cmd.Parameters.AddWithValue("", FixNullToDB(strCodeNumber, "s"c))
            cmd.Parameters.AddWithValue("", FixNullToDB(lngProductID, "i"c))
            cmd.Parameters.AddWithValue("", snlPrice)
            cmd.Parameters.AddWithValue("", bytTaxID)
            cmd.Parameters.AddWithValue("", snlWeight)
            cmd.Parameters.AddWithValue("", bytDeliveryTime)
            cmd.Parameters.AddWithValue("", shtQuantity)
            cmd.Parameters.AddWithValue("", shtWarnLevel)
            cmd.Parameters.AddWithValue("", blnLive)
            cmd.Parameters.AddWithValue("", FixNullToDB(strDownloadInfo, "s"c))
            cmd.Parameters.AddWithValue("", FixNullToDB(chrDownloadType, "c"c))
            cmd.Parameters.AddWithValue("", snlRRP)
            cmd.Parameters.AddWithValue("", FixNullToDB(chrVersionType, "c"c))
            cmd.Parameters.AddWithValue("", FixNullToDB(shtCustomerGroupID, "i"c))
            cmd.Parameters.AddWithValue("", chrCustomizationType)
            cmd.Parameters.AddWithValue("", FixNullToDB(strCustomizationDesc, "s"c))
            ' The "d" code only nulls a missing value, so a customization cost of 0 is sent as 0.0
            ' rather than DBNull.
            cmd.Parameters.AddWithValue("", FixNullToDB(snlCustomizationCost, "d"c))
            ' Output parameter for the new version ID, added last to match the procedure's
            ' parameter order.
            cmd.Parameters.AddWithValue("", 0).Direction = ParameterDirection.Output

            sqlConn.Open()
            tranAdd = sqlConn.BeginTransaction()
            cmd.Transaction = tranAdd
            cmd.ExecuteNonQuery()

            ' There is no null check on the output here. A DBNull ID makes CLng throw, which rolls
            ' back and returns 0.
            lngNewID = CLng(cmd.Parameters("").Value)

            tblElements = New DataTable()
            With tblElements
                .Columns.Add(New DataColumn("", Type.GetType("")))
                .Columns.Add(New DataColumn("", Type.GetType("")))
                .Columns.Add(New DataColumn("", Type.GetType("")))

                drElement = .NewRow()
                drElement("") = 1
                drElement("") = strName
                drElement("") = 1
                .Rows.Add(drElement)

                drElement = tblElements.NewRow()
                drElement("") = 1
                drElement("") = strDescription
                drElement("") = 2
                .Rows.Add(drElement)
            End With

            ' Only name (1) and description (2) entries are written for a version.
            If Not AddLanguageElements(tblElements, DataTableKind.Versions, lngNewID, sqlConn, tranAdd) Then
                Throw New ApplicationException("")
            End If

            tranAdd.Commit()
            sqlConn.Close()
            strMessage = ""
            intAddedVersions = intAddedVersions + 1
            Return lngNewID

        Catch ex As Exception
            ' Rolls back before logging, so the failed version leaves no rows behind.
            If tranAdd IsNot Nothing Then
                tranAdd.Rollback()
            End If
            LogEvent("" + strCodeNumber + "" + ex.Message + "", Color.Red, FontStyle.Regular)
            Return 0
        Finally
            If sqlConn.State = ConnectionState.Open Then
                sqlConn.Close()
                tranAdd.Dispose()
            End If
        End Try

    End Function

    ''' <summary>
    ''' Rewrites an existing version and its language entries in one transaction. On success it
    ''' returns the same ID and raises the updated-versions total. On failure it rolls back, logs
    ''' and returns 0.
    ''' </summary>
    Private Shared Function UpdateVersion(ByVal strName As String, ByVal strDescription As String, ByVal lngVersionID As Long,
                                          ByVal strCodeNumber As String, ByVal intProductID As Integer, ByVal snlPrice As Single,
                                          ByVal bytTaxID As Byte, ByVal snlWeight As Single, ByVal bytDeliveryTime As Byte,
                                          ByVal shtQuantity As Short, ByVal shtWarnLevel As Short, ByVal blnLive As Boolean,
                                          ByVal strDownloadInfo As String, ByVal chrDownloadType As Char, ByVal snlRRP As Single,
                                          ByVal chrVersionType As Char, ByVal shtCustomerGroupID As Short,
                                          ByVal chrCustomizationType As Char, ByVal strCustomizationDesc As String,
                                          ByVal snlCustomizationCost As Single, ByVal sqlConn As SqlConnection,
                                          ByRef strMessage As String) As Long

        Dim cmd As SqlCommand = sqlConn.CreateCommand()
        cmd.CommandText = ""
        Dim tranUpdate As SqlTransaction = Nothing
        cmd.CommandType = CommandType.StoredProcedure

        Dim tblElements As DataTable
        Dim drElement As DataRow
        Try
            ' The version ID is the first, input-only parameter. Nothing is read back after
            ' execution.
            cmd.Parameters.AddWithValue("", lngVersionID)
            cmd.Parameters.AddWithValue("", FixNullToDB(strCodeNumber, "s"c))
            cmd.Parameters.AddWithValue("", FixNullToDB(intProductID, "i"c))
            cmd.Parameters.AddWithValue("", snlPrice)
            cmd.Parameters.AddWithValue("", bytTaxID)
            cmd.Parameters.AddWithValue("", snlWeight)
            cmd.Parameters.AddWithValue("", bytDeliveryTime)
            cmd.Parameters.AddWithValue("", shtQuantity)
            cmd.Parameters.AddWithValue("", shtWarnLevel)
            cmd.Parameters.AddWithValue("", blnLive)
            cmd.Parameters.AddWithValue("", FixNullToDB(strDownloadInfo, "s"c))
            cmd.Parameters.AddWithValue("", FixNullToDB(chrDownloadType, "c"c))
            cmd.Parameters.AddWithValue("", snlRRP)
            cmd.Parameters.AddWithValue("", FixNullToDB(chrVersionType, "c"c))
            cmd.Parameters.AddWithValue("", FixNullToDB(shtCustomerGroupID, "i"c))
            cmd.Parameters.AddWithValue("", chrCustomizationType)
            cmd.Parameters.AddWithValue("", FixNullToDB(strCustomizationDesc, "s"c))
            cmd.Parameters.AddWithValue("", FixNullToDB(snlCustomizationCost, "d"c))

            sqlConn.Open()
            tranUpdate = sqlConn.BeginTransaction()
            cmd.Transaction = tranUpdate
            ' The update and the language-entry changes commit together below or not at all.
            cmd.ExecuteNonQuery()

            tblElements = New DataTable()
            With tblElements
                .Columns.Add(New DataColumn("", Type.GetType("")))
                .Columns.Add(New DataColumn("", Type.GetType("")))
                .Columns.Add(New DataColumn("", Type.GetType("")))

                drElement = .NewRow()
                drElement("") = 1
                drElement("") = strName
                drElement("") = 1
                .Rows.Add(drElement)

                drElement = tblElements.NewRow()
                drElement("") = 1
                drElement("") = strDescription
                drElement("") = 2
                .Rows.Add(drElement)
            End With

            ' The entries are updated for the same version ID inside the same transaction.
            If Not UpdateLanguageElements(tblElements, DataTableKind.Versions, lngVersionID, sqlConn, tranUpdate) Then
                Throw New ApplicationException("")
            End If

            tranUpdate.Commit()
            sqlConn.Close()
            strMessage = ""
            ' Raised only after the commit, so failed updates are never counted.
            intUpdatedVersions = intUpdatedVersions + 1
            Return lngVersionID

        Catch ex As Exception
            If tranUpdate IsNot Nothing Then
                tranUpdate.Rollback()
            End If
            LogEvent("" + strCodeNumber + "" + ex.Message + "", Color.Red, FontStyle.Regular)
            Return 0
        Finally
            If sqlConn.State = ConnectionState.Open Then
                sqlConn.Close()
                tranUpdate.Dispose()
            End If
        End Try

    End Function

    ''' <summary>
    ''' Links a product to the categories in a comma list within the caller's transaction. It
    ''' returns False instead of throwing, and the caller then rolls back.
    ''' </summary>
    Private Shared Function AddProductCategoryLinks(ByVal intProductID As Integer, ByVal strCategoryList As String,
                                                    ByVal sqlConn As SqlConnection, ByVal tranAdd As SqlTransaction,
                                                    ByRef strMessage As String) As Boolean
        Dim cmd As SqlCommand
        Try
            ' TrimEnd removes every trailing comma, so "12,," becomes "12".
            If strCategoryList.EndsWith(",") Then
                strCategoryList = strCategoryList.TrimEnd(","c)
            End If

            cmd = New SqlCommand("", sqlConn, tranAdd)
            cmd.CommandType = CommandType.StoredProcedure
            cmd.Parameters.AddWithValue("", intProductID)
            cmd.Parameters.AddWithValue("", strCategoryList)
            cmd.ExecuteNonQuery()
            Return True
        Catch ex As Exception
            ' Any error is reported only through False. The caller turns that into an exception
            ' and a rollback.
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Replaces a category's parent hierarchy inside the caller's transaction by deleting existing
    ''' entries and adding the new parent list. Returns False on any error.
    ''' </summary>
    Private Shared Function AddCategoryHierarchy(ByVal intCategoryID As Integer, ByVal strParentList As String,
                                                 ByVal sqlConn As SqlConnection, ByVal tranAdd As SqlTransaction) As Boolean
        ' Both commands use the caller's open connection and transaction, so a failed add also
        ' undoes the delete when the caller rolls back.
        Dim cmdDelete As New SqlCommand("", sqlConn, tranAdd)
        cmdDelete.CommandType = CommandType.StoredProcedure

        Dim cmdAdd As SqlCommand
        Try
            cmdDelete.Parameters.AddWithValue("", intCategoryID)
            ' Clears any hierarchy already stored for this category before the new one is added.
            cmdDelete.ExecuteNonQuery()

            ' Trailing commas are stripped so the list ends on an ID, for example "4,7," becomes
            ' "4,7".
            If strParentList.EndsWith(",") Then
                strParentList = strParentList.TrimEnd(","c)
            End If

            cmdAdd = New SqlCommand("", sqlConn, tranAdd)
            cmdAdd.CommandType = CommandType.StoredProcedure
            cmdAdd.Parameters.AddWithValue("", strParentList)
            cmdAdd.Parameters.AddWithValue("", intCategoryID)
            cmdAdd.ExecuteNonQuery()
            Return True
        Catch sqlex As SqlException
            Return False
        Catch ex As Exception
            Return False
        Finally
        End Try
    End Function

    ''' <summary>
    ''' Creates an attribute with a single name entry in one transaction and returns its ID, or 0 on
    ''' failure. The ID is held as a Byte, so it must fit in 0 to 255.
    ''' </summary>
    Private Shared Function AddAttribute(ByVal strName As String, ByVal chrAttributeType As Char, ByVal blnLive As Boolean,
                                         ByVal blnFastEntry As Boolean, ByVal blnShowFrontend As Boolean,
                                         ByVal blnShowSearch As Boolean, ByVal bytOrderByValue As Byte,
                                         ByVal chrCompare As Char, ByVal blnSpecial As Boolean,
                                         ByVal sqlConn As SqlConnection, ByRef strMessage As String) As Long

        Dim cmd As SqlCommand = sqlConn.CreateCommand()
        cmd.CommandText = ""
        Dim tranAdd As SqlTransaction = Nothing
        cmd.CommandType = CommandType.StoredProcedure

        Dim tblElements As DataTable
        Dim bytNewID As Byte
        Dim drElement As DataRow
        Try
            cmd.Parameters.AddWithValue("", chrAttributeType)
            cmd.Parameters.AddWithValue("", blnLive)
            cmd.Parameters.AddWithValue("", blnFastEntry)
            cmd.Parameters.AddWithValue("", blnShowFrontend)
            cmd.Parameters.AddWithValue("", blnShowSearch)
            cmd.Parameters.AddWithValue("", bytOrderByValue)
            cmd.Parameters.AddWithValue("", chrCompare)
            cmd.Parameters.AddWithValue("", blnSpecial)
            ' Output parameter that receives the new attribute ID.
            cmd.Parameters.AddWithValue("", 0).Direction = ParameterDirection.Output

            sqlConn.Open()
            tranAdd = sqlConn.BeginTransaction()
            cmd.Transaction = tranAdd
            cmd.ExecuteNonQuery()

            If cmd.Parameters("").Value Is Nothing OrElse cmd.Parameters("").Value Is DBNull.Value Then
                Throw New ApplicationException("")
            End If

            ' CByte throws for IDs above 255. That lands in the Catch, rolls back and returns 0.
            bytNewID = CByte(cmd.Parameters("").Value)

            tblElements = New DataTable()
            With tblElements
                .Columns.Add(New DataColumn("", Type.GetType("")))
                .Columns.Add(New DataColumn("", Type.GetType("")))
                .Columns.Add(New DataColumn("", Type.GetType("")))

                drElement = .NewRow()
                drElement("") = 1
                drElement("") = strName
                drElement("") = 1
                .Rows.Add(drElement)
            End With

            ' Only the name entry (1) is written for an attribute.
            If Not AddLanguageElements(tblElements, DataTableKind.Attributes, CLng(bytNewID), sqlConn, tranAdd) Then
                Throw New ApplicationException("")
            End If

            tranAdd.Commit()
            sqlConn.Close()
            ' Unlike the category, product and version adds, this does not raise any of the run
            ' totals.
            Return bytNewID

        Catch ex As Exception
            LogEvent("" + strName + "" + ex.Message + "", Color.Red, FontStyle.Regular)
            If tranAdd IsNot Nothing Then
                tranAdd.Rollback()
            End If
            Return 0
        Finally
            If sqlConn.State = ConnectionState.Open Then
                sqlConn.Close()
                tranAdd.Dispose()
            End If
        End Try

    End Function

    ''' <summary>
    ''' Attaches an attribute value to a product in two steps: one procedure creates the link and
    ''' returns its ID, and a second writes the value text. They run without a transaction, so a
    ''' failure in the second step leaves the first step's change in place.
    ''' </summary>
    Public Shared Function _AddAttributeValue(ByVal intProductID As Integer, ByVal numAttributeID As Byte,
                                              ByVal strAttributeValue As String, ByVal sqlConn As SqlConnection) As Integer
        Try
            Dim intNewID As Integer
            Dim cmdElement As SqlCommand
            Dim cmdAdd As New SqlCommand("", sqlConn)
            cmdAdd.CommandType = CommandType.StoredProcedure
            cmdAdd.Parameters.AddWithValue("", intProductID)
            cmdAdd.Parameters.AddWithValue("", numAttributeID)
            ' Output parameter read back as the new value ID.
            cmdAdd.Parameters.AddWithValue("", 0).Direction = ParameterDirection.Output

            sqlConn.Open()
            ' Opened unconditionally, so the shared connection must be closed on entry.
            cmdAdd.ExecuteNonQuery()

            If cmdAdd.Parameters("").Value Is Nothing OrElse cmdAdd.Parameters("").Value Is DBNull.Value Then
                Throw New ApplicationException("")
            End If

            intNewID = CInt(cmdAdd.Parameters("").Value)

            ' The value text is written as a language entry of kind AttributeValues against the
            ' new ID.
            cmdElement = New SqlCommand("", sqlConn)
            cmdElement.CommandType = CommandType.StoredProcedure
            cmdElement.Parameters.AddWithValue("", 1)
            cmdElement.Parameters.AddWithValue("", DataTableKind.AttributeValues)
            cmdElement.Parameters.AddWithValue("", 1)
            cmdElement.Parameters.AddWithValue("", intNewID)
            cmdElement.Parameters.AddWithValue("", strAttributeValue)
            cmdElement.ExecuteNonQuery()
            cmdElement.Parameters.Clear()

            ' Returns the new ID, or 0 after logging any failure. The import loop ignores the
            ' result.
            Return intNewID
        Catch ex As Exception
            LogEvent("Error adding attribute value '" + strAttributeValue + "': " + ex.Message, Color.Red, FontStyle.Regular)
            Return 0
        Finally
            If sqlConn.State = ConnectionState.Open Then
                sqlConn.Close()
            End If
        End Try
    End Function

    ''' <summary>
    ''' Writes each row of tblElements as one language entry under the given kind and parent ID,
    ''' using the caller's transaction. Returns False on the first failure so the caller can roll
    ''' back. An empty table returns True without calling the database.
    ''' </summary>
    Private Shared Function AddLanguageElements(ByVal tblElements As DataTable, ByVal enumType As DataTableKind,
                                                ByVal lngParentID As Long, ByVal sqlConn As SqlConnection,
                                                ByVal tranAdd As SqlTransaction) As Boolean
        Try
            Dim cmd As New SqlCommand("", sqlConn)
            cmd.CommandType = CommandType.StoredProcedure
            cmd.Transaction = tranAdd

            ' Each row supplies three of the five parameters. The kind and parent ID are the same
            ' for every row.
            For Each drElement As DataRow In tblElements.Rows
                cmd.Parameters.AddWithValue("", drElement(""))
                cmd.Parameters.AddWithValue("", enumType)
                cmd.Parameters.AddWithValue("", drElement(""))
                cmd.Parameters.AddWithValue("", lngParentID)
                cmd.Parameters.AddWithValue("", drElement(""))
                cmd.ExecuteNonQuery()
                ' Parameters are cleared after each call, so every execution gets exactly five and
                ' not the previous row's as well.
                cmd.Parameters.Clear()
            Next

            Return True
        Catch ex As Exception
            ' The error is swallowed and reported only through False.
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Same row-by-row pattern as AddLanguageElements, using the update procedure inside the
    ''' caller's transaction.
    ''' </summary>
    Private Shared Function UpdateLanguageElements(ByVal tblElements As DataTable, ByVal enumType As DataTableKind,
                                                   ByVal lngParentID As Long, ByVal sqlConn As SqlConnection,
                                                   ByVal tranUpdate As SqlTransaction) As Boolean
        ' No table means nothing to change, which counts as success.
        If tblElements Is Nothing Then Return True

        Try
            Dim cmd As New SqlCommand("", sqlConn)
            cmd.CommandType = CommandType.StoredProcedure
            cmd.Transaction = tranUpdate

            For Each drElement As DataRow In tblElements.Rows
                cmd.Parameters.AddWithValue("", drElement(""))
                cmd.Parameters.AddWithValue("", enumType)
                cmd.Parameters.AddWithValue("", drElement(""))
                cmd.Parameters.AddWithValue("", lngParentID)
                cmd.Parameters.AddWithValue("", drElement(""))
                cmd.ExecuteNonQuery()
                cmd.Parameters.Clear()
            Next

            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Returns a category ID by name, checking the run cache first, then the database, and creating
    ''' the category under lngParent when neither has it. The result, including 0 for a failed add,
    ''' is cached, so a name is only tried once per run.
    ''' </summary>
    Public Shared Function RetrieveOrAddCATID(ByVal CAT_Name As String, ByVal CAT_Desc As String,
                                              ByVal connNorlevia As SqlConnection, ByVal lngParent As String,
                                              ByRef dicCategory As Dictionary(Of String, Long),
                                              ByRef strMessage As String) As Long
        Dim lngCategoryID As Long = 0
        Dim cmd As New SqlCommand()
        cmd.Connection = connNorlevia

        ' Cache hits skip all database work, so the description and parent of a repeated name are
        ' ignored.
        If Not dicCategory.ContainsKey(CAT_Name) Then
            ' The name is escaped by SQLSafe, which doubles single quotes, before it is put into
            ' the query text.
            cmd.CommandText = "" + SQLSafe(CAT_Name) + ""
            Try
                cmd.Connection.Open()
                ' CInt turns a missing row (Nothing) into 0, which triggers the add below.
                lngCategoryID = CInt(cmd.ExecuteScalar())
            Finally
                If cmd.Connection.State = ConnectionState.Open Then
                    cmd.Connection.Close()
                End If
            End Try

            ' New categories are live and use fixed display and sort settings, with no customer
            ' group.
            If lngCategoryID = 0 Then
                lngCategoryID = AddCategory(CAT_Name, CAT_Desc, lngParent, True, "d"c, "d"c, "", "A"c, Nothing, "A"c, 0, connNorlevia, strMessage)
            End If

            ' Caching happens after the add, so a failed add is stored as 0 and later rows with
            ' this name get 0 without retrying.
            dicCategory.Add(CAT_Name, lngCategoryID)
        Else
            lngCategoryID = dicCategory(CAT_Name)
        End If

        Return lngCategoryID
    End Function

    ''' <summary>
    ''' Returns a product ID by name from the cache or the database, or creates the product linked
    ''' to the category ID string in lngParent. blnNewProduct reports whether an add was attempted.
    ''' The result, including 0, is cached per name.
    ''' </summary>
    Public Shared Function RetrieveOrAddPRODID(ByVal P_Name As String, ByVal P_Desc As String, ByVal P_Strapline As String,
                                               ByVal P_Supplier As String, ByVal P_Type As String,
                                               ByVal connNorlevia As SqlConnection, ByVal lngParent As String,
                                               ByRef dicProduct As Dictionary(Of String, Long),
                                               ByRef dicSupplier As Dictionary(Of String, Integer),
                                               ByRef strMessage As String,
                                               Optional ByRef blnNewProduct As Boolean = False) As Long
        Dim cmd As SqlCommand
        Dim lngProductID As Long = 0
        cmd = New SqlCommand()
        cmd.Connection = connNorlevia

        ' Cached names return at once, and blnNewProduct keeps whatever value the caller passed
        ' in.
        If Not dicProduct.ContainsKey(P_Name) Then
            cmd.CommandText = "" + SQLSafe(P_Name) + ""
            cmd.Connection.Open()
            ' A missing product gives 0 and leads to creation.
            lngProductID = CInt(cmd.ExecuteScalar())
            If cmd.Connection.State = ConnectionState.Open Then
                cmd.Connection.Close()
            End If

            ' The supplier is only resolved when a product has to be created.
            If lngProductID = 0 Then
                Dim intSupplierID As Integer = 0

                ' An empty supplier name leaves the supplier ID at 0, which FixNullToDB later
                ' sends as DBNull.
                If IsValidName(P_Supplier) Then
                    If dicSupplier.ContainsKey(P_Supplier) Then
                        intSupplierID = dicSupplier(P_Supplier)
                    Else
                        cmd.CommandText = "" + SQLSafe(P_Supplier) + "'"
                        cmd.Connection.Open()
                        intSupplierID = CInt(cmd.ExecuteScalar())
                        If cmd.Connection.State = ConnectionState.Open Then
                            cmd.Connection.Close()
                        End If

                        ' When the first query finds nothing, a second query is run and its scalar
                        ' result becomes the supplier ID.
                        If intSupplierID = 0 Then
                            cmd.CommandText = "" + SQLSafe(P_Supplier) + ""
                            cmd.Connection.Open()
                            intSupplierID = CInt(cmd.ExecuteScalar())
                            If cmd.Connection.State = ConnectionState.Open Then
                                cmd.Connection.Close()
                            End If
                        End If

                        ' The supplier ID is cached whatever its value, so each supplier name is
                        ' queried at most once per run.
                        dicSupplier.Add(P_Supplier, intSupplierID)
                    End If
                End If

                ' New products are live, sort versions by "Price", and use P_Type converted to a
                ' Char as the product type.
                lngProductID = AddProduct(P_Name, P_Desc, P_Strapline, lngParent, True, 0, "Price", Nothing, "y"c, "d"c,
                                          intSupplierID, CChar(P_Type), 0, connNorlevia, strMessage)
                blnNewProduct = True
            Else
                blnNewProduct = False
            End If

            ' Cached even when the add returned 0, so later rows with this name also get 0.
            dicProduct.Add(P_Name, lngProductID)
        Else
            lngProductID = dicProduct(P_Name)
        End If

        Return lngProductID
    End Function

    ''' <summary>
    ''' Returns an attribute ID by name from the cache, the database, or a new attribute with fixed
    ''' settings. Every result, including 0 for a failed add, is cached.
    ''' </summary>
    Public Shared Function RetrieveOrAddAttributeID(ByVal Attribute_Name As String, ByVal connNorlevia As SqlConnection,
                                                    ByRef dicAttribute As Dictionary(Of String, Integer),
                                                    ByRef strMessage As String) As Long
        Dim lngAttributeID As Long = 0
        Dim cmd As New SqlCommand()
        cmd.Connection = connNorlevia

        If Not dicAttribute.ContainsKey(Attribute_Name) Then
            cmd.CommandText = "" + SQLSafe(Attribute_Name) + ""
            cmd.Connection.Open()
            lngAttributeID = CInt(cmd.ExecuteScalar())
            If cmd.Connection.State = ConnectionState.Open Then
                cmd.Connection.Close()
            End If

            If lngAttributeID = 0 Then
                ' New attributes get fixed type, visibility and compare settings. AddAttribute
                ' returns 0 if the new ID does not fit in a Byte.
                lngAttributeID = AddAttribute(Attribute_Name, "t"c, True, False, True, False, 0, "o"c, False, connNorlevia, strMessage)
            End If

            ' The ID is stored as Integer in the cache, and later hits return it directly.
            dicAttribute.Add(Attribute_Name, CInt(lngAttributeID))
        Else
            lngAttributeID = dicAttribute(Attribute_Name)
        End If

        Return lngAttributeID
    End Function

    ''' <summary>
    ''' Resolves the tax ID for the rate, then finds the version by code number. It adds the version
    ''' if none exists, and updates it only when the import option is not the first. With the first
    ''' option an existing version is returned unchanged. Conversion errors here propagate to the
    ''' row handler in the import loop.
    ''' </summary>
    Public Shared Function AddUpdateVersion(ByVal V_Name As String, ByVal V_Desc As String, ByVal V_Codenumber As String,
                                            ByVal P_ID As Long, ByVal V_Price As Double, ByVal V_Quantity As Double,
                                            ByVal V_Weight As Double, ByVal V_RRP As Double, ByVal T_TaxRate As Double,
                                            ByVal connNorlevia As SqlConnection,
                                            ByRef dicTaxRate As Dictionary(Of Double, Integer),
                                            ByRef strMessage As String, ByVal intImportOption As Integer) As Long
        Dim cmd As SqlCommand
        Dim intTaxID As Integer
        Dim lngVersionID As Long = 0
        cmd = New SqlCommand()
        cmd.Connection = connNorlevia
        ' A rate of 0 or less keeps the default tax ID of 1 without any lookup.
        intTaxID = 1

        ' Tax IDs are cached per rate value, so each distinct rate is looked up once per run.
        If T_TaxRate > 0 Then
            If dicTaxRate.ContainsKey(T_TaxRate) Then
                intTaxID = dicTaxRate(T_TaxRate)
            Else
                ' CStr formats the rate with the current culture, so the query text depends on the
                ' machine's decimal separator.
                cmd.CommandText = "" + CStr(T_TaxRate)
                cmd.Connection.Open()
                intTaxID = CInt(cmd.ExecuteScalar())
                If cmd.Connection.State = ConnectionState.Open Then
                    cmd.Connection.Close()
                End If

                If intTaxID = 0 Then
                    cmd.CommandText = "" + CStr(T_TaxRate) + ""
                    cmd.Connection.Open()
                    intTaxID = CInt(cmd.ExecuteScalar())
                    If cmd.Connection.State = ConnectionState.Open Then
                        cmd.Connection.Close()
                    End If
                End If

                ' The rate is cached with whatever ID was found or returned, including 0.
                dicTaxRate.Add(T_TaxRate, intTaxID)
            End If
        End If

        ' The code number is escaped by SQLSafe before being put into the lookup text.
        cmd.CommandText = "" + SQLSafe(V_Codenumber) + "'"
        cmd.Connection.Open()
        lngVersionID = CInt(cmd.ExecuteScalar())
        If cmd.Connection.State = ConnectionState.Open Then
            cmd.Connection.Close()
        End If

        ' A missing version is created. Price, weight and RRP are narrowed to Single, the tax ID
        ' to Byte and the stock level to Short. CShort throws above 32767 and rounds halves to
        ' even, so 2.5 becomes 2.
        If lngVersionID = 0 Then
            lngVersionID = AddVersion(V_Name, V_Desc, V_Codenumber, P_ID, CSng(V_Price), CByte(intTaxID), CSng(V_Weight), 0,
                                      CShort(V_Quantity), 0, True, Nothing, "n"c, CSng(V_RRP), "v"c, 0, "n"c, Nothing, 0,
                                      connNorlevia, strMessage)
        ElseIf intImportOption <> 0 Then
            ' Only reached when the version exists and the option allows updates. It returns 0 if
            ' the update fails.
            lngVersionID = UpdateVersion(V_Name, V_Desc, lngVersionID, V_Codenumber, CInt(P_ID), CSng(V_Price), CByte(intTaxID),
                                         CSng(V_Weight), 0, CShort(V_Quantity), 0, True, Nothing, "n"c, CSng(V_RRP), "v"c, 0,
                                         "n"c, Nothing, 0, connNorlevia, strMessage)
        End If

        ' Non-zero for added, updated or unchanged existing versions, and 0 only when the add or
        ' update failed.
        Return lngVersionID
    End Function

    ''' <summary>
    ''' Loads the whole selected file into memory to count its rows and columns, and sizes the
    ''' progress bar from the row count. The file is opened exactly as the import opens it, so the
    ''' counts match what the import will read.
    ''' </summary>
    Public Function ReadCSVFile(ByVal filePath As String, ByVal fileName As String, ByRef intColumns As Integer) As Integer
        Dim cmdFile As OleDbCommand
        Dim connFile As OleDbConnection
        Dim strConnectionString As String
        Dim daFile As OleDbDataAdapter
        Dim tblFile As DataTable

        ' Uses the same "xlsx" test and connection strings as the import, so both always read the
        ' same source.
        If InStr(LCase(fileName), "xlsx") <> 0 Then
            strConnectionString = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source = " + _
                    filePath + "\" + fileName + ";Extended Properties=""Excel 12.0;HDR=Yes;"";"
        Else
            strConnectionString = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source = " + _
                    filePath + "\Excel.mdb;Extended Properties=Excel 8.0;"
        End If

        connFile = New OleDbConnection(strConnectionString)
        connFile.Open()

        If InStr(LCase(fileName), "xlsx") <> 0 Then
            cmdFile = New OleDbCommand("SELECT * FROM [Sheet1$];", connFile)
        Else
            cmdFile = New OleDbCommand("SELECT * FROM " + fileName, connFile)
        End If

        ' Fill reads every row, so a large file costs a full read just to be counted.
        daFile = New OleDbDataAdapter(cmdFile)
        tblFile = New DataTable()
        daFile.Fill(tblFile)
        connFile.Close()
        ' The column count goes back through the ByRef argument and decides which layout the file
        ' is accepted as.
        intColumns = tblFile.Columns.Count
        ' The import loop clamps its progress value against this maximum.
        ExportProgressBar.Maximum = tblFile.Rows.Count
        Return tblFile.Rows.Count
    End Function

    ''' <summary>
    ''' True for any string with at least one character, including one made only of spaces. Nothing
    ''' and empty strings are False.
    ''' </summary>
    Public Shared Function IsValidName(ByVal strName As String) As Boolean
        If strName IsNot Nothing AndAlso Not String.IsNullOrEmpty(strName) Then
            Return True
        End If
        Return False
    End Function

    Public Shared Function SQLSafe(ByVal strInput As String) As String
        ' Doubles each single quote and then trims, so " O'Neil " becomes "O''Neil". Names are
        ' therefore matched without their outer spaces.
        Dim strOutput As String = Trim(Replace(strInput, "'", "''"))
        Return strOutput
    End Function

    ''' <summary>
    ''' Maps DBNull to Nothing so later CStr, CDbl and IsValidName calls treat empty cells as
    ''' missing. CDbl of Nothing gives 0.
    ''' </summary>
    Public Shared Function FixNullFromDB(ByVal objInput As Object) As Object
        If objInput Is DBNull.Value Then
            Return Nothing
        End If
        Return objInput
    End Function

    ''' <summary>
    ''' Converts a value for a database parameter according to a one-letter type code, turning
    ''' "empty" values into DBNull. What counts as empty depends on the code: 0 for "i" and "g", but
    ''' only Nothing for "d".
    ''' </summary>
    Public Shared Function FixNullToDB(ByVal objInput As Object, Optional ByVal chrType As Char = "s"c) As Object
        Select Case chrType
            ' "s": Nothing or an empty string becomes DBNull, and anything else is sent as text.
            Case "s"c
                If objInput Is Nothing OrElse objInput = String.Empty Then
                    Return DBNull.Value
                End If
                Return CStr(objInput)
            ' "i": Nothing or 0 becomes DBNull, so a product ID of 0 is sent as NULL rather than
            ' 0.
            Case "i"c
                If objInput Is Nothing OrElse objInput = 0 Then
                    Return DBNull.Value
                End If
                Return CInt(objInput)
            ' "b": Nothing becomes False rather than DBNull.
            Case "b"c
                If objInput Is Nothing Then
                    Return False
                End If
                Return CBool(objInput)
            ' "d": only Nothing becomes DBNull, so 0 is sent as 0.0.
            Case "d"c
                If objInput Is Nothing Then
                    Return DBNull.Value
                End If
                Return CDbl(objInput)
            ' "c": Nothing or an empty string becomes DBNull, and anything else is sent as a
            ' single Char.
            Case "c"c
                If objInput = String.Empty OrElse objInput Is Nothing Then
                    Return DBNull.Value
                End If
                Return CChar(objInput)
            ' "g": Nothing or 0.0 becomes DBNull, and anything else is sent as Single.
            Case "g"c
                If objInput Is Nothing OrElse objInput = 0.0 Then
                    Return DBNull.Value
                End If
                Return CSng(objInput)
            ' Unknown codes pass the value through unchanged.
            Case Else
                Return objInput
        End Select
    End Function

    ''' <summary>
    ''' Copies one image file into the uploads folder, under a sub-folder for a category or product
    ''' ID, or for a product and then a version ID. Copy errors are logged, not thrown. The result
    ''' is False on every path, so callers cannot rely on it.
    ''' </summary>
    Public Shared Function ProcessImage(ByVal strImageFile As String, ByVal lngID As Long, ByVal strImageType As String,
                                        Optional ByVal blnOverwrite As Boolean = False, Optional ByVal lngParentID As Long = 0,
                                        Optional ByVal strOrder As String = "") As Boolean

        ' With a source folder set, the name from the file is treated as relative to it. Otherwise
        ' it is used as given.
        If String.IsNullOrEmpty(IMAGE_SOURCE_FOLDER) Then
            strImageFile = strImageFile
        Else
            strImageFile = IMAGE_SOURCE_FOLDER + strImageFile
        End If

        ' A missing source file is only logged in red, and nothing is copied.
        If IO.File.Exists(strImageFile) Then
            Dim strImageName As String
            ' Everything before the last backslash, for example "C:\img" from "C:\img\a.jpg".
            Dim strSourceFolder As String = Strings.Left(strImageFile, strImageFile.LastIndexOf("\"))
            ' LastIndexOf is zero-based while Mid is one-based, so the name keeps its leading
            ' backslash. "C:\img\a.jpg" gives "\a.jpg".
            strImageName = Mid(strImageFile, strImageFile.LastIndexOf("\") + 1)

            ' Works on a local copy, so the Shared uploads setting itself is not changed.
            Dim strDestination As String = IMAGE_UPLOADS_FOLDER
            If Strings.Right(strDestination, 1) <> "\" Then
                strDestination += "\"
            End If

            ' Categories and options are filed by their own ID. The version type ("") is filed
            ' under the product ID and then the version ID. Any other type copies into the uploads
            ' root.
            Select Case strImageType
                Case "Category"
                    strDestination = strDestination + "" + CStr(lngID) + "\"
                Case "Option"
                    strDestination = strDestination + "" + CStr(lngID) + "\"
                Case ""
                    strDestination = strDestination + "" + CStr(lngParentID) + "\" + CStr(lngID) + "\"
            End Select

            Try
                LogEvent("" + strImageName + "", "")

                ' Creates the full folder path if needed, so the per-ID folders do not have to
                ' exist beforehand.
                If Not IO.Directory.Exists(strDestination) Then
                    IO.Directory.CreateDirectory(strDestination)
                End If

                strImageName = Replace(strImageName, "", String.Empty)
                strImageName = Replace(strImageName, "", String.Empty)
                strImageName = Replace(strImageName, "", String.Empty)

                ' Because the name still starts with a backslash, the order string lands right
                ' after it. "\a.jpg" with order "02" is copied as "02a.jpg", and an empty order
                ' keeps the original name. blnOverwrite decides whether an existing file is
                ' replaced or the copy fails.
                IO.File.Copy(strImageFile, strDestination + Replace(strImageName, "\", "\" + strOrder), blnOverwrite)
            Catch ex As Exception
                If Not ex.Message.Contains("") Then
                    LogEvent("" + strImageFile + "" + ex.Message + "", Color.Red, FontStyle.Regular)
                End If
            End Try

            LogEvent("", "")
        Else
            LogEvent("" + strImageFile, Color.Red, FontStyle.Regular)
        End If

        ' The only return value is False.
        Return False
    End Function

    ''' <summary>
    ''' Writes a message in a given colour and font style to the log box, restoring the previous
    ''' selection style afterwards, and sends it to the log writer as an error when red or as info
    ''' otherwise. In console mode it only writes a line to the console.
    ''' </summary>
    Private Shared Sub LogEvent(ByVal strMessage As String, ByVal clrText As Color, ByVal fsStyle As FontStyle)
        ' Console mode bypasses the form entirely, so this overload needs no form instance.
        If blnConsoleMode Then
            Console.WriteLine(strMessage)
        Else
            ' Because the method is Shared, it writes to the default form instance from My.Forms
            ' rather than to Me.
            Dim rtxtLog As RichTextBox = My.Forms.frmDataFileUpdate.DetailsTextBox
            ' Once the box reaches the configured line limit it is cleared, so it shows only the
            ' most recent part of the run while the log file keeps everything.
            If rtxtLog.Lines.Length >= DatabaseImporter.MaxLogLines Then
                rtxtLog.Text = String.Empty
            End If

            Dim clrOld As Color
            Dim fntOld As Font
            With rtxtLog
                ' The current selection style is saved so it can be restored once the coloured
                ' text has been appended.
                fntOld = .SelectionFont
                clrOld = .SelectionColor
                .SelectionFont = New Font(fntOld.FontFamily, fntOld.Size, fsStyle)
                .SelectionColor = clrText
                .AppendText(strMessage)
                .SelectionFont = fntOld
                .SelectionColor = clrOld
                .ScrollToCaret()
            End With

            ' The colour doubles as the severity: red goes to the error log and every other colour
            ' goes to the info log.
            If clrText <> Color.Red Then
                DatabaseImporter.LogWriter.Info(Replace(strMessage, "", String.Empty))
            End If
            If clrText = Color.Red Then
                DatabaseImporter.LogWriter.Error(Replace(strMessage, "", String.Empty))
            End If
        End If
    End Sub

    ''' <summary>
    ''' Plain-text variant of LogEvent. It appends the message with the box's current style and
    ''' picks the log-writer level from strType.
    ''' </summary>
    Private Shared Sub LogEvent(ByVal strMessage As String, ByVal strType As String)
        If blnConsoleMode Then
            Console.WriteLine(strMessage)
        Else
            Dim rtxtLog As RichTextBox = My.Forms.frmDataFileUpdate.DetailsTextBox
            If rtxtLog.Lines.Length >= DatabaseImporter.MaxLogLines Then
                rtxtLog.Text = String.Empty
            End If
            ' AppendText adds no line break, so consecutive messages run together unless they
            ' contain their own breaks.
            rtxtLog.AppendText(strMessage)
            rtxtLog.ScrollToCaret()

            If strType = "" Then
                DatabaseImporter.LogWriter.Info(Replace(strMessage, "", String.Empty))
            End If
            If strType = "" Then
                DatabaseImporter.LogWriter.Error(Replace(strMessage, "", String.Empty))
            End If
        End If
    End Sub

    ''' <summary>
    ''' Opens the log file with the program Windows associates with its file type.
    ''' </summary>
    Private Sub LogFileLinkLabel_Click(sender As Object, e As EventArgs) Handles LogFileLinkLabel.Click
        System.Diagnostics.Process.Start(DatabaseImporter.LogFilePath)
    End Sub

    ''' <summary>
    ''' Lets the user browse for the uploads folder and puts the choice into the text box, which is
    ''' only validated when Update is clicked.
    ''' </summary>
    Private Sub BrowseUploadsButton_Click(sender As Object, e As EventArgs) Handles BrowseUploadsButton.Click

        Dim objOpenFolder As New FolderBrowserDialog()

        With objOpenFolder
            .Description = "Select image uploads folder"
        End With

        ' A cancelled dialog leaves the text box and any shown error unchanged.
        If objOpenFolder.ShowDialog() = Windows.Forms.DialogResult.OK Then

            'Clear error
            ImportSettingsErrorProvider.Clear()

            With UploadsFolderTextBox
                .Focus()
                .Text = objOpenFolder.SelectedPath
                ' Moves the caret to the end so the end of a long path is visible in the box.
                .SelectionStart = .TextLength
                .ScrollToCaret()
            End With

        End If

    End Sub

    ''' <summary>
    ''' The image folder fields are only editable while image import is ticked. Unticking it also
    ''' clears any folder errors.
    ''' </summary>
    Private Sub ImportImagesCheckBox_CheckedChanged(sender As Object, e As EventArgs) Handles ImportImagesCheckBox.CheckedChanged

        If ImportImagesCheckBox.Checked Then
            ImagesGroupBox.Enabled = True
        Else
            ImagesGroupBox.Enabled = False
            ImportSettingsErrorProvider.Clear()
        End If

    End Sub

    ''' <summary>
    ''' Same pattern as the uploads browser, for the optional source-images folder.
    ''' </summary>
    Private Sub BrowseSourceImagesButton_Click(sender As Object, e As EventArgs) Handles BrowseSourceImagesButton.Click

        Dim objOpenFolder As New FolderBrowserDialog()

        With objOpenFolder
            .Description = "Select the default folder that your images are held in"
        End With

        If objOpenFolder.ShowDialog() = Windows.Forms.DialogResult.OK Then

            'Clear error
            ImportSettingsErrorProvider.Clear()

            With SourceImagesTextBox
                .Focus()
                .Text = objOpenFolder.SelectedPath
                .SelectionStart = .TextLength
                .ScrollToCaret()
            End With

        End If

    End Sub


End Class
