' Imports the records of an XML export into a SQL Server database, table by table, and logs the
' progress to a rich text box. The user first picks a connection; the ConnectionChanged handler
' then unlocks the XML area. Choosing a file runs PopulateCheckedListBox, which enables the web
' config group when the file holds user or login rows, and choosing a web config fills HASHSALT.
' ImportXmlButton_Click then loads the whole file against a schema, runs the cleanup scripts
' chosen on frmImportSettings, and walks the tables in enumTableOrder order, merging each with the
' database rows and saving it through a SqlDataAdapter. The shared fields carry the file path,
' table selection, salt and image folders between these handlers.
Imports System.Data.SqlClient
Imports System.IO
Imports System.Text
Imports System.Security.Cryptography
Imports System.Xml

Public Class frmImportXML

    ''' <summary>
    ''' Sets the order in which tables are imported. Only the member names are used, as table names.
    ''' [Enum].GetValues returns members sorted by value, so the numbers decide when each table is
    ''' written relative to the others; renumbering a member moves its table in the sequence.
    ''' </summary>
    Private Enum enumTableOrder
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
        tblNorleviaSupportTicketTypes = 57
        tblNorleviaSupportTickets = 58
        tblNorleviaSupportTicketMessages = 59
    End Enum

    ''' <summary>
    ''' Path of the XML file to import. It is set by the browse button, the connection handler and
    ''' the import click, and it is cleared after an import in which at least one table succeeded.
    ''' </summary>
    Public Shared XML_FILE As String = String.Empty
    ''' <summary>
    ''' Nothing means every table found in the file is imported; otherwise only table names
    ''' contained in the list are. Choosing a new XML file or web config resets it to Nothing.
    ''' </summary>
    Public Shared SELECTEDTABLES As ArrayList = Nothing
    ''' <summary>
    ''' The image copy stage runs only when both folder fields are non-empty; each is joined
    ''' directly to subfolder text, with no separator added.
    ''' </summary>
    Public Shared IMAGE_SOURCE_FOLDER As String = String.Empty
    Public Shared IMAGE_UPLOADS_FOLDER As String = String.Empty

#Region "Hashed passwords xml"
    ''' <summary>
    ''' Salt read from the web config. CreateHash appends it to every value it hashes, and while it
    ''' is empty no login or card column is hashed.
    ''' </summary>
    Public Shared HASHSALT As String = String.Empty
#End Region

    ''' <summary>
    ''' Folder that holds the XSD schema and the .sql scripts run by ExecuteSQLSyntaxFile.
    ''' </summary>
    Public Shared strResourcesPath As String = Application.StartupPath & "\Resources"

    ''' <summary>
    ''' Runs the whole import on the UI thread in a fixed sequence: validate inputs, confirm, check
    ''' the salt, load the XML, run the cleanup scripts, run the version commands, write each table,
    ''' recreate procedures and constraints, copy images, then print a summary.
    ''' </summary>
    Private Sub ImportXmlButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ImportXmlButton.Click
        ' The empty check comes before the existence check, so each problem gets its own error
        ' text and nothing further runs.
        If FileNameTextBox.Text.Trim = String.Empty Then
            Me.ImportXmlErrorProvider.SetError(Me.FileNameTextBox, "/frmImportXMLValues/EmptyFileName")
            Exit Sub
        ElseIf File.Exists(Me.FileNameTextBox.Text.Trim) = False Then
            Me.ImportXmlErrorProvider.SetError(Me.FileNameTextBox, "/frmImportXMLValues/FileDoesntExist")
            Exit Sub
        Else
            XML_FILE = Me.FileNameTextBox.Text.Trim
        End If

        ' The web config path is only required while its group box is enabled, which
        ' PopulateCheckedListBox does when the file contains user or login rows.
        If Me.WebConfigGroupBox.Enabled AndAlso WebConfigTextBox.Text.Trim = String.Empty Then
            Me.WebConfigErrorProvider.SetError(Me.WebConfigTextBox, "/frmImportXMLValues/EmptyFileName")
            Exit Sub
        ElseIf Me.WebConfigGroupBox.Enabled AndAlso File.Exists(Me.WebConfigTextBox.Text.Trim) = False Then
            Me.WebConfigErrorProvider.SetError(Me.WebConfigTextBox, "/frmImportXMLValues/FileDoesntExist")
            Exit Sub
        End If

        ' Both error markers are cleared only after both inputs have passed validation.
        Me.ImportXmlErrorProvider.Clear()
        Me.WebConfigErrorProvider.Clear()

        If Not String.IsNullOrEmpty(XML_FILE) Then

            ' The confirmation text names the target server, the database and the chosen
            ' management option, and one extra paragraph is added for each destructive setting
            ' that is checked.
            Dim strMessage As String = "/frmImportXMLValues/startimportfromxmlmessage " & Me.DatabaseDetailsControl.GetServerName() & "/frmImportXMLValues/firstmessagepartspace" & Me.DatabaseDetailsControl.GetDatabaseName() & "/frmImportXMLValues/usingmanagementoption" & frmImportSettings.cboDBManagementAfterImport.Text & "?" & vbCrLf

            If frmImportSettings.chkDBDropConstraints.Checked Then
                strMessage = strMessage & "/frmImportXMLValues/customeraddressesinusers"
            End If
            If frmImportSettings.chkDeleteNorleviaDBStoredProcedures.Checked Then
                strMessage = strMessage & "/frmImportXMLValues/catalogueoptions"
            End If
            If frmImportSettings.radDBDropTables.Checked Then
                strMessage = strMessage & "/frmImportXMLValues/ordershistory"
            End If

            ' Cancel leaves before anything touches the database.
            If MessageBox.Show(strMessage, "/frmImportXMLValues/messageboxstartimportfromxml", _
                               MessageBoxButtons.OKCancel, MessageBoxIcon.Information, _
                               MessageBoxDefaultButton.Button1) = Windows.Forms.DialogResult.Cancel Then

                Exit Sub
            End If

            ' When a web config is expected but no salt was loaded, the user is warned, but only
            ' if the users or logins table will actually be imported.
            If Me.WebConfigGroupBox.Enabled And String.IsNullOrEmpty(HASHSALT) Then

                ' 100 works as a marker meaning "warning needed". It matches no DialogResult
                ' value, and if no warning is shown it stays 0, which is not No, so the import
                ' goes on. Example: SELECTEDTABLES is Nothing, so intResult becomes 100, the user
                ' answers No (7), focus moves to the web config button and the import stops.
                Dim intResult As Integer = 0

                If SELECTEDTABLES IsNot Nothing Then
                    If SELECTEDTABLES.Contains("/NorleviaDataTable/tblNorleviaUsers") _
                     Or SELECTEDTABLES.Contains("/NorleviaDataTable/tblNorleviaLogins") Then
                        intResult = 100
                    End If
                Else
                    intResult = 100
                End If

                If intResult = 100 Then

                    intResult = _
                        MessageBox.Show("/frmImportXMLValues/passwordwilltransform", _
                                        "/frmImportXMLValues/importwarning", _
                                        MessageBoxButtons.YesNo, _
                                        MessageBoxIcon.Warning)
                End If

                If intResult = Windows.Forms.DialogResult.No Then

                    Me.BrowseWebConfigButton.Focus()
                    Exit Sub

                End If

            End If

            ' True when the first management option is chosen. It is passed as the preserveChanges
            ' argument of DataSet.Merge, and it selects which update statistics text is logged.
            Dim blnClearNorleviaDBTables As Boolean = (frmImportSettings.cboDBManagementAfterImport.SelectedIndex = 0)

            ' The schema must be read first so the tables have their columns, types and primary
            ' keys before the data arrives. BeginLoadData suspends constraint checks and index
            ' upkeep for the load, and EndLoadData turns them back on.
            Dim dsXMLDetails As New DataSet()
            dsXMLDetails.ReadXmlSchema(strResourcesPath & "\NorleviaDataTable.xsd")

            For Each dt As DataTable In dsXMLDetails.Tables
                dt.BeginLoadData()
            Next

            ' The file is read through CreateSafeXmlReader, so a DOCTYPE in it fails the load.
            Using xrXMLFile As XmlReader = CreateSafeXmlReader(XML_FILE)
                dsXMLDetails.ReadXml(xrXMLFile)
            End Using

            For Each dt As DataTable In dsXMLDetails.Tables
                dt.EndLoadData()
            Next

            ' Drops rows listed in the deleting rows details file from the in-memory data. It must
            ' run before the table loop, so those rows never reach the database.
            TransformHashed(dsXMLDetails)

            ' A one-column table holding one row per enumTableOrder name, in enum order. The loop
            ' below walks it to fix the table sequence.
            Dim dtTableOrder As New DataTable()

            dtTableOrder.Columns.Add("/NorleviaDataTable/tblNorleviaAdminRelatedTables", GetType(String))

            For Each item As Object In [Enum].GetValues(GetType(enumTableOrder))
                dtTableOrder.Rows.Add(item.ToString())
            Next

            ' Keeps the text after the last occurrence of the marker and upper-cases it. If the
            ' marker is absent, LastIndexOf gives -1, so Substring(0) keeps the whole path.
            Dim strFileName As String = XML_FILE.Substring(XML_FILE.LastIndexOf("/frmImportXMLValues/backslash") + 1).ToUpper

            ImportProgressBar.Visible = True
            ' One step per enum member (60). The value is incremented for every row, including
            ' skipped tables, so it ends exactly at Maximum.
            ImportProgressBar.Maximum = dtTableOrder.Rows.Count
            ImportProgressBar.Value = 0

            ' Replaces any earlier log with a header holding the file name and the current time.
            LogTextBox.Text = "/frmImportXMLValues/filename" & strFileName & "/frmImportXMLValues/dateseparator" & Now() & vbLf

            DisplayMessage("/frmImportXMLValues/sectionstartimport" & Me.DatabaseDetailsControl.GetServerName() & "/frmImportXMLValues/firstmessagepartspace" & Me.DatabaseDetailsControl.GetDatabaseName() & "/frmImportXMLValues/usingmanagementoption" & frmImportSettings.cboDBManagementAfterImport.Text & vbLf, LogTextBox.SelectionColor, FontStyle.Bold)

            'Establish a connection to the SQL DB
            Dim cnDataSource As New SqlConnection(DatabaseDetailsControl.BuildConnectionString())

            ' The scripts run in the order constraints, procedures, tables, each in its own
            ' transaction inside ExecuteSQLSyntaxFile. Statement errors are reported by that
            ' helper; this handler gets the exceptions raised while opening the script, the
            ' connection or the transaction, and it stops the import before any data is written.
            Try
                With frmImportSettings
                    'drop all triggers and constraints in the db
                    If .chkDBDropConstraints.Checked Then
                        DisplayMessage("/frmImportXMLValues/triggersconstraintsandcookiestable")
                        ExecuteSQLSyntaxFile(cnDataSource, "DropConstraints")
                        DisplayMessage("/frmImportXMLValues/donemessage")
                    End If

                    'drop all SPs in the db
                    If .chkDeleteNorleviaDBStoredProcedures.Checked Then
                        DisplayMessage("/frmImportXMLValues/allstoredprocedures")
                        ExecuteSQLSyntaxFile(cnDataSource, "DropSPs")
                        DisplayMessage("/frmImportXMLValues/donemessage")
                    End If

                    'delete all tables in the db
                    If .radDBDropTables.Checked Then
                        DisplayMessage("/frmImportXMLValues/alltables")
                        ExecuteSQLSyntaxFile(cnDataSource, "DeleteAll")
                        DisplayMessage("/frmImportXMLValues/donemessage")
                    End If
                End With
            Catch ex As Exception
                MsgBox("/frmImportXMLValues/dropobjectserror" & ex.Message)
                Exit Sub
            End Try

            ' This command is reused later for the constraint statements. Its two statements run
            ' on one open connection, and Finally closes that connection so that later helpers and
            ' adapters can open it again themselves.
            Dim versionCommand As New SqlCommand("/frmImportXMLValues/updatedbversionsp", cnDataSource)

            Try
                DisplayMessage("/frmImportXMLValues/getdbversion")
                cnDataSource.Open()
                versionCommand.ExecuteNonQuery()
                versionCommand.CommandText = "/frmImportXMLValues/getdbversionsp"
                versionCommand.ExecuteNonQuery()
                DisplayMessage("/frmImportXMLValues/dbupdatedtolastversion")
            Catch ex As Exception
                MsgBox(ex.Message & "/frmImportXMLValues/dbupdatefailed", MsgBoxStyle.Exclamation, "/frmImportXMLValues/dbupdatecaption")
                Exit Sub
            Finally
                If cnDataSource.State = ConnectionState.Open Then
                    cnDataSource.Close()
                End If
            End Try

            'loop through the selected tables and add their records to the db

            Dim intInserts As Integer = 0
            ' Counts tables, not rows. intInserts counts tables with at least some success,
            ' intFailedInserts counts tables where every row failed or an exception was thrown,
            ' and intUpdates counts tables that only partly failed.
            Dim intFailedInserts As Integer = 0
            Dim intUpdates As Integer = 0
            ' Printed before and after each error block so that the blocks stand out in the log.
            Dim strUnrecognisedTypeID As String = "/frmImportXMLValues/unrecognisedtypeid"

            ' Each enum name is processed even if the file lacks that table; the progress bar
            ' still advances.
            For Each r As DataRow In dtTableOrder.Rows
                Dim strTableName As String = CStr(r("/NorleviaDataTable/tblNorleviaAdminRelatedTables"))

                ' Tables(name) returns Nothing for a name that is not in the schema, so such
                ' entries are skipped.
                If dsXMLDetails.Tables(strTableName) IsNot Nothing Then
                    Dim blnSelected As Boolean = False
                    If SELECTEDTABLES IsNot Nothing Then
                        blnSelected = SELECTEDTABLES.Contains(strTableName)
                    Else
                        blnSelected = True
                    End If

                    'add the table data if it is not empty
                    If dsXMLDetails.Tables(strTableName).Rows.Count > 0 And blnSelected Then

                        ' Any exception for this table, including PrimaryKey(0) failing on a table
                        ' without a key, is logged and counted as a failed table, and the loop
                        ' goes on to the next table.
                        Try
                            DisplayMessage("/frmImportXMLValues/startinsertingintotable" & dsXMLDetails.Tables(strTableName).Rows.Count & "/frmImportXMLValues/recordsintotable" & strTableName & "/frmImportXMLValues/dotextandlf")

                            'Get Primary Key to prevent IDENTITY_INSERT problem
                            Dim strPrimaryKey As String = dsXMLDetails.Tables(strTableName).PrimaryKey(0).ColumnName
                            ' Holds the second key column of a composite key. The category
                            ' hierarchy table is left out so it takes the command-builder branch
                            ' purely on its name.
                            Dim strFKPrimaryKey As String = String.Empty

                            If dsXMLDetails.Tables(strTableName).PrimaryKey.Count > 1 And Not strTableName.ToLower = "/frmImportXMLValues/tblNorleviaCategoryHierarchy" Then
                                strFKPrimaryKey = dsXMLDetails.Tables(strTableName).PrimaryKey(1).ColumnName
                            End If

                            ' The adapter gets a connection string rather than a connection, so
                            ' Fill and Update open and close their own connection.
                            Dim daDataSource As New SqlDataAdapter("/frmImportXMLValues/selectsp" & strTableName, DatabaseDetailsControl.BuildConnectionString())

                            ' Maps the source table name to the DataSet table of the same name, so
                            ' Fill and Update both use strTableName.
                            daDataSource.TableMappings.Add(strTableName, strTableName)

                            ' For these two tables, a value of at most 40 characters is replaced
                            ' by its salted hash. A SHA-256 hash in Base64 is 44 characters long,
                            ' so a value that was already hashed is not hashed again when the same
                            ' data is imported a second time.
                            If strTableName.ToLower = "/frmImportXMLValues/tblNorleviaAdminRelatedTables" Or _
                               strTableName.ToLower = "/frmImportXMLValues/tblNorleviaLogins" Then
                                Dim strColumnName As String

                                If strTableName.ToLower = "/frmImportXMLValues/tblNorleviaLogins" Then
                                    strColumnName = "/frmImportXMLValues/fldNorleviaLoginsPassword"
                                Else
                                    strColumnName = "/frmImportXMLValues/fldNorleviaUsersCreditCardNum"
                                End If

                                For Each row As DataRow In dsXMLDetails.Tables(strTableName).Rows
                                    Dim strValue As String = row(strColumnName).ToString

                                    If strValue.Length <= 40 AndAlso Not String.IsNullOrEmpty(HASHSALT) Then
                                        row.BeginEdit()
                                        row(strColumnName) = CreateHash(strValue)
                                        row.EndEdit()
                                    End If
                                Next

                            ElseIf strTableName.ToLower = "/frmImportXMLValues/tblNorleviaConfig" Then

                                ' Config rows whose name matches either of the two names are
                                ' renamed to the default name before saving.
                                For Each row As DataRow In dsXMLDetails.Tables(strTableName).Rows
                                    Dim strValue As String = row("/frmImportXMLValues/fldKartisConfigConfigName").ToString

                                    If strValue.ToLower = "/frmImportXMLValues/yncardnumber" OrElse strValue.ToLower = "/frmImportXMLValues/yncreditcardnumber" Then
                                        row.BeginEdit()
                                        row("/frmImportXMLValues/fldKartisConfigConfigName") = "/frmImportXMLValues/frmImportXMLValuesconfignamedefault"
                                        row.EndEdit()
                                    End If
                                Next

                            End If

                            DisplayMessage("/frmImportXMLValues/startupdatingtable" & strTableName & "/frmImportXMLValues/dotextandlf")

                            'in case of FK join tables ie. categoryhierarchy dont' add fkeys to the join table
                            'simply create an insert sp and read the dataset keys
                            If strTableName.ToLower = "/frmImportXMLValues/tblNorleviaCategoryHierarchy" Or String.IsNullOrEmpty(strPrimaryKey) Or Not String.IsNullOrEmpty(strFKPrimaryKey) Then
                                ' For this table, key-less tables and composite-key tables, only a
                                ' builder is attached. Building it subscribes it to the adapter's
                                ' RowUpdating event, so it generates the insert, update and delete
                                ' commands when Update runs; the variable itself is not read
                                ' again.
                                Dim cbSource As SqlCommandBuilder = New SqlCommandBuilder(daDataSource)
                            Else

                                ' GetInsertCommand asks the database for the table schema through
                                ' the select command, then the generated command is changed. A
                                ' BigInt parameter bound to the key column is added, the key
                                ' column name is put into the generated text by the two Replace
                                ' calls, and the text is wrapped with a prefix and suffix built
                                ' from the table name.
                                daDataSource.InsertCommand = New SqlCommandBuilder(daDataSource).GetInsertCommand

                                With daDataSource.InsertCommand
                                    .Parameters.Add(New SqlParameter("/frmImportXMLValues/amppparam" & strPrimaryKey, SqlDbType.BigInt))
                                    .Parameters("/frmImportXMLValues/amppparam" & strPrimaryKey).Direction = ParameterDirection.Input
                                    .Parameters("/frmImportXMLValues/amppparam" & strPrimaryKey).SourceColumn = strPrimaryKey
                                    .CommandText = "/frmImportXMLValues/spnameinsert" & strTableName & "/frmImportXMLValues/firstpart" & .CommandText.Replace("/frmImportXMLValues/firstpart2", "/frmImportXMLValues/firstpart2" & strPrimaryKey & "/frmImportXMLValues/spfirstpartmiddle").Replace("/frmImportXMLValues/secondpart", "/frmImportXMLValues/secondpartvalues" & strPrimaryKey & "/frmImportXMLValues/spsecondpartmiddle") & "/frmImportXMLValues/innewidcommand" & strTableName & "/frmImportXMLValues/insertgetnewid"
                                End With

                                ' The update command gets the same extra key parameter, bound to
                                ' the key column, so its value is taken from each row.
                                daDataSource.UpdateCommand = New SqlCommandBuilder(daDataSource).GetUpdateCommand

                                With daDataSource.UpdateCommand
                                    .Parameters.Add(New SqlParameter("/frmImportXMLValues/amppparam" & strPrimaryKey, SqlDbType.BigInt))
                                    .Parameters("/frmImportXMLValues/amppparam" & strPrimaryKey).Direction = ParameterDirection.Input
                                    .Parameters("/frmImportXMLValues/amppparam" & strPrimaryKey).SourceColumn = strPrimaryKey
                                End With

                            End If

                            ' Holds the current database rows of the table. Merge then brings in
                            ' every table of the XML DataSet and matches rows by primary key, and
                            ' the resulting row states decide what Update sends: Added rows become
                            ' inserts, Modified rows become updates.
                            Dim dsDataSource As New DataSet()

                            daDataSource.Fill(dsDataSource, strTableName)

                            dsDataSource.Merge(dsXMLDetails, blnClearNorleviaDBTables)
                            ' With this set, a failing row gets its RowError set instead of
                            ' stopping Update with an exception, so the remaining rows are still
                            ' saved and the failures can be listed below.
                            daDataSource.ContinueUpdateOnError = True

                            Dim strStatsMods As String = String.Empty
                            Dim intStatsInserts As Integer = 0

                            ' Statistics are read before Update, because Update accepts the
                            ' changes of saved rows and GetChanges would then return Nothing.
                            ' Tables(0) is strTableName, since Fill created it before Merge added
                            ' the others.
                            If dsDataSource.HasChanges( _
                                DataRowState.Added Or _
                                DataRowState.Modified) Then
                                Dim dsUpdates As DataSet = dsDataSource.GetChanges(DataRowState.Modified)
                                Dim dsInserts As DataSet = dsDataSource.GetChanges(DataRowState.Added)

                                If dsUpdates IsNot Nothing Then
                                    ' With the first management option, one text is logged when
                                    ' every XML row came out Modified; otherwise the Modified
                                    ' count is logged with a different text.
                                    If blnClearNorleviaDBTables Then
                                        If dsXMLDetails.Tables(strTableName).Rows.Count = dsUpdates.Tables(0).Rows.Count Then
                                            strStatsMods = "/frmImportXMLValues/records"
                                        Else
                                            strStatsMods = dsUpdates.Tables(0).Rows.Count & "/frmImportXMLValues/identicaltooriginal"
                                        End If
                                    Else
                                        strStatsMods = "/frmImportXMLValues/updated" & dsUpdates.Tables(0).Rows.Count & "/frmImportXMLValues/amprecords"
                                    End If
                                End If

                                If dsInserts IsNot Nothing Then
                                    intStatsInserts = dsInserts.Tables(0).Rows.Count
                                End If
                            End If

                            ' Only strTableName is saved; the other merged tables in dsDataSource
                            ' are ignored.
                            daDataSource.Update(dsDataSource.Tables(strTableName))

                            ' HasErrors is true when at least one row got a RowError during
                            ' Update.
                            If dsDataSource.Tables(strTableName).HasErrors Then
                                Dim intRowErrors As Integer = 0
                                Dim strError As String = String.Empty
                                Dim strKey As String
                                For Each dr As DataRow In dsDataSource.Tables(strTableName).Rows
                                    If Not String.IsNullOrEmpty(dr.RowError) Then
                                        Dim blnTranslationError = False
                                        If strTableName.Contains("/frmImportXMLValues/fininprogres") OrElse _
                                            strTableName.Contains("/frmImportXMLValues/translationtable") Then
                                            strKey = "/frmImportXMLValues/translationtablemessage" & strTableName & "/frmImportXMLValues/startkeycolumn"

                                            For iCounter As Integer = 0 To dr.Table.PrimaryKey.Count - 1
                                                If iCounter > 0 Then
                                                    strKey &= "/frmImportXMLValues/keyseparator"
                                                End If

                                                strKey &= dr.Table.PrimaryKey(iCounter).ColumnName & "/frmImportXMLValues/equals"

                                                If dr.Table.PrimaryKey(iCounter).DataType Is System.Type.GetType("/NorleviaDataTable/tblNorleviaLanguageStrings") Then
                                                    strKey += ("/frmImportXMLValues/quote" & dr(dr.Table.PrimaryKey(iCounter).ColumnName) & "/frmImportXMLValues/quoteclose")
                                                Else
                                                    strKey += ("/frmImportXMLValues/dqu" & dr(dr.Table.PrimaryKey(iCounter).ColumnName) & "/frmImportXMLValues/dqu")
                                                End If
                                            Next

                                        End If
                                        ' Errors are numbered from 1 and shown with every column
                                        ' value of the row.
                                        intRowErrors += 1
                                        strError &= vbLf & intRowErrors & "/frmImportXMLValues/dotmessage" & dr.RowError & "/frmImportXMLValues/sqlmessage" & DisplayDataRowText(dr) & "/frmImportXMLValues/rowend"

                                    End If
                                Next

                                ' The table is counted as failed only when the number of failed
                                ' rows equals the number of XML rows. Otherwise the inserted count
                                ' is reduced by the failures: for example, 10 added rows with 3
                                ' errors logs 7 inserted.
                                If intRowErrors = dsXMLDetails.Tables(strTableName).Rows.Count Then
                                    DisplayMessage("/frmImportXMLValues/failed", Color.Red, FontStyle.Italic)
                                    intFailedInserts += 1
                                Else
                                    DisplayMessage("/frmImportXMLValues/donemessage", Color.OrangeRed, FontStyle.Italic)
                                    intStatsInserts = intStatsInserts - intRowErrors

                                    If Not String.IsNullOrEmpty(strStatsMods) Then DisplayMessage(vbLf & strStatsMods, Color.DarkGreen, FontStyle.Regular)
                                    If intStatsInserts > 0 Then DisplayMessage("/frmImportXMLValues/insertedint" & intStatsInserts & "/frmImportXMLValues/recordsinserted", Color.DarkGreen, FontStyle.Regular)
                                    DisplayMessage("/frmImportXMLValues/recordsfaileddetails" & intRowErrors & "/frmImportXMLValues/recordsfailedpart2", Color.Red, FontStyle.Italic)
                                    ' A partly failed table counts toward both the updated and the
                                    ' inserted totals.
                                    intUpdates += 1
                                    intInserts += 1
                                End If
                                DisplayMessage(vbLf & strUnrecognisedTypeID & strError & vbLf & strUnrecognisedTypeID, Color.Red, FontStyle.Regular)
                            Else
                                ' No row errors: the table is logged green and counted as
                                ' inserted.
                                DisplayMessage("/frmImportXMLValues/donemessage", Color.Green, FontStyle.Regular)
                                If Not String.IsNullOrEmpty(strStatsMods) Then DisplayMessage(vbLf & strStatsMods, Color.DarkGreen, FontStyle.Regular)
                                If intStatsInserts > 0 Then DisplayMessage("/frmImportXMLValues/insertedint" & intStatsInserts & "/frmImportXMLValues/recordsinserted", Color.DarkGreen, FontStyle.Regular)
                                DisplayMessage(vbLf & strUnrecognisedTypeID)
                                intInserts += 1
                            End If
                        Catch ex As Exception
                            ' The caret is moved to the end and the current selection color is
                            ' saved, set to red for the error lines, and restored afterwards.
                            LogTextBox.SelectionStart = LogTextBox.Text.Length
                            Dim clrSave As Color = LogTextBox.SelectionColor
                            LogTextBox.SelectionColor = Color.Red
                            DisplayMessage("/frmImportXMLValues/errorlog")
                            DisplayMessage(vbLf & strUnrecognisedTypeID)
                            DisplayMessage("/frmImportXMLValues/messagetablename" & strTableName & "/frmImportXMLValues/messagereturnstringbr" & ex.Message)
                            DisplayMessage(vbLf & strUnrecognisedTypeID & vbLf)
                            LogTextBox.SelectionColor = clrSave
                            intFailedInserts += 1
                        End Try
                    End If
                End If

                ImportProgressBar.Value += 1

            Next

            ' Runs after all tables are written. Script errors are shown by ExecuteSQLSyntaxFile
            ' itself, and the import goes on either way.
            Try

                'reload the SPs as the cascade delete may have removed some sp's with a where clause in the name
                'also certain sp's may have been updated without a db version increase.
                DisplayMessage("/frmImportXMLValues/recreatingsp")
                ExecuteSQLSyntaxFile(cnDataSource, "NorleviaSPs")
                DisplayMessage("/frmImportXMLValues/donemessagedot")
            Catch ex As Exception
                MsgBox("/frmImportXMLValues/messagereturnstring" & ex.Message)
            End Try


            'recreate any constraints for cascading deletes that are missing
            'this may be all of if the drop constraint was checked
            Try
                ' The connection was closed by the earlier Finally, so it is opened again here. A
                ' failure is only reported and does not stop the import; Finally closes the
                ' connection again.
                DisplayMessage("/frmImportXMLValues/recreatingconstraint")
                versionCommand.CommandText = "/frmImportXMLValues/alterconstraint"
                cnDataSource.Open()
                versionCommand.ExecuteNonQuery()
                versionCommand.CommandText = "/frmImportXMLValues/crlf"
                versionCommand.ExecuteNonQuery()
                DisplayMessage("/frmImportXMLValues/donemessagedot")
            Catch ex As Exception
                MsgBox("/frmImportXMLValues/returnmessage" & ex.Message)
            Finally
                If cnDataSource.State = ConnectionState.Open Then
                    cnDataSource.Close()
                End If
            End Try


            'copy the product and category images to the uploads folder
            If Not (String.IsNullOrEmpty(IMAGE_SOURCE_FOLDER) Or String.IsNullOrEmpty(IMAGE_UPLOADS_FOLDER)) Then
                DisplayMessage("/frmImportXMLValues/importimages")
                DisplayMessage("/frmImportXMLValues/GraphicsProdImages", "/frmImportXMLValues/GraphicsProdImageDetails", True)
                DisplayMessage("/frmImportXMLValues/importprodimages", "/frmImportXMLValues/GraphicsProdImageDetails", False)
                DisplayMessage("/frmImportXMLValues/GraphicsCatImages", "/frmImportXMLValues/GraphicsCatImageDetails", True)
                DisplayMessage("/frmImportXMLValues/importcatimages", "/frmImportXMLValues/GraphicsCatImageDetails", False)
                DisplayMessage("/frmImportXMLValues/tblNorlevia", dsXMLDetails.Tables("/NorleviaDataTable/tblNorleviaProducts"), True)
                DisplayMessage("/frmImportXMLValues/importmediaimages", dsXMLDetails.Tables("/NorleviaDataTable/tblNorleviaProducts"), False)
                DisplayMessage("/frmImportXMLValues/imagesdone")

            End If

            ' The file path is cleared only when at least one table succeeded, so a file that
            ' failed completely can be imported again without browsing.
            DisplayMessage("/frmImportXMLValues/sectionendimport" & strFileName & "/frmImportXMLValues/dateseparator" & Now() & vbLf)
            If intInserts > 0 Then
                DisplayMessage("/frmImportXMLValues/recordsaddedsuccesfully" & intInserts & "/frmImportXMLValues/recordssuccesslog", Color.Green, FontStyle.Bold)
                XML_FILE = String.Empty
                Me.FileNameTextBox.Text = String.Empty
            End If
            If intUpdates > 0 Then
                DisplayMessage("/frmImportXMLValues/recordsupdated" & intUpdates & "/frmImportXMLValues/recordssuccesslog", Color.Red, FontStyle.Regular)
            End If
            If intFailedInserts > 0 Then
                DisplayMessage("/frmImportXMLValues/ifnoupdateuserrecords" & intFailedInserts & "/frmImportXMLValues/recordsaddedpart2", Color.Red, FontStyle.Bold)
                DisplayMessage("/frmImportXMLValues/scrollupforfullenrollment", LogTextBox.SelectionColor, FontStyle.Italic)
            End If

            SaveLogButton.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' Copies every file in IMAGE_SOURCE_FOLDER &amp; strMessage, except names containing the
    ''' marker, into a subfolder of IMAGE_UPLOADS_FOLDER &amp; ImageSrc named after the file name up
    ''' to the last marker occurrence. strMessage is both the log text and the source subfolder
    ''' name. Each file's failure is logged on its own and the copy goes on.
    ''' </summary>
    Private Sub DisplayMessage(ByVal strMessage As String, ByVal ImageSrc As String, ByVal blnDeleteOriginal As Boolean)
        DisplayMessage("/frmImportXMLValues/importimagemessagespace" & strMessage & "/frmImportXMLValues/ellipse")

        ' A missing source folder is logged as failed and that folder is skipped.
        Dim strFiles() As String
        Try
            strFiles = System.IO.Directory.GetFiles(IMAGE_SOURCE_FOLDER & strMessage)
        Catch ex As Exception
            DisplayMessage("/frmImportXMLValues/failed_period" & IMAGE_SOURCE_FOLDER & strMessage & "/frmImportXMLValues/messagereturnstringbr" & ex.Message & vbLf)
            Exit Sub
        End Try
        For Each strFile As String In strFiles
            If Not strFile.ToLower.Contains("/frmImportXMLValues/thumbs") Then
                Try
                    Dim strFilename As String = strFile.Substring(strFile.LastIndexOf("/frmImportXMLValues/backslash") + 1)
                    ' If the marker is not in the file name, LastIndexOf returns -1 and
                    ' Strings.Left throws, so that file is logged as failed and skipped.
                    Dim strDestination As String = IMAGE_UPLOADS_FOLDER & ImageSrc & Strings.Left(strFilename, strFilename.LastIndexOf("/frmImportXMLValues/dotjpg")) & "/frmImportXMLValues/backslash"
                    If Not System.IO.Directory.Exists(strDestination) Then
                        System.IO.Directory.CreateDirectory(strDestination)
                    End If

                    System.IO.File.Copy(strFile, strDestination & strFilename, blnDeleteOriginal)

                Catch ex As Exception
                    ' Exceptions whose message contains the marker text are not logged; every
                    ' other failure is.
                    If Not ex.Message.Contains("/frmImportXMLValues/alreadyexist") Then
                        DisplayMessage("/frmImportXMLValues/failed_period" & strFile & "/frmImportXMLValues/messagereturnstringbr" & ex.Message & vbLf)
                    End If
                    Continue For
                End Try
            End If
        Next
        DisplayMessage("/frmImportXMLValues/donemessage")
    End Sub

    ''' <summary>
    ''' Copies files named by a numeric ID. The ID is the part of the name before the last marker
    ''' occurrence; it is looked up by primary key in tblImages to read its image type, and the file
    ''' is copied into a folder for that type and then a subfolder named after the ID. Example: a
    ''' file for ID 57 whose row has type 2 goes to the type-2 folder, then into folder 57.
    ''' </summary>
    Private Sub DisplayMessage(ByVal strMessage As String, ByVal tblImages As DataTable, ByVal blnDeleteOriginal As Boolean)
        DisplayMessage("/frmImportXMLValues/importimagemessagespace" & strMessage & "/frmImportXMLValues/ellipse")

        Dim strFiles() As String
        Try
            strFiles = System.IO.Directory.GetFiles(IMAGE_SOURCE_FOLDER & strMessage)
        Catch ex As Exception
            DisplayMessage("/frmImportXMLValues/failed_period" & IMAGE_SOURCE_FOLDER & strMessage & "/frmImportXMLValues/messagereturnstringbr" & ex.Message & vbLf)
            Exit Sub
        End Try
        For Each strFile As String In strFiles
            If Not strFile.ToLower.Contains("/frmImportXMLValues/thumbs") Then
                Try
                    Dim strFilename As String = strFile.Substring(strFile.LastIndexOf("/frmImportXMLValues/backslash") + 1)
                    ' A name that is not numeric makes CInt throw. A missing ID makes Find return
                    ' Nothing, so indexing it throws. Either way only that file is logged as
                    ' failed.
                    Dim intID As Integer = CInt(Strings.Left(strFilename, strFilename.LastIndexOf("/frmImportXMLValues/dotjpg")))
                    Dim intItemTypeID As Integer = CInt(tblImages.Rows.Find(intID)("/frmImportXMLValues/fldImageType"))
                    Dim strDestination As String = IMAGE_UPLOADS_FOLDER & "/frmImportXMLValues/GraphicsProdImageDetails" & intItemTypeID & "/frmImportXMLValues/backslash"

                    ' The type folder must already exist; only the ID subfolder is created, and a
                    ' missing type folder is reported through the thrown exception.
                    If System.IO.Directory.Exists(strDestination) Then
                        System.IO.Directory.CreateDirectory(strDestination & intID & "/frmImportXMLValues/backslash")
                        System.IO.File.Copy(strFile, strDestination & intID & "/frmImportXMLValues/backslash" & strFilename, blnDeleteOriginal)
                    Else
                        Throw New Exception("/frmImportXMLValues/imagedestinationfoldernotexist" & intID & "/frmImportXMLValues/dotjpg")
                    End If
                Catch ex As Exception
                    If Not ex.Message.Contains("/frmImportXMLValues/alreadyexist") Then
                        DisplayMessage("/frmImportXMLValues/failed_period" & strFile & "/frmImportXMLValues/messagereturnstringbr" & ex.Message & vbLf)
                    End If
                    Continue For
                End Try
            End If
        Next
        DisplayMessage("/frmImportXMLValues/donemessage")
    End Sub

    ''' <summary>
    ''' Saves the selection font and color, writes the text in the given style and color, and
    ''' restores both, so later plain appends do not take on this formatting. The new font keeps the
    ''' current family and size.
    ''' </summary>
    Private Sub DisplayMessage(ByVal strMessage As String, ByVal fgTextColor As Color, ByVal ftStyle As FontStyle)
        Dim clr As Color
        Dim fnt As Font
        With Me.LogTextBox
            fnt = .SelectionFont
            clr = .SelectionColor

            .SelectionFont = New Font(fnt.FontFamily, fnt.Size, ftStyle)
            .SelectionColor = fgTextColor

            .AppendText(strMessage)

            .SelectionFont = fnt
            .SelectionColor = clr

            .ScrollToCaret()
        End With
    End Sub

    ''' <summary>
    ''' Appends the text unformatted and scrolls so the newest line stays visible.
    ''' </summary>
    Private Sub DisplayMessage(ByVal strMessage As String)
        Me.LogTextBox.AppendText(strMessage)

        Me.LogTextBox.ScrollToCaret()
    End Sub

    ''' <summary>
    ''' XML_FILE is set before PopulateCheckedListBox because that method reads it. The table
    ''' selection and the log are then reset so nothing from the previous file carries over.
    ''' FilterIndex is 1-based, so 2 selects the second filter entry.
    ''' </summary>
    Private Sub BrowseFileButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BrowseFileButton.Click
        Dim odFindFile As New OpenFileDialog

        With odFindFile
            .Title = "/frmImportXMLValues/selectxml"
            .InitialDirectory = Application.StartupPath
            .Filter = "/frmImportXMLValues/xmlfiles"
            .FilterIndex = 2
            .RestoreDirectory = True
        End With

        If odFindFile.ShowDialog() = Windows.Forms.DialogResult.OK Then
            XML_FILE = odFindFile.FileName

            PopulateCheckedListBox()

            SaveLogButton.Visible = False
            ImportProgressBar.Visible = False

            Me.ImportXmlErrorProvider.Clear()
            Me.LogTextBox.Text = String.Empty
            SELECTEDTABLES = Nothing
            Me.ImportSettingsButton.Enabled = True

            With Me.FileNameTextBox
                .Focus()
                .Text = odFindFile.FileName
                .SelectionStart = .TextLength
                .ScrollToCaret()
            End With
            Me.ImportXmlButton.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Opens the settings dialog modally. The import reads its checkboxes and combo box through the
    ''' default form instance.
    ''' </summary>
    Private Sub ImportSettingsButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ImportSettingsButton.Click
        frmImportSettings.ShowDialog()
    End Sub

    ''' <summary>
    ''' Once a database is chosen, the XML area is unlocked and the database area is locked. A
    ''' remembered file that still exists is loaded again so the web config group is set right;
    ''' SELECTEDTABLES is left as it is.
    ''' </summary>
    Private Sub DatabaseDetailsControl_ConnectionChanged() Handles DatabaseDetailsControl.ConnectionChanged
        Me.EditButton.Visible = True
        Me.XmlGroupBox.Enabled = True
        Me.LogTextBox.Text = String.Empty
        Me.SaveLogButton.Visible = False
        Me.ImportProgressBar.Visible = False
        Me.ImportXmlButton.Enabled = True

        Me.FileNameTextBox.Focus()
        Me.NorleviaDbGroupBox.Enabled = False
        If Not String.IsNullOrEmpty(Me.FileNameTextBox.Text) Then
            Me.ImportSettingsButton.Enabled = True
            If System.IO.File.Exists(Me.FileNameTextBox.Text) Then
                XML_FILE = Me.FileNameTextBox.Text
                PopulateCheckedListBox()
            End If
        End If
    End Sub

    ''' <summary>
    ''' The XML area stays disabled until a connection is made. The last used path is only put in
    ''' the text box; it is loaded when the connection changes.
    ''' </summary>
    Private Sub frmImportXML_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.SaveLogToolTip.SetToolTip(Me.SaveLogButton, "/frmImportXMLValues/savelogfiletooltip")
        Me.SaveLogToolTip.SetToolTip(Me.EditButton, "/frmImportXMLValues/edittooltip")

        Me.XmlGroupBox.Enabled = False
        Me.ImportSettingsButton.Enabled = False
        Me.ImportXmlButton.Enabled = False

        Me.FileNameTextBox.Text = My.Settings.LastUsedImportFile
    End Sub

    ''' <summary>
    ''' Saves the current path for the next session and puts the database area back to its editable
    ''' state.
    ''' </summary>
    Private Sub frmImportXML_FormClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.FormClosed
        My.Settings.LastUsedImportFile = Me.FileNameTextBox.Text
        My.Settings.Save()

        Me.EditButton.Visible = False
        Me.NorleviaDbGroupBox.Enabled = True
    End Sub

    ''' <summary>
    ''' Goes back to choosing a database by reversing what the ConnectionChanged handler enabled.
    ''' </summary>
    Private Sub EditButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditButton.Click
        Me.EditButton.Visible = False
        Me.XmlGroupBox.Enabled = False
        Me.ImportSettingsButton.Enabled = False
        Me.ImportXmlButton.Enabled = False

        Me.NorleviaDbGroupBox.Enabled = True

        Me.DatabaseDetailsControl.Focus()

    End Sub

    ''' <summary>
    ''' The default file name is the UTC file time, a large number that changes each moment, plus a
    ''' suffix. The log is always saved as plain text, so colors and styles are lost whichever
    ''' filter is chosen.
    ''' </summary>
    Private Sub SaveLogButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveLogButton.Click
        Dim sfSaveDialog As New SaveFileDialog()

        With sfSaveDialog
            .Title = "/frmImportXMLValues/savelogfileas"
            .InitialDirectory = 0
            .Filter = "/frmImportXMLValues/textandrichtext"
            .FilterIndex = 2
            .RestoreDirectory = True
            .FileName = Now.ToFileTimeUtc & "/frmImportXMLValues/rtf"
        End With
        If sfSaveDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
            LogTextBox.SaveFile(sfSaveDialog.FileName, RichTextBoxStreamType.PlainText)
            MsgBox("/frmImportXMLValues/logsaveas" & sfSaveDialog.FileName, MsgBoxStyle.Information, "/frmImportXMLValues/logsavedialog")
        End If

    End Sub

    ''' <summary>
    ''' Builds one "column, value" line for each column of the row. A column whose value cannot be
    ''' read is skipped, a Nothing row gives a message with the current stack trace, and TrimEnd
    ''' drops the final line feed.
    ''' </summary>
    Private Function DisplayDataRowText(ByVal DataRowObject As DataRow) As String
        Dim sb As New StringBuilder

        Dim dtTableDetails As DataRow
        Dim dtNorleviaTable As DataTable
        Dim dcColumn As DataColumn

        If DataRowObject IsNot Nothing Then
            dtTableDetails = DataRowObject
            dtNorleviaTable = dtTableDetails.Table

            For Each dcColumn In dtNorleviaTable.Columns
                Try
                    sb.Append(dcColumn.ColumnName & "/frmImportXMLValues/equals" & dtTableDetails.Item(dcColumn.ColumnName) & "/frmImportXMLValues/dqu" & vbLf)
                Catch ex As Exception
                    Continue For
                End Try
            Next
        Else
            sb.Append("/frmImportXMLValues/failedtofindrecord" & Environment.StackTrace)
        End If

        Return sb.ToString.TrimEnd()

    End Function


