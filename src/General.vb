' Copies data from a source DataSet into a SQL Server database one table at a time, runs T-SQL
' script files in a single transaction, hashes passwords, and builds parameterized INSERT and
' UPDATE commands from a DataTable's schema. InitializeNewLog must run before ImportDataTable or
' anything else that reaches AppendLog, because AppendLog writes every message through the shared
' logger that only InitializeNewLog assigns. ImportDataTable loads the table's current database
' rows, rewrites some source rows for certain tables, merges the source into the loaded rows and
' lets a data adapter push inserts and updates. It then reports the counts and each row error to
' an optional RichTextBox and to the CSV log. ExecuteSQLScript picks a script from the resources
' folder, fills in its placeholders, splits it on GO lines and runs each piece on one transaction
' that is committed or rolled back as a whole.
Imports System.Text
Imports System.Text.RegularExpressions
Imports System.Drawing.Text
Imports System.Web.Security
Imports NLog
Imports NLog.Config
Imports NLog.Targets

Public Class General
#Region "Enumerations"
    ''' <summary>
    ''' Members count up from 0, so tblNorleviaVersions is 26. tblNorleviaOptionGroups is forced to
    ''' 28, which leaves 27 unused, and tblNorleviaOptions is 29. Adding two members above
    ''' tblNorleviaOptionGroups would give a second member the value 28.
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
        tblNorleviaOptionGroups = 28
        tblNorleviaOptions
        tblNorleviaBasketValues
        tblNorleviaAttributes
        tblNorleviaPromotions
        tblNorleviaReviews
        tblNorleviaStatistics
        tblNorleviaOrdersPromotions  ' v1.4x only
        tblNorleviaPromotionParts    ' v1.4x only
        tblNorleviaBasketOptionValues ' v1.4x only
        tblNorleviaAttributeValues   ' v1.4x only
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
        'These are new to 1.4x
        tblNorleviaSessionValues
        tblNorleviaKnowledgeBase
        tblNorleviaSupportTicketTypes
        tblNorleviaSupportTickets
        tblNorleviaSupportTicketMessages

    End Enum
#End Region
#Region "Global Variables & Settings"
    'Declarations

    Public Shared logger As Logger
    Public Shared strLogFileName As String
    ''' <summary>
    ''' Upper limit on lines in the on-screen log box. Once the box reaches this count, both
    ''' AppendLog overloads clear it before adding more text, so with 3000 the box never grows past
    ''' about 3000 lines.
    ''' </summary>
    Public Shared intMaxLines As Integer = 3000

    ''' <summary>
    ''' Starts as the application's startup folder.
    ''' </summary>
    Public Shared strLatestUsedPath As String = Application.StartupPath

    ''' <summary>
    ''' Folder that ExecuteSQLScript reads its .sql files from. It ends with a backslash, so file
    ''' names are appended directly.
    ''' </summary>
    Public Shared strResourcesPath As String = Application.StartupPath & "\" & "KDT_Resources\"
