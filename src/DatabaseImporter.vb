''' <summary>
''' Imports DataSet tables into a SQL Server database. Each table goes through one cycle: the
''' table's current rows are loaded with a SqlDataAdapter, the incoming rows are merged over them,
''' and the result is written back with ContinueUpdateOnError so that rows which fail are marked
''' rather than stopping the run. ImportDatabase runs this cycle for every table named in
''' enumTableOrder, in that order, and wraps the loop in sp_MSforeachtable scripts sent through
''' ExecuteScript. ImportTable runs the same cycle for a single DataTable. Both report through
''' AddToRichTextBox, which writes every message to a RichTextBox and to the NLog file, so
''' ConfigureLogging must have set LogWriter before either of them runs.
''' </summary>
Public NotInheritable Class DatabaseImporter
    ''' <summary>
    ''' ImportDatabase imports tables in the order of these values, because Enum.GetValues returns
    ''' them sorted by numeric value. To import a table earlier or later, move its member.
    ''' </summary>
    Public Enum enumTableOrder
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
        ''' <summary>
        ''' The explicit 28 means no member has the value 27, since tblNorleviaVersions gets 26. The
        ''' members after this one continue from 29. Only the order of the values matters to
        ''' ImportDatabase, not the values themselves.
        ''' </summary>
        tblNorleviaOptionGroups = 28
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
    End Enum

#Region "Log Setup"
    ''' <summary>
    ''' Log object
    ''' </summary>
    Public Shared LogWriter As NLog.Logger

    ''' <summary>
    ''' Log file path
    ''' </summary>
    Public Shared LogFilePath As String
    ''' <summary>
    ''' Max lines in log box
    ''' </summary>
    Public Shared MaxLogLines As Integer = 3000

    ''' <summary>
    ''' New configuration for log
    ''' </summary>
    Public Shared Sub ConfigureLogging(ByVal strLog As String)
        ' Replaces the whole NLog configuration with one CSV file target and sets LogWriter. It
        ' must run before any AddToRichTextBox call, because those calls write through LogWriter
        ' without checking it.
        Dim ksConfig As NLog.Config.LoggingConfiguration
        Dim ksCSVLayOut As New NLog.Layouts.CsvLayout()
        ksCSVLayOut.Columns.Add(New NLog.Layouts.CsvColumn("date", "${longdate}"))
        ksCSVLayOut.Columns.Add(New NLog.Layouts.CsvColumn("level", "${level}"))
        ksCSVLayOut.Columns.Add(New NLog.Layouts.CsvColumn("message", "${message}"))
        ' The seq column is filled only when a log event carries a property named seq; otherwise
        ' that column is left blank.
        ksCSVLayOut.Columns.Add(New NLog.Layouts.CsvColumn("seq", "${all-event-properties:item=seq}"))
        ' The path has the form <current directory>\Logs\<strLog>\<day><abbreviated
        ' month><year>\HH mm ss.log, with no separators inside the date folder. Each apostrophe in
        ' strLog becomes a backslash, so "A'B" produces the nested folders Logs\A\B.
        LogFilePath = System.Environment.CurrentDirectory & "\Logs\" & strLog.Replace("'", "\") & "\" & Now.Day & MonthName(Now.Month, True) & Now.Year & "\" & Format(Now, "HH mm ss") & ".log"
        Dim fileTarget1 As New NLog.Targets.FileTarget()
        fileTarget1.Layout = ksCSVLayOut
        fileTarget1.FileName = LogFilePath
        ' Keeps the file handle open between writes instead of reopening the file for each
        ' message. Concurrent writes allow more than one process to append to the same file.
        fileTarget1.KeepFileOpen = True
        fileTarget1.ConcurrentWrites = True

        'Define rules
        ksConfig = New NLog.Config.LoggingConfiguration()
        ksConfig.AddTarget("Norlevia", fileTarget1)
        ' Sends Info and higher levels from every logger name to the file. Debug and Trace
        ' messages are dropped.
        ksConfig.LoggingRules.Add(New NLog.Config.LoggingRule("*", NLog.LogLevel.Info, fileTarget1))

        NLog.LogManager.Configuration = ksConfig
        ' With this flag set, a failure inside NLog, such as an unwritable path, is thrown to the
        ' code that logged the message instead of being ignored.
        NLog.LogManager.ThrowExceptions = True

        LogWriter = NLog.LogManager.GetLogger(strLog)
    End Sub
#End Region

#Region "Comparing Sub"
    ''' <summary>
    ''' Comparing tables and import data
    ''' </summary>
    Public Shared Sub ImportTable(ByVal dtSource As DataTable, ByVal dsDestination As DataSet, ByVal strTableName As String, _
                                  ByVal sConnection As SqlClient.SqlConnection, ByVal blnDeleteNotFound As Boolean, _
                                  ByVal strPW As String, ByRef rtbLog As System.Windows.Forms.RichTextBox, _
                                  ByRef pgbLog As System.Windows.Forms.ProgressBar)
        ' Loads the target table, applies per-table rewrites to the rows of dtSource, merges
        ' dsDestination over the loaded rows, and writes the result back. Success or errors are
        ' reported to rtbLog. Exceptions are caught and reported, never rethrown.
        Dim strCreateOrUpdate As String = String.Empty
        Dim intUpdate As Integer = 0
        Dim intIdentical As Integer = 0
        Dim intAddErrors As Integer = 0
        Dim intUpdateErrors As Integer = 0
        Dim strName As String = "--------------------------------"
        Dim strLogFilePath As String = Application.StartupPath & "\Logs\"
        Try
            'Report
            AddToRichTextBox(rtbLog, "Found " & dtSource.Rows.Count & " records in table " & strTableName & "...")
            'Place holder for Primary Keys
            Dim strPrimaryKey As String = String.Empty
            Dim strSecPrimaryKey As String = String.Empty
            'Populate them unless we're looking at Language Strings table
            If strTableName.ToLower() <> "tblnorlevialanguagestrings" AndAlso dtSource.PrimaryKey.Count > 0 Then
                ' tblNorleviaLanguageStrings and tables without a primary key read no key and use
                ' the builder.
                strPrimaryKey = dtSource.PrimaryKey(0).ColumnName
                ' tblNorleviaOrders keeps only its first key column, so it gets the custom commands
                ' below instead of the builder.
                If dtSource.PrimaryKey.Count > 1 And strTableName.ToLower <> "tblnorleviaorders" Then
                    strSecPrimaryKey = dtSource.PrimaryKey(1).ColumnName
                End If
            End If

            'Add data adapter and get SelectCommand for table
            Dim myParent As New SqlClient.SqlDataAdapter("SELECT * FROM " & strTableName, sConnection.ConnectionString)
            ' CommandTimeout is in seconds, so 2700 lets the SELECT run for up to 45 minutes.
            myParent.SelectCommand.CommandTimeout = 2700
            'Add Table Mapping
            myParent.TableMappings.Add(strTableName, strTableName)
            AddToRichTextBox(rtbLog, "Add data adapter for table " & strTableName & "...")
            'When updating the LanguageStrings table, just use the default commands
            If strTableName.ToLower() = "tblnorlevialanguagestrings" _
                        Or String.IsNullOrEmpty(strPrimaryKey) Or Not String.IsNullOrEmpty(strSecPrimaryKey) Then
                'Use a parent command builder to manage updating the data
                Dim myParentCB As New SqlClient.SqlCommandBuilder(myParent)
            Else
                'Insert Commmand
                myParent.InsertCommand = New SqlClient.SqlCommandBuilder(myParent).GetInsertCommand
                With myParent.InsertCommand
                    .Parameters.Add(New SqlClient.SqlParameter("@" & strPrimaryKey, SqlDbType.BigInt))
                    .Parameters("@" & strPrimaryKey).Direction = ParameterDirection.Input
                    .Parameters("@" & strPrimaryKey).SourceColumn = strPrimaryKey
                    ' Adds the key column to the first column list and @key to the VALUES list.
                    ' For example, INSERT INTO [T] ([Name]) VALUES (@p1) becomes INSERT INTO [T]
                    ' (Id, [Name]) VALUES (@Id, @p1); SELECT SCOPE_IDENTITY() AS T;. The source
                    ' row's key is then written instead of being left to the database. The start
                    ' and count arguments of 1 limit the first replacement to the first
                    ' parenthesis only.
                    .CommandText = _
                    Replace(.CommandText, "(", "(" & strPrimaryKey & ", ", 1, 1).Replace("VALUES (", "VALUES (@" & strPrimaryKey & ", ") & _
                    "; SELECT SCOPE_IDENTITY() AS " & strTableName & ";"
                    .CommandTimeout = 2700
                End With
                'Update Command
                myParent.UpdateCommand = New SqlClient.SqlCommandBuilder(myParent).GetUpdateCommand
                With myParent.UpdateCommand
                    .Parameters.Add(New SqlClient.SqlParameter("@" & strPrimaryKey, SqlDbType.BigInt))
                    .Parameters("@" & strPrimaryKey).Direction = ParameterDirection.Input
                    .Parameters("@" & strPrimaryKey).SourceColumn = strPrimaryKey
                    .CommandTimeout = 2700
                End With
            End If
            'Create a new dataset & fill it with the current table data
            Dim myCategoryTypeDS As New DataSet
            ' The loaded rows arrive Unchanged and hold what the database table contains now. The
            ' merge below compares against these rows.
            myParent.Fill(myCategoryTypeDS, strTableName)

            ' Values of 40 characters or fewer are replaced by ComputeHash, but only when strPW is
            ' given. The result is a 44-character Base64 string, so a value that has already been
            ' hashed is longer than 40 and is not hashed a second time.
            If strTableName.ToLower() = "tblnorlevialanguagestrings" Or strTableName.ToLower() = "tblnorlevialanguages" Then
                'Language Strings table uses LanguageTextField for the string, Languages table uses LanguageFullCode
                Dim strFieldName As String
                If strTableName.ToLower = "tblnorlevialanguages" Then
                    strFieldName = "LanguageFullCode"
                Else
                    strFieldName = "LanguageTextField"
                End If
                For Each rowDT As DataRow In dtSource.Rows
                    Dim strFieldtext As String = rowDT(strFieldName).ToString()
                    If strFieldtext.Length <= 40 Then
                        If Not String.IsNullOrEmpty(strPW) Then
                            rowDT.BeginEdit()
                            rowDT(strFieldName) = ComputeHash(strFieldtext, strPW)
                            rowDT.EndEdit()
                        End If
                    End If
                Next
            ElseIf strTableName.ToLower() = "tblnorlevialanguageelements" Then
                For Each rowDT As DataRow In dtSource.Rows
                    Dim strFieldtext As String = rowDT("LanguageElementFieldValue").ToString()
                    ' Both spellings, in any letter case, are normalised to the one value
                    ' "enufWebtext".
                    If strFieldtext.ToLower = "enufwebtext" OrElse strFieldtext.ToLower = "enufwebtext_en" Then
                        rowDT.BeginEdit()
                        rowDT("LanguageElementFieldValue") = "enufWebtext"
                        rowDT.EndEdit()
                    End If
                Next
            ElseIf strTableName.ToLower = "tblnorleviaorders" Then
                For Each rowDT As DataRow In dtSource.Rows
                    Dim strFieldCustomerID As String = String.Empty
                    Dim strFieldDelieryAddress As String = String.Empty
                    Dim strFieldShippingAddress As String = String.Empty
                    ' A DBNull CustomerID gives an empty string from ToString, so rows with no
                    ' customer enter the lookup below.
                    Dim strFieldtext As String = rowDT("CustomerID").ToString()
                    If strFieldtext Is DBNull.Value OrElse String.IsNullOrEmpty(strFieldtext) Then
                        ' Finds rows in the loaded table whose shipping address starts with this
                        ' row's address. Apostrophes are doubled so the filter literal stays
                        ' intact: Kings' Road becomes LIKE 'Kings'' Road%'. Only the first match
                        ' is used.
                        Dim drUsers As DataRow() = myCategoryTypeDS.Tables(strTableName).Select("OrderShippingAddress LIKE '" & rowDT("OrderShippingAddress").ToString().Replace("'", "''") & "%'")
                        If Not drUsers Is Nothing AndAlso drUsers.Count > 0 Then
                            strFieldCustomerID = IIf(drUsers(0)("CustomerID") IsNot DBNull.Value, drUsers(0)("CustomerID"), String.Empty)
                            strFieldDelieryAddress = IIf(drUsers(0)("OrderDeliveryAddress") IsNot DBNull.Value, drUsers(0)("OrderDeliveryAddress"), String.Empty)
                            strFieldShippingAddress = IIf(drUsers(0)("OrderShippingAddress") IsNot DBNull.Value, drUsers(0)("OrderShippingAddress"), String.Empty)
                            rowDT.BeginEdit()
                            ' Each field is copied only when the match has a non-empty value, so
                            ' existing values in the row are never overwritten with blanks.
                            If strFieldCustomerID <> String.Empty Then
                                rowDT("CustomerID") = strFieldCustomerID
                            End If
                            If strFieldDelieryAddress <> String.Empty Then
                                rowDT("OrderDeliveryAddress") = strFieldDelieryAddress
                            End If
                            If strFieldShippingAddress <> String.Empty Then
                                rowDT("OrderShippingAddress") = strFieldShippingAddress
                            End If
                            rowDT.EndEdit()
                        End If
                    End If
                Next
            ElseIf strTableName.ToLower = "tblnorlevialanguageelementfieldnames" Then
                For Each rowDT As DataRow In dtSource.Rows
                    rowDT.BeginEdit()
                    ' Every row in this table gets LanguageElementFieldValue set to True, whatever
                    ' value it held before.
                    rowDT("LanguageElementFieldValue") = True
                    rowDT.EndEdit()
                Next
            End If
            'Merge the destination data into the dataset
            myCategoryTypeDS.Merge(dsDestination, blnDeleteNotFound)

            'Instruct update in data adapter to proceed after an error occurs
            myParent.ContinueUpdateOnError = True
            'Check if we have actually changed anything
            If myCategoryTypeDS.HasChanges(DataRowState.Added Or DataRowState.Modified) Then
                'Add number of Updates and Adds
                Dim dsEditsOnly As DataSet = myCategoryTypeDS.GetChanges(DataRowState.Modified)
                Dim dsAddsOnly As DataSet = myCategoryTypeDS.GetChanges(DataRowState.Added)
                If Not dsEditsOnly Is Nothing Then
                    If blnDeleteNotFound Then
                        ' Example: with 10 source rows and blnDeleteNotFound set, 10 modified rows
                        ' give "All records was updated", while 4 give "4 records was updated".
                        If dtSource.Rows.Count = dsEditsOnly.Tables(0).Rows.Count Then
                            strCreateOrUpdate = "All records was updated"
                        Else
                            strCreateOrUpdate = dsEditsOnly.Tables(0).Rows.Count & " records was updated"
                        End If
                    Else
                        strCreateOrUpdate = "Update " & dsEditsOnly.Tables(0).Rows.Count & " records"
                    End If
                End If
                If Not dsAddsOnly Is Nothing Then
                    ' intUpdate holds the number of Added rows. It is the figure later printed as
                    ' "records is identical".
                    intUpdate = dsAddsOnly.Tables(0).Rows.Count
                End If
            End If
            ' Update runs whether or not changes were found. Each row is sent with the command
            ' that matches its RowState.
            myParent.Update(myCategoryTypeDS.Tables(strTableName))
            'Check for errors & Log them
            If myCategoryTypeDS.Tables(strTableName).HasErrors Then
                Dim intError As Integer = 0
                Dim sError As String = String.Empty
                ' Gathers one numbered entry per failed row. Each entry holds the RowError text
                ' and a dump of the row's columns.
                For Each oRowError As DataRow In myCategoryTypeDS.Tables(strTableName).Rows
                    If Not String.IsNullOrEmpty(oRowError.RowError) Then
                        Dim blnTmp As Boolean = False
                        Dim strPK As String
                        If strTableName.Contains("tblNorleviaCategoryHierarchy") OrElse strTableName.Contains("tblNorleviaOrdersPromotions") Then
                            strPK = "Primary Key is " & strTableName & "ID = "
                            For i As Integer = 0 To oRowError.Table.PrimaryKey.Count - 1
                                If (i > 0) Then strPK &= "; "
                                strPK &= oRowError.Table.PrimaryKey(i).ColumnName & ": "
                                If oRowError.Table.PrimaryKey(i).DataType Is Type.GetType("System.DateTime") Then
                                    strPK += "#" & oRowError(oRowError.Table.PrimaryKey(i).ColumnName) & "#"
                                Else
                                    strPK += "'" & oRowError(oRowError.Table.PrimaryKey(i).ColumnName) & "'"
                                End If
                            Next
                        End If
                        intError += 1
                        sError = sError & vbCrLf & intError & ": " & oRowError.RowError & " -> Fields: " & SafeRowPrint(oRowError) & ";" & vbCrLf
                    End If
                Next
                ' When every source row failed, the table counts as failed. Otherwise the failures
                ' are subtracted from the added count: for example, 5 added rows with 2 errors are
                ' reported as 3.
                If intError = dtSource.Rows.Count Then
                    AddToRichTextBox(rtbLog, "(All records have errors)", Color.Red, FontStyle.Italic)
                    intAddErrors += 1
                Else
                    AddToRichTextBox(rtbLog, "OK", Color.OrangeRed, FontStyle.Italic)
                    intUpdate -= intError
                    If Not String.IsNullOrEmpty(strCreateOrUpdate) Then
                        AddToRichTextBox(rtbLog, vbCrLf & strCreateOrUpdate, Color.DarkGreen, FontStyle.Regular)
                    End If
                    If intUpdate > 0 Then
                        AddToRichTextBox(rtbLog, vbTab & intUpdate & " records is identical", Color.DarkGreen, FontStyle.Regular)
                    End If
                    AddToRichTextBox(rtbLog, vbTab & intError & " update errors", Color.Red, FontStyle.Italic)
                    intUpdateErrors += 1
                    intIdentical += 1
                End If
                AddToRichTextBox(rtbLog, vbCrLf & strName & vbCrLf)
                'Report in detail - save message to log
                Dim deArray() As String = Split(sError, vbCr)
                For i As Integer = 0 To deArray.Length - 1
                    If Not String.IsNullOrEmpty(deArray(i)) Then
                        AddToRichTextBox(rtbLog, deArray(i) & vbCrLf, Color.Red, FontStyle.Regular)
                    End If
                Next
                AddToRichTextBox(rtbLog, vbCrLf & strName & vbCrLf)
            Else
                AddToRichTextBox(rtbLog, "OK", Color.Green, FontStyle.Regular)
                If Not String.IsNullOrEmpty(strCreateOrUpdate) Then
                    AddToRichTextBox(rtbLog, vbCrLf & strCreateOrUpdate, Color.DarkGreen, FontStyle.Regular)
                End If
                If intUpdate > 0 Then
                    AddToRichTextBox(rtbLog, vbTab & intUpdate & " records is identical", Color.DarkGreen, FontStyle.Regular)
                End If
                AddToRichTextBox(rtbLog, vbCrLf & strName & vbCrLf)
                intIdentical += 1
            End If
        Catch ex As Exception
            ' The selection colour is saved and restored around the red error block, so text
            ' written afterwards keeps its normal colour.
            rtbLog.SelectionStart = rtbLog.Text.Length
            Dim colorTemp As Color = rtbLog.SelectionColor
            rtbLog.SelectionColor = Color.Red
            AddToRichTextBox(rtbLog, "Error While Running Code", Color.Red, FontStyle.Italic)
            AddToRichTextBox(rtbLog, vbCrLf & strName & vbCrLf, Color.Red, FontStyle.Italic)
            AddToRichTextBox(rtbLog, "Table " & strTableName & ". Message: " & ex.Message, Color.Red, FontStyle.Italic)
            AddToRichTextBox(rtbLog, vbCrLf & strName & vbCrLf, Color.Red, FontStyle.Italic)
            rtbLog.SelectionColor = colorTemp
            intAddErrors += 1
        End Try
    End Sub

    ''' <summary>
    ''' Import all tables of the source dataset into the target database
    ''' </summary>
    Public Shared Sub ImportDatabase(ByVal dsSource As DataSet, ByVal ctlDatabase As DatabaseConnectionControl, ByVal strPW As String, ByVal blnDeleteNotFound As Boolean, _
                                     ByRef rtbLog As System.Windows.Forms.RichTextBox, ByRef pgbLog As System.Windows.Forms.ProgressBar)
        'Create a DataTable to show the correct order for import
        Dim dtImportOrder As New DataTable
        'Add one column
        dtImportOrder.Columns.Add("tableName", GetType(String))
        'Add enum names to list of tables to be updated
        For Each enumValue As Object In System.Enum.GetValues(GetType(enumTableOrder))
            ' Builds the import order from enumTableOrder: one row for each of its 59 members. A
            ' name with no matching table in dsSource is skipped, but it still advances the
            ' progress bar.
            dtImportOrder.Rows.Add(enumValue.ToString)
        Next
        If Not pgbLog Is Nothing Then
            pgbLog.Visible = True
            ' The maximum is the member count, 59, so the bar reaches its end only after every
            ' name has been visited.
            pgbLog.Maximum = dtImportOrder.Rows.Count
            pgbLog.Value = 0
        End If
        'Add timestamp
        rtbLog.Text = "Begin at " & Now & vbCrLf
        ' The header reads the current settings from the default instance of frmImportSettings.
        AddToRichTextBox(rtbLog, "Source = " & ctlDatabase.GetServerName() & _
                         ", Database = " & ctlDatabase.GetDatabaseName() & _
                         ", Using " & frmImportSettings.rbPreserve.Text & _
                         vbCrLf, rtbLog.SelectionColor, FontStyle.Bold)
        'Open the connection
        Dim sDBConnection As New SqlClient.SqlConnection(ctlDatabase.BuildConnectionString())
        Try
            ' Each option runs its own ExecuteScript call, so each runs in its own transaction.
            ' sp_MSforeachtable replaces ? with each table name in turn.
            With frmImportSettings
                'Disable all constraints
                If .ckInsertTableData.Checked Then
                    AddToRichTextBox(rtbLog, "Disabling constraints...")
                    ExecuteScript(sDBConnection, "EXEC sp_MSforeachtable ""ALTER TABLE ? NOCHECK CONSTRAINT ALL"" ", Nothing, Nothing)
                    AddToRichTextBox(rtbLog, "OK")
                End If
                If .cklanguageId.Checked Then
                    AddToRichTextBox(rtbLog, "Changing SKS_AddWebText...")
                    ' This statement has no ? placeholder, so sp_MSforeachtable runs the same
                    ' UPDATE once for each table in the database.
                    ExecuteScript(sDBConnection, "EXEC sp_MSforeachtable ""UPDATE SKS_Strings SET LanguageID = 1 WHERE (LanguageID = 6)"" ", Nothing, Nothing)
                    AddToRichTextBox(rtbLog, "OK")
                End If
                'Disable Triggers
                If .ckDisableTriggers.Checked Then
                    AddToRichTextBox(rtbLog, "Disabling triggers...")
                    ExecuteScript(sDBConnection, "EXEC sp_MSforeachtable ""ALTER TABLE ? DISABLE TRIGGER ALL"" ", Nothing, Nothing)
                    AddToRichTextBox(rtbLog, "OK")
                End If
            End With
        Catch ex As Exception
            ' ExecuteScript reports SQL errors itself and returns normally. This handler therefore
            ' sees only failures that escape it, such as the connection failing to open. Any of
            ' them stops the import before the first table is touched.
            MsgBox("Begin copy-update failed. Message: " & ex.Message)
            Exit Sub
        End Try

        Dim scAll As New SqlClient.SqlCommand("", sDBConnection)
        Try
            AddToRichTextBox(rtbLog, "Capture table data...")
            sDBConnection.Open()
            scAll.ExecuteNonQuery()
            'Save timestamp for last update
            scAll.CommandText = "UPDATE skstblWebsites SET LastUpdateTStamp = (SELECT LastUpdateTStamp FROM skstblWebsites WHERE WebSiteID = 1)  WHERE WebsiteID = 1 ;"
            scAll.ExecuteNonQuery()
            AddToRichTextBox(rtbLog, "OK")
        Catch ex As Exception
            MsgBox(ex.Message & " (capture table data failed)", MsgBoxStyle.Exclamation, "Merge Failed")
            Exit Sub
        Finally
            If sDBConnection.State = ConnectionState.Open Then sDBConnection.Close()
        End Try
        'Counters for the tables processed
        Dim intIdenticalTables As Integer = 0
        Dim intAddsTable As Integer = 0
        Dim intErrorTables As Integer = 0
        'Setup element for break line in log file
        Dim strName As String = "--------------------------------"
        ' In this loop, the first table missing from the enum order is never imported, because
        ' only enum names are visited.
        For Each oRowTable As DataRow In dtImportOrder.Rows
            Dim strTableName As String = oRowTable("tableName")
            Dim strCreateOrUpdate As String = String.Empty
            Dim intUpdate As Integer = 0
            ' Looking up a table name that is not in the collection gives Nothing, so absent
            ' tables are skipped. Tables with no rows are skipped too.
            If dsSource.Tables(strTableName) IsNot Nothing Then
                Dim blnHasColumns As Boolean = False
                blnHasColumns = True
                If dsSource.Tables(strTableName).Rows.Count > 0 And blnHasColumns Then
                    Try
                        'Report
                        AddToRichTextBox(rtbLog, "Found " & dsSource.Tables(strTableName).Rows.Count & " records in table " & strTableName & "...")
                        'Place holder for Primary Keys
                        Dim strPrimaryKey As String = If(dsSource.Tables(strTableName).PrimaryKey.Count > 0, dsSource.Tables.Item(strTableName).PrimaryKey(0).ColumnName(), String.Empty)
                        Dim strSecPrimaryKey As String = String.Empty
                        If dsSource.Tables(strTableName).PrimaryKey.Count > 1 And strTableName.ToLower <> "tblnorleviaorders" Then
                            strSecPrimaryKey = dsSource.Tables.Item(strTableName).PrimaryKey(1).ColumnName()
                        End If
                        'Update Data Adapter
                        Dim daUpdater As New SqlClient.SqlDataAdapter("SELECT * FROM " & strTableName, ctlDatabase.BuildConnectionString())
                        'Add Table Mapping
                        daUpdater.TableMappings.Add(strTableName, strTableName)
                        ' The rewrites are made on dsSource's own rows, so they stay in dsSource
                        ' after the import. Unlike ImportTable, this method has no special
                        ' handling for tblNorleviaOrders or tblNorleviaLanguageElementFieldNames.
                        If strTableName.ToLower = "tblnorlevialanguagestrings" Or strTableName.ToLower = "tblnorlevialanguages" Then
                            Dim strField As String
                            If strTableName.ToLower = "tblnorlevialanguages" Then
                                strField = "LanguageFullCode"
                            Else
                                strField = "LanguageTextField"
                            End If
                            For Each CellValue As DataRow In dsSource.Tables(strTableName).Rows
                                Dim strLanguageText As String = CellValue(strField).ToString()
                                If strLanguageText.Length <= 40 Then
                                    'Only encode when a password is given
                                    If Not String.IsNullOrEmpty(strPW) Then
                                        CellValue.BeginEdit()
                                        CellValue(strField) = ComputeHash(strLanguageText, strPW)
                                        CellValue.EndEdit()
                                    End If
                                End If
                            Next
                        ElseIf strTableName.ToLower = "tblnorlevialanguageelements" Then
                            'Change enufWebText_en to enufWebText (to avoid duplication during import)
                            For Each CellValue As DataRow In dsSource.Tables(strTableName).Rows
                                Dim strLanguageText As String = CellValue("LanguageElementFieldValue").ToString()
                                If strLanguageText.ToLower = "enufwebtext" OrElse strLanguageText.ToLower = "enufwebtext_en" Then
                                    CellValue.BeginEdit()
                                    CellValue("LanguageElementFieldValue") = "enufWebtext"
                                    CellValue.EndEdit()
                                End If
                            Next
                        End If
                        AddToRichTextBox(rtbLog, "Add data adapter for table " & strTableName & "...")

                        'Use a parent command builder to manage updating the data
                        If strTableName.ToLower = "tblnorlevialanguagestrings" _
                            Or String.IsNullOrEmpty(strPrimaryKey) Or Not String.IsNullOrEmpty(strSecPrimaryKey) Then
                            Dim daUpdaterCB As New SqlClient.SqlCommandBuilder(daUpdater)
                        Else
                            daUpdater.InsertCommand = New SqlClient.SqlCommandBuilder(daUpdater).GetInsertCommand
                            With daUpdater.InsertCommand
                                .Parameters.Add(New SqlClient.SqlParameter("@" & strPrimaryKey, SqlDbType.BigInt))
                                .Parameters("@" & strPrimaryKey).Direction = ParameterDirection.Input
                                .Parameters("@" & strPrimaryKey).SourceColumn = strPrimaryKey
                                ' Same INSERT rewrite as in ImportTable: the key column and @key
                                ' are put first, and SCOPE_IDENTITY is selected after the insert.
                                .CommandText = _
                                Replace(.CommandText, "(", "(" & strPrimaryKey & ", ", 1, 1).Replace("VALUES (", "VALUES (@" & strPrimaryKey & ", ") & _
                                "; SELECT SCOPE_IDENTITY() AS " & strTableName & ";"
                            End With
                            ' Set the Update Command object 
                            daUpdater.UpdateCommand = New SqlClient.SqlCommandBuilder(daUpdater).GetUpdateCommand
                            With daUpdater.UpdateCommand
                                .Parameters.Add(New SqlClient.SqlParameter("@" & strPrimaryKey, SqlDbType.BigInt))
                                .Parameters("@" & strPrimaryKey).Direction = ParameterDirection.Input
                                .Parameters("@" & strPrimaryKey).SourceColumn = strPrimaryKey
                            End With
                        End If

                        'Create a new dataset & fill it with the current table data
                        Dim dsChild As New DataSet
                        daUpdater.Fill(dsChild, strTableName)

                        ' The whole source DataSet is merged on each pass, so other tables are
                        ' also added to dsChild. Only strTableName is handed to Update.
                        dsChild.Merge(dsSource, blnDeleteNotFound)

                        'Instruct update in data adapter to proceed after an error occurs
                        daUpdater.ContinueUpdateOnError = True
                        'Check if we have actually changed anything
                        If dsChild.HasChanges(DataRowState.Added Or DataRowState.Modified) Then
                            'Add number of Updates and Adds
                            Dim dsEditsOnly As DataSet = dsChild.GetChanges(DataRowState.Modified)
                            Dim dsAddsOnly As DataSet = dsChild.GetChanges(DataRowState.Added)
                            If Not dsEditsOnly Is Nothing Then
                                If blnDeleteNotFound Then
                                    If dsSource.Tables(strTableName).Rows.Count = dsEditsOnly.Tables(0).Rows.Count Then
                                        strCreateOrUpdate = "All records was updated"
                                    Else
                                        strCreateOrUpdate = dsEditsOnly.Tables(0).Rows.Count & " records was updated"
                                    End If
                                Else
                                    strCreateOrUpdate = "Update " & dsEditsOnly.Tables(0).Rows.Count & " records"
                                End If
                            End If
                            If Not dsAddsOnly Is Nothing Then
                                intUpdate = dsAddsOnly.Tables(0).Rows.Count
                            End If
                        End If
                        daUpdater.Update(dsChild.Tables(strTableName))
                        'Check for errors & Log them
                        If dsChild.Tables(strTableName).HasErrors Then
                            Dim intError As Integer = 0
                            Dim sError As String = String.Empty
                            For Each oRowError As DataRow In dsChild.Tables(strTableName).Rows
                                If Not String.IsNullOrEmpty(oRowError.RowError) Then
                                    Dim blnTmp As Boolean = False
                                    Dim strPK As String
                                    If strTableName.Contains("tblNorleviaCategoryHierarchy") OrElse strTableName.Contains("tblNorleviaOrdersPromotions") Then
                                        strPK = "Primary Key is " & strTableName & "ID = "
                                        For i As Integer = 0 To oRowError.Table.PrimaryKey.Count - 1
                                            If (i > 0) Then strPK &= "; "
                                            strPK &= oRowError.Table.PrimaryKey(i).ColumnName & ": "
                                            If oRowError.Table.PrimaryKey(i).DataType Is Type.GetType("System.DateTime") Then
                                                strPK += "#" & oRowError(oRowError.Table.PrimaryKey(i).ColumnName) & "#"
                                            Else
                                                strPK += "'" & oRowError(oRowError.Table.PrimaryKey(i).ColumnName) & "'"
                                            End If
                                        Next
                                    End If
                                    intError += 1
                                    sError = sError & vbCrLf & intError & ": " & oRowError.RowError & " -> Fields: " & SafeRowPrint(oRowError) & ";" & vbCrLf
                                End If
                            Next
                            ' One table can raise two counters. Partial failure adds to both
                            ' intErrorTables and intIdenticalTables. Full failure, or an
                            ' exception, adds only to intAddsTable.
                            If intError = dsSource.Tables(strTableName).Rows.Count Then
                                AddToRichTextBox(rtbLog, "(All records have errors)", Color.Red, FontStyle.Italic)
                                intAddsTable += 1
                            Else
                                AddToRichTextBox(rtbLog, "OK", Color.OrangeRed, FontStyle.Italic)
                                intUpdate -= intError
                                If Not String.IsNullOrEmpty(strCreateOrUpdate) Then
                                    AddToRichTextBox(rtbLog, vbCrLf & strCreateOrUpdate, Color.DarkGreen, FontStyle.Regular)
                                End If
                                If intUpdate > 0 Then
                                    AddToRichTextBox(rtbLog, vbTab & intUpdate & " records is identical", Color.DarkGreen, FontStyle.Regular)
                                End If
                                AddToRichTextBox(rtbLog, vbTab & intError & " update errors", Color.Red, FontStyle.Italic)
                                intErrorTables += 1
                                intIdenticalTables += 1
                            End If
                            AddToRichTextBox(rtbLog, vbCrLf & strName & vbCrLf)
                            'Report in detail - save message to log
                            Dim deArray() As String = Split(sError, vbCr)
                            For i As Integer = 0 To deArray.Length - 1
                                If Not String.IsNullOrEmpty(deArray(i)) Then
                                    AddToRichTextBox(rtbLog, deArray(i) & vbCrLf, Color.Red, FontStyle.Regular)
                                End If
                            Next
                            AddToRichTextBox(rtbLog, vbCrLf & strName & vbCrLf)
                        Else
                            AddToRichTextBox(rtbLog, "OK", Color.Green, FontStyle.Regular)
                            If Not String.IsNullOrEmpty(strCreateOrUpdate) Then
                                AddToRichTextBox(rtbLog, vbCrLf & strCreateOrUpdate, Color.DarkGreen, FontStyle.Regular)
                            End If
                            If intUpdate > 0 Then
                                AddToRichTextBox(rtbLog, vbTab & intUpdate & " records is identical", Color.DarkGreen, FontStyle.Regular)
                            End If
                            AddToRichTextBox(rtbLog, vbCrLf & strName & vbCrLf)
                            intIdenticalTables += 1
                        End If
                    Catch ex As Exception
                        ' An exception ends work on this table only. The loop moves on to the next
                        ' table name.
                        rtbLog.SelectionStart = rtbLog.Text.Length
                        Dim colorTemp As Color = rtbLog.SelectionColor
                        rtbLog.SelectionColor = Color.Red
                        AddToRichTextBox(rtbLog, "Error While Running Code", Color.Red, FontStyle.Italic)
                        AddToRichTextBox(rtbLog, vbCrLf & strName & vbCrLf, Color.Red, FontStyle.Italic)
                        AddToRichTextBox(rtbLog, "Table " & strTableName & ". Message: " & ex.Message, Color.Red, FontStyle.Italic)
                        AddToRichTextBox(rtbLog, vbCrLf & strName & vbCrLf, Color.Red, FontStyle.Italic)
                        rtbLog.SelectionColor = colorTemp
                        intAddsTable += 1
                    End Try
                End If
            End If
            'Update ProgressBar
            If Not pgbLog Is Nothing Then
                ' The bar advances for every enum name, including skipped tables, so it stays in
                ' step with Maximum.
                pgbLog.Value += 1
            End If
        Next
        'Re-enable triggers after import loop
        Try
            AddToRichTextBox(rtbLog, "Re-enable triggers...")
            ' Runs whether or not triggers were disabled at the start, since the checkbox is not
            ' checked again here.
            ExecuteScript(sDBConnection, "EXEC sp_MSforeachtable ""ALTER TABLE ? ENABLE TRIGGER ALL"" ", Nothing, Nothing)
            AddToRichTextBox(rtbLog, "OK")
        Catch ex As Exception
            MsgBox("Re-enable constraints failed. Message: " & ex.Message)
        End Try
        Try
            AddToRichTextBox(rtbLog, "Now add timestamp column & comment...")
            ' The CommandType is still Text. SQL Server runs a procedure whose name stands alone
            ' as the first statement of a batch, so no EXEC is needed.
            scAll.CommandText = "spt_MergeFrontEnd"
            ' ExecuteScript closed the connection, so it has to be opened again before these
            ' calls.
            sDBConnection.Open()
            scAll.ExecuteNonQuery()
            scAll.CommandText = "spt_MergeInfo"
            scAll.ExecuteNonQuery()
            AddToRichTextBox(rtbLog, "OK")
        Catch ex As Exception
            MsgBox("Comment add failed. Message: " & ex.Message)
        Finally
            If sDBConnection.State = ConnectionState.Open Then
                sDBConnection.Close()
            End If
        End Try
        'Add Closed time
        AddToRichTextBox(rtbLog, " == Finish at " & Now & vbCrLf)
        ' Each summary line is written only when its counter is above zero, so a clean run prints
        ' only the first line.
        If intIdenticalTables > 0 Then
            AddToRichTextBox(rtbLog, "Identical or updated: " & intIdenticalTables & " tables", Color.Green, FontStyle.Bold)
        End If
        If intErrorTables > 0 Then
            AddToRichTextBox(rtbLog, "With errors: " & intErrorTables & " tables", Color.Red, FontStyle.Regular)
        End If
        If intAddsTable > 0 Then
            AddToRichTextBox(rtbLog, "Failed: " & intAddsTable & " tables must be create", Color.Red, FontStyle.Bold)
            AddToRichTextBox(rtbLog, "(Tables in the system that weren None)", rtbLog.SelectionColor, FontStyle.Italic)
        End If
    End Sub


    ''' <summary>
    ''' Main handler for running SQL scripts against the database
    ''' </summary>
    ''' <param name="strErrors">If the error is reported back to a string, it is stored here</param>
    Public Shared Sub ExecuteScript(ByVal sConnection As SqlClient.SqlConnection, ByVal strSQL As String, ByRef strErrors As String, ByRef pgbLog As System.Windows.Forms.ProgressBar)


        ' Runs a script that may hold several batches, all in one transaction on sConnection. The
        ' connection is opened when closed and is always closed again at the end. Errors go to a
        ' message box when strErrors is Nothing; otherwise they are returned in strErrors.
        ' Exceptions are never rethrown.
        Dim sc As New SqlClient.SqlCommand
        Dim intFor As Integer
        Dim sTran As SqlClient.SqlTransaction
        Dim x As Char

        ' strSQL is the script itself: it is split into batches and run in one transaction.
        x = Chr(0)
        sc.CommandType = CommandType.Text
        sc.Connection = sConnection
        If sConnection.State = ConnectionState.Closed Then sConnection.Open()
        'Start the transaction
        sTran = sConnection.BeginTransaction
        'Attach the connection
        sc.Transaction = sTran
        Try
            Dim strCommand As String
            strCommand = strSQL
            ' Each GO standing alone between CRLFs becomes a null character. The pieces between
            ' those points are sent as separate commands in one transaction, and blank pieces are
            ' skipped.
            strCommand = Replace(strCommand, vbCrLf & "GO" & vbCrLf, CStr(x), 1, -1)
            Dim arrMatches() As String = strCommand.Split(x)
            'Setup the progress bar
            If Not pgbLog Is Nothing Then
                ' The maximum is the number of pieces, blank ones included, so the bar reaches its
                ' end even when pieces are skipped.
                pgbLog.Maximum = UBound(arrMatches) + 1
                pgbLog.Value = 0
            End If
            'Now loop through
            For intFor = 0 To UBound(arrMatches)
                If Not pgbLog Is Nothing Then pgbLog.Value = intFor + 1
                If Trim(arrMatches(intFor)) <> String.Empty Then
                    sc.CommandText = arrMatches(intFor)
                    sc.ExecuteNonQuery()
                End If
            Next
        Catch ex As Exception
            ' After a rollback the transaction loses its connection. The Commit test in Finally
            ' therefore runs only when no batch failed.
            sTran.Rollback()
            If strErrors Is Nothing Then
                MsgBox(ex.Message, , Nothing)
            Else
                strErrors = ex.Message
            End If
        Finally
            If Not sTran.Connection Is Nothing Then sTran.Commit()
            ' The connection is closed even if the caller passed it in open. Callers that need it
            ' afterwards must open it again.
            sConnection.Close()
        End Try
        sc = Nothing

    End Sub


    ''' <summary>
    ''' Builds a text dump of the row, one "name: value'" line per column. A column whose value
    ''' cannot be read, for example in a deleted row, is skipped by the empty Catch. TrimEnd removes
    ''' the final line break.
    ''' </summary>
    Private Shared Function SafeRowPrint(ByVal row As DataRow) As String
        Dim sb As New System.Text.StringBuilder()
        If Not row Is Nothing Then
            With row
                With .Table
                    For Each oColumn As DataColumn In .Columns
                        Try
                            sb.Append(oColumn.ColumnName & ": " & row(oColumn.ColumnName) & "'" & vbCrLf)
                        Catch ex As Exception
                            ' do nothing
                        End Try
                    Next
                End With
            End With
        Else
            ' When the row is Nothing, the current stack trace is returned so that the log still
            ' shows where the call came from.
            sb.Append("The row object is nothing, hence returning current method stack instead. Start" & System.Environment.StackTrace)
        End If
        Return sb.ToString.TrimEnd()
    End Function

    ''' <summary>
    ''' Function to encode a string with a string using a cryptographic hash
    ''' </summary>
    Public Shared Function ComputeHash(ByVal strText As String, ByVal encryptionPassword As String) As String

        'declare all variables
        Dim bytesToHash() As Byte
        ' Appends the password to the text, encodes the result with UnicodeEncoding (UTF-16
        ' little-endian, whatever the variable name suggests), hashes the bytes with SHA-256, and
        ' returns the 32 bytes as 44 Base64 characters. The same text and password always give the
        ' same string.
        Dim byteResult() As Byte
        Dim objSHA256 As System.Security.Cryptography.SHA256Managed

        'Encode string using cryptographic hash
        Dim objUTF8 As New System.Text.UnicodeEncoding
        bytesToHash = objUTF8.GetBytes(strText & encryptionPassword)
        objSHA256 = New System.Security.Cryptography.SHA256Managed
        byteResult = objSHA256.ComputeHash(bytesToHash)

        Return Convert.ToBase64String(byteResult)

    End Function

    ''' <summary>
    ''' Add message to log box
    ''' </summary>
    ''' <param name="rtbLog">Control name</param>
    ''' <param name="strMessage">Content</param>
    Private Shared Sub AddToRichTextBox(ByVal rtbLog As System.Windows.Forms.RichTextBox, ByVal strMessage As String, _
                                        ByVal clrColor As System.Drawing.Color, ByVal fntStyle As System.Drawing.FontStyle)
        ' Once the box holds MaxLogLines lines, 3000 by default, it is cleared before the new
        ' message is appended. The file log keeps every message. rtbLog is read here, so callers
        ' pass a control.
        If rtbLog.Lines.Length >= MaxLogLines Then rtbLog.Text = Nothing
        ' Only messages in exactly Color.Red are logged at Error level. OrangeRed and every other
        ' colour go to Info. CRLFs are removed so that each message becomes one CSV record.
        If clrColor = Color.Red Then
            LogWriter.Error(Replace(strMessage, vbCrLf, String.Empty))
        Else
            LogWriter.Info(Replace(strMessage, vbCrLf, String.Empty))
        End If

        If rtbLog IsNot Nothing Then
            With rtbLog
                ' Record the current font and color being used
                Dim rtbFontTemp As System.Drawing.Font = .SelectionFont
                Dim colorTemp As System.Drawing.Color = .SelectionColor
                ' Change the RichText selection font and color 
                .SelectionFont = New Font(rtbFontTemp.FontFamily, rtbFontTemp.Size, fntStyle)
                .SelectionColor = clrColor
                .AppendText(strMessage)
                .SelectionFont = rtbFontTemp
                ' Change the RichText selection color back to original color
                .SelectionColor = colorTemp
                .ScrollToCaret()
            End With
        End If
    End Sub
    ''' <summary>
    ''' Overload of AddToRichTextBox
    ''' </summary>
    Private Shared Sub AddToRichTextBox(ByVal rtbLog As System.Windows.Forms.RichTextBox, ByVal strMessage As String)
        'to log file
        If rtbLog.Lines.Length >= MaxLogLines Then rtbLog.Text = String.Empty
        ' Writes at Info level and appends the text in the box's current selection style. Like the
        ' other overload, it clears the box at MaxLogLines.
        LogWriter.Info(Replace(strMessage, vbCrLf, String.Empty))
        'add to log
        If rtbLog IsNot Nothing Then
            rtbLog.AppendText(strMessage)
            rtbLog.ScrollToCaret()
        End If
    End Sub
#End Region

#Region "Encrypt Password"
    ''' <summary>
    ''' Returns the Tag values of the ticked boxes in grpEncrypt, joined in the order of the
    ''' Controls collection. A control counts only if its runtime type is exactly that of
    ''' rbDnothing. The result is an empty string when nothing matches.
    ''' </summary>
    Public Shared Function GetCheckedTags() As String
        Dim strPwd As String = ""
        Dim ctlPWD As System.Windows.Forms.Control
        'Collect the tags of the ticked boxes in the encryption group
        For Each ctlPWD In frmImportSettings.grpEncrypt.Controls
            If ctlPWD.GetType() Is frmImportSettings.rbDnothing.GetType() AndAlso CType(ctlPWD, System.Windows.Forms.CheckBox).Checked Then
                strPwd += ctlPWD.Tag + ""
            End If
        Next ctlPWD
        Return strPwd
    End Function

#End Region

End Class