#Region "Hashed passwords xml"
    ''' <summary>
    ''' The file is opened with FileShare.ReadWrite so it can be read even while another process
    ''' holds it open, and no XmlResolver is set so external references are not fetched. Only the
    ''' first element with the tag name is searched. The first child node whose first attribute
    ''' equals the marker gives its second attribute as the salt. If no node matches, HASHSALT keeps
    ''' its earlier value.
    ''' </summary>
    Private Sub ChooseXMLForWebConfig(ByVal sender As Object, ByVal e As System.EventArgs) Handles BrowseWebConfigButton.Click
        Dim odFindFile As New OpenFileDialog

        With odFindFile
            .Title = "/frmImportXMLValues/selectWebConfig"
            .InitialDirectory = Application.StartupPath
            .FileName = "/frmImportXMLValues/webconfig"
            .Filter = "/frmImportXMLValues/webconfigxml"
            .FilterIndex = 2
            .RestoreDirectory = True
        End With

        If odFindFile.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Try
                Using fs As New FileStream(odFindFile.FileName, FileMode.Open, FileAccess.Read, FileShare.ReadWrite)
                Dim xmlDoc As New XmlDocument
                xmlDoc.XmlResolver = Nothing
                xmlDoc.Load(fs)

                Dim backgrounds As XmlNodeList = xmlDoc.GetElementsByTagName("/frmImportXMLValues/appsettings")

                If backgrounds.Count > 0 Then
                    For Each node As XmlNode In backgrounds.Item(0).ChildNodes
                        If node.Attributes IsNot Nothing AndAlso node.Attributes.Count > 0 AndAlso node.Attributes(0).Value = "/frmImportXMLValues/hashsalt" Then
                            HASHSALT = node.Attributes(1).Value
                            Exit For
                        End If
                    Next
                End If

                End Using
            Catch ex As Exception
                ' A node with one attribute, or any load error, ends up here, and the salt is
                ' cleared.
                MsgBox("/frmImportXMLValues/webconfigerror" & ex.Message)
                HASHSALT = String.Empty
                Exit Sub
            End Try

            ' A salt equal to the marker text and an empty or blank salt are both rejected with a
            ' message. Only an accepted salt resets the log and the table selection and shows the
            ' chosen path.
            If HASHSALT.ToLower = "/frmImportXMLValues/appsettingsnotfound" Then
                MsgBox("/frmImportXMLValues/hashnotfound", MsgBoxStyle.Exclamation, "/frmImportXMLValues/loadwebconfig")
            ElseIf String.IsNullOrEmpty(Trim(HASHSALT)) Then
                MsgBox("/frmImportXMLValues/hashnotspecified", MsgBoxStyle.Exclamation, "/frmImportXMLValues/loadwebconfig")
                Me.WebConfigTextBox.Text = String.Empty
            Else

                Me.SaveLogButton.Visible = False
                Me.ImportProgressBar.Visible = False
                Me.ImportXmlErrorProvider.Clear()
                Me.LogTextBox.Text = String.Empty

                SELECTEDTABLES = Nothing
                Me.ImportSettingsButton.Enabled = True

                With Me.WebConfigTextBox
                    .Focus()
                    .Text = odFindFile.FileName
                    .SelectionStart = .TextLength
                    .ScrollToCaret()
                End With
                Me.ImportXmlButton.Focus()

                Me.WebConfigErrorProvider.Clear()
            End If

        End If
    End Sub

    ''' <summary>
    ''' Hashes the UTF-16 little-endian bytes of the value followed by the salt with SHA-256. The
    ''' 32-byte result is returned as a 44-character Base64 string. Changing the encoding, the order
    ''' of value and salt, or the output form would change every hash produced.
    ''' </summary>
    Private Function CreateHash(ByVal strWord As String) As String
        Dim objEncoding As New UnicodeEncoding()
        Dim byteWord As Byte() = objEncoding.GetBytes(strWord & HASHSALT)
        Dim objSHA256 As New SHA256Managed()
        Dim byHash As Byte() = objSHA256.ComputeHash(byteWord)

        Return Convert.ToBase64String(byHash)
    End Function