#End Region
#Region "Import/Copy Routines"

    ''' <summary>
    ''' Every member shown is Shared, so an instance carries no state of its own.
    ''' </summary>
    Public Sub New()

    End Sub

    ''' <summary>
    ''' Replaces the whole NLog configuration with a single CSV file target and sets the shared
    ''' logger that AppendLog writes to. The file goes in a logs folder under the current directory
    ''' and is named from strName with spaces turned into underscores, followed by the day number,
    ''' the short month name, the year and a 12-hour time such as 03.15PM. Two calls in the same
    ''' minute with the same name therefore target the same file. Messages at Info level and above
    ''' are written. ThrowExceptions makes logging failures raise errors instead of being ignored.
    ''' </summary>
    Public Shared Sub InitializeNewLog(strName As String)
        Dim CSVLayout As New NLog.Layouts.CsvLayout()
        CSVLayout.Columns.Add(New NLog.Layouts.CsvColumn("Time", "${longdate}"))
        CSVLayout.Columns.Add(New NLog.Layouts.CsvColumn("Logger", "${logger}"))
        CSVLayout.Columns.Add(New NLog.Layouts.CsvColumn("Level", "${level}"))
        CSVLayout.Columns.Add(New NLog.Layouts.CsvColumn("Message", "${message}"))

        strLogFileName = Environment.CurrentDirectory & "\logs\" & strName.Replace(" ", "_") & "_" & Now.Day & MonthName(Now.Month, True) & Now.Year & "_" & Format(Now, "hh.mmtt") & ".csv"
        Dim fileTarget As New NLog.Targets.FileTarget
        fileTarget.Layout = CSVLayout
        fileTarget.FileName = strLogFileName
        fileTarget.KeepFileOpen = True
        fileTarget.ConcurrentWrites = True
        Dim config As New NLog.Config.LoggingConfiguration
        config.AddTarget("csv-file", fileTarget)
        config.LoggingRules.Add(New NLog.Config.LoggingRule("*", LogLevel.Info, fileTarget))
        NLog.LogManager.Configuration = config
        NLog.LogManager.ThrowExceptions = True
        logger = NLog.LogManager.GetLogger(strName)
    End Sub

    ''' <summary>
    ''' Imports one table. The rows in DS are merged into a copy of the database table and written
    ''' back. When blnDontUpdateExisting is True, rows that already exist keep their database values
    ''' and are reported as skipped. An empty HASHSALT leaves passwords unhashed. When txtLog is
    ''' Nothing, messages go only to the NLog file. The counters are local, so each call reports
    ''' only its own table.
    ''' </summary>
    Public Shared Sub ImportDataTable(dt As DataTable, DS As DataSet, strTableName As String, sqlConn As SqlClient.SqlConnection, blnDontUpdateExisting As Boolean, Optional ByVal HASHSALT As String = "", Optional ByRef txtLog As RichTextBox = Nothing, Optional ByRef pbImport As ProgressBar = Nothing)
        Dim strUpdateResult As String = ""
        Dim strPasswordSalt As String = ""
        Dim intNewRow As Integer = 0
        Dim intFailedTables As Integer = 0
        Dim intCompletedTables As Integer = 0
        Dim intSkippedTables As Integer = 0
        Dim strLogHorizontalLine As String = "======================================================================"
        Try
            AppendLog(txtLog, vbCrLf & "Importing " & dt.Rows.Count & " record(s) to " & strTableName & "...")
            ' adding a data adapter and setting its sql statements
            Dim strPKColumn As String = ""
            Dim strPK2ndColumn As String = ""
            ' The language elements table is never given a key column here, so it always takes the
            ' command builder branch below.
            If strTableName.ToLower <> "tblnorlevialanguageelements" AndAlso dt.PrimaryKey.Count > 0 Then
                'LanguageElements is bust, so skip
                strPKColumn = dt.PrimaryKey(0).ColumnName
                ' tblNorleviaVersions is treated as single-key even when dt reports a second key
                ' column.
                If dt.PrimaryKey.Count > 1 And strTableName.ToLower <> "tblnorleviaversions" Then
                    strPK2ndColumn = dt.PrimaryKey(1).ColumnName
                End If
            End If
            ' open connection and init data adapter
            Dim dtAdapter As New SqlClient.SqlDataAdapter("SELECT * FROM " & strTableName, sqlConn.ConnectionString)
            'ADDED THIS TO ALLOW A LONGER TIMEOUT
            dtAdapter.SelectCommand.CommandTimeout = 2700
            ' Maps the source table name to a DataTable of the same name, so that Fill and Update
            ' below work on copyDataSet.Tables(strTableName).
            dtAdapter.TableMappings.Add(strTableName, strTableName)
            AppendLog(txtLog, "Done." & vbCrLf & "Processing the rest of " & strTableName & "...")

            ' Language elements, tables without a key and tables with a two-column key get
            ' commands generated by a SqlCommandBuilder attached to the adapter, without
            ' IDENTITY_INSERT. Only single-key tables with an identity key take the spliced insert.
            If strTableName.ToLower = "tblnorlevialanguageelements" Or String.IsNullOrEmpty(strPKColumn) Or Not String.IsNullOrEmpty(strPK2ndColumn) Then
                ' A builder attached to the adapter creates the insert, update and delete commands
                ' itself when Update runs, so nothing more is set up for these tables.
                Dim custCB As SqlClient.SqlCommandBuilder = New SqlClient.SqlCommandBuilder(dtAdapter)
            Else

                dtAdapter.InsertCommand = New SqlClient.SqlCommandBuilder(dtAdapter).GetInsertCommand
                ' A key the builder already inserts (such as CFG_Name) is no identity: it keeps the
                ' builder's commands, without the key parameter, splice or IDENTITY_INSERT.
                Dim blnIdentityKey As Boolean = Not dtAdapter.InsertCommand.CommandText.Contains("[" & strPKColumn & "]")
                With dtAdapter.InsertCommand
                    If blnIdentityKey Then
                    .Parameters.Add(New SqlClient.SqlParameter("@" & strPKColumn, SqlDbType.BigInt))
                    .Parameters("@" + strPKColumn).Direction = ParameterDirection.Input
                    .Parameters("@" + strPKColumn).SourceColumn = strPKColumn
                    ' Splices the key in as the first column and first value, relying on the
                    ' builder's text containing "([" and "(@p1". For a key P_ID, "INSERT INTO [t]
                    ' ([A], [B]) VALUES (@p1, @p2)" becomes "SET IDENTITY_INSERT t ON;INSERT INTO
                    ' [t] ([P_ID],[A], [B]) VALUES (@P_ID,@p1, @p2);SET IDENTITY_INSERT t OFF;".
                    ' This keeps the source key values instead of letting the database assign new
                    ' ones.
                    .CommandText = "SET IDENTITY_INSERT " & strTableName & " ON;" & .CommandText.Replace("([", "([" & strPKColumn & "],[").Replace("(@p1", "(@" & strPKColumn & ",@p1") & ";SET IDENTITY_INSERT " & strTableName & " OFF;"
                    End If
                    .CommandTimeout = 2700
                End With
                ' The update command also gets a BigInt parameter bound to the key column, as the
                ' insert does. Its command text is left as the builder made it.
                dtAdapter.UpdateCommand = New SqlClient.SqlCommandBuilder(dtAdapter).GetUpdateCommand
                With dtAdapter.UpdateCommand
                    If blnIdentityKey Then
                    .Parameters.Add(New SqlClient.SqlParameter("@" & strPKColumn, SqlDbType.BigInt))
                    .Parameters("@" + strPKColumn).Direction = ParameterDirection.Input
                    .Parameters("@" + strPKColumn).SourceColumn = strPKColumn
                    End If
                    .CommandTimeout = 2700
                End With
            End If
            Dim copyDataSet = New DataSet
            ' Loads the rows now in the database. The merge later compares them with the source
            ' rows, and the destination lookup below searches them.
            dtAdapter.Fill(copyDataSet, strTableName)

            ' The edits in these branches are made on dt's rows, while the merge reads DS. They
            ' therefore take effect only when dt is a table inside DS.
            If strTableName.ToLower = "tblnorleviausers" Or strTableName.ToLower = "tblnorlevialogins" Then
                Dim strPasswordColumnName As String
                Dim strSaltColumnName As String

                If strTableName.ToLower = "tblnorlevialogins" Then
                    strPasswordColumnName = "LOGIN_Password"
                    strSaltColumnName = "LOGIN_SaltValue"
                Else
                    strPasswordColumnName = "U_Password"
                    strSaltColumnName = "U_SaltValue"
                End If

                For Each sourcerow As DataRow In dt.Rows
                    Dim strNewPassword As String = sourcerow.Item(strPasswordColumnName).ToString
                    ' A hash from EncryptPassword is always 44 Base64 characters. Values already
                    ' longer than 40 characters are treated as hashed and left as they are, while
                    ' shorter ones are hashed.
                    If strNewPassword.Length <= 40 Then
                        If Not String.IsNullOrEmpty(HASHSALT) Then
                            sourcerow.BeginEdit()
                            ' Each row gets its own random 20-character salt with no required
                            ' non-alphanumeric characters. The salt is stored next to the hash. It
                            ' goes before the password in the hashed text, and HASHSALT goes after
                            ' it.
                            strPasswordSalt = Membership.GeneratePassword(20, 0)
                            If strTableName.ToLower = "tblnorlevialogins" Then
                                sourcerow(strPasswordColumnName) = EncryptPassword(strPasswordSalt, strNewPassword, HASHSALT)
                                sourcerow(strSaltColumnName) = strPasswordSalt
                            Else
                                sourcerow(strPasswordColumnName) = EncryptPassword(strPasswordSalt, strNewPassword, HASHSALT)
                                sourcerow(strSaltColumnName) = strPasswordSalt
                            End If
                            sourcerow.EndEdit()
                        End If
                    End If
                Next
            ElseIf strTableName.ToLower = "tblnorleviaoptiongroups" Then
                'Update DISPLAY TYPE column entries which are based on the old Norlevia OPTG_SubGroupTree column VALUES that are: R, C
                ' and change them to the NEW VALUES: L (It would have been simpler to do this with Regex functions but SQL Server 2000 doesn't support them)
                For Each sourcerow As DataRow In dt.Rows
                    ' The check ignores case, so "R", "r", "C" and "c" all become "l". Any other
                    ' display type is left unchanged.
                    Dim strDisplayType As String = sourcerow.Item("OPTG_OptionDisplayType").ToString
                    If strDisplayType.ToLower = "r" OrElse strDisplayType.ToLower = "c" Then
                        sourcerow.BeginEdit()
                        sourcerow("OPTG_OptionDisplayType") = "l"
                        'We will leave it as list. We don't want list of radio so we remove them.
                        sourcerow.EndEdit()
                    End If
                Next
            ElseIf strTableName.ToLower = "tblnorleviadestination" Then

                For Each sourcerow As DataRow In dt.Rows
                    Dim strISO3Code As String = ""
                    Dim strISO3Number As String = ""
                    Dim strDRegion As String = ""
                    ' Only rows with an empty three-letter ISO code are filled in. The values come
                    ' from the database row that has the same D_ISOCode.
                    Dim strTmp As String = sourcerow.Item("D_ISOCode3Letter").ToString

                    If strTmp Is DBNull.Value OrElse String.IsNullOrEmpty(strTmp) Then
                        'Found this issue when converting dotnorlevia demo which is 1.3
                        'Tried everything else but this worked.
                        'Not much can be done later.
                        Dim listExisting() As DataRow = copyDataSet.Tables(strTableName).Select("D_ISOCode = '" & sourcerow.Item("D_ISOCode") & "'")
                        If Not listExisting Is Nothing AndAlso listExisting.Count > 0 Then
                            ' A DBNull in the database row becomes an empty string. The checks
                            ' below then leave that source column untouched instead of overwriting
                            ' it with an empty value.
                            strISO3Code = IIf(Not listExisting(0).Item("D_ISOCode3Letter") Is DBNull.Value, listExisting(0).Item("D_ISOCode3Letter"), "")
                            strISO3Number = IIf(Not listExisting(0).Item("D_ISOCodeNumeric") Is DBNull.Value, listExisting(0).Item("D_ISOCodeNumeric"), "")
                            strDRegion = IIf(Not listExisting(0).Item("D_Region") Is DBNull.Value, listExisting(0).Item("D_Region"), "")
                            sourcerow.BeginEdit()
                            'Avoid NULL values
                            If strISO3Code <> "" Then
                                sourcerow("D_ISOCode3Letter") = strISO3Code
                            End If
                            If strISO3Number <> "" Then
                                sourcerow("D_ISOCodeNumeric") = strISO3Number
                            End If
                            If strDRegion <> "" Then
                                sourcerow("D_Region") = strDRegion
                            End If
                            sourcerow.EndEdit()

                        End If

                    End If

                Next
            ElseIf strTableName.ToLower = "tblnorleviashippingzones" Then
                ' Every incoming shipping zone is set live, whatever value it had in the source.
                For Each sourcerow As DataRow In dt.Rows
                    'Make zones live by default
                    sourcerow.BeginEdit()
                    sourcerow.Item("SZ_Live") = True
                    sourcerow.EndEdit()
                Next
            End If

            ' tables merge to dataTable with predefined names
            ' so use DataTable.Merge to rename columns
            copyDataSet.Merge(DS, blnDontUpdateExisting)

            ' After the merge above, copyDataSet holds database rows plus incoming rows marked
            ' Added or Modified. With ContinueUpdateOnError, a row that fails during Update gets a
            ' RowError instead of stopping the batch, and the error scan below relies on that.
            dtAdapter.ContinueUpdateOnError = True

            'Return ok, might have issues
            If copyDataSet.HasChanges(DataRowState.Added + DataRowState.Modified) Then

                ' The counts are taken before Update, because Update accepts the changes and
                ' clears the row states. Failed rows are still counted here as added; they are
                ' subtracted later.
                Dim dsUpdated As DataSet
                Dim dsAdded As DataSet

                dsUpdated = copyDataSet.GetChanges(DataRowState.Modified)
                dsAdded = copyDataSet.GetChanges(DataRowState.Added)

                If Not dsUpdated Is Nothing Then
                    If blnDontUpdateExisting Then
                        ' When every source row came back as Modified while existing rows are
                        ' kept, nothing new was found. For example, with 10 source rows and 10
                        ' modified, the table is reported as skipped.
                        If dt.Rows.Count = dsUpdated.Tables(0).Rows.Count Then
                            strUpdateResult = "Table skipped. No new record(s) found."
                        Else
                            strUpdateResult = dsUpdated.Tables(0).Rows.Count & " record(s) were skipped as they already exist in the database."
                        End If
                    Else
                        strUpdateResult = "There were " & dsUpdated.Tables(0).Rows.Count & " EXISTING record(s) updated."
                    End If
                End If

                If Not dsAdded Is Nothing Then
                    intNewRow = dsAdded.Tables(0).Rows.Count
                End If

            End If

            ' Added rows go through InsertCommand and Modified rows through UpdateCommand.
            dtAdapter.Update(copyDataSet.Tables(strTableName))
            'In case of errors
            If copyDataSet.Tables(strTableName).HasErrors Then
                Dim intFailedRowsCount As Integer = 0
                Dim strFailedRowDetails = ""
                For Each row As DataRow In copyDataSet.Tables(strTableName).Rows
                    If Not String.IsNullOrEmpty(row.RowError) Then
                        If strTableName.ToLower = "tblnorleviaconfig" Or strTableName.ToLower = "tblnorlevialanguagestrings" Then
                            Dim strKey = "select count(*) from " & strTableName & " where "
                            For i As Integer = 0 To row.Table.PrimaryKey.Count - 1
                                If i > 0 Then strKey &= " AND "
                                strKey &= row.Table.PrimaryKey(i).ColumnName & " = "
                                If row.Table.PrimaryKey(i).DataType Is Type.GetType("System.String") Then
                                    strKey += " "" " & row(row.Table.PrimaryKey(i).ColumnName) & """ "
                                Else
                                    strKey += " " & row(row.Table.PrimaryKey(i).ColumnName) & " "
                                End If
                            Next
                        End If
                        intFailedRowsCount += 1
                        ' Each failure is written as the RowError and then one "Column = value"
                        ' line per column, closed by a separator token. The token is used
                        ' afterwards to split the text back into one log entry per row.
                        strFailedRowDetails &= vbCrLf & intFailedRowsCount & ". " & row.RowError & vbCrLf & "ROW DETAILS:" & vbCrLf & "=============" & vbCrLf & RowToString(row) & vbCrLf & "=============" & vbCrLf & "$#$#$#"
                    End If
                Next
                ' The table counts as fully failed only when the number of failed rows equals the
                ' number of source rows. Otherwise it is reported as partly done.
                If intFailedRowsCount = dt.Rows.Count Then
                    AppendLog(txtLog, "Failed. No records imported for this table. See individual row error details below...", Color.Red, FontStyle.Italic)
                    intFailedTables += 1
                Else
                    AppendLog(txtLog, "Done.", Color.OrangeRed, FontStyle.Italic)
                    ' Removes failed rows from the new-record count. For example, 10 added rows
                    ' with 3 failures are reported as 7 new records.
                    intNewRow -= intFailedRowsCount
                    If Not String.IsNullOrEmpty(strUpdateResult) Then
                        AppendLog(txtLog, vbCrLf & strUpdateResult, Color.DarkGreen, FontStyle.Regular)
                    End If
                    If intNewRow > 0 Then
                        AppendLog(txtLog, vbCrLf & "There were " & intNewRow & " NEW record(s) added.", Color.DarkGreen, FontStyle.Regular)
                    End If
                    AppendLog(txtLog, vbCrLf & "Failed in importing " & intFailedRowsCount & " records. See error details below...", Color.Red, FontStyle.Italic)
                    intSkippedTables += 1
                    intCompletedTables += 1
                End If
                AppendLog(txtLog, vbCrLf & strLogHorizontalLine & vbCrLf)
                Dim arrFailedRows() As String = Split(strFailedRowDetails, "$#$#$#")
                For i As Integer = 0 To arrFailedRows.Length - 1
                    If Not String.IsNullOrEmpty(arrFailedRows(i)) Then
                        AppendLog(txtLog, arrFailedRows(i) & vbCrLf, Color.Red, FontStyle.Regular)
                    End If
                Next
                AppendLog(txtLog, vbCrLf & strLogHorizontalLine & vbCrLf)
            Else
                AppendLog(txtLog, "Done.", Color.Green, FontStyle.Regular)

                If Not String.IsNullOrEmpty(strUpdateResult) Then
                    AppendLog(txtLog, vbCrLf & strUpdateResult, Color.DarkGreen, FontStyle.Regular)
                End If
                If intNewRow > 0 Then
                    AppendLog(txtLog, vbCrLf & "There were " & intNewRow & " NEW record(s) added.", Color.DarkGreen, FontStyle.Regular)
                End If
                AppendLog(txtLog, vbCrLf & strLogHorizontalLine & vbCrLf)
                intCompletedTables += 1

            End If
        Catch ex As Exception
            ' The current selection colour is saved and restored around the red error output, so
            ' the text appended afterwards keeps its earlier colour. Any exception in the import
            ' ends up here, so one table's failure is logged and does not reach the caller.
            Dim originalColor As Color
            If txtLog IsNot Nothing Then
                txtLog.SelectionStart = txtLog.Text.Length
                originalColor = txtLog.SelectionColor
                txtLog.SelectionColor = Color.Red
            End If
            AppendLog(txtLog, "Failed. See error details below...", Color.Red, FontStyle.Italic)
            AppendLog(txtLog, vbCrLf & strLogHorizontalLine & vbCrLf, Color.Red, FontStyle.Italic)
            AppendLog(txtLog, "*Error in importing records from " & strTableName & " --- " & ex.Message, Color.Red, FontStyle.Italic)
            AppendLog(txtLog, vbCrLf & strLogHorizontalLine & vbCrLf, Color.Red, FontStyle.Italic)
            If txtLog IsNot Nothing Then txtLog.SelectionColor = originalColor
            intFailedTables += 1
        End Try
    End Sub

    ''' <summary>
    ''' Runs one of the SQL scripts in the resources folder. strRecordsToDelete chooses the script:
    ''' "Update" picks the update script, "F" picks the clear-products script and is then passed on
    ''' as "P", and any other value picks the clear script. To get the error text back instead of a
    ''' message box, a caller must pass a non-Nothing strError, for example an empty string.
    ''' </summary>
    Public Shared Sub ExecuteSQLScript(conn As SqlClient.SqlConnection, strRecordsToDelete As String, Optional ByRef strError As String = Nothing, Optional ByRef pbImport As ProgressBar = Nothing, Optional ByVal strTablesToClear As String = Nothing, Optional blnUseTriggers As Boolean = True, Optional sngNorleviaSourceVersion As Single = 0)

        Dim command As SqlClient.SqlCommand = New SqlClient.SqlCommand
        Dim fileStream As System.IO.StreamReader
        If strRecordsToDelete <> "Update" Then
            ' This reader is replaced below when the code is "F", so for "F" the clear script is
            ' opened first and then the clear-products script.
            fileStream = New System.IO.StreamReader(strResourcesPath & "norleviaSQL_Clear.sql")
        Else
            fileStream = New System.IO.StreamReader(strResourcesPath & "norleviaSQL_Update.sql")
        End If
        If strRecordsToDelete = "F" Then
            fileStream = New System.IO.StreamReader(strResourcesPath & "norleviaSQL_ClearProducts.sql")
            strRecordsToDelete = "P"
        End If
        ' A Char left as Nothing is the null character. It serves as the split marker for the
        ' script pieces below.
        Dim char4Separator As Char = Nothing
        Dim transaction As SqlClient.SqlTransaction

        ' Read SQL file And execute
        With command
            ' Use text statements
            .CommandType = CommandType.Text
            .CommandTimeout = 2700
            ' Set the command connection
            .Connection = conn
            ' Open connection
            Try
                If conn.State = ConnectionState.Closed Then conn.Open()
                ' The transaction is started on the caller's connection, which is opened here if
                ' it was closed. If opening fails, the reader is closed and the error is passed on
                ' to the caller.
                transaction = conn.BeginTransaction
            Catch
                fileStream.Close()
                Throw
            End Try
            .Transaction = transaction

            Try
                Dim strSQL As String = fileStream.ReadToEnd
                Dim arrQueries() As String
                'Since norlevia 1.3.6 the script contains a section used by Norlevia 1.4+ to clear RelatedTables when other import functions are skipped by user
                If sngNorleviaSourceVersion >= 1.4F Then
                    ' For sources of 1.4 and above, the replacement marker in the script is
                    ' swapped for a cursor over tblNorleviaAdminRelatedTables in
                    ' ART_TableOrderContents order.
                    Dim strSQLNorlevia14 As String = "IF @DataType = 'C' BEGIN" & vbCrLf &
                    "   DECLARE crsrNorleviaRelatedTables CURSOR FOR " & vbCrLf &
                    "   SELECT      ART_TableName, ART_TableStartingIdentity " & vbCrLf &
                    "   FROM        tblNorleviaAdminRelatedTables " & vbCrLf &
                    "   WHERE       ART_TableOrderContents Is Not NULL " & vbCrLf &
                    "   ORDER BY    ART_TableOrderContents; " & vbCrLf &
                    "End"
                    ' Runs only when the source version is at least 1.4. For older sources the
                    ' marker line stays in the script as it was.
                    strSQL = Replace(strSQL, "-- [Norlevia v1.4+ Replacement]", strSQLNorlevia14)
                End If
                If (strRecordsToDelete <> "Update") Then
                    ' The code and the table list are put into the script's empty-string
                    ' placeholders, with single quotes doubled so that they stay valid T-SQL
                    ' literals.
                    strSQL = Replace(strSQL, "@DataType = ''", "@DataType = '" & Replace(strRecordsToDelete, "'", "''") & "'")
                    strSQL = Replace(strSQL, "@TablesList = ''", "@TablesList = '" & Replace(strTablesToClear, "'", "''") & "'")
                End If
                If Not blnUseTriggers Then
                    ' Removing these two calls leaves table triggers as they are while the script
                    ' runs.
                    strSQL = Replace(strSQL, "EXEC dbo._spNorleviaDB_DisableAllTriggers;", "")
                    strSQL = Replace(strSQL, "EXEC dbo._spNorleviaDB_EnableAllTriggers;", "")
                End If
                ' Only a GO line with a CRLF on both sides is replaced. For example, "A" CRLF "GO"
                ' CRLF "B" splits into "A" and "B". A GO on the file's first or last line, or one
                ' with spaces around it, stays in the SQL.
                strSQL = Replace(strSQL, vbCrLf & "GO" & vbCrLf, char4Separator)

                arrQueries = strSQL.Split(char4Separator)

                If Not pbImport Is Nothing Then
                    ' The progress bar counts every piece, including blank ones, so it reaches its
                    ' maximum even though blank pieces are not executed.
                    pbImport.Maximum = UBound(arrQueries) + 1
                    pbImport.Value = 0
                End If
                For i As Integer = 0 To UBound(arrQueries)
                    If Not pbImport Is Nothing Then pbImport.Value = i + 1
                    If Trim(arrQueries(i)) <> "" Then
                        'Changed with alternate method, so GO is not needed
                        .CommandText = arrQueries(i)
                        ' Every piece runs on the same transaction. If one fails, control jumps to
                        ' the Catch and all earlier pieces are rolled back with it.
                        .ExecuteNonQuery()
                    End If
                Next
                fileStream.Close()
                fileStream = Nothing
                ' The commit happens only after every piece has succeeded. The connection is then
                ' closed, and it is closed here even if the caller had opened it.
                transaction.Commit()

                conn.Close()
            Catch ex As Exception
                If Not transaction Is Nothing Then
                    transaction.Rollback()
                End If
                fileStream.Close()
                fileStream = Nothing
                ' A strError that is still Nothing means the caller did not ask for the message,
                ' so it is shown in a message box instead.
                If strError Is Nothing Then
                    MsgBox(ex.Message)
                Else
                    strError = ex.Message
                End If
            Finally
                ' The transaction is disposed only when the connection is still open at this
                ' point.
                If conn.State = ConnectionState.Open Then
                    conn.Close()
                    transaction.Dispose()
                End If
            End Try
        End With
        command = Nothing
    End Sub
    ''' <summary>
    ''' Produces one "Column = value" line per column of the row. A column whose value cannot be
    ''' turned into text is skipped. Trailing whitespace is trimmed. For a Nothing row it returns
    ''' the current stack trace instead.
    ''' </summary>
    Private Shared Function RowToString(SourceRow As DataRow) As String
        Dim sb As StringBuilder = New StringBuilder()

        If Not SourceRow Is Nothing Then
            With SourceRow
                With .Table
                    For Each column As DataColumn In .Columns

                        Try
                            sb.Append(column.ColumnName & " = " & SourceRow(column.ColumnName) & " " & vbCrLf)
                        Catch ex As Exception

                        End Try
                    Next
                End With
            End With
        Else
            sb.Append("SourceRow not available, StackTrace = " & Environment.StackTrace)
        End If

        Return sb.ToString.TrimEnd()
    End Function
#End Region
#Region "Security"
    ''' <summary>
    ''' Joins the first argument, the password and the third argument in that order and encodes them
    ''' as UTF-16 little-endian. It hashes them with SHA-256 and returns the 32-byte hash as 44
    ''' Base64 characters. The same three inputs always give the same result, so a stored password
    ''' can be checked only by hashing it again with its stored salt and HASHSALT.
    ''' </summary>
    Public Shared Function EncryptPassword(HASHSALT As String, strPassword As String, HASHSALT2 As String) As String
        Dim encoding As Encoding = New UnicodeEncoding
        Dim btArray As Byte() = encoding.GetBytes(HASHSALT & strPassword & HASHSALT2)

        Dim sha256 As System.Security.Cryptography.SHA256Managed = New System.Security.Cryptography.SHA256Managed
        Dim strBase64 As String = Convert.ToBase64String(sha256.ComputeHash(btArray))
        Return strBase64
    End Function
#End Region
    ''' <summary>
    ''' Red text is logged at Error level and any other colour at Info level, with CRLFs removed so
    ''' that each message stays on one CSV row. The box's selection font and colour are restored
    ''' after appending, so later plain appends keep the earlier style.
    ''' </summary>
    Private Shared Sub AppendLog(txtLog As RichTextBox, strText As String, FontColor As Color, FontStyle As FontStyle)
        If txtLog IsNot Nothing AndAlso txtLog.Lines.Length >= intMaxLines Then
            txtLog.Text = Nothing
        End If
        If FontColor = Color.Red Then
            logger.[Error](Replace(strText, vbCrLf, ""))
        Else
            logger.Info(Replace(strText, vbCrLf, ""))
        End If

        If Not (txtLog Is Nothing) Then
            With txtLog
                Dim oldFont As Font = .SelectionFont
                Dim oldColor As Color = .SelectionColor
                ' Only the style changes; the font family and size come from the current selection
                ' font.
                .SelectionFont = New Font(oldFont.FontFamily, oldFont.Size, FontStyle)
                .SelectionColor = FontColor
                .AppendText(strText)
                .SelectionFont = oldFont
                .SelectionColor = oldColor
                .ScrollToCaret()
            End With
        End If

    End Sub
    ''' <summary>
    ''' Same as the overload above, but always at Info level and in the box's current style.
    ''' </summary>
    Private Shared Sub AppendLog(txtLog As RichTextBox, strText As String)
        If txtLog IsNot Nothing AndAlso txtLog.Lines.Length >= intMaxLines Then
            txtLog.Text = ""
        End If
        logger.Info(Replace(strText, vbCrLf, ""))

        If Not (txtLog Is Nothing) Then
            txtLog.AppendText(strText)
            txtLog.ScrollToCaret()
        End If
    End Sub
    ''' <summary>
    ''' Builds SQL text and commands from a DataTable's columns. Parameter names are the column
    ''' names with spaces removed, so the text from BuildInsertSQL or BuildUpdateSQL matches the
    ''' parameters that CreateCommand adds.
    ''' </summary>
    Public Class SQLTools

        Public Shared Function BuildInsertSQL(ByVal table As DataTable) As String
            Dim strSQL As New StringBuilder("INSERT INTO " & table.TableName & " (")
            Dim strParamsSQL As New StringBuilder("VALUES (")
            Dim firstTime As Boolean = True
            Dim hasIdentity As Boolean = False
            Dim identityType As String = ""

            For Each column As DataColumn In table.Columns
                If column.AutoIncrement Then
                    hasIdentity = True
                    ' Maps the column's .NET type to a SQL type name for the scope_identity cast.
                    ' Any type not listed, Int32 among them, becomes int.
                    Select Case column.DataType.Name
                        Case "Int16"
                            identityType = "smallint"
                        Case "SByte"
                            identityType = "tinyint"
                        Case "Int64"
                            identityType = "bigint"
                        Case "Decimal"
                            identityType = "decimal"
                        Case Else
                            identityType = "int"
                    End Select

                    If firstTime Then
                        firstTime = False
                    Else
                        strSQL.Append(", ")
                        strParamsSQL.Append(", ")
                    End If

                    'use column name for parameter name
                    strSQL.Append("[" & column.ColumnName & "]")

                    strParamsSQL.Append("@")
                    strParamsSQL.Append(Replace(column.ColumnName, " ", ""))
                Else
                    If firstTime Then
                        firstTime = False
                    Else
                        strSQL.Append(", ")
                        strParamsSQL.Append(", ")
                    End If

                    'use column name for parameter name
                    strSQL.Append("[" & column.ColumnName & "]")

                    strParamsSQL.Append("@")
                    strParamsSQL.Append(Replace(column.ColumnName, " ", ""))
                End If
            Next

            strSQL.Append(") ")
            strSQL.Append(strParamsSQL.ToString())
            strSQL.Append(")")

            If hasIdentity Then
                strSQL.Append("; SELECT CAST(scope_identity() AS ")
                strSQL.Append(identityType)
                strSQL.Append(")")
            End If

            Return strSQL.ToString()
        End Function

        Public Shared Function BuildUpdateSQL(ByVal table As DataTable) As String
            Dim strSQL As New StringBuilder("UPDATE " & table.TableName & " SET ")
            Dim params As New StringBuilder("")
            Dim firstTime As Boolean = True
            Dim hasIdentity As Boolean = False
            Dim identityType As String = ""
            Dim tmpsql As String = ""

            For Each column As DataColumn In table.Columns
                If column.AutoIncrement Then
                    hasIdentity = True
                    Select Case column.DataType.Name
                        Case "Int16"
                            identityType = "smallint"
                        Case "SByte"
                            identityType = "tinyint"
                        Case "Int64"
                            identityType = "bigint"
                        Case "Decimal"
                            identityType = "decimal"
                        Case Else
                            identityType = "int"
                    End Select
                    Dim cName As String = Replace(column.ColumnName, " ", "")
                    tmpsql = " WHERE [" & cName & "]=@" & cName
                Else
                    If firstTime Then
                        firstTime = False
                    Else
                        params.Append(", ")
                    End If
                    Dim cName As String = Replace(column.ColumnName, " ", "")
                    'use column name for parameter name
                    params.Append("[" & cName & "]=@" & cName)
                End If
            Next

            strSQL.Append(params.ToString())
            strSQL.Append(tmpsql)

            If hasIdentity Then
                strSQL.Append("; SELECT CAST(scope_identity() AS ")
                strSQL.Append(identityType)
                strSQL.Append(")")
            End If

            If Not String.IsNullOrEmpty(tmpsql) Then
                Return strSQL.ToString()
            Else
                Return Nothing
            End If
        End Function

        ''' <summary>
        ''' The parameter's type is taken from value, and the same command is returned so that calls
        ''' can be chained.
        ''' </summary>
        Public Shared Function InsertParameter(ByVal command As SqlClient.SqlCommand, ByVal parameterName As String, ByVal sourceColumn As String, ByVal value As Object) As SqlClient.SqlCommand
            Dim param As New SqlClient.SqlParameter(parameterName, value)

            param.Direction = ParameterDirection.Input
            param.ParameterName = parameterName
            param.SourceColumn = sourceColumn
            param.SourceVersion = DataRowVersion.Current

            command.Parameters.Add(param)

            Return command
        End Function

        ''' <summary>
        ''' Only the exact text "UPDATE" builds an update; any other value builds an insert. Every
        ''' column gets a parameter holding the row's current value. The command has no connection
        ''' or transaction, so the caller must set them before running it.
        ''' </summary>
        Public Shared Function CreateCommand(ByVal row As DataRow, CommandType As String) As SqlClient.SqlCommand
            Dim table As DataTable = row.Table()
            Dim strSQL As String

            If CommandType = "UPDATE" Then
                strSQL = BuildUpdateSQL(table)
            Else
                strSQL = BuildInsertSQL(table)
            End If

            Dim command As New SqlClient.SqlCommand(strSQL)
            command.CommandType = System.Data.CommandType.Text

            For Each column As DataColumn In table.Columns
                Dim parameterName As String = "@" & Replace(column.ColumnName, " ", "")
                InsertParameter(command, parameterName, column.ColumnName, row(column.ColumnName))
            Next

            Return command
        End Function

    End Class
#Region "Variables"
    Public Const DATATOOL_VERSION As Decimal = 2.908D
    Public Const DATATOOL_VERSION_ISSUE_DATE As Date = #9/21/2017#
#End Region


End Class
