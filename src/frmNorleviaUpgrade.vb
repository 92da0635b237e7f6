Imports System.Data.OleDb
Imports System.Data.Odbc

Partial Public Class frmNorleviaUpgrade

    Shared RunningInAccessMode As Boolean = False
    'Stores whether sql server authentication has been selected, 
    'or Windows authentication is set as default
    Shared selectedAuthentication As Boolean = False
    'Set when the source database holds the newer category structure
    Shared blnNewCategories As Boolean = False
    Shared strSourceVersion As String = String.Empty
    Shared strDestinationVersion As String = String.Empty
    Shared strUpgradeVersion As String = String.Empty

    ''' <summary>
    ''' XMLDataSchema.xml is read from this folder for every transferred table.
    ''' </summary>
    Public Shared strResourcesPath As String = Application.StartupPath & "\Resources\"

#Region "Variables"

    Private strCurrentOperation As String
    Private accessConnection As New OleDbConnection
    Private mysqlConnection As New OdbcConnection

    'Store variables used to setup connection strings according to the databases selected
    Private sourceConnectionString, destinationConnectionString As String

    'Number of errors in source database tables
    Private transferErrorCount As Integer = 0

    'Stores the error details for the current row.  To get the correct descriptor when writing
    ' the table name to the log
    Dim currentTablesOriginal(0) As String
    Dim currentTablesRead(0) As String
    Dim currentTablesErrors(0) As String

    'Store the connection status of the source and destination databases
    Private strSourceDetected As String
    Private strDestinationDetected As String

    'Store the index of how many tables have been processed in data migration, used
    'to control progress bar
    Private intTablesProcessed As Integer = 0

    'Set when option groups have been removed, so that the options are moved to the remaining groups
    Private blnTransferOptionControlType As Boolean = False

    'Enumerator defines the order that tables should be transferred.
    'IMPORTANT: These must be listed in correct order otherwise imports will fail, as some tables
    'have relationships with each other.
    Private Enum enumTableOrder
        ''' <summary>
        ''' Parents come before the tables that reference them; for example, tblNorleviaProducts
        ''' comes before tblNorleviaVersions, which comes before tblNorleviaVersionOptionLink. The
        ''' names must match the settings list items exactly, because they are compared as strings.
        ''' </summary>
        tblNorleviaAdminRelatedTables
        tblNorleviaAdminLog
        tblNorleviaLanguageStrings
        tblNorleviaConfig
        tblNorleviaLanguages
        tblNorleviaLanguageElementTypes
        tblNorleviaLanguageElementFieldNames
        tblNorleviaLanguageElementTypeFields
        tblNorleviaLanguageElements
        tblNorleviaTaxRates
        tblNorleviaCurrencies
        tblNorleviaPromotionStrings
        tblNorleviaShippingMethods
        tblNorleviaShippingZones
        tblNorleviaDestination
        tblNorleviaShippingRates
        tblNorleviaPages
        tblNorleviaNews
        tblNorleviaCreditCards
        tblNorleviaLogins
        tblNorleviaWishLists
        tblNorleviaSavedBaskets
        tblNorleviaSuppliers
        tblNorleviaCustomerGroups
        tblNorleviaCategories
        tblNorleviaProducts
        tblNorleviaVersions
        tblNorleviaQuantityDiscounts
        tblNorleviaOptionGroups
        tblNorleviaOptions
        tblNorleviaBasketValues
        tblNorleviaAttributes
        tblNorleviaPromotions
        tblNorleviaReviews
        tblNorleviaStatistics
        tblNorleviaOrdersPromotions
        tblNorleviaPromotionParts
        tblNorleviaBasketOptionValues
        tblNorleviaAttributeValues
        tblNorleviaCategoryHierarchy
        tblNorleviaRelatedProducts
        tblNorleviaProductOptionLink
        tblNorleviaProductOptionGroupLink
        tblNorleviaProductCategoryLink
        tblNorleviaVersionOptionLink
        tblNorleviaVersionSalesStats
        tblNorleviaAddresses
        tblNorleviaUsers
        tblNorleviaCoupons
        tblNorleviaAffiliateLog
        tblNorleviaAffiliatePayments
        tblNorleviaOrders
        tblNorleviaInvoiceRows
        tblNorleviaSessions
        tblNorleviaCustomerGroupPrices
        tblNorleviaSessionValues
        tblNorleviaKnowledgeBase
        tblNorleviaSupportTicketTypes
        tblNorleviaSupportTickets
        tblNorleviaSupportTicketMessages
        tblNorleviaMediaTypes
        tblNorleviaMediaLinks
        tblNorleviaSearchStatistics
        tblNorleviaSavedExports
        tblNorleviaDeletedItems
        tblNorleviaClonedOrders
        tblNorleviaPayments
        tblNorleviaOrderPaymentLink
    End Enum

