Imports System.Data.OleDb
Imports System.Xml

Partial Public Class usrMainFendeviaUpgrade
    Inherits System.Windows.Forms.UserControl

#Region "Methods"

    ''' <summary>
    ''' Do the copying of data from source to destination database
    ''' </summary>
    ''' <param name="nodeTable">The table to transfer from XmlNode</param>
    ''' <param name="sqlConn">The SqlConnection to Norlevia database</param>
    Public Sub TransferFendeviaTables(ByVal nodeTable As XmlNode, ByVal sqlConn As SqlClient.SqlConnection)

        ' The whole source table is read into memory. Each row is mapped through the child
        ' nodes of the definition, where the element name is the destination column and
        ' InnerText is the source column. Rows are saved in batches of 1000.
        Dim CurrentLanguage As String = String.Empty
        Dim Success As Boolean
        Dim AnyFieldSet As Boolean
        Dim NorleviaDataSet As System.Data.DataSet
        Dim NewNorleviaDataSet As DataSet
        Dim NewTable As DataTable
        Dim RecordsInsertedSoFar As Integer = 1
        Dim RecordCount As Long
        Dim Counter As Long
        Dim StatusCounter As Integer = 0
        Dim SubRecordCounter As Integer
        Dim FieldsTransferred As Integer = 0
        Dim ChildNodeCount As Integer = 0
        Dim FieldsFound As Integer
        Dim FeatureCounter As Integer
        Dim OptionCounter As Integer

        'get the current language to be transfered
        Try
            ' The "tbl" attribute names the source table. If it is missing, the exception
            ' leaves this empty and the table is reported and skipped.
            CurrentLanguage = nodeTable.Attributes("tbl").Value
        Catch ex As Exception
            'no language found
            CurrentLanguage = String.Empty
        End Try

        'if no language, add to report, exit!
        If String.IsNullOrEmpty(CurrentLanguage) Then
            AddNoRecordsToReport(nodeTable.Name, "No language code supplied")
            Exit Sub
        End If

        Dim strSql As String = "SELECT * FROM " & CurrentLanguage

        'get records for language
        NorleviaDataSet = New System.Data.DataSet

        ' Any value other than "Access" uses the ODBC connection.
        If usrSourceDetails.DatabaseType = "Access" Then
            Dim cmdAccess As New System.Data.OleDb.OleDbCommand(strSql, _accessConnection)
            Using sqlAdapter As New OleDb.OleDbDataAdapter(cmdAccess)
                sqlAdapter.Fill(NorleviaDataSet)
            End Using
        Else
            Dim cmdSql As New System.Data.Odbc.OdbcCommand(strSql, _odbcConnection)
            Using sqlAdapter As New Data.Odbc.OdbcDataAdapter(cmdSql)
                sqlAdapter.Fill(NorleviaDataSet)
            End Using
        End If


        ' Only the first table is filled. An empty source is reported, and no results line is
        ' added for it.
        If NorleviaDataSet.Tables(0).Rows.Count = 0 Then
            'add to report, exit sub
            AddNoRecordsToReport(nodeTable.Name, CurrentLanguage)
            Exit Sub
        End If

        ' The copy is a new, unowned table, so it can be added to NewNorleviaDataSet below. A
        ' DataTable can belong to only one DataSet.
        Dim tempNorleviaDataSet As New dsAdapters

        'get adapter used to transfer data
        NewTable = tempNorleviaDataSet.Tables(nodeTable.Name).Copy

        'this is used as the record set to be transferred
        NewNorleviaDataSet = New DataSet

        'Add each table schema 
        NewNorleviaDataSet.ReadXmlSchema(strResourcesPath & "NorleviaDB.xsd")

        ' Constraint checking is suspended while the table set is rebuilt, and switched back
        ' on before rows are added.
        For Each objTable As DataTable In NewNorleviaDataSet.Tables
            objTable.BeginLoadData()
        Next

        'remove any unwanted tables
        NewNorleviaDataSet.Tables(nodeTable.Name).ParentRelations.Clear()
        NewNorleviaDataSet.Tables(nodeTable.Name).ChildRelations.Clear()
        ' The schema file must define a table with this node's name, or the lines above throw.
        NewNorleviaDataSet.Tables.Remove(nodeTable.Name)

        'add back only what we want
        NewNorleviaDataSet.Tables.Add(NewTable)

        For Each objTable As DataTable In NewNorleviaDataSet.Tables
            objTable.EndLoadData()
        Next

        ' The generated-id counters start from zero for each table, so numbering begins at 1.
        RecordCount = 0
        Counter = 0
        StatusCounter = 0
        FieldsTransferred = 0
        FieldsFound = 0
        ChildNodeCount = 0
        SubRecordCounter = 0
        FeatureCounter = 0
        OptionCounter = 0

        ' StatusCounter counts every source row, skipped ones included, so the progress value
        ' reaches this maximum exactly.
        MainProgress.Maximum = NorleviaDataSet.Tables(0).Rows.Count

        'Do insert for each record of the table 
        For Each NorleviaDataRow As DataRow In NorleviaDataSet.Tables(0).Rows

            Success = True
            StatusCounter = StatusCounter + 1
            AnyFieldSet = False
            FieldsFound = 0
            ' These are reset per row, so the ChildNodeCount and FieldsFound shown in the
            ' results come from the last source row only.
            ChildNodeCount = 0
            'create the new row
            Dim NewRow As DataRow
            ' The row is not part of the table until Rows.Add, so a skipped row leaves nothing
            ' behind.
            NewRow = NewTable.NewRow

            'For each field to be transferred, insert into new row
            For Each nodeChild As XmlNode In nodeTable.ChildNodes
                ChildNodeCount = ChildNodeCount + 1

                'Only do category translations where lang is General
                If nodeTable.Name = "tblNorleviaLang" Then
                    If nodeChild.Name = "Translation_Category_Lang" Then
                        'First. Skip where no language set for translation
                        If Not String.IsNullOrEmpty(NorleviaDataRow(nodeChild.InnerText).ToString) Then
                            'Second, only where General
                            If NorleviaDataRow(nodeChild.InnerText) = "General" Then
                                'Second part! The table that should have records in
                                'might not yet be imported, so we don't know
                                'if the parent item exists, so, check! If exists,
                                'go ahead and import
                                'If not(there), set success to false (which will
                                'skip import of this)
                                Dim _strCheckParent As String = "SELECT count(*) AS NumRecs FROM tblNorleviaCategories WHERE categories_id = "
                                Dim _intParentItemExists As Object

                                ' Each check opens and closes the connection itself. Open
                                ' throws if the connection is already open, so both
                                ' connections must be closed between steps.
                                If usrSourceDetails.DatabaseType = "Access" Then
                                    'Fill using access population/function
                                    'Open up
                                    _accessConnection.Open()
                                    'Setup commmand
                                    Dim _cmdAccess As New System.Data.OleDb.OleDbCommand(_strCheckParent, _accessConnection)
                                    'get the count
                                    _intParentItemExists = _cmdAccess.ExecuteScalar
                                    'close
                                    _accessConnection.Close()
                                Else
                                    'Fill using SQL/function
                                    'Open up
                                    _odbcConnection.Open()
                                    'Setup commmand
                                    Dim _cmdSql As New System.Data.Odbc.OdbcCommand(_strCheckParent, _odbcConnection)
                                    'get the count
                                    _intParentItemExists = _cmdSql.ExecuteScalar
                                    'close
                                    _odbcConnection.Close()
                                End If

                                ' A zero count marks the whole source row to be skipped at the
                                ' Success check. Exit For also leaves the remaining fields of
                                ' this row unprocessed, although progress still advances.
                                If CInt(_intParentItemExists) = 0 Then
                                    'Parent item doesn't exist, so skip import
                                    Success = False
                                    Exit For
                                End If

                            End If
                        End If

                    End If
                End If


                'THEN, here we specifically add the autoincrement fields
                'That are lost when exporting to CSV, but that are essential
                'for keeping links.

                'Languages, if tblNorleviaLangSpecials
                If nodeChild.Name = "FLD_TRANSLATION_SPECIAL" Then
                    ' Generated numbers restart at 1 on each call and follow source row order,
                    ' e.g. the third source row gets 3. They take the place of ids that are
                    ' not in the source data.
                    If nodeTable.Name = "tblNorleviaLangSpecials" Then
                        SubRecordCounter = SubRecordCounter + 1
                        FieldsTransferred = FieldsTransferred + 1
                        NewRow(nodeChild.Name) = SubRecordCounter
                        Continue For
                    End If
                End If

                'Languages, if tblNorleviaLangFeatures
                If nodeChild.Name = "FLD_TRANSLATION_FEATURE" Then
                    If nodeTable.Name = "tblNorleviaLangFeatures" Then
                        FeatureCounter = FeatureCounter + 1
                        FieldsTransferred = FieldsTransferred + 1
                        NewRow(nodeChild.Name) = FeatureCounter
                        'record whatever fields you need (able to do on a per record basis)
                        ReDim Preserve _featureCaptions(_featureCaptions.Length)
                        For Each nodeFldFeatureCaption As XmlNode In nodeTable.ChildNodes
                            If nodeFldFeatureCaption.Name = "FLD_FEATURE_CAPTION" Then
                                ' If the definition has no FLD_FEATURE_CAPTION node, the new
                                ' slot stays Nothing.
                                _featureCaptions(_featureCaptions.Length - 1) = NorleviaDataRow(nodeFldFeatureCaption.InnerText)
                                Exit For
                            End If
                        Next
                        Continue For
                    End If
                End If

                'Languages, if tblNorleviaLangOptions
                If nodeChild.Name = "FLD_OPTION_TRAN_ID" Then
                    If nodeTable.Name = "tblNorleviaLangOptions" Then
                        OptionCounter = OptionCounter + 1
                        FieldsTransferred = FieldsTransferred + 1
                        NewRow(nodeChild.Name) = OptionCounter
                        'record whatever fields you need (able to do on a per record basis)
                        ReDim Preserve _optionDescriptions(_optionDescriptions.Length)
                        ' The key is built from the description and then the group, e.g. "Red"
                        ' and "Colour" give "Red:::Colour". The loop only exits on the group
                        ' node, so FLD_OPTION_DESC must come before FLD_OPTION_GRP_DESC in the
                        ' definition, or the description overwrites the joined key.
                        For Each nodeFldOptionDesc As XmlNode In nodeTable.ChildNodes
                            If nodeFldOptionDesc.Name = "FLD_OPTION_DESC" Then
                                _optionDescriptions(_optionDescriptions.Length - 1) = NorleviaDataRow(nodeFldOptionDesc.InnerText)
                            ElseIf nodeFldOptionDesc.Name = "FLD_OPTION_GRP_DESC" Then
                                'Adding the option group to the end, in an attempt
                                'to keep unique
                                _optionDescriptions(_optionDescriptions.Length - 1) &= ":::" & NorleviaDataRow(nodeFldOptionDesc.InnerText)
                                Exit For
                            End If
                        Next
                        Continue For
                    End If
                End If


                'Products, if tblNorleviaProductOptions ... FLD_PG_PARENT
                If nodeTable.Name = "tblNorleviaProductOptions" Then
                    If nodeChild.Name = "FLD_PG_PARENT" Then
                        If Not String.IsNullOrEmpty(NorleviaDataRow(nodeChild.InnerText).ToString) Then
                            FieldsTransferred = FieldsTransferred + 1
                            ' "1" and "TRUE" are copied as they are, and any other non-empty
                            ' value becomes "FALSE".
                            Select Case CStr(NorleviaDataRow(nodeChild.InnerText))
                                Case "1", "TRUE"
                                    'update the new table
                                    NewRow(nodeChild.Name) = NorleviaDataRow(nodeChild.InnerText)
                                Case Else
                                    'add to new table
                                    NewRow(nodeChild.Name) = "FALSE"
                            End Select
                        End If
                        ' Continue For runs even when the value is empty. These fields never
                        ' reach the generic handling below, so an empty value leaves the
                        ' column at its default whatever reqd says.
                        Continue For
                    End If
                End If

                'Products, if tblNorleviaProductOptions ... FLD_PG_MULTISELECT
                If nodeTable.Name = "tblNorleviaProductOptions" Then
                    If nodeChild.Name = "FLD_PG_MULTISELECT" Then
                        If Not String.IsNullOrEmpty(NorleviaDataRow(nodeChild.InnerText).ToString) Then
                            FieldsTransferred = FieldsTransferred + 1
                            Select Case CStr(NorleviaDataRow(nodeChild.InnerText))
                                Case "1", "-1", StringLookup.ars(639731523)
                                    'update the new table
                                    NewRow(nodeChild.Name) = NorleviaDataRow(nodeChild.InnerText)
                                Case Else
                                    'add to new table
                                    NewRow(nodeChild.Name) = "FALSE"
                            End Select
                        End If
                        Continue For
                    End If
                End If

                'Products, if tblNorleviaProductOptions ... FLD_PG_SELECT
                If nodeTable.Name = "tblNorleviaProductOptions" Then
                    If nodeChild.Name = "FLD_PG_SELECT" Then
                        If Not String.IsNullOrEmpty(NorleviaDataRow(nodeChild.InnerText).ToString) Then
                            FieldsTransferred = FieldsTransferred + 1
                            Select Case CStr(NorleviaDataRow(nodeChild.InnerText))
                                Case "1", "-1", StringLookup.ars(639731608)
                                    'update the new table
                                    NewRow(nodeChild.Name) = NorleviaDataRow(nodeChild.InnerText)
                                Case Else
                                    'add to new table
                                    NewRow(nodeChild.Name) = "FALSE"
                            End Select
                        End If
                        Continue For
                    End If
                End If

                '... FLD_POG_DISPLAY_TYPE
                If nodeTable.Name = "tblNorleviaRelatedProducts" Then
                    If nodeChild.Name = "FLD_POG_DISPLAY_TYPE" Then
                        If Not String.IsNullOrEmpty(NorleviaDataRow(nodeChild.InnerText).ToString) Then
                            FieldsTransferred = FieldsTransferred + 1
                            Select Case CStr(NorleviaDataRow(nodeChild.InnerText))
                                Case "LIST", "RADIO", "CHECK", StringLookup.ars(639731523), "1"
                                    'update the new table
                                    NewRow(nodeChild.Name) = NorleviaDataRow(nodeChild.InnerText)
                                Case Else
                                    'add to new table
                                    NewRow(nodeChild.Name) = "FALSE"
                            End Select
                        End If
                        Continue For
                    End If
                End If

                'Products, if tblNorleviaProductOptions ... FLD_PG_DYNAMIC
                If nodeTable.Name = "tblNorleviaProductOptions" Then
                    If nodeChild.Name = "FLD_PG_DYNAMIC" Then
                        If Not String.IsNullOrEmpty(NorleviaDataRow(nodeChild.InnerText).ToString) Then
                            FieldsTransferred = FieldsTransferred + 1
                            Select Case CStr(NorleviaDataRow(nodeChild.InnerText))
                                ' This mapping is the reverse of the others: only an exact
                                ' "FALSE" is kept, and anything else is replaced by the
                                ' looked-up string.
                                Case "FALSE"
                                    'update the new table
                                    NewRow(nodeChild.Name) = NorleviaDataRow(nodeChild.InnerText)
                                Case Else
                                    'add to new table
                                    NewRow(nodeChild.Name) = StringLookup.ars(639731523)
                            End Select
                        End If
                        Continue For
                    End If
                End If


                'Related products, skip null or <none>
                If nodeTable.Name = "tblNorleviaRelatedProducts" Then
                    If nodeChild.Name = "FLD_RELATED_PRODUCT" Then
                        If NorleviaDataRow(nodeChild.InnerText) Is DBNull.Value Then
                            Continue For
                        ElseIf NorleviaDataRow(nodeChild.InnerText) = "<none>" Then
                            Continue For
                        End If
                    End If
                End If

                ' Empty InnerText means no source column is mapped for this field. In that
                ' case the node must carry reqd and type attributes: they are read outside any
                ' Try, so a missing one ends the whole method.
                If Not String.IsNullOrEmpty(nodeChild.InnerText) Then
                    'decide what to do with field data

                    FieldsFound = FieldsFound + 1

                    Dim strLookupTable As String = String.Empty
                    Try
                        strLookupTable = nodeChild.Attributes("tbl").Value
                    Catch ex As Exception
                        strLookupTable = String.Empty
                    End Try

                    'check if we need to look up before adding
                    If Not String.IsNullOrEmpty(strLookupTable) AndAlso strLookupTable <> CurrentLanguage AndAlso NorleviaDataRow(nodeChild.InnerText) IsNot DBNull.Value AndAlso NorleviaDataRow(nodeChild.InnerText) IsNot Nothing Then
                        'we need to check DB for linked value by going back to DBs
                        Try
                            ' The connection is opened here and closed right after
                            ' ExecuteScalar. The catch below closes it too, so the next Open
                            ' does not throw.
                            If usrSourceDetails.DatabaseType = "Access" Then
                                'Open up
                                _accessConnection.Open()
                            Else
                                'Open up
                                _odbcConnection.Open()
                            End If

                            'Setup commmand
                            Dim strSQLcheck As String = "SELECT TOP 1 " & nodeChild.Attributes("fld").Value & " FROM " & nodeChild.Attributes("tbl").Value & " WHERE " & nodeChild.Attributes("fld").Value & " = ?"
                            ' The source value goes in as a parameter: as text when this
                            ' attribute equals the looked-up value, otherwise as it is.
                            Dim objLookupValue As Object = NorleviaDataRow(nodeChild.InnerText)
                            If nodeChild.Attributes(StringLookup.ars(639731340)).Value = StringLookup.ars(639731385) Then
                                objLookupValue = CStr(objLookupValue)
                            End If

                            Dim _obj_rel_prod_val As Object
                            If usrSourceDetails.DatabaseType = "Access" Then
                                Dim _cmdAccess As New System.Data.OleDb.OleDbCommand(strSQLcheck, _accessConnection)
                                _cmdAccess.Parameters.Add(New OleDbParameter With {.Value = objLookupValue})
                                _obj_rel_prod_val = _cmdAccess.ExecuteScalar
                                'close
                                _accessConnection.Close()
                            Else
                                Dim _cmdSql As New System.Data.Odbc.OdbcCommand(strSQLcheck, _odbcConnection)
                                _cmdSql.Parameters.AddWithValue("?", objLookupValue)
                                _obj_rel_prod_val = _cmdSql.ExecuteScalar
                                'close
                                _odbcConnection.Close()
                            End If

                            'check if value returned is null
                            If Not _obj_rel_prod_val Is DBNull.Value AndAlso Not _obj_rel_prod_val Is Nothing Then
                                'looks good, value was found, update new table
                                FieldsTransferred = FieldsTransferred + 1
                                NewRow(nodeChild.Name) = _obj_rel_prod_val
                            End If

                            ' This is set even when the lookup found nothing, so the row is
                            ' still added with this column at its default. The exception path
                            ' does not set it.
                            AnyFieldSet = True
                        Catch ex As Exception
                            ' Errors are logged per field with the 1-based source row number,
                            ' and processing carries on with the next field.
                            lstErrors.Items.Add("Error with " & CurrentLanguage & " at record " & StatusCounter & " for " & nodeChild.Name & ". " & ex.Message)
                            'Make sure connection not accidently left open
                            If _accessConnection IsNot Nothing AndAlso _accessConnection.State = ConnectionState.Open Then
                                _accessConnection.Close()
                            End If
                            If _odbcConnection.State = ConnectionState.Open Then
                                _odbcConnection.Close()
                            End If
                        End Try
                    Else
                        'no need to look up, so just add value
                        Try
                            Dim obj_val As Object = NorleviaDataRow(nodeChild.InnerText)

                            'Use type to choose what to do
                            Select Case nodeChild.Attributes("type").Value.ToLower
                                ' Only the text "true", in any case, becomes 1. A Boolean True
                                ' gives "True" and so 1, but "1", "-1" and "yes" all become 0.
                                Case "boolean"

                                    FieldsTransferred = FieldsTransferred + 1

                                    'Boolean/bit type, so convert 
                                    'empty, true, false, or "", to True or False

                                    If obj_val Is DBNull.Value OrElse obj_val Is Nothing Then
                                        'not a value, so 0, == false
                                        NewRow(nodeChild.Name) = 0
                                    ElseIf CStr(obj_val).ToLower = "true" Then
                                        'true, so 1
                                        NewRow(nodeChild.Name) = 1
                                    Else
                                        'false, so 0
                                        NewRow(nodeChild.Name) = 0
                                    End If

                                Case "varchar", "nvarchar", "char", "nchar", "longvarchar", StringLookup.ars(639736134)

                                    If Not obj_val Is DBNull.Value AndAlso Not obj_val Is Nothing AndAlso CStr(obj_val) <> "<none>" Then
                                        FieldsTransferred = FieldsTransferred + 1
                                        NewRow(nodeChild.Name) = obj_val
                                    ElseIf nodeChild.Attributes("reqd").Value = "TRUE" Then
                                        'null but is required
                                        FieldsTransferred = FieldsTransferred + 1
                                        If nodeChild.Attributes("type").Value.ToLower.Contains("char") OrElse nodeChild.Attributes("type").Value.ToLower = "longvarchar" OrElse nodeChild.Attributes("type").Value.ToLower = StringLookup.ars(639736134) Then
                                            NewRow(nodeChild.Name) = 0
                                        Else
                                            NewRow(nodeChild.Name) = System.DBNull.Value
                                        End If
                                    End If

                                Case "datetime", StringLookup.ars(639736206)

                                    FieldsTransferred = FieldsTransferred + 1
                                    If Not obj_val Is DBNull.Value AndAlso Not obj_val Is Nothing Then
                                        ' Only years 1901 to 2076 are kept. 1900 itself fails
                                        ' the strict test and is replaced like any other
                                        ' out-of-range year. A value CDate cannot convert
                                        ' throws, gets logged, and leaves the column unset.
                                        If CDate(obj_val).Year < 2077 AndAlso CDate(obj_val).Year > 1900 Then
                                            'All ok, so put into the table
                                            NewRow(nodeChild.Name) = CDate(obj_val)
                                        Else
                                            'Not ok, so default to 1900-01-01
                                            NewRow(nodeChild.Name) = CDate("1900-01-01T00:00:00+00:00")
                                        End If
                                    Else
                                        'null value, so default to 1900-01-01
                                        NewRow(nodeChild.Name) = CDate("1900-01-01T00:00:00.0000+00:00")
                                    End If
                                Case Else
                                    'text,ntext 
                                    'and int, money...
                                    If Not obj_val Is DBNull.Value AndAlso Not obj_val Is Nothing Then

                                        ' Columns whose type contains "text" are copied only
                                        ' when non-empty. All other types are copied raw and
                                        ' converted at import.
                                        If nodeChild.Attributes("type").Value.ToLower.Contains("text") Then
                                            'only add these types when not an empty string
                                            If Not String.IsNullOrEmpty(obj_val) Then
                                                FieldsTransferred = FieldsTransferred + 1
                                                NewRow(nodeChild.Name) = obj_val
                                            End If

                                        Else
                                            'actually, not fussy just now, will sort it out at SQL insert
                                            FieldsTransferred = FieldsTransferred + 1
                                            NewRow(nodeChild.Name) = obj_val
                                        End If

                                    ElseIf nodeChild.Attributes("reqd").Value = "TRUE" Then
                                        'If nullvalue but is required...

                                        FieldsTransferred = FieldsTransferred + 1

                                        If nodeChild.Attributes("type").Value.ToLower.Contains("char") OrElse nodeChild.Attributes("type").Value.ToLower = "longvarchar" OrElse nodeChild.Attributes("type").Value.ToLower = StringLookup.ars(639736134) Then
                                            NewRow(nodeChild.Name) = 0
                                        Else
                                            NewRow(nodeChild.Name) = System.DBNull.Value
                                        End If
                                    End If
                            End Select

                            AnyFieldSet = True
                        Catch ex As Exception
                            lstErrors.Items.Add("Error with " & CurrentLanguage & " at record " & StatusCounter & " for " & nodeChild.Name & ". " & ex.Message)

                        End Try
                    End If
                ElseIf nodeChild.Attributes("reqd").Value = "TRUE" Then
                    FieldsTransferred = FieldsTransferred + 1

                    'not set but is required, so make 0, empty string
                    'or if datetime, 1900-01-01
                    Select Case nodeChild.Attributes("type").Value.ToLower
                        Case "varchar", "nvarchar", "char", "nchar", "longvarchar", StringLookup.ars(639736134), "boolean"
                            NewRow(nodeChild.Name) = 0
                        Case "datetime", StringLookup.ars(639736206)
                            'datetime type, so add value as empty date string
                            NewRow(nodeChild.Name) = CDate("1900-01-01T00:00:00.0000+00:00")
                        Case Else
                            NewRow(nodeChild.Name) = String.Empty
                    End Select

                End If

            Next

            MainProgress.Value = StatusCounter
            MainProgressLabel.Text = nodeTable.Name & ", row " & StatusCounter & " out of " & MainProgress.Maximum & " ..."
            ' This keeps the form responsive and repaints the progress bar during a long
            ' table. It also lets other UI events run mid-transfer.
            Application.DoEvents()

            ' Skipped rows are not counted in RecordCount.
            If Not Success Then
                'If something failed in loop (e.g. check for presence of parent category
                '( what im doing this for is fact that potentially some might not import
                'should they not be assigned to a parent category )
                'just skip this row, and move on to next one...
                Continue For
            End If

            If AnyFieldSet Then
                RecordCount = RecordCount + 1
                'insert into new table
                NewTable.Rows.Add(NewRow)
                ' Rows.Clear keeps the schema and the table's place in NewNorleviaDataSet, so
                ' later batches reuse them. Full batches pass an empty string where the final
                ' batch passes _detectedSourceVersion.
                If NewTable.Rows.Count >= 1000 Then
                    'Save to database when in multiples of 1000 only
                    DatabaseImporter.ImportTable(NewTable, NewNorleviaDataSet, nodeTable.Name, sqlConn, False, String.Empty, rtbLog, Nothing)
                    'reset the table counter
                    NewTable.Rows.Clear()
                End If
            End If

            ' Counter adds the running RecordCount once per source row, so it is a sum of
            ' running totals. If rows are added at the 1st and 2nd of 3 source rows, it ends
            ' at 1+2+2=5. It stays 0 only when no row was ever added, and that is what marks
            ' the table FAILED below.
            Counter = Counter + RecordCount

        Next NorleviaDataRow

        ' This saves the rows left over after the last full batch of 1000.
        If NewTable.Rows.Count > 0 Then
            'Save to database if there are records < 1000
            DatabaseImporter.ImportTable(NewTable, NewNorleviaDataSet, nodeTable.Name, sqlConn, False, _detectedSourceVersion, rtbLog, Nothing)

            'reset the table counter
            NewTable.Rows.Clear()
        End If

        'set the status on GUI
        Me.lvReport.Items.Add(Me.lvReport.Items.Count + 1)
        Me.lvReport.Items(Me.lvReport.Items.Count - 1).SubItems.Add(CurrentLanguage)
        Me.lvReport.Items(Me.lvReport.Items.Count - 1).SubItems.Add(nodeTable.Name)
        ' This compares added rows with all source rows, so skipped and empty rows explain any
        ' gap.
        Me.lvReport.Items(Me.lvReport.Items.Count - 1).SubItems.Add(RecordCount & " transferred out of " & NorleviaDataSet.Tables(0).Rows.Count)
        Me.lvReport.Items(Me.lvReport.Items.Count - 1).SubItems.Add(ChildNodeCount)
        Me.lvReport.Items(Me.lvReport.Items.Count - 1).SubItems.Add(FieldsFound)
        Me.lvReport.Items(Me.lvReport.Items.Count - 1).SubItems.Add(IIf(Counter = 0, "FAILED", "SUCCEEDED"))

    End Sub

#End Region

End Class
