Partial Public Class usrMainFendeviaUpgrade
  Inherits System.Windows.Forms.UserControl

  'Connection to MS Access (Fendevia)
  'Connection to MySQL (Fendevia)

  ''' <summary>
  ''' Processes the Fendevia Template
  ''' </summary>
  ''' <param name="sqlConn"></param>
  ''' <remarks></remarks>
  Public Sub ReadFendeviaLETemplate(ByVal sqlConn As SqlClient.SqlConnection)
    Dim strViewInXMLFile As String = _languageTemplateXmlPath

    'Load xml file
    Dim xmlDoc As New Xml.XmlDocument()
    xmlDoc.Load(strViewInXMLFile)

    'Prepare 
    Dim rootNode As Xml.XmlNode = xmlDoc.DocumentElement

    'List available tables
    Dim nodelistTable As Xml.XmlNodeList = rootNode.SelectNodes(ResourceStrings.GetString(639735897))

    If nodelistTable.Count = 0 Then
      Exit Sub 'No tables to process, so let's finish here.
    End If
    Dim tableCounter As Integer 'Hold table curr index
    For tableCounter = 0 To nodelistTable.Count() - 1
      'Update progress bar with the expected amount of records
      '    to import
      Me.DetailProgress.Maximum = Me.DetailProgress.Maximum + nodelistTable.Item(tableCounter).ChildNodes.Count

      For Each nodeTable As Xml.XmlNode In nodelistTable.Item(tableCounter).ChildNodes()
        ' Nodes whose name contains the suppression marker are skipped but still move the progress
        ' bar. _transferCount counts only the tables that are attempted.
        If Not nodeTable.Name.Contains(ResourceStrings.GetString(639730963)) Then
          'This table is not supressed
          _transferCount += 1

          ' A failing table is logged to lstErrors and the loop goes on. Any entry in lstErrors
          ' later makes OnUpgradeClick show the error message.
          Try
            'Process current table
            TransferFendeviaLETables(nodeTable, sqlConn)
          Catch exc As Exception
            'Log error
            Me.lstErrors.Items.Add(nodeTable.Name & ResourceStrings.GetString(639730946) & exc.Message)
          End Try
        End If

        Me.DetailProgress.Value = Me.DetailProgress.Value + 1
        'Release control, so the interface may repaint it's self
        Application.DoEvents()
      Next nodeTable
    Next tableCounter
  End Sub

  ''' <summary>
  ''' Import the FendeviaLE table data into SQL
  ''' </summary>
  ''' <param name="nodeTable"></param>
  ''' <param name="sqlConn"></param>
  ''' <remarks></remarks>
  Public Sub TransferFendeviaLETables(ByVal nodeTable As Xml.XmlNode, ByVal sqlConn As SqlClient.SqlConnection)

    'Get the correct name of the table we will migrate
    Dim tableName As String = String.Empty
    ' If the attribute is missing, Attributes returns Nothing and .Value throws. The catch turns
    ' that into an empty name, and the table is then reported and skipped.
    Try
      tableName = nodeTable.Attributes(ResourceStrings.GetString(639731039)).Value  'Name of the table as it is in the source database
    Catch ex As Exception
      tableName = String.Empty
    End Try

    If String.IsNullOrEmpty(tableName) Then
      'This is a problem. Could not find the table's name in the xml template file.
      AddNoRecordsToReport(nodeTable.Name, ResourceStrings.GetString(639731027))
      Exit Sub
    End If

    'Get Language ID
    Dim iLanguageID As Integer

    iLanguageID = 0
    ' A missing or non-numeric attribute leaves the ID at 0. Since 0 means "not found", a template
    ' cannot import language ID 0.
    Try
      iLanguageID = CInt(nodeTable.Attributes(ResourceStrings.GetString(639735875)).Value)
    Catch exLanguageID As Exception
      iLanguageID = 0
    End Try

    If iLanguageID = 0 Then
      'This is a problem. Could not find the language ID in the xml template file.
      AddNoRecordsToReport(nodeTable.Name, tableName & ResourceStrings.GetString(639735921))
      Exit Sub
    End If

    ' The template's table name is placed in the query text as it stands, so it must match the
    ' source database's spelling.
    Dim sqlSelectQuery As String = (ResourceStrings.GetString(639731014) & tableName)

    'Get data from source database
    Dim ds As New DataSet()
    ' The source type picks the connection: the matching entry uses the ODBC (MySQL) connection,
    ' and anything else uses the OleDb (Access) connection.
    If Me.usrSourceDetails.DatabaseType = ResourceStrings.GetString(639731052) Then
      Dim cmdSelect As New Odbc.OdbcCommand(sqlSelectQuery, _odbcConnection)
      Using da As New Odbc.OdbcDataAdapter(cmdSelect)
        da.Fill(ds)
      End Using
    Else
      Dim cmdSelect As New System.Data.OleDb.OleDbCommand(sqlSelectQuery, _accessConnection)
      Using da As New System.Data.OleDb.OleDbDataAdapter(cmdSelect)
        da.Fill(ds)
      End Using
    End If

    'Prepare blank tables
    Dim templateTables As New dsAdapters
    Dim tempTable As DataTable = templateTables.Tables(ResourceStrings.GetString(639735962)).Copy

    Dim tempDataset As New DataSet()

    'Load schema from template
    tempDataset.ReadXmlSchema(strResourcesPath & ResourceStrings.GetString(639731040))

    'Add blank DataTable to Dataset
    For Each Table As DataTable In tempDataset.Tables
      Table.BeginLoadData()
    Next
    tempDataset.Tables.Remove(ResourceStrings.GetString(639735962)) 'Remove blank table from dataset... we are using a blank table from other Dataset 'Templates'
    tempDataset.Tables.Add(tempTable)
    For Each Table As DataTable In tempDataset.Tables
      Table.EndLoadData()
    Next


    'If this table doesn't have any data then we can't continue so record in
    'report and exit.
    If ds.Tables(0).Rows.Count = 0 Then
      'No record to be imported
      AddNoRecordsToReport(nodeTable.Name, tableName)
      Exit Sub
    End If

    Dim strXMLValue As String = String.Empty
    Dim tableID As Long = 0
    Dim rowCounter As Integer = 0
    Dim fieldCounter As Integer = 0
    Dim intImportedFields As Integer = 0
    Dim formerID As Long
    Dim rowHasBeenProcessedSuccessfully As Boolean

    'Update progress bar with the expected amount of records to import
    If ds.Tables(0).Rows.Count > 0 Then
      Me.MainProgress.Maximum = ds.Tables(0).Rows.Count
    End If
    For Each drCurrentRow As DataRow In ds.Tables(0).Rows
      'Clear field counter
      rowCounter = rowCounter + 1
      rowHasBeenProcessedSuccessfully = False
      intImportedFields = 0
      fieldCounter = 0

      ' Each flagged template column adds one output row per source row. For example, 200 source
      ' rows with 4 flagged columns give 800 rows, each holding field, language, type, former ID
      ' and value.
      For Each nxCurrentColumn As Xml.XmlNode In nodeTable.ChildNodes

        fieldCounter = fieldCounter + 1

        Dim drNewRow As DataRow

        'Create a new row
        drNewRow = tempTable.NewRow

        Try
          ' Only columns flagged exactly 1 are imported. A non-numeric flag throws and is reported
          ' for this row and column. fieldCounter still counts skipped columns.
          If CInt(nxCurrentColumn.Attributes(ResourceStrings.GetString(639735995)).Value) <> 1 Then
            'This field is not to be imported.
            Continue For
          End If

          'Primary key
          Dim dtlPrimaryKeys As New DataTable
          ' The primary key lookup runs again for every column of every row.
          If Me.usrSourceDetails.DatabaseType = ResourceStrings.GetString(639731052) Then
            Dim sqlPrimaryKeysQuery As String = ResourceStrings.GetString(639735977) & tableName & ResourceStrings.GetString(639736666)
            Dim cmd As New Odbc.OdbcCommand(sqlPrimaryKeysQuery, _odbcConnection)
            Using da As New Odbc.OdbcDataAdapter(cmd)
              da.Fill(dtlPrimaryKeys)
            End Using
          Else
            ' The Access connection must be closed here, or Open throws. The catch block closes it
            ' after any error so the next column can open it again.
            _accessConnection.Open()
            dtlPrimaryKeys = _accessConnection.GetOleDbSchemaTable(System.Data.OleDb.OleDbSchemaGuid.Primary_Keys, New Object() {Nothing, Nothing, tableName})
            _accessConnection.Close()
          End If

          ' These attribute strings are converted to Byte. A value outside 0-255 throws, and the
          ' column is reported.
          Dim ffield As Byte = nxCurrentColumn.Attributes(ResourceStrings.GetString(639735995)).Value
          Dim ftype As Byte = nxCurrentColumn.Attributes(ResourceStrings.GetString(639736738)).Value

          Dim strSearchField As String

          formerID = 0

          If nodeTable.Name = ResourceStrings.GetString(639730769) Then
            strSearchField = CStr(drCurrentRow(ResourceStrings.GetString(639736785)))

            Dim j As Long
            ' The search starts at index 1, so element 0 of the lookup array never matches. The
            ' matching index becomes the former ID.
            For j = 1 To _featureCaptions.Length - 1
              Try
                If _featureCaptions(j) = strSearchField Then
                  formerID = j
                  Exit For
                End If
              Catch exLookupProductID As Exception
                'Ignore and go on with the next value
              End Try
            Next
          ElseIf nodeTable.Name = ResourceStrings.GetString(639730840) Then
            ' This key is two source columns joined by a separator. It must be built in the same
            ' form as the entries in _optionDescriptions.
            strSearchField = CStr(drCurrentRow(ResourceStrings.GetString(639730872)) & ResourceStrings.GetString(639730890) & drCurrentRow(ResourceStrings.GetString(639730848)))
            Dim j As Long

            For j = 1 To _optionDescriptions.Length - 1
              Try
                If _optionDescriptions(j) = strSearchField Then
                  formerID = j
                  Exit For
                End If
              Catch exLookupProductID As Exception
                'Ignore and go on with the next value
              End Try
            Next
          Else
            If nodeTable.Name = ResourceStrings.GetString(639736775) Then
              formerID = CLng(drCurrentRow(ResourceStrings.GetString(639736811)))
            Else
              If Me.usrSourceDetails.DatabaseType = ResourceStrings.GetString(639731052) Then
                ' An ODBC key query returns the column name in column 0. In the OleDb Primary_Keys
                ' schema table, column 3 is COLUMN_NAME. Only the first key column is used, and a
                ' table with no key throws here, which is reported per column.
                formerID = CLng(drCurrentRow(dtlPrimaryKeys.Rows(0)(0).ToString))
              Else
                formerID = CLng(drCurrentRow(dtlPrimaryKeys.Rows(0)(3).ToString))
              End If
            End If
          End If


          'This field is to be imported.
          strXMLValue = String.Empty
          ' An empty InnerText means there is no source column. The row is still added with a null
          ' value. intImportedFields is reset for each row, so the report shows the count from the
          ' last row.
          If Not String.IsNullOrEmpty(nxCurrentColumn.InnerText) Then
            intImportedFields = intImportedFields + 1
            If drCurrentRow(nxCurrentColumn.InnerText) IsNot DBNull.Value Then
              Dim strTmpData As String = CStr(drCurrentRow(nxCurrentColumn.InnerText))

              strXMLValue = strTmpData
            End If
          End If

          drNewRow.Item(ResourceStrings.GetString(639736350)) = ffield

          drNewRow.Item(ResourceStrings.GetString(639736330)) = iLanguageID

          drNewRow.Item(ResourceStrings.GetString(639736378)) = ftype

          drNewRow.Item(ResourceStrings.GetString(639736363)) = formerID

          ' Both DBNull and empty strings from the source are stored as DBNull.
          If Not String.IsNullOrEmpty(strXMLValue) Then
            drNewRow.Item(ResourceStrings.GetString(639736405)) = strXMLValue
          Else
            drNewRow.Item(ResourceStrings.GetString(639736405)) = System.DBNull.Value
          End If

          ' A row is added only after every step above succeeds for this column.
          tempTable.Rows.Add(drNewRow)
          rowHasBeenProcessedSuccessfully = True
        Catch ex As Exception
          Me.lstErrors.Items.Add(ResourceStrings.GetString(639736388) & tableName & ResourceStrings.GetString(639731409) & rowCounter & ResourceStrings.GetString(639731393) & nxCurrentColumn.Name & ResourceStrings.GetString(639731441) & ex.Message)
          If Me.usrSourceDetails.DatabaseType = ResourceStrings.GetString(639731052) Then
            If _odbcConnection.State = ConnectionState.Open Then
              _odbcConnection.Close()
            End If
          Else
            If _accessConnection.State = ConnectionState.Open Then
              _accessConnection.Close()
            End If
          End If
        End Try

      Next nxCurrentColumn

      If rowHasBeenProcessedSuccessfully Then
        tableID += 1
      End If

      'Update progress meter
      Me.MainProgress.Value = rowCounter

      Me.MainProgressLabel.Text = nodeTable.Name & ResourceStrings.GetString(639736438) & rowCounter & ResourceStrings.GetString(639736297) & Me.MainProgress.Maximum & ResourceStrings.GetString(639735836)

      'Release control, so the interface may repaint it's self
      Application.DoEvents()


      'Write data in SQL Server
      If tempTable.Rows.Count >= 1000 Then

        DatabaseImporter.ImportTable(tempTable, tempDataset, ResourceStrings.GetString(639735962), sqlConn, False, String.Empty, Me.rtbLog, Nothing)
        ' Cleared so the next batch does not write these rows again.
        tempTable.Rows.Clear()
      End If

    Next drCurrentRow


    'write remaining data to SQL Server
    If tempTable.Rows.Count > 0 Then
      DatabaseImporter.ImportTable(tempTable, tempDataset, ResourceStrings.GetString(639735962), sqlConn, False, String.Empty, Me.rtbLog, Nothing)
      tempTable.Rows.Clear()
    End If

    ' tableID counts the source rows with at least one column added. The status column depends
    ' on it.
    'Add record report
    Me.lvReport.Items.Add(CStr(Me.lvReport.Items.Count + 1))
    Me.lvReport.Items.Item(Me.lvReport.Items.Count - 1).SubItems.Add(tableName)
    Me.lvReport.Items.Item(Me.lvReport.Items.Count - 1).SubItems.Add(nodeTable.Name)
    Me.lvReport.Items.Item(Me.lvReport.Items.Count - 1).SubItems.Add(tableID & ResourceStrings.GetString(639735820) & ds.Tables(0).Rows.Count)
    Me.lvReport.Items.Item(Me.lvReport.Items.Count - 1).SubItems.Add(CStr(fieldCounter))
    Me.lvReport.Items.Item(Me.lvReport.Items.Count - 1).SubItems.Add(CStr(intImportedFields))
    Me.lvReport.Items.Item(Me.lvReport.Items.Count - 1).SubItems.Add(IIf(tableID = 0, ResourceStrings.GetString(639735870), ResourceStrings.GetString(639735849)))
    If tableID = 0 Then
      Exit Sub
    End If
  End Sub

  ''' <summary>
  ''' Add a new Line to report where not record could be migrated due to
  ''' an error on XML template or Data.
  ''' </summary>
  ''' <param name="strDestination"></param>
  ''' <param name="strSource"></param>
  ''' <remarks></remarks>
  Public Sub AddNoRecordsToReport(ByVal strDestination As String, Optional ByVal strSource As String = "----")
    ' The column order matches the result rows in TransferFendeviaLETables: number, source table,
    ' template node, record counts, field counts, status.
    Me.lvReport.Items.Add(CStr(Me.lvReport.Items.Count + 1))
    Me.lvReport.Items.Item(Me.lvReport.Items.Count - 1).SubItems.Add(strSource)
    Me.lvReport.Items.Item(Me.lvReport.Items.Count - 1).SubItems.Add(strDestination)
    Me.lvReport.Items.Item(Me.lvReport.Items.Count - 1).SubItems.Add(ResourceStrings.GetString(639736454))
    Me.lvReport.Items.Item(Me.lvReport.Items.Count - 1).SubItems.Add(ResourceStrings.GetString(639731027))
    Me.lvReport.Items.Item(Me.lvReport.Items.Count - 1).SubItems.Add(ResourceStrings.GetString(639731027))
    Me.lvReport.Items.Item(Me.lvReport.Items.Count - 1).SubItems.Add(ResourceStrings.GetString(639736504))
  End Sub


  ''' <summary>
  ''' Start the upgrade.
  ''' </summary>
  ''' <param name="sender"></param>
  ''' <param name="e"></param>
  ''' <remarks></remarks>
  Private Sub OnUpgradeClick(ByVal sender As Object, ByVal e As EventArgs) Handles btnStartUpgrade.Click
    Dim blnBadInput As Boolean

    'Hide log link
    Me.LogFileLinkLabel.Visible = False
    DatabaseImporter.ConfigureLogging(ResourceStrings.GetString(639736481))

    'Write in log file
    LogMessage(ResourceStrings.GetString(639736516) & Me.usrSourceDetails.DatabaseName & ResourceStrings.GetString(639736557) & Me.usrDestinationDetails.DatabaseName & ResourceStrings.GetString(639737113), ResourceStrings.GetString(639737098))

    'Hide buttons while working
    Me.MainP2Button.Visible = False
    Me.MainP3Button.Visible = False
    Me.MainP4Button.Visible = False
    Me.ReportP2Button.Visible = False
    Me.ReportP3Button.Visible = False
    Me.SummaryP3Button.Visible = False
    Me.SummaryP4Button.Visible = False
    Me.ErrorsP2Button.Visible = False
    Me.ErrorsP4Button.Visible = False

    'Make sure the user provided a good path
    blnBadInput = False


    ' The two paths are checked only when chkCopyFiles is set, the same condition under which the
    ' files are copied. An empty or missing directory flags the box and stops the run.
    If Me.chkCopyFiles.Checked = True Then
      'Is source path a directory that exists?      
      If IO.Directory.Exists(Me.txtSourceDataFolder.Text) Then
        'Yes, it is, load it's content.
        _sourceDataFolder = Me.txtSourceDataFolder.Text
      Else
        'No, it is't. Does it have a values?
        If String.IsNullOrEmpty(Me.txtSourceDataFolder.Text) Then
          'No, user did not fill in this field.
          Me.WarningProvider.SetError(Me.txtSourceDataFolder, ResourceStrings.GetString(639737149))
        Else
          'Yes, but is not valid.
          Me.WarningProvider.SetError(Me.txtSourceDataFolder, ResourceStrings.GetString(639737133))
        End If
        blnBadInput = True
      End If

      'Is destination path a directory that exists?      
      If IO.Directory.Exists(Me.txtTargetMediaFolder.Text) Then
        'Yes, it is, load it's content.
        _targetMediaFolder = Me.txtTargetMediaFolder.Text
      Else
        'No, it is't. Does it have a values?
        If String.IsNullOrEmpty(Me.txtTargetMediaFolder.Text) Then
          'No, user did not fill in this field.
          Me.WarningProvider.SetError(Me.txtTargetMediaFolder, ResourceStrings.GetString(639737149))
        Else
          'Yes, but is not valid.
          Me.WarningProvider.SetError(Me.txtTargetMediaFolder, ResourceStrings.GetString(639737133))
        End If
        blnBadInput = True
      End If
    Else
      'Clear any other error message
      Me.WarningProvider.Clear()
    End If

    If blnBadInput Then
      Exit Sub
    End If

    If Not _isUpgradeRunning Then
      RunUpgrade()

      Me.MainP2Button.Visible = True
      Me.MainP3Button.Visible = True
      Me.MainP4Button.Visible = True
      Me.ReportP2Button.Visible = True
      Me.ReportP3Button.Visible = True
      Me.SummaryP3Button.Visible = True
      Me.SummaryP4Button.Visible = True

      ' Which message is shown depends only on whether anything was written to lstErrors during
      ' the run.
      If Me.lstErrors.Items.Count > 0 Then
        Me.ErrorsP2Button.Visible = True
        Me.ErrorsP4Button.Visible = True

        MessageBox.Show(ResourceStrings.GetString(639737159), ResourceStrings.GetString(639737246), MessageBoxButtons.OK, MessageBoxIcon.Error)
      Else
        MessageBox.Show(ResourceStrings.GetString(639737222), ResourceStrings.GetString(639737246), MessageBoxButtons.OK, MessageBoxIcon.Information)
      End If
    End If

    'Show log link
    Me.LogFileLinkLabel.Visible = True
  End Sub

  Private Sub RunUpgrade()
    ChangeTab(ResourceStrings.GetString(639729925))

    _templateXmlPath = Me.txtTemplateXmlPath.Text
    ' ReadFendeviaLETemplate loads its XML from _languageTemplateXmlPath, so this must be set before that
    ' call.
    _languageTemplateXmlPath = Me.txtLanguageTemplateXmlPath.Text

    Dim sqlConnection As SqlClient.SqlConnection
    Dim TimeStart As DateTime
    TimeStart = Now
    'Write 
    LogMessage(ResourceStrings.GetString(639737310) & CStr(TimeStart) & ResourceStrings.GetString(639737334), ResourceStrings.GetString(639737098))

    'Connect to sql server database
    sqlConnection = New SqlClient.SqlConnection(Me.usrDestinationDetails.ConnectionString)

    ' Only the setup scripts and database preparation can stop the run. Later steps show their own
    ' errors and the run continues.
    If ApplyScripts(sqlConnection) = False Then
      Exit Sub
    End If

    If PrepareDatabase(sqlConnection) = False Then
      sqlConnection.Dispose()
      Exit Sub
    End If

    ' Template data is imported before the base script and cleanup commands run.
    ReadFendeviaTemplate(sqlConnection)
    ReadFendeviaLETemplate(sqlConnection)
    ApplyBaseScript(sqlConnection)
    RunCleanupCommands(sqlConnection)

    ' Close up and say finished
    If Me.chkCopyFiles.Checked = True Then
      CopyImageFiles(sqlConnection)
    End If

    ' Minutes come from whole seconds. For example, 150 seconds / 60 rounds to 2.5.
    LogMessage(ResourceStrings.GetString(639736860) & CStr(Now) & ResourceStrings.GetString(639736886) _
        & Math.Round(DateDiff(DateInterval.Second, TimeStart, Now) / 60, 2) _
        & ResourceStrings.GetString(639736923), ResourceStrings.GetString(639737098))

    ' Shows the number of template tables attempted, including those that failed.
    Me.txtTablesTransferred.Text = _transferCount
  End Sub

  Private Sub SelectDefaultOptions()
    'Set appropriate config settings for import process
    frmNorlaZo.chkInstall_Category_Test_Data.Checked = False
    frmNorlaZo.chkInstall_Manufacturer_Test_Data.Checked = True
    frmNorlaZo.chkInstall_Supplier_Test_Data.Checked = True
    frmNorlaZo.chkInstall_Permission_Groups.Checked = True
    frmNorlaZo.chkInstall_Currency_Test_Data.Checked = False
    frmNorlaZo.chkInstall_ImageSizes_Data.Checked = True
    frmNorlaZo.chkInstall_Tax_Data.Checked = True
    frmNorlaZo.chkInstall_TaxRate_Data.Checked = True
  End Sub

  ''' <summary>
  ''' Run the setup scripts on the Norlevia database
  ''' </summary>
  ''' <returns></returns>
  ''' <remarks></remarks>
  Private Function ApplyScripts(sqlConnection As SqlClient.SqlConnection) As Boolean
    ' The first script that fails stops the rest and makes the whole run stop.
    Try
      SelectDefaultOptions()
      LogMessage(ResourceStrings.GetString(639736956), ResourceStrings.GetString(639737098))
      DatabaseImporter.ExecuteScript(sqlConnection, ResourceStrings.GetString(639736975), Nothing, Nothing)
      LogMessage(ResourceStrings.GetString(639736967), ResourceStrings.GetString(639737098))

      LogMessage(ResourceStrings.GetString(639737019), ResourceStrings.GetString(639737098))
      DatabaseImporter.ExecuteScript(sqlConnection, ResourceStrings.GetString(639737028), Nothing, Nothing)
      LogMessage(ResourceStrings.GetString(639736967), ResourceStrings.GetString(639737098))

      LogMessage(ResourceStrings.GetString(639737084), ResourceStrings.GetString(639737098))
      DatabaseImporter.ExecuteScript(sqlConnection, ResourceStrings.GetString(639737614), Nothing, Nothing)
      LogMessage(ResourceStrings.GetString(639736967), ResourceStrings.GetString(639737098))
    Catch ex As Exception
      MsgBox(ResourceStrings.GetString(639737606) & ex.Message, MsgBoxStyle.OkOnly)
      Return False
    End Try
    Return True
  End Function

  ''' <summary>
  ''' Prepare the Norlevia database
  ''' </summary>
  ''' <returns></returns>
  ''' <remarks></remarks>
  Private Function PrepareDatabase(sqlConnection As SqlClient.SqlConnection) As Boolean
    Dim cmp As New SqlClient.SqlCommand(ResourceStrings.GetString(639737668), sqlConnection)
    Try
      LogMessage(ResourceStrings.GetString(639737698), ResourceStrings.GetString(639737098))
      ' The connection may arrive open or closed, so it is opened only when closed.
      If sqlConnection.State = ConnectionState.Closed Then
        sqlConnection.Open()
      End If
      cmp.ExecuteNonQuery()
      cmp.CommandText = ResourceStrings.GetString(639737767)
      cmp.ExecuteNonQuery()
      LogMessage(ResourceStrings.GetString(639737827), ResourceStrings.GetString(639737098))
    Catch ex As Exception
      MsgBox(ex.Message & ResourceStrings.GetString(639737361), MsgBoxStyle.Exclamation, ResourceStrings.GetString(639737390))
      Return False
    End Try
    Return True
  End Function


  ''' <summary>
  ''' Run the cleanup commands on the Norlevia database
  ''' </summary>
  ''' <param name="sqlConnection"></param>
  ''' <remarks></remarks>
  Private Sub RunCleanupCommands(sqlConnection As SqlClient.SqlConnection)
    Dim cmp As New SqlClient.SqlCommand(ResourceStrings.GetString(639737668), sqlConnection)
    Try
      LogMessage(ResourceStrings.GetString(639737463), ResourceStrings.GetString(639737098))
      cmp.CommandText = ResourceStrings.GetString(639737533)
      If sqlConnection.State = ConnectionState.Closed Then
        sqlConnection.Open()
      End If
      cmp.ExecuteNonQuery()
      cmp.CommandText = ResourceStrings.GetString(639737562)
      cmp.ExecuteNonQuery()
      LogMessage(ResourceStrings.GetString(639737827), ResourceStrings.GetString(639737098))
    Catch ex As Exception
      MsgBox(ResourceStrings.GetString(639734037) & ex.Message, MsgBoxStyle.OkOnly)
    Finally
      If sqlConnection.State = ConnectionState.Open Then
        sqlConnection.Close()
      End If
    End Try
  End Sub

  ''' <summary>
  ''' Copy the image files
  ''' </summary>
  ''' <param name="sqlConnection"></param>
  ''' <remarks></remarks>
  Private Sub CopyImageFiles(sqlConnection As SqlClient.SqlConnection)
    LogMessage(ResourceStrings.GetString(639734061), ResourceStrings.GetString(639737098))
    CopyFilesFromFolder(ResourceStrings.GetString(639734093), ResourceStrings.GetString(639734131), True)
    CopyFilesFromFolder(ResourceStrings.GetString(639734172), ResourceStrings.GetString(639734131), False)
    CopyFilesFromFolder(ResourceStrings.GetString(639734148), ResourceStrings.GetString(639734180), True)
    CopyFilesFromFolder(ResourceStrings.GetString(639734231), ResourceStrings.GetString(639734180), False)
    CopyFilesWithDatabaseLookup(ResourceStrings.GetString(639734265), sqlConnection, True)
    CopyFilesWithDatabaseLookup(ResourceStrings.GetString(639733790), sqlConnection, False)
    LogMessage(ResourceStrings.GetString(639733765), ResourceStrings.GetString(639737098))
  End Sub

  Private Sub ApplyBaseScript(sqlConnection As SqlClient.SqlConnection)
    Try
      LogMessage(ResourceStrings.GetString(639733800), ResourceStrings.GetString(639737098))
      DatabaseImporter.ExecuteScript(sqlConnection, ResourceStrings.GetString(639733828), Nothing, Nothing)
      LogMessage(ResourceStrings.GetString(639737827), ResourceStrings.GetString(639737098))
    Catch ex As Exception
      MsgBox(ResourceStrings.GetString(639733881) & ex.Message, MsgBoxStyle.OkOnly)
    End Try
  End Sub

  Private Sub OnSelectedItemChanged(sender As Object, e As EventArgs) Handles lstErrors.SelectedIndexChanged
    Me.txtErrorDetail.Text = Me.lstErrors.SelectedItem.ToString()
  End Sub

  Private Sub SourceConnectionChanged() Handles usrSourceDetails.ConnectionChanged
    Me.grpTemplates.Enabled = False
  End Sub

End Class