#End Region

    ''' <summary>
    ''' Prohibited DTD processing makes a document with a DOCTYPE throw an XmlException, and the
    ''' Nothing resolver keeps external resources from being loaded.
    ''' </summary>
    Private Shared Function CreateSafeXmlReader(ByVal strFile As String) As XmlReader
        Dim xrsSettings As New XmlReaderSettings()
        xrsSettings.DtdProcessing = DtdProcessing.Prohibit
        xrsSettings.XmlResolver = Nothing
        Return XmlReader.Create(strFile, xrsSettings)
    End Function

    ''' <summary>
    ''' Reads only the users and logins tables of the file, each through its own reader, since
    ''' ReadXml uses up the reader it is given. The web config group is enabled if either table has
    ''' rows or if reading fails. This method never disables the group.
    ''' </summary>
    Private Sub PopulateCheckedListBox()
        Dim dsXMLDetails As New DataSet()
        dsXMLDetails.ReadXmlSchema(strResourcesPath & "\NorleviaDataTable.xsd")

        Try
            Dim dt As DataTable = dsXMLDetails.Tables("/NorleviaDataTable/tblNorleviaUsers")
            dt.BeginLoadData()
            Using xrXMLFile As XmlReader = CreateSafeXmlReader(XML_FILE)
                dt.ReadXml(xrXMLFile)
            End Using
            dt.EndLoadData()

            If dt.Rows.Count > 0 Then
                Me.WebConfigGroupBox.Enabled = True
            End If
            dt = Nothing

            dt = dsXMLDetails.Tables("/NorleviaDataTable/tblNorleviaLogins")
            dt.BeginLoadData()
            Using xrXMLFile As XmlReader = CreateSafeXmlReader(XML_FILE)
                dt.ReadXml(xrXMLFile)
            End Using
            dt.EndLoadData()

            If dt.Rows.Count > 0 Then
                Me.WebConfigGroupBox.Enabled = True
            End If
            dt = Nothing

        Catch ex As Exception
            MsgBox("/frmImportXMLValues/errorinxml" & ex.Message)
            Me.WebConfigGroupBox.Enabled = True
        End Try

    End Sub

    ''' <summary>
    ''' Runs a .sql file from the Resources folder as separate batches within one transaction. Each
    ''' "&lt;sep /&gt;" is replaced by a NUL character and the text is split on it, so "A&lt;sep
    ''' /&gt;B&lt;sep /&gt;" gives A, B and an empty item, which is skipped. Errors are rolled back
    ''' and shown in a message box, or stored in ReturnMessage when the caller passes a non-Nothing
    ''' string. The connection is opened if needed and always closed.
    ''' </summary>
    Private Sub ExecuteSQLSyntaxFile(ByVal cnDataSource As SqlConnection, ByVal SQLFile As String, Optional ByRef ReturnMessage As String = Nothing)

        Dim versionCommand As New SqlCommand
        Dim srSyntaxFile As New StreamReader(strResourcesPath & "/" & SQLFile & ".sql")


        Dim Separator As Char = ChrW(0)
        Dim iCounter As Integer
        Dim transMain As SqlTransaction

        versionCommand.CommandType = CommandType.Text
        versionCommand.Connection = cnDataSource

        Try
            If cnDataSource.State = ConnectionState.Closed Then
                cnDataSource.Open()
            End If

            ' If opening the connection or starting the transaction fails, the reader is closed
            ' and the exception is passed on to the caller.
            transMain = cnDataSource.BeginTransaction
        Catch
            srSyntaxFile.Close()
            Throw
        End Try
        versionCommand.Transaction = transMain
        Dim arrSepSQL As String()
        Try

            Dim strSyntaxFile As String = srSyntaxFile.ReadToEnd()

            ' Every script except the procedure script gets its <upgradetable> token replaced by
            ' an existence test built from the script name.
            If SQLFile <> "NorleviaSPs" Then
                strSyntaxFile = Replace(strSyntaxFile, "<upgradetable>", "IF EXISTS ( SELECT * FROM dbo.sysobjects WHERE id = OBJECT_ID(" & SQLFile & ") AND OBJECTPROPERTY(id, 'IsTable') = 1)")
            End If
            strSyntaxFile = Replace(strSyntaxFile, "<sep />", Separator)
            arrSepSQL = strSyntaxFile.Split(Separator)

            For iCounter = 0 To UBound(arrSepSQL)
                If Not Trim(arrSepSQL(iCounter)) = String.Empty Then
                    versionCommand.CommandText = arrSepSQL(iCounter)
                    versionCommand.ExecuteNonQuery()
                End If
            Next
            srSyntaxFile.Close()
            srSyntaxFile = Nothing
        Catch ex As Exception
            transMain.Rollback()
            srSyntaxFile.Close()
            srSyntaxFile = Nothing
            If ReturnMessage Is Nothing Then
                MsgBox(ex.Message)
            Else
                ReturnMessage = ex.Message
            End If
        Finally
            ' SqlTransaction.Connection becomes Nothing after a rollback, so the commit runs only
            ' when no rollback happened.
            If Not transMain.Connection Is Nothing Then
                transMain.Commit()
            End If

            cnDataSource.Close()
        End Try
        versionCommand = Nothing

    End Sub

    ''' <summary>
    ''' Removes the rows listed in the deleting rows details file whose version
    ''' is older than the version of the destination database
    ''' </summary>
    ''' <param name="dsTarget"></param>
    ''' <remarks></remarks>
    Private Sub TransformHashed(ByRef dsTarget As DataSet)
        Dim arrDetails() As String
        Dim cnDest As SqlConnection
        Dim intDestVersion, intSourceVersion As Integer
        Dim scVersion As SqlCommand
        Dim drSource As SqlDataReader
        Dim strLine, strSourceVersion As String
        Dim srDetails As StreamReader
        Dim strDetails As String
        Dim arrDeleteDetails() As String
        Dim strDestVersion As String = String.Empty

        ' The details file is split on line feeds, so each line is one rule of semicolon-separated
        ' fields: version, table, column, value and language.
        strLine = Application.StartupPath & "/frmImportXMLValues/DeletingRowsDetails"
        srDetails = New StreamReader(strLine)
        strDetails = srDetails.ReadToEnd()
        arrDeleteDetails = Split(strDetails, vbLf)
        srDetails.Close()

        cnDest = New SqlConnection(DatabaseDetailsControl.BuildConnectionString())

        scVersion = New SqlCommand
        ' Sent as text, so the batch consists of just this name and SQL Server runs it as a
        ' procedure call; the first row's version field becomes the destination version.
        scVersion.CommandText = "GetCurrentDBVersion"
        scVersion.CommandType = CommandType.Text
        scVersion.Connection = cnDest

        cnDest.Open()
        drSource = scVersion.ExecuteReader()
        If drSource.HasRows Then
            drSource.Read()
            strDestVersion = drSource("/frmImportXMLValues/dbversion") & ""
        End If
        drSource.Close()
        cnDest.Close()
        scVersion.Dispose()

        Try
            ' If the version cannot be converted, intDestVersion stays 0 and no rows are removed.
            intDestVersion = CInt(strDestVersion.Replace("/frmImportXMLValues/dotjpg", String.Empty))
        Catch ex As Exception

        End Try

        For itrD As Integer = LBound(arrDeleteDetails) To UBound(arrDeleteDetails)
            arrDetails = Split(arrDeleteDetails(itrD), "/frmImportXMLValues/semicolon")

            ' Lines with fewer than five fields, such as a blank last line, are ignored.
            If arrDetails.Length >= 5 Then
                strSourceVersion = String.Empty
                ' Keeps only the characters of the first field that appear in the comparison
                ' string; InStr returns a positive position for those.
                For itrF As Integer = 1 To arrDetails(0).Length
                    If InStr("/frmImportXMLValues/charIntegers", arrDetails(0)(itrF - 1)) > 0 Then
                        strSourceVersion &= arrDetails(0)(itrF - 1)
                    End If
                Next
                intSourceVersion = CInt(strSourceVersion)

                ' Rules apply only to versions older than the database. For example, with database
                ' version 12, a rule for version 9 removes rows and a rule for version 12 does
                ' not.
                If intSourceVersion < intDestVersion Then
                    Try
                        Dim strTableName, strColumnName, strLanguage, strFieldValue As String

                        strTableName = arrDetails(1)
                        strColumnName = arrDetails(2)
                        strFieldValue = arrDetails(3)
                        strLanguage = arrDetails(4)

                        ' The filter is built from the value and language fields. A missing table
                        ' or an invalid filter is swallowed, so only that rule is skipped.
                        Dim arrWordRows() As DataRow = dsTarget.Tables(strTableName).Select(strFieldValue & "/frmImportXMLValues/quotequote" & strLanguage & ") AND OBJECTPROPERTY(id, 'IsTable') = 1)")
                        For Each drSourceRow As DataRow In arrWordRows
                            dsTarget.Tables(strTableName).Rows.Remove(drSourceRow)
                        Next
                    Catch ex As Exception

                    End Try

                End If
            End If
        Next
    End Sub

End Class
