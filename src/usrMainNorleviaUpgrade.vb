' Runs a four-step wizard that copies data from one Norlevia SQL Server database into another of
' the same or a newer version. Steps 1 and 2 test the source and destination connections and read
' each schema version from MAX(CFG_VersionAdded) into shared fields. Step 3 builds the table
' checklist from the XSD that matches the source version, and can keep linked tables ticked
' through NorleviaDependencies.xml. Step 4 may clear destination data first, then copies each
' ticked table in enumTableOrder sequence, sending rows in batches to General.ImportDataTable. The
' version fields, numCurrentStep, numErrors and the ticket flags carry state between these steps,
' and InitializeUpgrade must run before a new pass starts.
Imports System.Data.Odbc
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.Xml

Public Class usrMainNorleviaUpgrade
    Private strAccessDataBase As String
    Private connAccess As OleDbConnection
    Private connMySQL As New OdbcConnection
    Private numOfTables As Integer = 0
    Private arrPages(0) As String
    Private arrAttributeValues(0) As String
    Private arrPromotions(0) As String
    Private strSource As String
    Private strDest As String
    ''' <summary>
    ''' These flags are Shared, so every instance of the control sees the same values;
    ''' InitializeUpgrade resets all four.
    ''' </summary>
    Private Shared blnDatabaseIsNorlevia As Boolean = False
    Private Shared blnDatabaseIsFendeVia6 As Boolean = False
    ''' <summary>
    ''' Set by TransferNorleviaDatabase when the source orders table still has O_ShippingMethodID,
    ''' and read by UpgradeNorlevia after the transfer ends.
    ''' </summary>
    Private Shared blnIsPre1_2 As Boolean = False
    Private Shared HASHSALT As String = ""

    ''' <summary>
    ''' Filled by the two connection-test handlers and reset to 0 by InitializeUpgrade. The
    ''' transfer, the options page and the downgrade check all branch on these two values.
    ''' </summary>
    Public Shared sngSourceVersion As Single
    Public Shared sngDestinationVersion As Single

    ''' <summary>
    ''' Folder beside the executable that holds the dsAdapters*.xsd schemas and
    ''' NorleviaDependencies.xml. The trailing backslash lets callers append a bare file name.
    ''' </summary>
    Public Shared strResourcesPath As String = Application.StartupPath + "\KDT_Resources\"

    ''' <summary>
    ''' Running position on pbExport. It goes up once per clear category, once for preparing the
    ''' table list and once per queued table, and only InitializeUpgrade sets it back to 0.
    ''' </summary>
    Private numCurrentStep As Integer = 0
    ''' <summary>
    ''' Set while tblNorleviaSupportTicketTypes is read, if any of the old type rows 10 to 13 are
    ''' dropped. It is read later when tblNorleviaSupportTickets is copied.
    ''' </summary>
    Private blnHandleOldTicketTypes As Boolean = False

    Private numTotalTablesToImport As Integer = 0
    ''' <summary>
    ''' Only reset here; ClearNorleviaDatabase builds its own local list of the same name.
    ''' </summary>
    Private strTablesToClear As String = ""
    ''' <summary>
    ''' Counts source rows marked with errors when a table copy fails; btnUpgrade_Click reads it to
    ''' pick the final message.
    ''' </summary>
    Private numErrors As Integer = 0

    ''' <summary>
    ''' Table names collected by the dependency walks. They are held until a handler applies a check
    ''' state to them, and then the list is cleared.
    ''' </summary>
    Private aryTables As New ArrayList
    Private blnOptionsInitialized As Boolean = False
    ''' <summary>
    ''' While False, chkXMLTables_ItemCheck skips the dependency walk, so programmatic
    ''' SetItemChecked calls do not start new walks.
    ''' </summary>
    Private blnItemCheck As Boolean = True
    ''' <summary>
    ''' Check state from the last user click, later applied by chkXMLTables_SelectedValueChanged to
    ''' the tables collected for that click.
    ''' </summary>
    Private blnLastState As Boolean

    ''' <summary>
    ''' Public entry point that puts the wizard back to step 1 with empty state.
    ''' </summary>
    Public Sub LoadUserControl()
        InitializeUpgrade()
    End Sub

    ''' <summary>
    ''' Returns every field, button and label to the start state. btnRestart reuses this method, so
    ''' anything a run changes that must not carry into the next run has to be reset here.
    ''' </summary>
    Private Sub InitializeUpgrade()
        ' Keeps the current X position and pins the tab container 70 pixels from the top.
        tcMainContainer.Location = New System.Drawing.Point(tcMainContainer.Location.X, 70)

        ' Both sides are set to SQL Server because the transfer and the version checks open
        ' SqlConnection objects.
        usrSourceDetails.DatabaseType = "SQL Server"
        usrDestinationDetails.DatabaseType = "SQL Server"

        usrSourceDetails.ClearConnection()
        usrDestinationDetails.ClearConnection()

        sngSourceVersion = 0
        sngDestinationVersion = 0
        ' The Next buttons stay disabled until the matching connection test succeeds, and Upgrade
        ' stays disabled until CheckUpgradable sees ticked tables and an import option.
        btnNextToStep2.Enabled = False
        btnNextToStep3.Enabled = False
        btnUpgrade.Enabled = False
        ' False makes btnNextToStep3 rebuild the table list the next time step 3 is entered.
        blnOptionsInitialized = False
        btnRestart.Visible = False
        lblStep1Info.Text = String.Empty
        lblStep2Info.Text = String.Empty
        lblStep3Info.Text = String.Empty
        lblStep4Info.Text = String.Empty

        'Use this variable to check if old ticket flag has to handled (there were orders and sales enquiry tickets in NorleviaSupportTicketTypes table before v1.2)
        blnHandleOldTicketTypes = False

        'Use this variable to keep information if version is NorleviaApp or CS6
        blnDatabaseIsNorlevia = False
        blnDatabaseIsFendeVia6 = False

        'Before v1.2 a SalesEnquiry ticket type was stored within ItemRelationType field of supportticket table.
        'This value will be used to determine the destination of Support Ticket Type column type
        blnIsPre1_2 = False

        strTablesToClear = ""

        'Access db file location
        strAccessDataBase = ""

        'Password salt variable will be used to encrypt/decrypt user passwords
        HASHSALT = ""

        'These values are used for promotions manipulations during data conversion
        arrPages = Nothing
        arrAttributeValues = Nothing
        arrPromotions = Nothing

        'Reset values
        numTotalTablesToImport = 0
        numOfTables = 0
        numErrors = 0
        numCurrentStep = 0
        pbExport.Value = 0

        rtxtDetails.Clear()
        ChangeTab("step1")
    End Sub

    ''' <summary>
    ''' Runs on the UI thread. Progress stays visible only because the transfer calls
    ''' Application.DoEvents between steps and batches.
    ''' </summary>
    Private Sub btnUpgrade_Click(sender As Object, e As EventArgs) Handles btnUpgrade.Click
        ChangeTab("step4")
        ' The log is started before the first AppendText, so the header line lands in this run's
        ' log.
        General.InitializeNewLog("Norlevia Upgrade")
        AppendText(" ======= Database:" + usrSourceDetails.DatabaseName + " >> Database:" + usrDestinationDetails.DatabaseName + " =======" & vbNewLine)

        UpgradeNorlevia()

        ' Only row errors counted in TransferNorleviaDatabase turn this message into an error.
        If numErrors > 0 Then
            lblStep4Info.Text = "Transfer finished with errors"
            lblStep4Info.ForeColor = Color.Red
            MessageBox.Show("Transfer finished with errors", "Transfer finished", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            lblStep4Info.Text = "✔ Transfer complete"

            MessageBox.Show("Transfer complete", "Transfer complete", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If

        ' The log and restart buttons appear after every run, whatever the result.
        btnViewLog.Enabled = True
        btnViewLog.Visible = True
        btnRestart.Visible = True
    End Sub

    ''' <summary>
    ''' Clearing runs first. A False result skips both the transfer and the later language-string
    ''' update, but both connections are disposed either way.
    ''' </summary>
    Public Sub UpgradeNorlevia()
        ChangeTab("Transfer")

        'First build connections

        blnHandleOldTicketTypes = False
        Dim dteMigrateBegin As Date
        dteMigrateBegin = Now()
        AppendText(" ======= Data Upgrade Started on " & dteMigrateBegin & "... ======== " & vbNewLine, "info")
        ' Both connections start closed; SqlDataAdapter.Fill opens and closes a closed source
        ' connection by itself.
        Dim connSource As New SqlConnection(usrSourceDetails.ConnectionString)
        Dim connDestination As New SqlConnection(usrDestinationDetails.ConnectionString)

        'This is number of XML files
        pbExport.Maximum = chkXMLTables.CheckedItems.Count + 1
        pbExport.Value = numCurrentStep

        'First clear destination database
        If ClearNorleviaDatabase(connDestination, sngDestinationVersion < 2) Then
            'Then transfer old database to new one 
            TransferNorleviaDatabase(connSource, connDestination)

            'Extra fix for v1.3008
            If blnIsPre1_2 = True Then
                ' This only runs when tblNorleviaOrders was imported from the pre-1.2 layout during
                ' this run.
                Dim cmmCreateNorleviaLanguageElementFieldNames As New SqlCommand("UPDATE [tblNorleviaLanguageStrings] SET [LS_ClassName] = 'Media' WHERE [LS_Name] = 'ContentText_Download'", connDestination)
                ' Opened only when closed, then closed again right after the single update.
                If connDestination.State = ConnectionState.Closed Then connDestination.Open()
                cmmCreateNorleviaLanguageElementFieldNames.ExecuteNonQuery()
                connDestination.Close()
            End If

            'Display end time
            lblpbCurrentTable.Text = ""
            ' Elapsed minutes are whole seconds divided by 60 and rounded to two places, so 150
            ' seconds shows as 2.5 mins.
            AppendText(vbNewLine & " ====== Data Upgrade finished on " & Now() & ". Total Elapsed Time: " & Math.Round(DateDiff(DateInterval.Second, dteMigrateBegin, Now()) / 60, 2) & " mins. ====== " & vbNewLine & vbNewLine, "info")
            rtxtDetails.ScrollToCaret()
        End If

        connSource.Dispose()
        connDestination.Dispose()
    End Sub

    ''' <summary>
    ''' Runs the clear script for each ticked category in the fixed order product, order, session,
    ''' content, with the same table list and trigger flag each time. On the first exception it
    ''' tells the user and returns False, so the caller skips the transfer; categories that already
    ''' ran are not undone here.
    ''' </summary>
    Private Function ClearNorleviaDatabase(connSQL As SqlConnection, ByVal blnUseTriggers As Boolean) As Boolean
        ' The maximum is raised for every ticked category before any step advances, so
        ' pbExport.Value never goes past it.
        If chkClearProductData.Checked Then pbExport.Maximum += 1
        If chkClearOrderData.Checked Then pbExport.Maximum += 1
        If chkClearSessionData.Checked Then pbExport.Maximum += 1
        If chkClearContentData.Checked Then pbExport.Maximum += 1

        ' This local shadows the field of the same name and holds the comma-wrapped Tag list from
        ' the ticked per-table checkboxes.
        Dim strTablesToClear As String = GetSpecificTablesToClear()

        Try
            If chkClearProductData.Checked Then
                'progress update
                numCurrentStep += 1
                pbExport.Value = numCurrentStep
                lblpbCurrentTable.Text = "Clearing product data..."
                AppendText(vbNewLine & "Clearing product data...", "info")
                ' The letter selects the category named in the log line above. The source version
                ' is passed here, not the destination version.
                General.ExecuteSQLScript(connSQL, "P", Nothing, pbCurrentTable, strTablesToClear, blnUseTriggers, sngSourceVersion)
                AppendText("Done.", "info")
            End If
            If chkClearOrderData.Checked Then
                'progress update
                numCurrentStep += 1
                pbExport.Value = numCurrentStep
                lblpbCurrentTable.Text = "Clearing order data..."
                AppendText(vbNewLine & "Clearing order data...", "info")
                General.ExecuteSQLScript(connSQL, "O", Nothing, pbCurrentTable, strTablesToClear, blnUseTriggers, sngSourceVersion)
                AppendText("Done.", "info")
            End If
            If chkClearSessionData.Checked Then
                'progress update
                numCurrentStep += 1
                pbExport.Value = numCurrentStep
                lblpbCurrentTable.Text = "Clearing session data..."
                AppendText(vbNewLine & "Clearing session data...", "info")
                General.ExecuteSQLScript(connSQL, "S", Nothing, pbCurrentTable, strTablesToClear, blnUseTriggers, sngSourceVersion)
                AppendText("Done.", "info")
            End If
            If chkClearContentData.Checked Then
                'progress update
                numCurrentStep += 1
                pbExport.Value = numCurrentStep
                lblpbCurrentTable.Text = "Clearing content data..."
                AppendText(vbNewLine & "Clearing content data...", "info")
                General.ExecuteSQLScript(connSQL, "C", Nothing, pbCurrentTable, strTablesToClear, blnUseTriggers, sngSourceVersion)
                AppendText("Done.", "info")
            End If

            ' Lets the UI repaint after the last clear before the transfer starts.
            Application.DoEvents()
        Catch ex As Exception
            MsgBox("Error on clearing Norlevia database. Process cancelled. --- " + ex.Message)
            Return False
        End Try

        Return True
    End Function

    ''' <summary>
    ''' Copies each queued table in three stages. First it picks the typed dataset and XSD for the
    ''' source version. Then it reads the source rows into an import table, with version-specific
    ''' column and row changes. Finally it copies those rows into a schema-matched buffer and sends
    ''' it to General.ImportDataTable in batches of 1000. A failure on one table is logged and the
    ''' loop moves on to the next table.
    ''' </summary>
    Public Sub TransferNorleviaDatabase(connSource As SqlConnection, connDestination As SqlConnection)
        'progress update
        numCurrentStep += 1
        pbExport.Value = numCurrentStep
        lblpbCurrentTable.Text = "Preparing tables to copy."

        'This sub transfers data from source to destination
        pbCurrentTable.Maximum = chkXMLTables.CheckedItems.Count
        pbCurrentTable.Value = 0

        'Create datatable with columns and define values
        Dim dt As New DataTable
        dt.Columns.Add("TABLE_NAME", GetType(String))

        ' Walking the enum rather than the checklist ties the copy order to enumTableOrder. A
        ' listed table with no matching enum member is never copied.
        For Each enumItem As Object In System.Enum.GetValues(GetType(enumTableOrder))
            With chkXMLTables
                For numItemCounter = 1 To .Items.Count
                    ' A table is queued when it is ticked. When nothing is ticked at all, every
                    ' listed table that matches the enum is queued.
                    If .Items(numItemCounter - 1) = enumItem.ToString AndAlso (.GetItemChecked(numItemCounter - 1) Or .CheckedItems.Count = 0) Then
                        dt.Rows.Add(enumItem.ToString)
                        pbCurrentTable.Value = dt.Rows.Count
                    End If
                Next
            End With
        Next

        ' Declared outside the Try so the Catch can read row errors from it.
        Dim tblCurrentNorleviaDataToImport As DataTable = Nothing 'this datatable is to keep data from source database to import

        For Each drRow As DataRow In dt.Rows
            'progress update
            numCurrentStep += 1
            pbExport.Value = numCurrentStep

            Dim strTableName As String = drRow("TABLE_NAME")
            ' Reset on each pass, so the Catch never reports rows from the previous table.
            tblCurrentNorleviaDataToImport = Nothing

            Try
                Dim objOldData As Object
                Dim tblCurrentData As DataTable 'This datatable is to keep data from XML file
                Dim dsFromXMLSchema As New DataSet

                ' The source version picks the dataset and schema: below 1.4 uses dsAdapters,
                ' below 2 uses dsAdapters14, below 2.5 uses dsAdapters20, and anything else uses
                ' dsAdapters25. The F suffix keeps the test in Single; a Double 1.4 would not
                ' equal the Single 1.4 read from the database, because 1.4 has no exact binary
                ' form.
                If sngSourceVersion < 1.4F Then
                    objOldData = New dsAdapters

                    'Read schema from file to import old data to dataset
                    dsFromXMLSchema.ReadXmlSchema(strResourcesPath & "dsAdapters.xsd")

                    ' A source below 1.3 going into a 1.3 or newer destination skips these three
                    ' tables. numCurrentStep has already advanced, so overall progress still
                    ' moves.
                    If sngSourceVersion < 1.3F Then
                        'Ticket type structure has been changed significantly. We need to handle this in a different way
                        If sngDestinationVersion >= 1.3F Then
                            If strTableName.ToLower = "tblnorleviaclonedorders" OrElse strTableName.ToLower = "tblnorleviapayments" OrElse strTableName.ToLower = "tblnorleviaorderpaymentlink" Then Continue For
                        End If
                    End If

                    ' These three are also skipped for pre-1.4 sources going into 1.4 or newer, so
                    ' a 1.2 source into a 1.4 destination skips all six tables.
                    If sngDestinationVersion >= 1.4F Then
                        If strTableName.ToLower = "tblnorleviapromotionstrings" OrElse strTableName.ToLower = "tblnorleviaobjectconfig" OrElse strTableName.ToLower = "tblnorleviaobjectconfigvalue" Then Continue For
                    End If
                ElseIf sngSourceVersion < 2 Then
                    objOldData = New dsAdapters14
                    dsFromXMLSchema.ReadXmlSchema(strResourcesPath & "dsAdapters14.xsd")
                ElseIf sngSourceVersion < 2.5 Then
                    objOldData = New dsAdapters20
                    dsFromXMLSchema.ReadXmlSchema(strResourcesPath & "dsAdapters20.xsd")
                Else
                    objOldData = New dsAdapters25
                    dsFromXMLSchema.ReadXmlSchema(strResourcesPath & "dsAdapters25.xsd")
                End If

                ' objOldData is typed Object, so Tables is resolved at run time. Copy gives an
                ' empty table with the typed schema, and that table serves as the batch buffer.
                tblCurrentData = objOldData.Tables(strTableName).Copy()

                ' BeginLoadData turns off constraint checks and index upkeep on every table while
                ' the collection is rearranged; EndLoadData below turns them back on.
                For Each aDataTable As DataTable In dsFromXMLSchema.Tables
                    aDataTable.BeginLoadData()
                Next

                ' Relations are cleared first because DataTableCollection.Remove refuses a table
                ' that is still part of a relation. The buffer then takes the removed table's
                ' place under the same name.
                dsFromXMLSchema.Tables(strTableName).ParentRelations.Clear()
                dsFromXMLSchema.Tables(strTableName).ChildRelations.Clear()
                dsFromXMLSchema.Tables.Remove(strTableName)
                dsFromXMLSchema.Tables.Add(tblCurrentData)

                For Each aDataTable As DataTable In dsFromXMLSchema.Tables
                    aDataTable.EndLoadData()
                Next

                ' This second copy receives the source rows, and only this copy is reshaped toward
                ' the destination layout.
                tblCurrentNorleviaDataToImport = objOldData.Tables(strTableName).Copy()

                'DO NOT make this 1.4 >= 1.2, because code cleanup for 1.3 should be placed here
                If sngDestinationVersion >= 1.4F Then
                    If sngSourceVersion < 1.4F Then

                        ' Column changes must happen here, before Fill, because a DataColumn's
                        ' DataType cannot change once the table holds rows. Added columns stay
                        ' DBNull in every row, since the source SELECT has no such fields.
                        Select Case strTableName.ToLower

                            Case "tblnorleviadestination"
                                'tblNorleviaDestination table has two new fields 
                                tblCurrentNorleviaDataToImport.Columns.Add(New DataColumn("D_Tax2", Type.GetType("System.Byte")))
                                tblCurrentNorleviaDataToImport.Columns.Add(New DataColumn("D_TaxExtra", Type.GetType("System.String")))

                            Case "tblnorleviamediatypes"
                                tblCurrentNorleviaDataToImport.Columns.Add(New DataColumn("MT_Inline", Type.GetType("System.Boolean")))

                            Case "tblnorleviaorders"
                                tblCurrentNorleviaDataToImport.Columns.Add(New DataColumn("O_Comments", Type.GetType("System.String")))

                            Case "tblnorleviashippingmethods"
                                tblCurrentNorleviaDataToImport.Columns.Add(New DataColumn("SM_Tax2", Type.GetType("System.Byte")))

                            Case "tblnorleviaversions"
                                tblCurrentNorleviaDataToImport.Columns.Add(New DataColumn("V_Tax2", Type.GetType("System.Byte")))
                                tblCurrentNorleviaDataToImport.Columns.Add(New DataColumn("V_TaxExtra", Type.GetType("System.String")))
                                tblCurrentNorleviaDataToImport.Columns("V_Quantity").DataType = Type.GetType("System.Single")
                                tblCurrentNorleviaDataToImport.Columns("V_QuantityWarnLevel").DataType = Type.GetType("System.Single")
                                ' dsFromXMLSchema now holds the buffer itself under this name, so
                                ' this gives the buffer the same Single type as the import table
                                ' it is copied from.
                                dsFromXMLSchema.Tables("tblNorleviaVersions").Columns("V_Quantity").DataType = Type.GetType("System.Single")
                                dsFromXMLSchema.Tables("tblNorleviaVersions").Columns("V_QuantityWarnLevel").DataType = Type.GetType("System.Single")

                            Case "tblnorleviaquantitydiscounts"
                                tblCurrentNorleviaDataToImport.Columns("QD_Quantity").DataType = Type.GetType("System.Single")
                                dsFromXMLSchema.Tables("tblNorleviaQuantityDiscounts").Columns("QD_Quantity").DataType = Type.GetType("System.Single")

                        End Select

                    End If
                End If

                If strTableName.ToLower = "tblnorleviashippingrates" Then
                    ' S_ID is forced to Int16 before Fill, for every version pair.
                    If tblCurrentNorleviaDataToImport.Columns("S_ID").DataType IsNot Type.GetType("System.Int16") Then
                        tblCurrentNorleviaDataToImport.Columns("S_ID").DataType = Type.GetType("System.Int16")
                    End If
                End If

                ' The table name is joined into the query text and comes from enumTableOrder. The
                ' 2700-second timeout allows 45 minutes for each read.
                Dim sadData As New SqlDataAdapter("SELECT * FROM " & strTableName, connSource)
                sadData.SelectCommand.CommandTimeout = 2700

                ' The whole orders table is read once into dtbOrders only to inspect its columns.
                ' The rows are then read again into the import table by one of the two queries
                ' below.
                If strTableName.ToLower = "tblnorleviaorders" Then
                    Dim dtbOrders As New DataTable
                    sadData.Fill(dtbOrders)
                    If Not dtbOrders.Columns("O_ShippingMethodID") Is Nothing Then
                        ' O_ShippingMethodID marks the pre-1.2 layout. The replacement query adds
                        ' O_ShippingMethod, looking up the method name per order and language in
                        ' vNorleviaTypeShippingMethods.
                        blnIsPre1_2 = True
                        Dim sqlPreDB As New SqlDataAdapter("SELECT *,(SELECT [SM_Name] FROM [vNorleviaTypeShippingMethods] WHERE SM_ID = O_ShippingMethodID AND LANG_ID = O_LanguageID) AS O_ShippingMethod FROM tblNorleviaOrders", connSource)
                        sqlPreDB.Fill(tblCurrentNorleviaDataToImport)
                    Else
                        sadData.Fill(tblCurrentNorleviaDataToImport)
                    End If
                ElseIf strTableName.ToLower = "tblnorleviaconfig" AndAlso sngDestinationVersion >= 1.3005F Then
                    'tblNorleviaConfig table in NorlaZo doesn't have Viewable fields (to import in 1.3005+)
                    Dim sadConfig As New SqlDataAdapter("SELECT * FROM [tblNorleviaConfig] WHERE CFG_Name NOT IN ('frontend.basket.countversions','frontend.display.newestproducts.truncate','frontend.minibasket.compactversion','frontend.orders.promotions.maximum','frontend.search.display','frontend.search.keywords.max','frontend.search.keywords.maxsize','frontend.search.keywords.useallcombinations','frontend.search.price','frontend.search.recursive','frontend.search.trythesecategories')", connSource)
                    sadConfig.Fill(tblCurrentNorleviaDataToImport)
                Else
                    sadData.Fill(tblCurrentNorleviaDataToImport)

                    'Handle old Sales Enquiry ticket type if table is tblnorleviasupporttickettypes
                    If strTableName.ToLower = "tblnorleviasupporttickettypes" Then
                        ' Select() returns a separate array, so rows can be removed from the table
                        ' during the loop; removing rows while looping over Rows itself would
                        ' break the enumeration. A row is dropped only when both its name and its
                        ' ID match one of the four pairs.
                        For Each drow As DataRow In tblCurrentNorleviaDataToImport.Select()

                            If drow("STT_Name") = "Sales Enquiry" AndAlso drow("STT_ID") = 10 Then
                                tblCurrentNorleviaDataToImport.Rows.Remove(drow)
                                blnHandleOldTicketTypes = True
                            ElseIf drow("STT_Name") = "Product Return" AndAlso drow("STT_ID") = 11 Then
                                tblCurrentNorleviaDataToImport.Rows.Remove(drow)
                                blnHandleOldTicketTypes = True
                            ElseIf drow("STT_Name") = "Premium Technical Support" AndAlso drow("STT_ID") = 12 Then
                                tblCurrentNorleviaDataToImport.Rows.Remove(drow)
                                blnHandleOldTicketTypes = True
                            ElseIf drow("STT_Name") = "Suggestion" AndAlso drow("STT_ID") = 13 Then
                                tblCurrentNorleviaDataToImport.Rows.Remove(drow)
                                blnHandleOldTicketTypes = True
                            End If
                        Next
                    ElseIf strTableName.ToLower = "tblnorleviasupporttickets" AndAlso blnHandleOldTicketTypes Then
                        ' This loop changes values but not the collection, so looping over Rows
                        ' directly works. Subtracting 9 moves old IDs 10 to 13 onto 1 to 4; type
                        ' 12, for example, becomes 3.
                        For Each drow As DataRow In tblCurrentNorleviaDataToImport.Rows
                            Dim numTicketType As Object = drow("TIC_SupportTicketTypeID")

                            If numTicketType = 10 OrElse numTicketType = 11 OrElse numTicketType = 12 OrElse numTicketType = 13 Then
                                drow("TIC_SupportTicketTypeID") = drow("TIC_SupportTicketTypeID") - 9
                            End If
                        Next
                    End If

                End If

                lblpbCurrentTable.Text = strTableName & ": Copying records."
                ' The row bar is rescaled to this table's row count.
                pbCurrentTable.Maximum = tblCurrentNorleviaDataToImport.Rows.Count
                Dim introw As Integer = 0
                Dim lngrow As Long = 0

                'Copy rows to new table
                For Each adr As DataRow In tblCurrentNorleviaDataToImport.Rows
                    Dim dr As DataRow
                    dr = tblCurrentData.NewRow
                    introw = 0
                    For Each i As Object In dr.ItemArray
                        dr(introw) = adr(introw)
                        introw += 1
                    Next
                    tblCurrentData.Rows.Add(dr)
                    lngrow += 1
                    pbCurrentTable.Value = lngrow

                    ' Every 1000 rows the buffer is sent and emptied. With 2500 rows, batches go
                    ' at rows 1000 and 2000, and the last 500 are sent after the loop.
                    ' SelectedIndex 1 is the ignore-duplicates option.
                    If tblCurrentData.Rows.Count >= 1000 Then
                        General.ImportDataTable(tblCurrentData, dsFromXMLSchema, strTableName, connDestination, cmbImportOptions.SelectedIndex = 1, "", rtxtDetails, Nothing)
                        tblCurrentData.Rows.Clear()
                        Application.DoEvents()
                    End If
                Next

                'Last part of the rows if they are in TableName_Import table
                'this part is added for error display for rest of the records
                If pbCurrentTable.Maximum > 2 Then
                    ' Tables with more than 2 rows show the bar one short of full while the last
                    ' batch is sent.
                    pbCurrentTable.Value = pbCurrentTable.Maximum - 1
                End If
                ' Sends whatever is left in the buffer after the last full batch.
                If tblCurrentData.Rows.Count > 0 Then
                    General.ImportDataTable(tblCurrentData, dsFromXMLSchema, strTableName, connDestination, cmbImportOptions.SelectedIndex = 1, "", rtxtDetails, Nothing)
                    tblCurrentData.Rows.Clear()
                    Application.DoEvents()
                End If
            Catch ex As Exception
                ' Only import-table rows marked with errors add to numErrors, so an exception that
                ' leaves no row errors is logged but not counted. Batches sent before the failure
                ' stay in the destination.
                Dim aryRowErrors As String = ""
                If tblCurrentNorleviaDataToImport IsNot Nothing Then
                    For Each dr As DataRow In tblCurrentNorleviaDataToImport.Rows
                        If dr.HasErrors Then
                            numErrors += 1
                            If aryRowErrors <> "" Then aryRowErrors &= vbNewLine
                            aryRowErrors &= dr.RowError
                        End If
                    Next
                End If
                AppendText(vbNewLine & "Skipping " & strTableName & "...", "error")
                AppendText(vbNewLine & ex.Message & aryRowErrors, "error")
                AppendText(vbCr & "======================================================================", "error")
            End Try

        Next
    End Sub

    ''' <summary>
    ''' Runs after the source control reports a working connection. It confirms that the source is a
    ''' Norlevia database and records its version for the later steps.
    ''' </summary>
    Private Sub ConnectionTestSuccess() Handles usrSourceDetails.ConnectionSuccess
        Dim connCheck As New SqlConnection(usrSourceDetails.ConnectionString)
        Dim cmmCheck As New SqlCommand("Select P_ID FROM tblNorleviaProducts", connCheck)
        ' Moves focus off the connection control.
        Label5.Select()

        Try
            cmmCheck.Connection.Open()
            cmmCheck.ExecuteNonQuery()

            'If it is a Norlevia database, get max version number
            cmmCheck.CommandText = "SELECT MAX(CFG_VersionAdded) FROM tblNorleviaConfig"
            ' The earlier product query exists only to fail when the table is missing. A NULL MAX
            ' result cannot convert to Single, so an empty config table is reported like a
            ' non-Norlevia source.
            sngSourceVersion = cmmCheck.ExecuteScalar
            ' strSource labels the result for DatabaseDetected and the step 1 caption. If the
            ' check fails it is emptied, while sngSourceVersion keeps its previous value.
            strSource = "Norlevia v" & sngSourceVersion
        Catch ex As Exception
            MsgBox("Norlevia database check error. Can't verify if source is Norlevia database. - " & ex.Message, MsgBoxStyle.Exclamation, "Error")
            strSource = ""
        Finally
            If cmmCheck.Connection.State = ConnectionState.Open Then
                cmmCheck.Connection.Close()
            End If
        End Try

        usrSourceDetails.DatabaseDetected(strSource)

        ' Step 2 opens only if the control still reports a successful test after DatabaseDetected.
        If usrSourceDetails.IsTestedSuccessfully Then
            btnNextToStep2.Enabled = True
            lblStep1Info.Text = "✔ " & strSource
        Else
            btnNextToStep2.Enabled = False
            lblStep1Info.Text = String.Empty
        End If
    End Sub

    ''' <summary>
    ''' Runs the same Norlevia and version check on the destination, then refuses any pair where the
    ''' source is newer.
    ''' </summary>
    Private Sub DestConnectionTestSuccess() Handles usrDestinationDetails.ConnectionSuccess
        Dim connCheck As New SqlConnection(usrDestinationDetails.ConnectionString)
        Dim cmmCheck As New SqlCommand("Select P_ID FROM tblNorleviaProducts", connCheck)

        Try
            cmmCheck.Connection.Open()
            cmmCheck.ExecuteNonQuery()

            'If it is a Norlevia database, get max version number
            cmmCheck.CommandText = "SELECT MAX(CFG_VersionAdded) FROM tblNorleviaConfig"
            sngDestinationVersion = cmmCheck.ExecuteScalar
            strDest = "Norlevia v" & sngDestinationVersion
        Catch ex As Exception
            MsgBox("Norlevia database check error. Can't verify if destination is Norlevia database." & ex.Message, MsgBoxStyle.Exclamation, "Error")
            strDest = ""
        Finally
            If cmmCheck.Connection.State = ConnectionState.Open Then
                cmmCheck.Connection.Close()
            End If
        End Try

        usrDestinationDetails.DatabaseDetected(strDest)

        If usrDestinationDetails.IsTestedSuccessfully Then
            ' Equal versions pass. A 2.5 source against a 2 destination is refused, the control is
            ' marked untested, and the step 3 button is not touched.
            If sngSourceVersion > sngDestinationVersion Then
                MessageBox.Show("Upgrade is not possible from a newer version (v" & sngSourceVersion & ") to an older version (v" & sngDestinationVersion & ")")
                usrDestinationDetails.IsTestedSuccessfully = False
                Return
            End If

            btnNextToStep3.Enabled = True
            lblStep2Info.Text = "✔ " & strDest
        Else
            btnNextToStep3.Enabled = False
            lblStep2Info.Text = String.Empty
        End If
    End Sub

    ''' <summary>
    ''' A new source may have a different version, so the options page must be rebuilt; step 2 stays
    ''' locked until the source passes its test again.
    ''' </summary>
    Private Sub SourceConnectionChanged() Handles usrSourceDetails.ConnectionChanged
        btnNextToStep2.Enabled = False
        blnOptionsInitialized = False
        lblStep1Info.Text = String.Empty
    End Sub

    ''' <summary>
    ''' Destination changes leave the options page alone, since its contents depend only on the
    ''' source version.
    ''' </summary>
    Private Sub DestinationConnectionChanged() Handles usrDestinationDetails.ConnectionChanged
        btnNextToStep3.Enabled = False
        lblStep2Info.Text = String.Empty
    End Sub

    ''' <summary>
    ''' Each title label keeps its plain caption in Tag. All four are reset to grey plain text, then
    ''' the chosen one gets an arrow and black text. The match ignores case, and any other name,
    ''' such as the "Transfer" passed by UpgradeNorlevia, only resets the titles and leaves the tab
    ''' as it is.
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
                Label5.Select()
            Case "step2"
                lblStep2Title.Text = "⇒ " & lblStep2Title.Tag
                lblStep2Title.ForeColor = Color.Black
                tcMainContainer.SelectedTab = tbStep2
                Label5.Select()
            Case "step3"
                lblStep3Title.Text = "⇒ " & lblStep3Title.Tag
                lblStep3Title.ForeColor = Color.Black
                tcMainContainer.SelectedTab = tbStep3
                Label5.Select()
            ' Step 4 hides the log and restart buttons until btnUpgrade_Click shows them again.
            Case "step4"
                lblStep4Title.Text = "⇒ " & lblStep4Title.Tag
                lblStep4Title.ForeColor = Color.Black
                lblStep4Info.Text = "Processing now ..."
                btnViewLog.Enabled = False
                btnViewLog.Visible = False
                btnRestart.Visible = False
                tcMainContainer.SelectedTab = tbStep4
                Label5.Select()
        End Select
    End Sub

    ''' <summary>
    ''' Joins the Tag of each ticked checkbox of chkAdminLog's type in grpClearTables, with a comma
    ''' on both ends. Boxes tagged X and Y give ",X,Y,", and with nothing ticked the result is a
    ''' single comma.
    ''' </summary>
    Public Function GetSpecificTablesToClear() As String
        Dim strTables As String = ","
        For Each ctl As Control In grpClearTables.Controls
            If ctl.GetType Is chkAdminLog.GetType AndAlso DirectCast(ctl, CheckBox).Checked Then
                strTables += ctl.Tag + ","
            End If
        Next
        Return strTables
    End Function

    ''' <summary>
    ''' Every message goes to rtxtDetails. "info" and "error" messages also go to General.logger
    ''' with line breaks removed, and any other type is only shown. Once the box holds
    ''' General.intMaxLines lines, it is emptied before the next append.
    ''' </summary>
    Private Sub AppendText(strText As String, Optional strType As String = "info")
        If Me.rtxtDetails.Lines.Length >= General.intMaxLines Then
            Me.rtxtDetails.Text = ""
        End If

        If Not (rtxtDetails Is Nothing) Then
            If strType = "info" Then
                General.logger.Info(Replace(strText, vbNewLine, ""))
            End If

            If strType = "error" Then
                General.logger.[Error](Replace(strText, vbNewLine, ""))
            End If

            Me.rtxtDetails.AppendText(strText)
            rtxtDetails.ScrollToCaret()
        End If
    End Sub

    Private Sub btnViewLog_Click(sender As Object, e As EventArgs) Handles btnViewLog.Click
        ' Opens the log file with the shell's default program for its type.
        Process.Start(General.strLogFileName)
    End Sub

#Region "Import Options"

    ''' <summary>
    ''' The version thresholds and schema files here must match TransferNorleviaDatabase. Otherwise
    ''' the list offers tables the transfer cannot find. The list is sorted, so indexes follow
    ''' alphabetical order. Setting index 0 runs the option handler, which disables Upgrade.
    ''' </summary>
    Private Sub InitializeUpgradeOptions()
        Me.Cursor = Cursors.WaitCursor
        Me.cmbImportOptions.SelectedIndex = 0
        Me.chkLinkTables.Checked = True

        Dim dsFromSchema As New DataSet
        ' Clearing content data is offered only for 1.4+ sources. Below that the box is unticked
        ' and disabled, and reset mode in cmbImportOptions then leaves it off because
        ' lnkContentData is disabled too.
        If Me.sngSourceVersion >= 2.5 Then
            Me.chkClearContentData.Checked = True
            Me.chkClearContentData.Enabled = True
            Me.lnkContentData.Enabled = True
            dsFromSchema.ReadXmlSchema(strResourcesPath & "dsAdapters25.xsd")
        ElseIf Me.sngSourceVersion >= 2 Then
            Me.chkClearContentData.Checked = True
            Me.chkClearContentData.Enabled = True
            Me.lnkContentData.Enabled = True
            dsFromSchema.ReadXmlSchema(strResourcesPath & "dsAdapters20.xsd")
        ElseIf Me.sngSourceVersion >= 1.4F Then
            Me.chkClearContentData.Checked = True
            Me.chkClearContentData.Enabled = True
            Me.lnkContentData.Enabled = True
            dsFromSchema.ReadXmlSchema(strResourcesPath & "dsAdapters14.xsd")
        Else
            Me.chkClearContentData.Checked = False
            Me.chkClearContentData.Enabled = False
            Me.lnkContentData.Enabled = False
            dsFromSchema.ReadXmlSchema(strResourcesPath & "dsAdapters.xsd")
        End If

        ' Every table is added already ticked.
        Me.chkXMLTables.Items.Clear()
        For Each aDataTable As DataTable In dsFromSchema.Tables
            Me.chkXMLTables.Items.Add(aDataTable.TableName, True)
        Next

        UnCheckSpecificTablesForClear()
        ' Marks the list as built, so returning to step 3 keeps the user's choices.
        blnOptionsInitialized = True
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' The walk is switched off while every item is ticked, since each item would otherwise start
    ''' its own dependency walk. CheckUpgradable runs once at the end because ItemCheck fires before
    ''' the new state is stored.
    ''' </summary>
    Private Sub btnChkAll_Click(sender As Object, e As EventArgs) Handles btnChkAll.Click
        blnItemCheck = False

        For i As Integer = 0 To chkXMLTables.Items.Count - 1
            chkXMLTables.SetItemChecked(i, True)
        Next

        blnItemCheck = True
        CheckUpgradable()
    End Sub

    ''' <summary>
    ''' Unticks every item without walking dependencies, then rechecks whether Upgrade can be
    ''' enabled.
    ''' </summary>
    Private Sub btnChkNone_Click(sender As Object, e As EventArgs) Handles btnChkNone.Click
        blnItemCheck = False

        For i As Integer = 0 To chkXMLTables.Items.Count - 1
            chkXMLTables.SetItemChecked(i, False)
        Next

        blnItemCheck = True
        CheckUpgradable()
    End Sub

    ''' <summary>
    ''' Indexes 1 and 2 import without clearing and lock the per-table clear boxes. Index 3 ticks
    ''' every clear category and unlocks them. Index 0, or no selection, disables Upgrade.
    ''' </summary>
    Private Sub cmbImportOptions_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbImportOptions.SelectedIndexChanged
        Select Case cmbImportOptions.SelectedIndex
            Case 1
                chkClearOrderData.Checked = False
                chkClearProductData.Checked = False
                chkClearSessionData.Checked = False
                chkClearContentData.Checked = False
                DisableSpecificTablesForClear()
                lblStep3Info.Text = "✔ Import and ignore duplicates"
                CheckUpgradable()
            Case 2
                chkClearOrderData.Checked = False
                chkClearProductData.Checked = False
                chkClearSessionData.Checked = False
                chkClearContentData.Checked = False
                DisableSpecificTablesForClear()
                lblStep3Info.Text = "✔ Import and update duplicates"
                CheckUpgradable()
            Case 3
                chkClearOrderData.Checked = True
                chkClearProductData.Checked = True
                chkClearSessionData.Checked = True

                ' Content data is ticked only when this source version offers it.
                If lnkContentData.Enabled Then chkClearContentData.Checked = True

                EnableSpecificTablesForClear()
                lblStep3Info.Text = "✔ Reset and import"
                CheckUpgradable()
            Case Else
                btnUpgrade.Enabled = False
                lblStep3Info.Text = ""
        End Select
    End Sub

    ''' <summary>
    ''' Only checkboxes of chkAdminLog's type that carry a Tag are touched, which are the same boxes
    ''' GetSpecificTablesToClear reads.
    ''' </summary>
    Public Sub EnableSpecificTablesForClear()
        For Each ctl As Control In grpClearTables.Controls
            If ctl.GetType Is chkAdminLog.GetType AndAlso Not String.IsNullOrEmpty(ctl.Tag) Then
                ctl.Enabled = True
            End If
        Next
    End Sub

    Public Sub DisableSpecificTablesForClear()
        For Each ctl As Control In grpClearTables.Controls
            If ctl.GetType Is chkAdminLog.GetType AndAlso Not String.IsNullOrEmpty(ctl.Tag) Then
                ctl.Enabled = False
            End If
        Next
    End Sub

    ''' <summary>
    ''' Called when the options page is built, so no per-table clear starts out ticked.
    ''' </summary>
    Public Sub UnCheckSpecificTablesForClear()
        For Each ctl As Control In grpClearTables.Controls
            If ctl.GetType Is chkAdminLog.GetType AndAlso Not String.IsNullOrEmpty(ctl.Tag) Then
                DirectCast(ctl, CheckBox).Checked = False
            End If
        Next
    End Sub

    ''' <summary>
    ''' strTableName is an XPath such as "/NorlaZo/tblNorleviaOrders". Only the first
    ''' matching node is read. Its child elements name the tables it needs. Each one that is in the
    ''' list and still unticked is collected and followed in turn.
    ''' </summary>
    Private Sub CheckDependencies(strTableName As String, blnClear As Boolean)
        Dim xmlXDoc As New XmlDocument
        Dim xmlDepends As XmlNodeList
        Dim xmlDepend As XmlNode

        ' Only the outer call empties aryTables; recursive calls pass False, so names build up
        ' across levels.
        If blnClear Then aryTables.Clear()
        ' This path is built from strResourcesPath, not the process's current directory.
        xmlXDoc.Load(strResourcesPath & "NorleviaDependencies.xml")
        xmlDepends = xmlXDoc.SelectNodes(strTableName)
        If xmlDepends.Count > 0 Then
            ' Only tables that are still unticked are collected and followed; ticked ones end that
            ' branch.
            For Each xmlDepend In xmlDepends.Item(0).ChildNodes
                Dim Value As Integer = chkXMLTables.Items.IndexOf(xmlDepend.Name)
                If Value >= 0 Then
                    If Not chkXMLTables.GetItemChecked(Value) Then
                        aryTables.Add(xmlDepend.Name)
                        CheckDependencies("/NorlaZo/" & xmlDepend.Name, False)
                    End If
                End If
            Next
        End If

        CheckUpgradable()
    End Sub

    ''' <summary>
    ''' Walks the dependency file in reverse. Each childless element named strTableName sits inside
    ''' the element of a table that needs it, so that parent table is collected and its own
    ''' dependents are followed. Unlike CheckDependencies, it takes a bare name rather than an
    ''' XPath, and it collects tables whatever their current state.
    ''' </summary>
    Private Sub UncheckDependencies(strTableName As String, blnClear As Boolean)
        Dim xmlXDoc As New XmlDocument
        Dim xmlDepends As XmlNodeList
        Dim strNodeName As String = ""
        If blnClear Then aryTables.Clear()
        xmlXDoc.Load(strResourcesPath & "NorleviaDependencies.xml")

        ' GetElementsByTagName searches the whole document, so every table that lists this one is
        ' found.
        xmlDepends = xmlXDoc.GetElementsByTagName(strTableName)
        For i As Integer = 1 To xmlDepends.Count
            If Not xmlDepends.Item(i - 1).HasChildNodes Then
                strNodeName = xmlDepends.Item(i - 1).ParentNode.Name
                aryTables.Add(strNodeName)
                UncheckDependencies(strNodeName, False)
            End If
        Next

        CheckUpgradable()
    End Sub

    ''' <summary>
    ''' Applies blnLastState to the tables collected by the last ItemCheck, with the walk switched
    ''' off. A name missing from the list gives index -1, SetItemChecked throws, and the empty Catch
    ''' moves on to the next name. Clearing aryTables afterwards means each collection is applied
    ''' only once.
    ''' </summary>
    Private Sub chkXMLTables_SelectedValueChanged(sender As Object, e As EventArgs) Handles chkXMLTables.SelectedValueChanged
        blnItemCheck = False
        For i As Integer = 1 To aryTables.Count
            Try
                chkXMLTables.SetItemChecked(chkXMLTables.Items.IndexOf(aryTables.Item(i - 1)), blnLastState)
            Catch ex As Exception

            End Try
        Next
        blnItemCheck = True
        aryTables.Clear()
        CheckUpgradable()
    End Sub

    ''' <summary>
    ''' Collects related tables only while the walk is on and chkLinkTables is ticked. It reads
    ''' sender.SelectedItem rather than e.Index. Ticking collects what the item needs, unticking
    ''' collects the tables that need it, and SelectedValueChanged then applies the state.
    ''' </summary>
    Private Sub chkXMLTables_ItemCheck(sender As Object, e As ItemCheckEventArgs) Handles chkXMLTables.ItemCheck
        Dim strSelectedItem As String = ""
        If blnItemCheck AndAlso Me.chkLinkTables.Checked Then
            strSelectedItem = sender.SelectedItem
            If Not strSelectedItem Is Nothing Then
                If e.NewValue = CheckState.Checked Then
                    CheckDependencies("/NorlaZo/" & strSelectedItem, True)
                    blnLastState = True
                ElseIf e.NewValue = CheckState.Unchecked Then
                    UncheckDependencies(strSelectedItem, True)
                    blnLastState = False
                End If
            End If
        End If
        ' Because ItemCheck fires before the new state is stored, this count is still the one from
        ' before the change.
        CheckUpgradable()
    End Sub

    ''' <summary>
    ''' Answering No ticks the box again, which raises this handler once more and so runs
    ''' LinkTables.
    ''' </summary>
    Private Sub chkLinkTables_CheckedChanged(sender As Object, e As EventArgs) Handles chkLinkTables.CheckedChanged
        If Not Me.chkLinkTables.Checked Then
            If MessageBox.Show("IMPORTANT:" & vbNewLine & vbNewLine & "Not selecting this option could cause problems to your destination database if dependent records don't exist already. We recommend to keep it selected unless you know exactly what you are doing." & vbNewLine & vbNewLine & "Do you want to continue?", "Warning", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.No Then
                Me.chkLinkTables.Checked = True
            End If
        Else
            LinkTables()
        End If
    End Sub

    ''' <summary>
    ''' Upgrade is enabled only when at least one table is ticked and an import option above index 0
    ''' is chosen.
    ''' </summary>
    Public Sub CheckUpgradable()
        If Me.chkXMLTables.CheckedItems.Count > 0 AndAlso Me.cmbImportOptions.SelectedIndex > 0 Then
            Me.btnUpgrade.Enabled = True
        Else
            Me.btnUpgrade.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Ticks every dependency of the tables ticked now. The names are captured first as XPaths, so
    ''' ticked tables A and B give "/NorlaZo/A,/NorlaZo/B". Each path is walked with
    ''' CheckDependencies and the collected names are ticked with the walk off. Names only come from
    ''' list items, so IndexOf finds each one, and with nothing ticked the string stays Nothing and
    ''' no walk runs.
    ''' </summary>
    Public Sub LinkTables()
        Dim strSelectedItems As String = Nothing
        For Each objItem As Object In Me.chkXMLTables.CheckedItems
            strSelectedItems &= "/NorlaZo/" & objItem.ToString & ","
        Next

        If Not strSelectedItems Is Nothing Then
            If strSelectedItems.EndsWith(",") Then
                strSelectedItems = strSelectedItems.TrimEnd(",")
            End If

            Dim aryTempTables() As String = Split(strSelectedItems, ",")

            For i As Integer = 0 To aryTempTables.Length - 1
                CheckDependencies(aryTempTables(i), True)

                blnItemCheck = False
                For i2 As Integer = 1 To aryTables.Count
                    Me.chkXMLTables.SetItemChecked(Me.chkXMLTables.Items.IndexOf(aryTables.Item(i2 - 1)), True)
                Next
                blnItemCheck = True

                aryTables.Clear()
            Next
        End If
    End Sub

    Private Sub lnkProductData_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkProductData.LinkClicked
        ' Text only; ClearNorleviaDatabase does the clearing through General.ExecuteSQLScript with
        ' the matching category letter.
        MessageBox.Show("Product related tables that will be cleared on selection:" & vbNewLine & vbNewLine & "- Attributes" & vbNewLine & "- AttributeValues" & vbNewLine & "- BasketOptionValues" & vbNewLine & "- BasketValues" & vbNewLine & "- Categories" & vbNewLine & "- CategoryHierarchy" & vbNewLine & "- CustomerGroupPrices" & vbNewLine & "- MediaLinks" & vbNewLine & "- ObjectConfigValue (v1.4+)" & vbNewLine & "- OptionGroups" & vbNewLine & "- Options" & vbNewLine & "- OrdersPromotions" & vbNewLine & "- ProductCategoryLink" & vbNewLine & "- ProductOptionGroupLink" & vbNewLine & "- ProductOptionLink" & vbNewLine & "- Products" & vbNewLine & "- PromotionParts" & vbNewLine & "- Promotions" & vbNewLine & "- QuantityDiscounts" & vbNewLine & "- RelatedProducts" & vbNewLine & "- Reviews" & vbNewLine & "- SavedBaskets" & vbNewLine & "- SearchStatistics" & vbNewLine & "- Statistics" & vbNewLine & "- Suppliers" & vbNewLine & "- VersionOptionLink" & vbNewLine & "- Versions" & vbNewLine & "- WishLists", "Products Related Tables (28 Tables)", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub lnkOrderData_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkOrderData.LinkClicked
        MessageBox.Show("Order related tables that will be cleared on selection:" & vbNewLine & vbNewLine & "- Addresses" & vbNewLine & "- AffiliateLog" & vbNewLine & "- AffiliatePayments" & vbNewLine & "- BasketOptionValues" & vbNewLine & "- BasketValues" & vbNewLine & "- ClonedOrders" & vbNewLine & "- Coupons" & vbNewLine & "- CustomerGroupPrices" & vbNewLine & "- CustomerGroups" & vbNewLine & "- InvoiceRows" & vbNewLine & "- OrderPaymentLink" & vbNewLine & "- Orders" & vbNewLine & "- OrdersPromotions" & vbNewLine & "- Payments" & vbNewLine & "- SavedBaskets" & vbNewLine & "- Sessions" & vbNewLine & "- SessionValues" & vbNewLine & "- SupportTicketMessages" & vbNewLine & "- SupportTickets" & vbNewLine & "- Users" & vbNewLine & "- WishLists", "Orders Related Tables (21 Tables)", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub lnkSessionData_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkSessionData.LinkClicked
        MessageBox.Show("Sessions related tables that will be cleared on selection:" & vbNewLine & vbNewLine & "- BasketOptionValues" & vbNewLine & "- BasketValues" & vbNewLine & "- Sessions" & vbNewLine & "- SessionValues", "Sessions Related Tables (4 Tables)", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub lnkContentData_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkContentData.LinkClicked
        MessageBox.Show("Content related tables that will be cleared on selection:" & vbNewLine & vbNewLine & "- News" & vbNewLine & "- Pages" & vbNewLine & "- Knowledgebase", "Content Related Tables (3 Tables)", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    ''' <summary>
    ''' The per-table clear boxes unlock when any of the product, order or session categories is
    ''' ticked, and lock again once none of them is; the content category takes no part.
    ''' chkAdminLog.Enabled stands for the state of the whole group.
    ''' </summary>
    Private Sub chkClearProductData_CheckedChanged(sender As Object, e As EventArgs) Handles chkClearProductData.CheckedChanged
        If chkClearProductData.Checked AndAlso Not chkAdminLog.Enabled Then
            EnableSpecificTablesForClear()
        ElseIf Not chkClearProductData.Checked AndAlso Not chkClearOrderData.Checked AndAlso Not chkClearSessionData.Checked Then
            DisableSpecificTablesForClear()
        End If
    End Sub

    Private Sub chkClearOrderData_CheckedChanged(sender As Object, e As EventArgs) Handles chkClearOrderData.CheckedChanged
        If chkClearOrderData.Checked AndAlso Not chkAdminLog.Enabled Then
            EnableSpecificTablesForClear()
        ElseIf Not chkClearProductData.Checked AndAlso Not chkClearOrderData.Checked AndAlso Not chkClearSessionData.Checked Then
            DisableSpecificTablesForClear()
        End If
    End Sub

    Private Sub chkClearSessionData_CheckedChanged(sender As Object, e As EventArgs) Handles chkClearSessionData.CheckedChanged
        If chkClearSessionData.Checked AndAlso Not chkAdminLog.Enabled Then
            EnableSpecificTablesForClear()
        ElseIf Not chkClearProductData.Checked AndAlso Not chkClearOrderData.Checked AndAlso Not chkClearSessionData.Checked Then
            DisableSpecificTablesForClear()
        End If
    End Sub

    ''' <summary>
    ''' Ticking the content category ticks and locks the Knowledgebase, Pages and News boxes;
    ''' unticking it unticks and frees them.
    ''' </summary>
    Private Sub chkClearContentData_CheckedChanged(sender As Object, e As EventArgs) Handles chkClearContentData.CheckedChanged
        chkKnowledgebase.Checked = chkClearContentData.Checked
        chkKnowledgebase.Enabled = Not chkClearContentData.Checked
        chkPages.Checked = chkClearContentData.Checked
        chkPages.Enabled = Not chkClearContentData.Checked
        chkNews.Checked = chkClearContentData.Checked
        chkNews.Enabled = Not chkClearContentData.Checked
    End Sub

#End Region

#Region "Navigation procedures"

    Private Sub btnNextToStep2_Click(sender As Object, e As EventArgs) Handles btnNextToStep2.Click
        ChangeTab("step2")
    End Sub

    Private Sub btnNextToStep3_Click(sender As Object, e As EventArgs) Handles btnNextToStep3.Click
        ' The options page is built once per source. SourceConnectionChanged and InitializeUpgrade
        ' clear the flag, so a new source gets a fresh list.
        If Not blnOptionsInitialized Then InitializeUpgradeOptions()
        ChangeTab("step3")
    End Sub

    Private Sub btnBackToStep2_Click(sender As Object, e As EventArgs) Handles btnBackToStep2.Click
        ChangeTab("step2")
    End Sub

    Private Sub btnBackToStep1_Click(sender As Object, e As EventArgs) Handles btnBackToStep1.Click
        ChangeTab("step1")
    End Sub

    Private Sub btnRestart_Click(sender As Object, e As EventArgs) Handles btnRestart.Click
        ' Restart runs the same full reset as the first load.
        InitializeUpgrade()
    End Sub

    Private Sub picClose_Click(sender As Object, e As EventArgs)
    End Sub

#End Region

    ''' <summary>
    ''' Enum.GetValues returns members sorted by value, so these numbers set the copy order in
    ''' TransferNorleviaDatabase. Member names are compared as strings with the checklist items, so
    ''' a renamed member stops that table from being copied.
    ''' </summary>
    Private Enum enumTableOrder As Integer
        tblNorleviaAdminRelatedTables = 0
        tblNorleviaAdminLog = 1
        tblNorleviaLanguageStrings = 2
        tblNorleviaConfig = 3
        tblNorleviaLanguages = 4
        tblNorleviaLanguageElementTypes = 5
        tblNorleviaLanguageElementFieldNames = 6
        tblNorleviaLanguageElementTypeFields = 7
        tblNorleviaLanguageElements = 8
        tblNorleviaTaxRates = 9
        tblNorleviaCurrencies = 10
        tblNorleviaPromotionStrings = 11
        tblNorleviaShippingMethods = 12
        tblNorleviaShippingZones = 13
        tblNorleviaDestination = 14
        tblNorleviaShippingRates = 15
        tblNorleviaPages = 16
        tblNorleviaNews = 17
        tblNorleviaCreditCards = 18
        tblNorleviaLogins = 19
        tblNorleviaWishLists = 20
        tblNorleviaSavedBaskets = 21
        tblNorleviaSuppliers = 22
        tblNorleviaCustomerGroups = 23
        tblNorleviaCategories = 24
        tblNorleviaProducts = 25
        tblNorleviaVersions = 26
        tblNorleviaQuantityDiscounts = 27
        tblNorleviaOptionGroups = 28
        tblNorleviaOptions = 29
        tblNorleviaBasketValues = 30
        tblNorleviaAttributes = 31
        tblNorleviaPromotions = 32
        tblNorleviaReviews = 33
        tblNorleviaStatistics = 34
        tblNorleviaOrdersPromotions = 35
        tblNorleviaPromotionParts = 36
        tblNorleviaBasketOptionValues = 37
        tblNorleviaAttributeValues = 38
        tblNorleviaCategoryHierarchy = 39
        tblNorleviaRelatedProducts = 40
        tblNorleviaProductOptionLink = 41
        tblNorleviaProductOptionGroupLink = 42
        tblNorleviaProductCategoryLink = 43
        tblNorleviaVersionOptionLink = 44
        tblNorleviaVersionSalesStats = 45
        tblNorleviaAddresses = 46
        tblNorleviaUsers = 47
        tblNorleviaCoupons = 48
        tblNorleviaAffiliateLog = 49
        tblNorleviaAffiliatePayments = 50
        tblNorleviaOrders = 51
        tblNorleviaInvoiceRows = 52
        tblNorleviaSessions = 53
        tblNorleviaCustomerGroupPrices = 54
        tblNorleviaSessionValues = 55
        tblNorleviaKnowledgeBase = 56
        ''' <summary>
        ''' Types must come before tickets, because the ticket ID remap depends on the flag set
        ''' while the types table is copied.
        ''' </summary>
        tblNorleviaSupportTicketTypes = 57
        tblNorleviaSupportTickets = 58
        tblNorleviaSupportTicketMessages = 59
        tblNorleviaMediaTypes = 60
        tblNorleviaMediaLinks = 61
        tblNorleviaSearchStatistics = 62
        tblNorleviaSavedExports = 63
        tblNorleviaDeletedItems = 64
        tblNorleviaClonedOrders = 65
        tblNorleviaPayments = 66
        tblNorleviaOrderPaymentLink = 67
        tblNorleviaObjectConfig = 68
        tblNorleviaObjectConfigValue = 69
    End Enum

End Class
