' Helpers and event handlers for a user control that imports product data from Excel or CSV files
' through OLE DB. The helpers count a sheet's rows and columns, convert values between Nothing and
' DBNull, double single quotes for SQL text, copy images into an uploads folder tree, and write
' log output. The handlers read the chosen data sheet and classify it by column count: 2 columns
' means a version quantity or price update, and 29 or more means a full product update. They then
' check it against the database version and can add a second options sheet, which must have 8 or
' more columns. Selecting the data sheet resets the options checkbox, the checkbox fills the
' options list, and the options sheet rebuilds the step 2 text from strProductData, so each step
' depends on the one before.
Imports System.Data.OleDb
Imports System.IO
Imports System.Net

Partial Public Class usrMainDataFileUpdate
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents lblStep3Info As Label
    Friend WithEvents gbImportProductOptions As GroupBox

    ''' <summary>
    ''' Step 2 summary text set by the data sheet handler, so the options sheet handler can rebuild
    ''' lblStep2Info with its own line added below it.
    ''' </summary>
    Private strProductData As String
    ''' <summary>
    ''' Shared because it is passed ByRef to the sheet reader, which writes the options sheet's
    ''' column count into it.
    ''' </summary>
    Public Shared intNoOfOptionsColumns As Integer

    ''' <summary>
    ''' Chooses AppendLog's output: raw text to the console when True, otherwise the logger.
    ''' </summary>
    Public Shared blnConsoleMode As Boolean

    ''' <summary>
    ''' Returns the number of data rows in a sheet or CSV file and writes its column count into
    ''' intNoofColumns. When the open or the fill fails, it shows a message box and returns 0, and
    ''' intNoofColumns is left unchanged.
    ''' </summary>
    Public Shared Function ReadCSVFileConsole(ByVal filePath As String, ByVal fileName As String, ByRef intNoofColumns As Integer, ByVal strSheetName As String, ByVal IsOptionsSheet As Boolean) As Integer

        Dim strSourceFile As String

        ' Both .xls and .xlsx start with the Jet 4.0 string, and .xlsx is then switched to the ACE
        ' 12.0 provider. HDR=Yes makes the first row the column names, so it is left out of the
        ' row count.
        If LCase(fileName).EndsWith(".xls") OrElse LCase(fileName).EndsWith(".xlsx") Then
            strSourceFile = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & filePath & "\" & fileName & ";Extended Properties='Excel 8.0;HDR=Yes;MAXSCANROWS=1;IMEX=1'"
            If LCase(fileName).EndsWith(".xlsx") Then strSourceFile = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & filePath & "\" & fileName & ";Extended Properties='Excel 12.0 Xml;HDR=Yes;MAXSCANROWS=1;IMEX=1'"
        Else
            ' For text files the data source is the folder, and the file name itself becomes the
            ' table in the SELECT below.
            strSourceFile = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & filePath & ";Extended Properties='text;HDR=Yes;FMT=Delimited;CharacterSet=65001;MAXSCANROWS=1;IMEX=1'"
        End If

        Dim objConnection As New OleDbConnection(strSourceFile)
        Dim oledbAdapter As OleDbDataAdapter
        Dim objCommand As OleDbCommand
        Dim myDataTable As DataTable
        Dim intNumberOfCsvLines As Integer
        Try

            objConnection.Open()

        Catch ex As Exception
            MessageBox.Show("Make sure the file is of the correct type and is not in use" & vbCrLf & ex.Message, "File error!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Function
        End Try

        ' Excel sheets are addressed as [Name$], for example sheet Products becomes [Products$].
        ' CSV files are addressed by the file name.
        If LCase(fileName).EndsWith(".xls") OrElse LCase(fileName).EndsWith(".xlsx") Then
            objCommand = New OleDbCommand("SELECT * FROM [" & strSheetName & "$]", objConnection)
        Else
            objCommand = New OleDbCommand("SELECT * FROM [" & fileName & "]", objConnection)
        End If

        'Read all data From the spreadsheet into ADO
        oledbAdapter = New OleDbDataAdapter(objCommand)
        myDataTable = New DataTable

        Try
            ' The connection is disposed in Finally whether or not the fill succeeds.
            oledbAdapter.Fill(myDataTable)
        Catch ex As Exception
            MessageBox.Show("File/Sheet name must contain only letters, numbers, dashes, underscores, symbols(# $ @ &) and/or spaces.", "Invalid file/sheet")
            Exit Function
        Finally
            objConnection.Dispose()
        End Try

        ' The flag is set only for data sheets, never options sheets. It is True only when a
        ' T_TaxRate2 column is found at an index above 0.
        If Not IsOptionsSheet Then blnDataSheetIs_14 = CType(IIf(myDataTable.Columns.IndexOf("T_TaxRate2") > 0, True, False), Boolean)

        intNoofColumns = myDataTable.Columns.Count
        'Return number of rows obtained
        intNumberOfCsvLines = myDataTable.Rows.Count
        Return intNumberOfCsvLines

    End Function

    ''' <summary>
    ''' Returns True for any string with at least one character, including whitespace, so " " passes
    ''' and Nothing or "" fail.
    ''' </summary>
    Public Shared Function IsValidName(ByVal strName As String) As Boolean

        If (strName IsNot Nothing) AndAlso (Not String.IsNullOrEmpty(strName)) Then
            Return True
        Else
            Return False
        End If

    End Function

    ''' <summary>
    ''' Doubles each single quote and then trims the spaces at both ends, for example " O'Neil "
    ''' becomes "O''Neil".
    ''' </summary>
    Public Shared Function SQLSafe(ByVal strInput As String) As String
        SQLSafe = Trim(Replace(strInput, "'", "''"))
    End Function

    ''' <summary>
    ''' Maps DBNull from a reader to Nothing and returns every other value unchanged.
    ''' </summary>
    Public Shared Function FixNullFromDB(ByVal objInput As Object) As Object
        If objInput Is DBNull.Value Then
            Return Nothing
        Else
            Return objInput
        End If
    End Function

    ''' <summary>
    ''' Converts a value for a DB parameter according to a one-letter type code. Each code has its
    ''' own empty rule: "s" and "c" treat Nothing or "" as DBNull, "i" and "g" treat Nothing or zero
    ''' as DBNull, "d" turns only Nothing into DBNull and keeps 0 as 0.0, and "b" turns Nothing into
    ''' False rather than DBNull.
    ''' </summary>
    Public Shared Function FixNullToDB(ByVal objInput As Object, Optional ByVal chrType As Char = "s") As Object

        Select Case chrType

            'Strings, emails etc
            Case "s"
                If objInput Is Nothing OrElse objInput = "" Then
                    Return DBNull.Value
                Else
                    Return objInput
                End If

                'Integer values
            Case "i"
                If objInput Is Nothing OrElse objInput = 0 Then
                    Return DBNull.Value
                Else
                    Return CInt(objInput)
                End If

                'True/False
            Case "b"
                If objInput Is Nothing Then
                    Return False
                Else
                    Return CBool(objInput)
                End If

                'Decimal, money, long, double etc
            Case "d"
                If objInput Is Nothing Then
                    Return DBNull.Value
                Else
                    Return CDbl(objInput)
                End If

                'Single character
            Case "c"
                ' Nothing compares equal to "" here, so both give DBNull. Otherwise CChar keeps
                ' only the first character, so "Yes" becomes "Y".
                If objInput = "" OrElse objInput Is Nothing Then
                    Return DBNull.Value
                Else
                    Return CChar(objInput)
                End If

            Case "g"
                If objInput Is Nothing OrElse objInput = 0.0 Then
                    Return DBNull.Value
                Else
                    Return CSng(objInput)
                End If

            ' Unknown codes return the input untouched, with no null mapping.
            Case Else
                Return objInput

        End Select

    End Function


    ''' <summary>
    ''' Processes an image into the uploads folder
    ''' </summary>
    Public Shared Function ProcessImage(ByVal strImageSourceFolder As String, ByVal strImageFile As String, ByVal lngID As Long, ByVal strImageType As String, Optional ByVal blnOverwrite As Boolean = False, Optional ByVal lngParentID As Long = 0, Optional ByVal strOrder As String = "") As Boolean

        ' A value starting with "http" is downloaded into the source folder first, under a new
        ' name such as "p-12-0-<guid>.jpg". The extension is taken from the path part of the URL.
        If Microsoft.VisualBasic.Left(strImageFile, 4).ToLower = "http" Then

            Dim strImageFileLocation As String = strImageFile
            ' The extension comes from the URL's path only, so a query string such as ?w=200 does
            ' not end up in the file name.
            Dim strImageExt As String = Path.GetExtension(New Uri(strImageFileLocation).AbsolutePath).TrimStart("."c).ToLower
            Dim WClient As WebClient = New WebClient

            strImageFile = strImageType & "-" & CStr(lngID) & "-" & CStr(lngParentID) & "-" & Guid.NewGuid.ToString & "." & strImageExt
            ' The download always goes into IMAGE_SOURCE_FOLDER, and the following steps look for
            ' the file under that folder.
            WClient.DownloadFile(strImageFileLocation, IMAGE_SOURCE_FOLDER & "\" & strImageFile)
            AppendLog(" Downloading web image " & strImageFileLocation & " to " & strImageFile & "...", "info")

        End If

        ' With no source folder set, the image name is used as a full or relative path as given.
        If (String.IsNullOrEmpty(IMAGE_SOURCE_FOLDER)) Then
            strImageFile = strImageFile
        Else
            strImageFile = IMAGE_SOURCE_FOLDER & "\" & strImageFile
        End If

        If File.Exists(strImageFile) Then

            'isolate file name
            Dim strTempFilePath As String = Microsoft.VisualBasic.Left(strImageFile, strImageFile.LastIndexOf("\"))
            ' Mid is 1-based and LastIndexOf is 0-based, so the name keeps its leading backslash:
            ' C:\img\a.jpg gives \a.jpg. The copy below uses that backslash to put strOrder in
            ' front of the name.
            Dim strTempFileName As String = Mid(strImageFile, strImageFile.LastIndexOf("\") + 1)

            'set uploads path
            Dim strTempUploadPath As String = IMAGE_UPLOADS_FOLDER
            ' A trailing backslash is ensured before the type folders are appended.
            If Not Microsoft.VisualBasic.Right(strTempUploadPath, 1) = "\" Then strTempUploadPath &= "\"

            ' Categories go to Categories\ID\, products to Products\ID\, and versions nest under
            ' their parent as Products\ParentID\ID\. Any other type code copies into the uploads
            ' root.
            Select Case strImageType

                Case "c"
                    strTempUploadPath &= "Categories\" & CStr(lngID) & "\"

                Case "p"
                    strTempUploadPath &= "Products\" & CStr(lngID) & "\"

                Case "v"
                    strTempUploadPath &= "Products\" & CStr(lngParentID) & "\" & CStr(lngID) & "\"

            End Select
            Try

                AppendLog(" Processing image " & strTempFileName & "...", "info")

                If Not System.IO.Directory.Exists(strTempUploadPath) Then
                    System.IO.Directory.CreateDirectory(strTempUploadPath)
                End If

                'remove characters that cause problems in image file names
                strTempFileName = Replace(strTempFileName, "&", "")
                strTempFileName = Replace(strTempFileName, "%", "")
                strTempFileName = Replace(strTempFileName, "~", "")

                ' With strOrder "2_", \a.jpg becomes \2_a.jpg. When blnOverwrite is False, an
                ' existing target makes File.Copy throw.
                File.Copy(strImageFile, strTempUploadPath & Replace(strTempFileName, "\", "\" & strOrder), blnOverwrite)

            Catch ex As Exception
                ' Errors about a file that already exists are not logged, and "Done." is still
                ' written after any caught error.
                If Not ex.Message.Contains("already exists") Then AppendLog(" !Error in processing " & strImageFile & " --- " & ex.Message & vbCrLf, "error")
            End Try
            AppendLog(" Done." & vbCrLf, "info")
        Else
            AppendLog(" Image skipped. File not found. - " & strImageFile & vbCrLf, "error")
        End If

        ' Nothing converts to False, so the result is False on every return; the outcome shows
        ' only in the log.
        Return Nothing

    End Function

    ''' <summary>
    ''' Strips double quotes and skips text that ends up empty. In console mode the text is written
    ''' as is, line breaks included. Otherwise line breaks are removed and only the "info" and
    ''' "error" types reach the logger. Any failure while logging is ignored.
    ''' </summary>
    Private Shared Sub AppendLog(ByVal strText As String, Optional ByVal strType As String = "info")

        strText = Replace(strText, Chr(Asc("""")), "")
        If strText = "" Then Exit Sub

        Try
            If blnConsoleMode Then
                Console.Write(strText)
            Else
                If strType = "info" Then General.logger.Info(Replace(strText, vbCrLf, ""))
                If strType = "error" Then General.logger.Error(Replace(strText, vbCrLf, ""))
            End If
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Members have explicit numbers, so each one keeps a fixed numeric value.
    ''' </summary>
    Private Enum LANG_ELEM_TABLE_TYPE

        '1 Currently this is just for the main Norlevia table (LANG_Versions for example)

        Versions = 1

        Products = 2

        '3	Table is LANG_Categories

        Categories = 3

        '4	LANG_Attributes

        Attributes = 4

        '5	LANG_Options

        Options = 5

        '6	LANG_OptionGroups_Norlevia for example
        OptionGroups = 6

        Promotions = 7

        '8	LANG_Pages

        Pages = 8

        '9	LANG_ShippingMethods

        ShippingMethods = 9

        '10	LANG_ShippingZones

        ShippingZones = 10

        '11	LANG_ShippingDestinations

        Destination = 11

        '12	LANG_CustomerGroups

        CustomerGroups = 12

        '13	LANG_Currencies

        Currencies = 13

        '14  LANG_VR_AttributeValues

        AttributeValues = 14

        '15  LANG_VR_PromotionStrings

        PromotionStrings = 15

        '16  LANG_News

        News = 16

        '17 LANG_KnowledgeBase

        KnowledgeBase = 17

    End Enum

    ''' <summary>
    ''' Choosing a new data sheet clears the sample grid and unchecks the options checkbox, so any
    ''' earlier options choice must be made again.
    ''' </summary>
    Private Sub cbDataSheets_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbDataSheets.SelectedIndexChanged
        dgvProductSample.DataSource = Nothing
        chkProductOptions.Checked = False
        numTotalDataRecords = ReadCSVFile(strFilePath, strFileName, intNoOfColumns, CStr(cbDataSheets.SelectedItem), False)

        lblProductDataDetails.Text = "[Data Sheet] " & CStr(numTotalDataRecords) & " records/lines detected."

        ' A sheet with 29 or more columns is a full product update. For example, a 30-column sheet
        ' passes here and a 5-column sheet falls to the error branch.
        If intNoOfColumns >= 29 Then
            lblProductDataDetails.ForeColor = Color.ForestGreen
            lblProductDataDetails.Text &= vbCrLf & "Format looks okay with " & intNoOfColumns & " fields."
            txtDataFile.Text = strFilePath & "\" & strFileName
            lblStep2Info.Text = "✔ Product Data Update"
            strProductData = "✔ Product data Update"
            btnNextToStep3.Enabled = True
        ElseIf intNoOfColumns = 2 Then
            lblProductDataDetails.ForeColor = Color.ForestGreen
            lblProductDataDetails.Text &= vbCrLf & "Version quantity or price update."
            txtDataFile.Text = strFilePath & "\" & strFileName
            lblStep2Info.Text = "✔ Version Quantity or Price Update"
            strProductData = "✔ Version quantity or price update"
            btnNextToStep3.Enabled = True
        Else
            lblProductDataDetails.ForeColor = Color.Red
            lblProductDataDetails.Text &= vbCrLf & "Unexpected number of columns: " & intNoOfColumns & ". Please select another file/sheet (should be 2 columns or 29+ coulmns)."
            lblStep2Info.Text = ""
            strProductData = ""
            btnNextToStep3.Enabled = False
        End If

        ' On databases at version 1.4 or later, a sheet that passed the column check is still
        ' rejected unless blnDataSheetIs_14 is set. This also applies to 2-column sheets.
        If btnNextToStep3.Enabled Then
            If sngNorleviaVersion >= 1.4F AndAlso Not blnDataSheetIs_14 Then
                MessageBox.Show("Error: The selected file/sheet is not compatible with your database version. It might be missing at least one column. Check our sample carefully and check yours matches. ", "Compatibility Problem")
                lblStep2Info.Text = ""
                strProductData = ""
                btnNextToStep3.Enabled = False
            End If
        End If

    End Sub

    ''' <summary>
    ''' Offers every sheet except the current data sheet as an options sheet. The &lt;&gt; test
    ''' compares the items as objects at run time.
    ''' </summary>
    Private Sub chkProductOptions_CheckedChanged(sender As Object, e As EventArgs) Handles chkProductOptions.CheckedChanged
        gbImportProductOptions.Enabled = chkProductOptions.Checked
        blnImportProductOptions = chkProductOptions.Checked
        If chkProductOptions.Checked Then
            cbOptionsSheets.Items.Clear()
            For i = 0 To cbDataSheets.Items.Count - 1
                If cbDataSheets.Items(i) <> cbDataSheets.SelectedItem Then
                    cbOptionsSheets.Items.Add(cbDataSheets.Items(i))
                End If
            Next
            ' With exactly one candidate, it is selected at once, which raises the options sheet's
            ' SelectedIndexChanged and reads that sheet.
            If cbOptionsSheets.Items.Count = 1 Then
                cbOptionsSheets.SelectedIndex = 0
            End If
            ' A workbook with only the data sheet leaves the list empty and turns the import flag
            ' back off.
            If cbOptionsSheets.Items.Count = 0 Then
                lblProductOptionsDetails.ForeColor = Color.Red
                lblProductOptionsDetails.Text = "Error: No sheets were found other than the data sheet, to import options you should have at least 2 sheets in the Excel file."
                blnImportProductOptions = False
            End If
        Else
            dgvOptionsSample.DataSource = Nothing
            lblProductOptionsDetails.ForeColor = Color.ForestGreen
            lblProductOptionsDetails.Text = ""
        End If
    End Sub

    Private Sub cbOptionsSheets_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbOptionsSheets.SelectedIndexChanged
        dgvOptionsSample.DataSource = Nothing
        ' Skips events raised while nothing is selected, such as when the list is empty.
        If cbOptionsSheets.Items.Count > 0 AndAlso cbOptionsSheets.SelectedIndex <> -1 Then
            numTotalOptionRecords = ReadCSVFile(strFilePath, strFileName, intNoOfOptionsColumns, CStr(cbOptionsSheets.SelectedItem), True)
            lblProductOptionsDetails.Text = "[Options Sheet] " & CStr(numTotalOptionRecords) & " records/lines detected."
            ' Fewer than 8 columns disables Next even when the data sheet was valid. Extra columns
            ' beyond 8 are accepted.
            If intNoOfOptionsColumns < 8 Then
                lblProductOptionsDetails.ForeColor = Color.Red
                lblProductOptionsDetails.Text += vbCrLf & "Error: Options sheet '" & cbOptionsSheets.SelectedItem & "' has an unexpected number of columns, there should be 8." & vbCrLf & "Please select another sheet."
                lblStep2Info.Text = strProductData
                btnNextToStep3.Enabled = False
            Else 'Process options sheet with 8 or more columns.
                lblProductOptionsDetails.ForeColor = Color.ForestGreen
                lblProductOptionsDetails.Text += vbCrLf & intNoOfOptionsColumns & " columns."
                lblStep2Info.Text = strProductData & vbCrLf & "✔ Import options"
                blnImportProductOptions = True
                btnNextToStep3.Enabled = True
            End If
        End If
    End Sub
    Private Sub cmbUpdateOption_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbUpdateOption.SelectedIndexChanged
        ' Indexes 1 to 4 each set their step 3 label. Index 0 or no selection (-1) disables
        ' btnUpdate and clears the label.
        Select Case cmbUpdateOption.SelectedIndex
            Case 1
                lblStep3Info.Text = "✔ Ignore duplicates"
                CheckUpgradable()
            Case 2
                lblStep3Info.Text = "✔ Update duplicates"
                CheckUpgradable()
            Case 3
                lblStep3Info.Text = "✔ Clear data then import"
                CheckUpgradable()
            Case 4
                lblStep3Info.Text = "✔ Update products and versions only"
                CheckUpgradable()
            Case Else
                btnUpdate.Enabled = False
                lblStep3Info.Text = ""
        End Select
        ' CheckUpgradable runs after every selection, including index 0 and -1, after btnUpdate
        ' has been disabled.
        CheckUpgradable()
    End Sub
End Class
