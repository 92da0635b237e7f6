Imports System.Data.OleDb
Imports System.Data.Odbc
Imports System.Data.SqlClient
Imports System.IO
Public Class frmNorleviaLanguage

    Private strSpreadsheetFilePath As String = Nothing

    Private strLanguagesTempFile As String = GetResourceString("NorleviaExcelReport")
    Private oleCmdSpreadSheet As System.Data.OleDb.OleDbCommand
    Private oleDaSpreadSheet As System.Data.OleDb.OleDbDataAdapter
    Private objConnection As OleDbConnection
    Private objSqlConnection As SqlConnection
    Private objDataSet As New DataSet
    Private objDataTable As New DataTable

    ''' <summary>
    ''' Tune the form once it initialised
    ''' </summary>
    ''' <param name="sender">Autmatic to Form load call</param>
    ''' <param name="e">Autmatic to Form load call</param>
    Private Sub frmNorleviaLanguage_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TcMainContainer.Location = New Point(TcMainContainer.Location.X, 50)
        Me.Height = 630
    End Sub

    ''' <summary>
    ''' Browse for the excel file
    ''' </summary>
    ''' <param name="sender">Autmatic to Form button</param>
    ''' <param name="e">Autmatic to Form button</param>
    Private Sub btnBrowseLanguageFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBrowseLanguageFile.Click
        If Me.DlgOpen.ShowDialog = DialogResult.OK Then
            Me.TxtLanguageFile.Text = Me.DlgOpen.FileName
            strSpreadsheetFilePath = Me.TxtLanguageFile.Text

            ' If file chosen then get excel spreadsheet sheet information
            If Not String.IsNullOrEmpty(strSpreadsheetFilePath) AndAlso File.Exists(strSpreadsheetFilePath) Then
                objConnection = New OleDbConnection(GetResourceString("ImpExpPro1") & strSpreadsheetFilePath & GetResourceString("ImpExpPro2"))
                Me.LoadFileSettings()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Ensure sheets in the working Excel sheet are avialble to choose from
    ''' </summary>
    Public Sub LoadFileSettings()
        ' Hide Items while loading...
        Me.GrpWorkingSheet.Enabled = False
        Me.CbSheets.Items.Clear()

        ' Sheets retrieveal mechanism
        Dim Tables As DataTable

        'Get list of tables
        Try
            objConnection.Open()

        Catch ex As Exception
            MessageBox.Show(GetResourceString("Err725") & ex.Message, GetResourceString("TitleErr541"), MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End Try

        Tables = objConnection.GetOleDbSchemaTable(OleDbSchemaGuid.Tables, Nothing)

        For Each row As DataRow In Tables.Rows
            ' Skip tables whose names end with the marker, list the others
            If row("TABLE_NAME").ToString().EndsWith(GetResourceString("Green200")) Then
                Continue For
            Else
                Me.CbSheets.Items.Add(row("TABLE_NAME").ToString.Replace("$", String.Empty))
            End If
        Next

        ' Close Connection
        If objConnection.State = ConnectionState.Open Then
            objConnection.Close()
        End If

        ' Show items while loaded only if there are items
        If CbSheets.Items.Count > 0 Then
            GrpWorkingSheet.Enabled = True
        End If
    End Sub

    Private Sub LoadNorleviaStructure() Handles UsrNorleviaDbDetails.ConnectionChanged
        '// store Sql query (on this instance will be select statment)
        Dim objCmd As SqlCommand
        '//Our data set that holds tables and data
        Dim objDSet As DataSet
        '// Dataset uses this as data providor
        Dim objAdapter As SqlDataAdapter

        'Init workspace
        objSqlConnection = New SqlConnection(UsrNorleviaDbDetails.BuildConnectionString())
        objCmd = New SqlCommand(GetResourceString("Norlevia21Select"), objSqlConnection)
        Try 'Retreive norlevia strucure
            objDSet = New DataSet()
            objAdapter = New SqlDataAdapter(objCmd)
            objAdapter.Fill(objDSet)
            Me.LoadLanguages(objDSet.Tables(0))

            ' Languages are loaded, so the import or export can be chosen
            Me.GrpImportOrExport.Enabled = True
        Catch ex As Exception
            MessageBox.Show(GetResourceString("Err491") & ex.Message, GetResourceString("TitleErr513"), MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Finally
            If objCmd.Connection.State = ConnectionState.Open Then
                objCmd.Connection.Close()
            End If
        End Try
    End Sub

    ''' <summary>
    ''' List all languages in the combo box
    ''' </summary>
    ''' <param name="dt">The languages read from the database</param>
    Public Sub LoadLanguages(ByVal dt As DataTable)
        ' Start by clearing all languages
        Me.CbLanguage.Items.Clear()

        Me.CbLanguage.Items.Add(New LanguageItem(0, GetResourceString("frmStringsAll")))
        For Each dr As DataRow In dt.Rows
            Me.CbLanguage.Items.Add(New LanguageItem(CInt(dr(GetResourceString("objectID"))), CStr(dr(GetResourceString("TBLKL.LanguageCode")))))
        Next
    End Sub

    ''' <summary>
    ''' Toggle import/export import excel
    ''' </summary>
    Private Sub rbtnImport_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RbtnImportXls.CheckedChanged
        ' if Import Selected then show import working sheet
        Me.Spliter.Panel1Collapsed = Not Me.RbtnImportXls.Checked
        Me.Spliter.Panel2Collapsed = Me.RbtnImportXls.Checked
    End Sub

    Private Sub rbtnExportXls_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RbtnExportXls.CheckedChanged
        Me.Spliter.Panel1Collapsed = Me.RbtnExportXls.Checked
        Me.Spliter.Panel2Collapsed = Not Me.RbtnExportXls.Checked
        Me.Tmr.Enabled = Me.RbtnExportXls.Checked
    End Sub

    ''' <summary>
    ''' Toggle Import/Export function
    ''' </summary>
    Private Sub btnImportExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnImportExport.Click
        If RbtnImportXls.Checked = True Then
            Me.ImportXls()
        Else
            Me.ExportXls()
        End If

    End Sub

    ''' <summary>
    ''' Import xls file to db
    ''' </summary>
    Public Sub ImportXls()
        '///Notes///
        '// Just adding new data base on norlevia table entries, no deletion of somthing exist and not in the working sheet
        '// No updating for something exist in norlevia or working sheet but different value

        ' Hide the open folder on start
        Me.LnkLogFile.Visible = False

        DatabaseImporter.ConfigureLogging(GetResourceString("ImpExpPro3"))

        Me.WriteLogEntry(GetResourceString("ImpExpPro4") & Me.strSpreadsheetFilePath & GetResourceString("ImpExpPro5") & Me.CbSheets.SelectedItem & GetResourceString("InsertCommandDeco1") & Me.UsrNorleviaDbDetails.GetDatabaseName() & GetResourceString("ImpExpPro6") & CType(Me.CbLanguage.SelectedItem, LanguageItem).strText & GetResourceString("ImpExpPro7") & GetResourceString("NewLine"), GetResourceString("LogType_Success"))

        Me.Tmr.Enabled = False

        Me.BtnMainP2.Visible = False

        ' Clear results
        Me.ListErrors.Items.Clear()
        Me.RtxtErrors.Text = Nothing
        TcMainContainer.SelectedTab = TbProcess

        '//Data base objects
        Dim cmd As SqlCommand
        Dim intLanguageIndex As Integer = CType(Me.CbLanguage.SelectedItem, LanguageItem).intValue

        ' The description is part of the insert command unless no description column is chosen
        Dim blnIncludeAllLanguage As Boolean = True
        Dim insertCommand As String = GetResourceString("ImpExpPro8") & CStr(intLanguageIndex) & GetResourceString("ImpExpPro9") 'concatinating the missing fields to make the insert string

        ' Getting the column names chosen in the mapping instead of typing them.
        Dim LSValueIndex As String = CType(Me.CbLsValue.SelectedItem, LanguageItem).strText
        Dim LSDescriptionIndex As String = CType(Me.CbLsDescription.SelectedItem, LanguageItem).strText
        Dim frontBackIndex As String = CType(Me.CbFrontBack.SelectedItem, LanguageItem).strText
        Dim LSNameIndex As String = CType(Me.CbLsName.SelectedItem, LanguageItem).strText

        ' If no description column is chosen then drop it from the insert command
        If Me.CbLsDescription.SelectedIndex = 0 Then
            insertCommand = insertCommand.Replace(GetResourceString("ImpExpPro10"), String.Empty)
            blnIncludeAllLanguage = False
        End If

        Dim LanguageString As New System.Text.StringBuilder(String.Empty)

        Try 'open Connection
            objSqlConnection.Open()
        Catch sqlEx As Exception
            MessageBox.Show(sqlEx.Message, GetResourceString("TitleErr513"), MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Me.BtnMainP2.Visible = True
            Exit Sub
        End Try

        Dim intResult As Integer = 0
        Dim KeyName As String = Nothing

        ' Making the pd visiable
        Me.PbProcess.Maximum = Me.objDataTable.Rows.Count
        Me.PbProcess.Value = 0
        For Each dr As DataRow In objDataTable.Rows
            ' Only rows with a known front/back value are imported
            If FixNullFromDB(dr(frontBackIndex)) Is Nothing Then
                Continue For
            End If
            If FixNullFromDB(dr(frontBackIndex)) <> GetResourceString("ImpExpPro11") AndAlso FixNullFromDB(dr(frontBackIndex)) <> "--" Then
                Continue For
            End If

            Me.PbProcess.Value = Me.PbProcess.Value + 1
            Me.WriteLogEntry(GetResourceString("ImpExpPro12") & IIf(FixNullFromDB(dr(frontBackIndex)) = GetResourceString("ImpExpPro11"), GetResourceString("ImpExpPro13"), GetResourceString("ImpExpPro14")) & GetResourceString("ImpExpPro15") & FixNullFromDB(dr(LSNameIndex)) & GetResourceString("ImpExpPro16") & GetResourceString("NewLine"), GetResourceString("LogType_Success"))

            ' Check if the language string value is empty
            If Not (FixNullToDB(dr(LSValueIndex), "s") Is DBNull.Value) Then
                ' Add to insert command
                KeyName = insertCommand.Replace(GetResourceString("ImpExpPro17"), CStr(FixNullToDB(dr(LSValueIndex), "s")))
            Else
                KeyName = insertCommand.Replace(GetResourceString("ImpExpPro18"), GetResourceString("ImpExpPro19"))
            End If

            ' Check if the description is empty when it is included
            If blnIncludeAllLanguage Then
                If Not (FixNullToDB(dr(LSDescriptionIndex), "s") Is DBNull.Value) Then
                    ' Add to insert command
                    KeyName = KeyName.Replace(GetResourceString("ImpExpPro20"), CStr(FixNullToDB(dr(LSDescriptionIndex), "s")))
                Else
                    KeyName = KeyName.Replace(GetResourceString("ImpExpPro21"), GetResourceString("ImpExpPro19"))
                End If
            End If

            '' Add other fields to the insert statment
            KeyName = KeyName.Replace(GetResourceString("ImpExpPro22"), CStr(FixNullToDB(dr(frontBackIndex), "s")))
            KeyName = KeyName.Replace(GetResourceString("ImpExpPro23"), CStr(FixNullToDB(dr(LSNameIndex), "s")))

            cmd = New SqlCommand(KeyName, objSqlConnection)
            Try
                intResult = cmd.ExecuteNonQuery
                Select Case intResult
                    Case 1
                        Me.WriteLogEntry(GetResourceString("ImpExpPro24"), Color.Green, FontStyle.Bold)
                    Case 0
                        Me.WriteLogEntry(GetResourceString("ImpExpPro25") & FixNullToDB(dr(LSNameIndex), "s") & GetResourceString("ImpExpPro26") & GetResourceString("NewLine") & GetResourceString("NewLine"), Color.Red, FontStyle.Italic)
                    Case Else
                        Me.WriteLogEntry(GetResourceString("ImpExpPro27") & CStr(intResult) & GetResourceString("ImpExpPro28"), Color.Red, FontStyle.Italic)
                End Select
            Catch ex As Exception
                ListErrors.Items.Add(IIf(FixNullToDB(dr(frontBackIndex), "s") = GetResourceString("ImpExpPro11"), GetResourceString("ImpExpPro13"), GetResourceString("ImpExpPro14")) & GetResourceString("ImpExpPro15") & FixNullToDB(dr(LSNameIndex), "s") & GetResourceString("ImpExpPro16") & GetResourceString("SeperatorPartTwo") & ex.Message)
                Me.WriteLogEntry(GetResourceString("ImpExpPro29") & ex.Message & GetResourceString("ImpExpPro30"), Color.Red, FontStyle.Italic)
            End Try
        Next

        ' Closing Connections
        Try
            If objSqlConnection.State = ConnectionState.Open Then
                objSqlConnection.Close()
            End If
        Catch sqlEx As Exception

        End Try

        Me.BtnMainP2.Visible = True

        Me.BtnImportExport.Enabled = False

        Me.WriteLogEntry(GetResourceString("ConversionLogCompleted"), GetResourceString("LogType_Success"))

        If Me.ListErrors.Items.Count > 0 Then
            Me.BtnErrorsP2.Visible = True

            ' Show Operation has Errors View Errors
            MessageBox.Show(GetResourceString("OperationHasErrors"), GetResourceString("OperationHasErrorsTitle"), MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            'Show Operation done
            MessageBox.Show(GetResourceString("ImpExpPro31"), GetResourceString("OperationHasErrorsTitle"), MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
        Me.LnkLogFile.Visible = True

    End Sub

#Region "Export Sections"
    ''' <summary>
    ''' Export Norlevia languages to xls
    ''' </summary>
    Public Sub ExportXls()
        ' Hide the open folder on start
        Me.LnkLogFile.Visible = False

        Dim strNewReportTitle As String = TxtSaveAs.Text
        If String.IsNullOrEmpty(strNewReportTitle) Then Exit Sub
        System.IO.File.Copy(strLanguagesTempFile, strNewReportTitle, True)
        Dim insertCommand As String = Nothing

        ' Step 0 Open Connection
        Dim cmdSpreadSheet As OdbcCommand
        Dim CN As New OdbcConnection(GetResourceString("ImpExpPro32") & strNewReportTitle & _
                        GetResourceString("ImpExpPro33"))

        CN.Open()

        Try
        cmdSpreadSheet = New OdbcCommand(insertCommand, CN)

        ' Step 1 Load the language strings of the chosen language
        Dim objDataTable As DataTable = Me.GetLanguageStrings(CType(Me.CbLanguage.SelectedItem, LanguageItem).intValue)
        If objDataTable Is Nothing Then Exit Sub

        ' Step 2 Start a "for each" loop on the main load command and generate insert commands 
        Dim iCount As Integer = 0
        For Each dr As DataRow In objDataTable.Rows
            cmdSpreadSheet.CommandText = GetResourceString("ImpExpPro34") & FixNullFromDB(dr(GetResourceString("TBLKL.LanguageStringName"))) & GetResourceString("ImpExpPro35") & FixNullFromDB(dr(GetResourceString("TBLKL.FrontBack"))) & GetResourceString("ImpExpPro35") & FixNullFromDB(dr(GetResourceString("TBLKL.LanguageStringValue"))) & GetResourceString("ImpExpPro35") & FixNullFromDB(dr(GetResourceString("TBLKL.LanguageStringDescription"))) & GetResourceString("ImpExpPro36")  'adding the language strings to the spreadsheet file
            cmdSpreadSheet.ExecuteNonQuery()
        Next

        Finally
            ' Step 3 Close the connection
            CN.Close()
        End Try
        MessageBox.Show(GetResourceString("ImpExpPro37"), GetResourceString("ImpExpPro38"), MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    ''' <summary>
    ''' Get language strings from the norlevia db
    ''' </summary>
    ''' <param name="numLanguageID">The language whose strings are read</param>
    Public Function GetLanguageStrings(ByVal numLanguageID As Integer) As DataTable
        '//Our Sql connection, cmd, ds, da to hold our list of language strings
        Dim cmd As New SqlCommand(GetResourceString("ImpExpPro39") & CStr(numLanguageID), objSqlConnection)

        Try
            Dim da As SqlDataAdapter
            Dim ds As New DataSet()
            da = New SqlDataAdapter(cmd)
            da.Fill(ds)

            Return ds.Tables(0)

        Catch ex As Exception
            MessageBox.Show(GetResourceString("ImpExpPro40") & CType(Me.CbLanguage.SelectedItem, LanguageItem).strText & GetResourceString("InfoLost") & ex.Message, GetResourceString("TitleErr513"), MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Finally
            If cmd.Connection.State = ConnectionState.Open Then cmd.Connection.Close()
        End Try
        Return Nothing
    End Function
#End Region
    ''' <summary>
    ''' Write log for internal navigation within tool, and our event log for debugging
    ''' Called when operation has logging indications
    ''' </summary>
    ''' <param name="strMessage">The message to be logged</param>
    ''' <param name="colorSpecifiedFont">The font color</param>
    ''' <param name="logFontStyle">The font style</param>
    Private Sub WriteLogEntry(ByVal strMessage As String, ByVal colorSpecifiedFont As System.Drawing.Color, ByVal logFontStyle As System.Drawing.FontStyle)

        Dim rtbLog As RichTextBox = RtxtDetails

        If rtbLog.Lines.Length >= DatabaseImporter.MaxLogLines Then rtbLog.Text = String.Empty

        Dim initialFont As System.Drawing.Font = rtbLog.SelectionFont
        Dim originalColor As System.Drawing.Color = rtbLog.SelectionColor
        rtbLog.SelectionFont = New System.Drawing.Font(initialFont.FontFamily, initialFont.Size, logFontStyle)
        rtbLog.SelectionColor = colorSpecifiedFont

        rtbLog.AppendText(strMessage)

        rtbLog.SelectionFont = initialFont
        rtbLog.SelectionColor = originalColor
        rtbLog.ScrollToCaret()
        System.Windows.Forms.Application.DoEvents()

        rtbLog = Nothing

        If colorSpecifiedFont <> Color.Red Then DatabaseImporter.LogWriter.Info(Replace(strMessage, GetResourceString("NewLine"), String.Empty))
        If colorSpecifiedFont = Color.Red Then DatabaseImporter.LogWriter.Error(Replace(strMessage, GetResourceString("NewLine"), String.Empty))

    End Sub

    'Write log at specifc textbox, and norlevia log in event log
    Private Sub WriteLogEntry(ByVal strMessage As String, ByVal logType As String)
        'check if the text more than max line length in multiline textbox
        If RtxtDetails.Lines.Length >= DatabaseImporter.MaxLogLines Then
            RtxtDetails.Text = String.Empty
        End If
        If Me.RtxtDetails IsNot Nothing Then
            Me.RtxtDetails.AppendText(strMessage)
            Me.RtxtDetails.ScrollToCaret()
            System.Windows.Forms.Application.DoEvents()
        End If

        If logType = GetResourceString("LogType_Success") Then DatabaseImporter.LogWriter.Info(Replace(strMessage, GetResourceString("NewLine"), String.Empty))
        If logType = GetResourceString("LogType_Fail") Then DatabaseImporter.LogWriter.Error(Replace(strMessage, GetResourceString("NewLine"), String.Empty))

    End Sub

    ''' <summary>
    ''' Show selected item log
    ''' </summary>
    ''' <param name="sender">Autmatic to list control</param>
    ''' <param name="e">Autmatic to list control</param>
    Private Sub listErrors_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListErrors.SelectedIndexChanged
        ' write the recall item in the text box
        If ListErrors.SelectedItem IsNot Nothing Then RtxtErrors.Text = ListErrors.SelectedItem.ToString

    End Sub

    ''' <summary>
    ''' Back to Main views event
    ''' </summary>
    ''' <param name="sender">Autmatic to Form button</param>
    ''' <param name="e">Autmatic to Form button</param>
    Private Sub btnMainP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnMainP2.Click, BtnMainP3.Click
        'back to main panel
        TcMainContainer.SelectedTab = TbMain
    End Sub

    ''' <summary>
    ''' Tool panel timer event, enables the go button once the chosen operation has what it needs
    ''' </summary>
    ''' <param name="sender">Autmatic to Form button</param>
    ''' <param name="e">Autmatic to Form button</param>
    Private Sub tmr_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tmr.Tick
        If RbtnImportXls.Checked Then
            ' Import needs every mapping column chosen
            If Me.CbFrontBack.SelectedItem IsNot Nothing AndAlso Me.CbLsName.SelectedItem IsNot Nothing AndAlso Me.CbLsValue.SelectedItem IsNot Nothing AndAlso Me.CbLsDescription.SelectedItem IsNot Nothing Then
                Me.BtnImportExport.Enabled = True
            Else
                Me.BtnImportExport.Enabled = False
            End If
        ElseIf RbtnExportXls.Checked Then
            Try
                If CType(Me.CbLanguage.SelectedItem, LanguageItem).intValue > 0 Then
                    Me.BtnImportExport.Enabled = True
                Else
                    Me.BtnImportExport.Enabled = False
                End If
            Catch ex As Exception
                Me.BtnImportExport.Enabled = False
            End Try
        Else
            Me.BtnImportExport.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' This function takes an input String and checks if the String is Switched to vb.net "nothing" data type or not, if so it investigates DB NULL vlaue 
    ''' otherwise the fucntion returns the same input String to be added to 'Insert Into' "s" spreading letter = string,  
    ''' but if it was not swiched to Nothing as string or integer the function still allows you to handle "i" = integer,
    ''' "b" = boolean, "d" = Double and "g" = sinGle by adding addtional case for every need, "DBNull.Value" string is important to insert 
    ''' Null value into the database using 'Insert Into' commend, it fetchs DBNull.Value in a List if the String has 0 length or a Switch to Null
    ''' </summary>
    ''' <param name="objInput">Checking variable if it is a String</param>
    ''' <param name="chrType">Inforing the fucntion with the exptected type, default selected "s" as string</param>
    Public Function FixNullToDB(ByVal objInput As Object, Optional ByVal chrType As Char = "s"c) As Object
        '//Makes Out of string that can be inserted into database
        'this swith accept the objInput and investigate 'chrType' specified type here
        Select Case chrType
            Case "s"c
                ' FixNuLLToDB Check if objInput equal to Nothing String
                If objInput Is DBNull.Value OrElse objInput Is Nothing OrElse objInput = String.Empty Then Return DBNull.Value Else Return SQLSafe(objInput)
            Case "i"c
                If objInput Is Nothing OrElse objInput = 0 Then Return DBNull.Value Else Return CInt(objInput)
            Case "b"c
                If objInput Is Nothing Then Return False Else Return CBool(objInput)
            Case "d"c
                If objInput Is Nothing Then Return DBNull.Value Else Return CDbl(objInput)
            Case "c"c
                If objInput = String.Empty OrElse objInput Is Nothing Then Return DBNull.Value Else Return CChar(objInput)
            Case "g"c
                If objInput Is Nothing OrElse objInput = 0.0 Then Return DBNull.Value Else Return CSng(objInput)
            Case Else
                Return objInput
        End Select
    End Function

    ''' <summary>
    ''' This function present conditional operator that check the input for Nothing or DBNull type, if there is Nothing or DBNullValue Nothing string will be returned,
    ''' otherwise remember that you need to handle the string by SQLSafe function first then return the result back to the webconfig
    ''' </summary>
    ''' <param name="objInput">The value for Nothing or DBNull type as input</param>
    ''' <returns type="String">Returns SQLSafe string or Nothing</returns>
    Public Function FixNullFromDB(ByVal objInput As Object) As Object
        '//Instead of using string mriad if's better to have one function that handels that
        If objInput Is DBNull.Value Then Return Nothing Else Return SQLSafe(objInput)
    End Function

    ''' <summary>
    ''' This functions do protected string task to the uncleared string enters to database
    ''' the goal is make the string unparsed, to do it it search in the string for char that 
    ''' have impact to the string and replace them by safe string
    ''' </summary>
    ''' <param name="strInput">The string user input that goes to database, it is not parsed and might be
    ''' effect the database data and harm the application components</param>
    ''' <returns type="String">The input unparsed string safely to database, if fucntion found 
    ''' unsafe char in the input it replaced by safe string</returns>
    Public Function SQLSafe(ByVal strInput As String) As String
        Dim output As String
        output = Replace(Replace(strInput, ";", "%3B"), "'", "''")
        Return output
    End Function

    ''' <summary>
    ''' Go to view errors
    ''' </summary>
    Private Sub btnErrorsP2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnErrorsP2.Click
        TcMainContainer.SelectedTab = TbErrors

    End Sub

    Private Sub btnSummaryP3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSummaryP3.Click
        TcMainContainer.SelectedTab = TbProcess
    End Sub

    ''' <summary>
    ''' Open file dialog to save name as
    ''' </summary>
    ''' <param name="sender">Automatic from form button</param>
    ''' <param name="e">Automatic from form button</param>
    Private Sub btnSaveFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSaveFile.Click
        DlgSave.FileName = CType(Me.CbLanguage.SelectedItem, LanguageItem).strText & GetResourceString("TemplateDialogSave")
        If DlgSave.ShowDialog = DialogResult.OK Then
            Me.TxtSaveAs.Text = DlgSave.FileName
        End If

    End Sub

    ''' <summary>
    ''' Load lang string to mapping combo
    ''' </summary>
    ''' <param name="sender">Automatic</param>
    ''' <param name="e">Automatic</param>
    Private Sub cbLanguage_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CbLanguage.SelectedIndexChanged
        'if selected
        If Me.CbLanguage.SelectedItem IsNot Nothing AndAlso CType(Me.CbLanguage.SelectedItem, LanguageItem).intValue > 0 Then
            Me.Spliter.Enabled = True
            Me.LblLsValue.Text = GetResourceString("CatBuilder-dd-lblpbExport1") & CType(Me.CbLanguage.SelectedItem, LanguageItem).strText & GetResourceString("CatBuilder-dd-lblpbExport2")
            Me.LblLsDescription.Text = GetResourceString("CatBuilder-dd-lblLSDescription1") & CType(Me.CbLanguage.SelectedItem, LanguageItem).strText & GetResourceString("CatBuilder-dd-lblpbExport2")
        Else
            Me.Spliter.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Listing spreedsheet items
    ''' </summary>
    ''' <param name="sender">Automatic</param>
    ''' <param name="e">Automatic</param>
    Private Sub cbSheets_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CbSheets.SelectedIndexChanged
        ' Ensuring that there is a sheet is selected before trying to retrieve data from that sheet
        Me.GrpMapping.Enabled = False

        If Me.CbSheets.SelectedItem <> GetResourceString("frmStringsAll") Then
            Me.CbFrontBack.Items.Clear()
            Me.CbLsName.Items.Clear()
            Me.CbLsValue.Items.Clear()
            Me.CbLsDescription.Items.Clear()
            Dim objColumn As DataColumn

            Try
                objDataSet.Tables.Clear()

                oleDaSpreadSheet = New OleDbDataAdapter(GetResourceString("ImpExpPro41") & Me.CbSheets.SelectedItem & GetResourceString("ImpExpPro42"), objConnection)

                oleDaSpreadSheet.Fill(objDataSet)

                objDataTable = objDataSet.Tables(0)
            Catch ex As Exception
                MessageBox.Show(GetResourceString("NoSpreadsheetContent"), GetResourceString("NoTitle"), MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Me.DgvSample.DataSource = Nothing
                Exit Sub
            End Try

            If objDataTable.Rows.Count = 0 Then
                MessageBox.Show(GetResourceString("NoSpreadsheetContent"), GetResourceString("NoTitle"), MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Me.DgvSample.DataSource = Nothing
                Exit Sub
            End If

            Dim newFont As Font = New Font(DgvSample.Font, FontStyle.Regular)
            DgvSample.Font = newFont
            Dim listItemContinar As LanguageItem

            Me.DgvSample.DataSource = objDataTable

            For Each objColumn In objDataTable.Columns
                'add the ordinal number of the column and the column name to the list item
                listItemContinar = New LanguageItem(objColumn.Ordinal, objColumn.ColumnName)
                Me.CbFrontBack.Items.Add(listItemContinar)
                Me.CbLsName.Items.Add(listItemContinar)
                Me.CbLsValue.Items.Add(listItemContinar)
                Me.CbLsDescription.Items.Add(listItemContinar)

                'Select default
                Select Case listItemContinar.strText
                    Case GetResourceString("TBLKL.LanguageStringName")
                        Me.CbLsName.SelectedItem = listItemContinar
                    Case GetResourceString("TBLKL.FrontBack")
                        Me.CbFrontBack.SelectedItem = listItemContinar
                End Select
            Next
            Me.CbLsDescription.Items.Insert(0, New LanguageItem(0, GetResourceString("frmStringsShared")))
            Me.GrpMapping.Enabled = True
        End If
        Me.Tmr.Enabled = True
    End Sub

    ''' <summary>
    ''' Open the activity log file
    ''' </summary>
    ''' <param name="sender">Automatic from link label</param>
    ''' <param name="e">Automatic from link label</param>
    Private Sub lnkLogFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LnkLogFile.Click
        System.Diagnostics.Process.Start(DatabaseImporter.LogFilePath)

    End Sub

    ''' <summary>
    ''' List container class
    ''' </summary>
    Public NotInheritable Class LanguageItem
        'string = text , integer = ID
        Public strText As String
        Public intValue As Integer

        Public Sub New(ByVal intValue As Integer, ByVal strText As String)
            '//Container that make ListBox(List, Combo) more dynamic and more organized
            Me.intValue = intValue
            Me.strText = strText '//Text will be shown in the Listbox
        End Sub


        Public Overrides Function ToString() As String
            'this is the best way to control item foprmat when Mapped in ListBox
            Return strText 'need for keeping ToString smart
        End Function


    End Class


End Class