#End Region

#Region "Control Events"

    Private Sub frmNorleviaUpgrade_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        MainTabControl.Location = New Point(MainTabControl.Location.X, 50)
        Me.Height = 630
        SourceDetailsPanel.SetDatabaseType("\..\import\")
    End Sub

    Private Sub UpgradeButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpgradeButton.Click
        LogFileLink.Visible = False
        ' Logging is configured before the first LogEvent so that the start entry reaches the
        ' NorleviaUpgrade log.
        DatabaseImporter.ConfigureLogging("NorleviaUpgrade")
        LogEvent("UPGRADE STARTED, SOURCE: " & SourceDetailsPanel.GetDatabaseName() & ", DESTINATION: " & DestinationDetailsPanel.GetDatabaseName() & ";" & vbCrLf, "Info")
        UpgradeNorlevia()
        MainPage2Button.Visible = True
        MainPage3Button.Visible = True
        MainPage4Button.Visible = True
        SummaryPage3Button.Visible = True
        SummaryPage4Button.Visible = True
        ' Table transfer failures are added to ErrorsList. Script and temp table failures
        ' show a message box and also add an entry here.
        If ErrorsList.Items.Count > 0 Then
            ErrorsPage2Button.Visible = True
            ErrorsPage4Button.Visible = True
            MessageBox.Show("The upgrade finished with errors. Please check the error list.", "Upgrade", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            MessageBox.Show("The upgrade finished successfully.", "Upgrade", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
        LogFileLink.Visible = True
    End Sub

    Private Sub SourceDetailsPanel_ConnectionChanged() Handles SourceDetailsPanel.ConnectionChanged
        Dim objCmd As SqlClient.SqlCommand
        Dim objConn As New SqlClient.SqlConnection(SourceDetailsPanel.BuildConnectionString())
        ' A trivial query confirms that the connection string works. A failure leaves the upgrade
        ' button in whatever state it already had.
        objCmd = New SqlClient.SqlCommand("SELECT 1", objConn)
        Try
            objCmd.Connection.Open()
            objCmd.ExecuteNonQuery()
            UpgradeButton.Enabled = True
            strSourceDetected = "Source database connected."
            ' The destination settings are enabled only after the source connects.
            DestinationGroup.Enabled = True
        Catch ex As Exception
            MsgBox("Unable to connect to the source database: " & ex.Message, MsgBoxStyle.Exclamation, "Connection Error")
            strSourceDetected = String.Empty
        Finally
            If objCmd.Connection.State = ConnectionState.Open Then
                objCmd.Connection.Close()
            End If
        End Try
        ' The label always shows both statuses, and an empty string stands for a failed or
        ' untested connection.
        DetectedLabel.Text = vbCrLf & strSourceDetected & vbCrLf & strDestinationDetected
    End Sub

    Private Sub DestinationDetailsPanel_ConnectionChanged() Handles DestinationDetailsPanel.ConnectionChanged
        Dim objCmd As SqlClient.SqlCommand
        Dim objConn As New SqlClient.SqlConnection(DestinationDetailsPanel.BuildConnectionString())
        objCmd = New SqlClient.SqlCommand("SELECT 1", objConn)
        Try
            objCmd.Connection.Open()
            objCmd.ExecuteNonQuery()
            UpgradeButton.Enabled = True
            strDestinationDetected = "Destination database connected."
            UpgradeButton.Enabled = True
            SettingsButton.Visible = True
        Catch ex As Exception
            MsgBox("Unable to connect to the destination database: " & ex.Message, MsgBoxStyle.Exclamation, "Connection Error")
            strDestinationDetected = String.Empty
        Finally
            If objCmd.Connection.State = ConnectionState.Open Then
                objCmd.Connection.Close()
            End If
        End Try
        DetectedLabel.Text = vbCrLf & strSourceDetected & vbCrLf & strDestinationDetected
    End Sub

    Private Sub ResetDataMapping(ByVal sender As System.Object, ByVal e As System.EventArgs)
        DataMappingGroup.Enabled = False
    End Sub

#End Region

    Public Sub AddNoRecordsToReport(ByVal strDestination As String, Optional ByVal strSource As String = "----")

        ' Sub-items fill the report columns by position: Entity, Error Info, Imported, Updated,
        ' Skipped/Errors, Notes.
        ReportsListView.Items.Add(CStr(ReportsListView.Items.Count + 1))
        ReportsListView.Items(ReportsListView.Items.Count - 1).SubItems.Add(strSource)
        ReportsListView.Items(ReportsListView.Items.Count - 1).SubItems.Add(strDestination)
        ReportsListView.Items(ReportsListView.Items.Count - 1).SubItems.Add("Transfer")
        ReportsListView.Items(ReportsListView.Items.Count - 1).SubItems.Add("0")
        ReportsListView.Items(ReportsListView.Items.Count - 1).SubItems.Add("0")
        ReportsListView.Items(ReportsListView.Items.Count - 1).SubItems.Add("Complete")
    End Sub

    ''' <summary>
    ''' Changes tab that is shown by user control
    ''' </summary>
    ''' <param name="strTab">Panel to change to</param>
    Public Sub ChangeTab(ByVal strTab As String)

        ' The keys are the tab page Text values set in the designer. Any other name leaves the
        ' selected tab unchanged.
        Select Case strTab
            Case "pnlTransfer"
                MainTabControl.SelectedTab = TransferTab
            Case "pnlReport"
                MainTabControl.SelectedTab = ReportTab
            Case "pnlErrors"
                MainTabControl.SelectedTab = ErrorsTab
            Case "pnlMain"
                MainTabControl.SelectedTab = MainTab
        End Select
    End Sub

#Region "Data Transfer"

    ''' <summary>
    ''' Launches main processing for the upgrade process
    ''' </summary>
    Public Sub UpgradeNorlevia()
        ChangeTab("pnlTransfer")
        'Reset the flag in case this process has been repeated
        blnTransferOptionControlType = False
        intTablesProcessed = 0

        Dim sourceConnection, destinationConnection As SqlClient.SqlConnection
        Dim startTime As DateTime = Now

        'Add a section heading between each transfer attempt
        LogEvent("-----------NEW TRANSFER INFORMATION LOGGED-----------" & vbCrLf & _
            "TRANSFER STARTED " & CStr(startTime) & vbCrLf, "Info")

        sourceConnection = New SqlClient.SqlConnection(SourceDetailsPanel.BuildConnectionString())
        destinationConnection = New SqlClient.SqlConnection(DestinationDetailsPanel.BuildConnectionString())

        ' One step per checked table plus one for the start of the transfer. RunUpgradeScripts
        ' adds one step per checked script. For example, 5 tables and 2 scripts give a maximum of
        ' 8: values 1 and 2 for the scripts, 3 at the transfer start, then 4 to 8 per table.
        ExportProgressBar.Maximum = frmImportSettings.clbTables.CheckedItems.Count + 1
        ExportProgressBar.Value = intTablesProcessed

        'Runs the selected upgrade scripts on the destination database
        If Not RunUpgradeScripts(destinationConnection) Then
            ErrorsList.Items.Add("Upgrade scripts failed; the upgrade was stopped.")
            Exit Sub
        End If

        'Create temporary tables
        If Not CreateTempTables(destinationConnection) Then
            ErrorsList.Items.Add("Temporary tables could not be created; the upgrade was stopped.")
            destinationConnection.Close()
            Exit Sub
        End If

        TransferNorleviaDatabase(sourceConnection, destinationConnection)

        'DROP tables created for maintaining data relationships 
        Dim objCmd As SqlClient.SqlCommand
        ' tblNorleviaTempDeletedItems is dropped only when the categories source had the newer
        ' structure.
        If blnNewCategories Then
            objCmd = New SqlClient.SqlCommand("DROP Table tblNorleviaTempDeletedItems", destinationConnection)
            If destinationConnection.State = ConnectionState.Closed Then
                destinationConnection.Open()
            End If
            objCmd.ExecuteNonQuery()
        End If
        objCmd = New SqlClient.SqlCommand("DROP TABLE SessionCodes; DROP TABLE ModifiedCategories", destinationConnection)
        If destinationConnection.State = ConnectionState.Closed Then
            destinationConnection.Open()
        End If
        objCmd.ExecuteNonQuery()

        UpdateReferences(destinationConnection)

        'Clears the progress display
        CurrentTableLabel.Text = String.Empty
        ExportProgressBar.Value = 0

        'Add final report details for Completion
        LogEvent("TRANSFER COMPLETE, " & CStr(Now) _
            & ", FINISHED AT: " & _
            CStr(Math.Round(DateDiff(DateInterval.Second, startTime, Now) / 60, 2)) & " Minutes successfully imported" & vbCrLf & _
            "-------------------------------------------" & vbCrLf & vbCrLf, "Info")

        DetailsTextBox.ScrollToCaret()
        RowsTextBox.Text = CStr(transferErrorCount)

    End Sub

    ''' <summary>
    ''' Runs the upgrade scripts selected in the import settings on the destination database.
    ''' </summary>
    ''' <param name="connDestination"></param>
    ''' <returns></returns>
    Private Function RunUpgradeScripts(ByVal connDestination As SqlClient.SqlConnection) As Boolean

        ' The maximum is raised for every checked script before any of them runs, so each later
        ' increment of Value stays within range.
        With frmImportSettings
            If .cbLanguages.Checked Then
                ExportProgressBar.Maximum += 1
            End If

            If .cbProducts.Checked Then
                ExportProgressBar.Maximum += 1
            End If

            If .cbOrders.Checked Then
                ExportProgressBar.Maximum += 1
            End If
        End With

        Try
            With frmImportSettings
                If .cbLanguages.Checked Then

                    'Increase tracking string when an item is completed
                    intTablesProcessed += 1
                    ExportProgressBar.Value = intTablesProcessed

                    CurrentTableLabel.Text = "Upgrading languages"
                    LogEvent("SCRIPT:Languages,Start;", "Info")
                    ' Scripts run in the fixed order languages, products, orders. An exception
                    ' from any of them skips the remaining scripts and returns False, which stops
                    ' the upgrade before any table is copied.
                    DatabaseImporter.ExecuteScript(connDestination, "UpgradeLanguages.sql", Nothing, CurrentTableProgressBar)
                    LogEvent("SCRIPT:Complete;", "Info")
                End If

                If .cbProducts.Checked Then
                    intTablesProcessed += 1
                    ExportProgressBar.Value = intTablesProcessed

                    CurrentTableLabel.Text = "Upgrading products"
                    LogEvent("SCRIPT:Products,Start;", "Info")
                    DatabaseImporter.ExecuteScript(connDestination, "UpgradeProducts.sql", Nothing, CurrentTableProgressBar)
                    LogEvent("SCRIPT:Complete;", "Info")
                End If

                If .cbOrders.Checked Then
                    intTablesProcessed += 1
                    ExportProgressBar.Value = intTablesProcessed

                    CurrentTableLabel.Text = "Upgrading orders"
                    LogEvent("SCRIPT:Orders,Start;", "Info")
                    DatabaseImporter.ExecuteScript(connDestination, "UpgradeOrders.sql", Nothing, CurrentTableProgressBar)
                    LogEvent("SCRIPT:Complete;", "Info")
                End If
            End With
            ' Everything runs on the UI thread, so the progress bar only repaints when pending
            ' messages are processed.
            Application.DoEvents() 'Causes progress bar update

        Catch dbEx As System.Exception
            MsgBox("Error running the upgrade script: " & dbEx.Message)
            Return False
        End Try

        Return True

    End Function

    ''' <summary>
    ''' Adds index tables
    ''' </summary>
    ''' <param name="connDestination"></param>
    ''' <returns></returns>
    Private Function CreateTempTables(ByVal connDestination As SqlClient.SqlConnection) As Boolean

        ' CREATE TABLE fails if SessionCodes or ModifiedCategories already exist in the
        ' destination. The function then returns False and the upgrade stops.
        Dim objCmd As New SqlClient.SqlCommand("CREATE TABLE SessionCodes (SessionID INT NOT NULL, SessionCode VarChar(255) NOT NULL, PRIMARY KEY (SessionID));", connDestination)

        Try

            LogEvent("indexing:SessionCodes:creation;", "Info")

            ' The connection is left open after this method, and the transfer and later steps
            ' reuse it.
            If connDestination.State = ConnectionState.Closed Then
                connDestination.Open()
            End If

            objCmd.ExecuteNonQuery()

            ' The key covers the (OldID, NewID) pair, so one old ID may map to several new IDs.
            ' The extra index on OldID serves lookups by old ID alone.
            objCmd.CommandText = "CREATE TABLE ModifiedCategories (OldID INT NOT NULL, NewID INT NOT NULL, PRIMARY KEY (OldID, NewID));" _
                            & "CREATE NONCLUSTERED INDEX [Category_Refresh] " _
                                & "ON [ModifiedCategories] ([OldID] ASC) WITH (PAD_INDEX = OFF, STATISTICS_NORECOMPUTE = OFF, SORT_IN_TEMPDB = OFF, IGNORE_DUP_KEY = OFF, DROP_EXISTING = OFF, ONLINE = OFF, ALLOW_ROW_LOCKS = ON, ALLOW_PAGE_LOCKS = ON) ON [PRIMARY]"

            objCmd.ExecuteNonQuery()

            LogEvent("Execution:Complete;", "Info")
            Application.DoEvents()

        Catch dbEx As System.Exception
            MsgBox(dbEx.Message & " The temporary tables could not be created.", MsgBoxStyle.Exclamation, "Database Error")
            Return False
        End Try

        Return True

    End Function

    ''' <summary>
    ''' Makes update queries
    ''' </summary>
    ''' <param name="connDestination"></param>
    Private Sub UpdateReferences(ByVal connDestination As SqlClient.SqlConnection)

        Dim sqlDestinationCmd As New SqlClient.SqlCommand("CREATE TABLE SessionCodes (SessionID INT NOT NULL, SessionCode VarChar(255) NOT NULL, PRIMARY KEY (SessionID));", connDestination)

        Try
            LogEvent("Updating:Default_Values;", "Info")

            ' These defaults run after all tables are copied, so NULLs brought in by the transfer
            ' are also set to 0.
            sqlDestinationCmd.CommandText = "UPDATE tblNorleviaAddresses " _
                                            & "SET     AddressFromWL = 0 " _
                                            & "WHERE     (AddressFromWL IS NULL);"
            If connDestination.State = ConnectionState.Closed Then
                connDestination.Open()
            End If
            sqlDestinationCmd.ExecuteNonQuery()

            sqlDestinationCmd.CommandText = "UPDATE    tblNorleviaProductOptionLink " _
                                            & "SET              ProductOptionLinkDefault = 0 " _
                                            & "WHERE     (ProductOptionLinkDefault IS NULL);"
            sqlDestinationCmd.ExecuteNonQuery()

            LogEvent("Execution:Complete;", "Info")
            Application.DoEvents()

        Catch dbEx As System.Exception
            MsgBox("Error updating the default values: " & dbEx.Message)
        Finally
            ' This is where the destination connection left open by the transfer is finally
            ' closed.
            If connDestination.State = ConnectionState.Open Then
                connDestination.Close()
            End If
        End Try

    End Sub

    ''' <summary>
    ''' This function transfers the selected tables from the source database to the destination database,
    ''' in the order defined by enumTableOrder.
    ''' </summary>
    ''' <param name="connSource"></param>
    ''' <param name="connDestination"></param>
    ''' <remarks></remarks>
    Public Sub TransferNorleviaDatabase(ByVal connSource As SqlClient.SqlConnection, ByVal connDestination As SqlClient.SqlConnection)

        ' One overall progress step marks the start of the transfer itself.
        intTablesProcessed += 1
        ExportProgressBar.Value = intTablesProcessed

        CurrentTableLabel.Text = "Beginning transfer"
        ' This maximum applies only while the order list is built; it is replaced per table below.
        CurrentTableProgressBar.Maximum = frmImportSettings.clbTables.Items.Count

        CurrentTableProgressBar.Value = 0

        'List to store the tables in the correct order for transfer.  The column
        ' itemString stores the name of the table.
        Dim tblOrder As New DataTable
        tblOrder.Columns.Add("itemString", GetType(String))

        'Insert table names into the list, in an order which cannot cause conflicts in 
        ' data types or key/index references
        For Each tableName As Object In System.Enum.GetValues(GetType(enumTableOrder))
            'parse enumeration to check the selection in the listbox.  If statement ensures
            'tables are inserted into tblOrder in the correct order as defined by the enumeration
            With frmImportSettings.clbTables
                For intLoop As Integer = 1 To .Items.Count
                    ' Matching is an exact string comparison against the enum name. List items
                    ' with no enum member are never transferred.
                    If .Items(intLoop - 1) = tableName.ToString Then
                        ' When nothing is checked in the settings list, every listed table that
                        ' matches an enum member is transferred.
                        If .GetItemChecked(intLoop - 1) Or _
                            .CheckedItems.Count = 0 Then
                            tblOrder.Rows.Add(New Object() {tableName.ToString})
                            CurrentTableProgressBar.Value = tblOrder.Rows.Count
                        End If
                    End If
                Next
            End With
        Next

        ExportProgressBar.Maximum = intTablesProcessed + tblOrder.Rows.Count

        'Data table to have results added to it
        Dim dataAuxiliary As DataTable = Nothing

        For Each tblName As DataRow In tblOrder.Rows

            'Increase tracking string when an item is completed
            intTablesProcessed += 1
            ExportProgressBar.Value = intTablesProcessed

            'Store name of table
            Dim tableName As String = CStr(tblName.Item("itemString"))
            dataAuxiliary = New DataTable

            Try

                Dim dbDatasets As New dsAdapters
                ' dtFromDDS is an empty copy of the typed table used as the batch buffer.
                ' dataAuxiliary below is a second copy that receives every source row.
                Dim dtFromDDS As DataTable = dbDatasets.Tables(tableName).Copy

                'Remove relations
                Dim dst As New DataSet
                dst.ReadXmlSchema(strResourcesPath & "XMLDataSchema.xml")
                For Each dt As DataTable In dst.Tables
                    ' BeginLoadData turns off notifications, index maintenance and constraints
                    ' while tables are swapped; EndLoadData turns them back on.
                    dt.BeginLoadData()
                Next
                ' The relations on this table are cleared so that batches can be added without
                ' their parent rows being in the in-memory dataset. The schema copy of the table
                ' is then replaced by dtFromDDS, so the dataset passed to ImportTable holds the
                ' current batch buffer.
                dst.Tables(tableName).ParentRelations.Clear()
                dst.Tables(tableName).ChildRelations.Clear()
                dst.Tables.Remove(tableName)
                dst.Tables.Add(dtFromDDS)
                For Each dt As DataTable In dst.Tables
                    dt.EndLoadData()
                Next

                dataAuxiliary = dbDatasets.Tables(tableName).Copy

                Dim sqlSourceCMD As New SqlClient.SqlDataAdapter("SELECT * FROM " & tableName, connSource)
                'To make sure the data transfer is not interrupted, let's give the command a very long timeout (45 min.)
                sqlSourceCMD.SelectCommand.CommandTimeout = 2700

                If tableName.ToLower = "tblnorleviacategories" Then
                    Dim dtSource As New DataTable
                    sqlSourceCMD.Fill(dtSource)
                    ' The whole categories table is read only to test for the CategoryType column.
                    ' When the column is present, the rows come from qryProductLFT instead, and
                    ' blnNewCategories later causes tblNorleviaTempDeletedItems to be dropped.
                    If dtSource.Columns("CategoryType") IsNot Nothing Then
                        blnNewCategories = True
                        Dim sqlSourceCMD2 As New SqlClient.SqlDataAdapter("SELECT * FROM qryProductLFT", connSource)
                        sqlSourceCMD2.Fill(dataAuxiliary)
                    Else
                        sqlSourceCMD.Fill(dataAuxiliary)
                    End If
                Else
                    sqlSourceCMD.Fill(dataAuxiliary)

                    'Checks for errors, on a per table basis, increase efficiency
                    If tableName.ToLower = "tblnorleviaoptiongroups" Then
                        'Remove the option groups of the old control types
                        For Each tblProductOptionGroups As DataRow In dataAuxiliary.Select()
                            ' Select() returns a separate array of rows, so removing rows from
                            ' dataAuxiliary inside this loop does not disturb the enumeration.
                            ' Each removed control-type/selection-type pair sets the flag that
                            ' drives the option regrouping for tblNorleviaOptions.
                            If tblProductOptionGroups("OptCtrlType") = "9" _
                                AndAlso tblProductOptionGroups("OptSelType") = 10 Then
                                dataAuxiliary.Rows.Remove(tblProductOptionGroups)
                                blnTransferOptionControlType = True
                            ElseIf tblProductOptionGroups("OptCtrlType") = "10" _
                                AndAlso tblProductOptionGroups("OptSelType") = 11 Then
                                dataAuxiliary.Rows.Remove(tblProductOptionGroups)
                                blnTransferOptionControlType = True
                            ElseIf tblProductOptionGroups("OptCtrlType") = "11" _
                                AndAlso tblProductOptionGroups("OptSelType") = 12 Then
                                dataAuxiliary.Rows.Remove(tblProductOptionGroups)
                                blnTransferOptionControlType = True
                            ElseIf tblProductOptionGroups("OptCtrlType") = "12" _
                                AndAlso tblProductOptionGroups("OptSelType") = 13 Then
                                dataAuxiliary.Rows.Remove(tblProductOptionGroups)
                                blnTransferOptionControlType = True
                            End If
                        Next
                    ElseIf tableName.ToLower = "tblnorleviaoptions" _
                        AndAlso blnTransferOptionControlType Then
                        ' Only field values change here, not the row collection, so enumerating
                        ' Rows directly is fine.
                        For Each tblOptions As DataRow In dataAuxiliary.Rows
                            Dim optionGroupID As Object = tblOptions("OptionGroupID")
                            If optionGroupID = 10 _
                                OrElse optionGroupID = 11 _
                                OrElse optionGroupID = 12 _
                                OrElse optionGroupID = 13 Then
                                ' Options in groups 10 to 13 are moved down by nine, so group 12
                                ' becomes group 3. This only happens when the flag was set by an
                                ' option group table processed earlier in the same run. Otherwise
                                ' options are copied unchanged.
                                tblOptions("OptionGroupID") = tblOptions("OptionGroupID") - 9
                            End If
                        Next
                    End If
                End If

                ' UI Feedback
                CurrentTableLabel.Text = tableName & " : Reading"
                ' The per-table bar is rescaled to this table's row count, so IdentityCount never
                ' passes it.
                CurrentTableProgressBar.Maximum = dataAuxiliary.Rows.Count
                Dim i As Integer = 0

                Dim IdentityCount As Long = 0

                'Work through each returned value row by row,
                Dim newRow As DataRow
                For Each sourceRow As DataRow In dataAuxiliary.Rows

                    'Adds new data row to main transfer table
                    newRow = dtFromDDS.NewRow
                    'Restarts numbers to protect from previous row
                    i = 0
                    'Adds each value to its equivalent column value
                    For Each itm As Object In newRow.ItemArray
                        ' Values are copied by column position, not by name. The source table's
                        ' SELECT * column order must match the dataset table's column order. Extra
                        ' trailing source columns are ignored. A source with fewer columns throws,
                        ' and the whole table is then reported in the catch block below.
                        newRow.Item(i) = sourceRow.Item(i)
                        i = i + 1
                    Next
                    dtFromDDS.Rows.Add(newRow)

                    'Display on progress bar
                    IdentityCount = IdentityCount + 1
                    CurrentTableProgressBar.Value = CInt(IdentityCount)

                    'Checks whether current insertion row limit has been reached, and pushes
                    'if the limit has been passed
                    If dtFromDDS.Rows.Count >= 1000 Then
                        ' The last Boolean argument is True only when the first import mode is
                        ' selected.
                        DatabaseImporter.ImportTable(dtFromDDS, dst, tableName, connDestination, frmImportSettings.cboImportMode.SelectedIndex = 0, String.Empty, DetailsTextBox, Nothing)
                        dtFromDDS.Rows.Clear()
                        'Allow the UI to update
                        Application.DoEvents()
                    End If

                Next

                'Causes progress bar to show completion
                If CurrentTableProgressBar.Maximum > 2 Then
                    ' The bar is set one short of its maximum, and only when the maximum is above
                    ' 2.
                    CurrentTableProgressBar.Value = CurrentTableProgressBar.Maximum - 1
                End If

                'Push the remaining rows
                If dtFromDDS.Rows.Count > 0 Then
                    DatabaseImporter.ImportTable(dtFromDDS, dst, tableName, connDestination, frmImportSettings.cboImportMode.SelectedIndex = 0, String.Empty, DetailsTextBox, Nothing)
                    dtFromDDS.Rows.Clear()
                    'Allow the UI to update
                    Application.DoEvents()
                End If

            Catch dbEx As System.Exception

                'Log all errors for current table
                Dim strError As String = String.Empty

                ' Row-level errors and the exception message both go to the error list and the
                ' log. The tab title is updated with the running count.
                For Each row As DataRow In dataAuxiliary.Rows
                    If row.HasErrors Then
                        'Add as a listbox item
                        ErrorsList.Items.Add(tableName & " Table " & row.RowError)
                        'Add to log file
                        If strError <> String.Empty Then strError = strError & vbCrLf
                        strError = strError & row.RowError
                    End If
                Next

                'Add as a listbox item
                ErrorsList.Items.Add(tableName & " Table " & dbEx.Message)

                'Update tab name with error count
                ErrorsTab.Text = "Errors (" & CStr(ErrorsList.Items.Count) & ")"

                'Add to log file
                LogEvent("FAIL:Table," & tableName & ",Errors,", "Error")
                LogEvent(vbCrLf & dbEx.Message & strError, "Error")
                LogEvent("Error:Table_End" & vbCrLf, "Error")

            End Try
        Next

    End Sub

    Private Sub ErrorsList_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ErrorsList.SelectedIndexChanged
        ErrorsTextBox.Text = ErrorsList.SelectedItem.ToString
    End Sub

#End Region

#Region "Button Events"

    Private Sub BrowseLanguagesXmlButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BrowseLanguagesXmlButton.Click

        OpenDialog.Filter = "XML Files (*.xml)|*.xml"
        ' FileName is cleared first, so cancelling the dialog clears the path box.
        OpenDialog.FileName = String.Empty
        OpenDialog.ShowDialog()
        LanguagesXmlPathTextBox.Text = OpenDialog.FileName

    End Sub

    Private Sub BrowseXmlButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BrowseXmlButton.Click

        OpenDialog.Filter = "XML Files (*.xml)|*.xml"
        OpenDialog.FileName = String.Empty
        OpenDialog.ShowDialog()
        XmlPathTextBox.Text = OpenDialog.FileName

    End Sub

    Private Sub btnSaveReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        'Displays a save dialog menu for the user to store the migration details
        SaveDialog.Filter = "XML Files (*.xml)|*.xml"
        SaveDialog.FileName = "Norlevia_Data_Transfer"
        SaveDialog.ShowDialog()
    End Sub

    Private Sub SettingsButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SettingsButton.Click
        frmImportSettings.ShowDialog()
    End Sub

    Private Sub ShowErrors_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ErrorsPage2Button.Click, ErrorsPage4Button.Click
        ChangeTab("pnlErrors")
    End Sub

    Private Sub ShowMain_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MainPage2Button.Click, MainPage3Button.Click, MainPage4Button.Click
        ChangeTab("pnlMain")
    End Sub

    Private Sub ShowReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReportPage2Button.Click, ReportPage3Button.Click
        ChangeTab("pnlReport")
    End Sub

    Private Sub ShowSummary_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SummaryPage3Button.Click, SummaryPage4Button.Click
        ChangeTab("pnlTransfer")
    End Sub

#End Region

#Region "Logging"

    ''' <summary>
    ''' Write event to log file.  Log level determined by string type
    ''' </summary>
    ''' <param name="strMessage">Message written to the details box and log file</param>
    ''' <param name="strType">Sets the log level</param>
    ''' <remarks></remarks>
    Private Sub LogEvent(ByVal strMessage As String, ByVal strType As String)

        'Clear the details box once it reaches its line limit
        If DetailsTextBox.Lines.Length >= DatabaseImporter.MaxLogLines Then
            ' The box is cleared once it holds MaxLogLines lines, so long runs keep only recent
            ' text on screen.
            DetailsTextBox.Text = String.Empty
        End If

        If DetailsTextBox IsNot Nothing Then

            If strType = "Info" Then
                DatabaseImporter.LogWriter.Info(Replace(strMessage, vbCrLf, String.Empty))
            End If
            If strType = "Error" Then
                DatabaseImporter.LogWriter.Error(Replace(strMessage, vbCrLf, String.Empty))
            End If

            DetailsTextBox.AppendText(strMessage)
            DetailsTextBox.ScrollToCaret()

        End If

    End Sub

    Private Sub LogFileLink_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LogFileLink.Click
        ' Opens the log file with the shell's default program for its file type.
        System.Diagnostics.Process.Start(DatabaseImporter.LogFilePath)
    End Sub

#End Region

End Class
