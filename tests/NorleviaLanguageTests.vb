Imports System.Reflection
Imports NorlaZo

''' <summary>
''' The language screen (usrMainNorleviaLanguage) against the SQL Server stand-in that test.sh
''' starts on 127.0.0.1,1433; the .xls files are read and written through the OLE DB stand-in.
''' </summary>
<Collection("Screens")>
Public Class NorleviaLanguageTests

    Private Shared ReadOnly strDB As String = NewDb("lg")

    ''' <summary>
    ''' Gives the fresh stand-in database the Norlevia tables the screen reads (version 1.4),
    ''' languages 1 and 2 with their strings, and a language 3 with no front name.
    ''' </summary>
    Shared Sub New()
        Execute(strDB, "CREATE TABLE tblNorleviaConfig (CFG_Name nvarchar(50), CFG_VersionAdded real); " &
            "CREATE TABLE tblNorleviaLanguages (LANG_ID tinyint, LANG_BackName nvarchar(50), LANG_FrontName nvarchar(50)); " &
            "CREATE TABLE tblNorleviaLanguageStrings (LS_ID bigint IDENTITY(1,1), LS_FrontBack nvarchar(1), LS_Name nvarchar(100), LS_Value nvarchar(max), LS_Description nvarchar(max), LS_LangID tinyint); " &
            "INSERT INTO tblNorleviaConfig VALUES ('a', 1.2); INSERT INTO tblNorleviaConfig VALUES ('b', 1.4); " &
            "INSERT INTO tblNorleviaLanguages VALUES (1, 'English', 'English'); INSERT INTO tblNorleviaLanguages VALUES (2, 'Deutsch', 'Deutsch'); " &
            "INSERT INTO tblNorleviaLanguages VALUES (3, 'Draft', NULL); " &
            "INSERT INTO tblNorleviaLanguageStrings (LS_FrontBack, LS_Name, LS_Value, LS_Description, LS_LangID) VALUES ('f', 'Basket', 'Basket', 'Top link', 1); " &
            "INSERT INTO tblNorleviaLanguageStrings (LS_FrontBack, LS_Name, LS_Value, LS_Description, LS_LangID) VALUES ('f', 'Basket', 'Warenkorb', 'Top link', 2); " &
            "INSERT INTO tblNorleviaLanguageStrings (LS_FrontBack, LS_Name, LS_Value, LS_Description, LS_LangID) VALUES ('b', 'Save', 'Speichern', NULL, 2)")
    End Sub

    ''' <summary>Chooses import (1) or export (2), enters the database and tests the connection, as a user does.</summary>
    Private Shared Function ConnectedScreen(intMode As Integer) As usrMainNorleviaLanguage
        Dim c As New usrMainNorleviaLanguage()
        c.LoadUserControl()
        c.cbImportOrExport.SelectedIndex = intMode
        c.usrConnectionDetails.ServerName = SERVER
        c.usrConnectionDetails.DatabaseName = strDB
        c.usrConnectionDetails.UserName = "sa"
        c.usrConnectionDetails.Password = "pw"
        c.usrConnectionDetails.TestConnection()
        Return c
    End Function

    ''' <summary>Clicks btn as a user does: a file dialog it opens is accepted, and the message boxes it shows are returned.</summary>
    Private Shared Function ClickAccepting(btn As Button) As List(Of String)
        Using t As New Timer With {.Interval = 200}
            AddHandler t.Tick, Sub()
                                   For Each f As Form In Application.OpenForms.Cast(Of Form).Where(Function(x) x.GetType().Name = "DialogForm").ToList()
                                       f.AcceptButton.PerformClick()
                                   Next
                               End Sub
            t.Start()
            Return MessageBoxesOf(Sub() GetType(Button).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(btn, {EventArgs.Empty}))
        End Using
    End Function

    <Fact>
    Public Sub ConnectingListsTheLanguages()
        Using c = ConnectedScreen(2)
            Assert.Equal({"1 English", "2 Deutsch"}, c.cbLanguage.Items.Cast(Of usrMainNorleviaLanguage.clsItem).Select(Function(i) i.ID & " " & i.Name))
            Assert.True(c.btnNextToStep2.Enabled)
            Assert.Equal("✔ Norlevia v1.4", c.lblStep1Info.Text)
        End Using
    End Sub

    <Fact>
    Public Sub StringsAreReadForTheChosenLanguage()
        Using c = ConnectedScreen(2)
            Dim st As DataTable = c.GetLanguageStrings(1)
            Assert.Equal("f Basket Basket", st.Rows.Cast(Of DataRow).Select(Function(r) r("LS_FrontBack") & " " & r("LS_Name") & " " & r("LS_Value")).Single())
        End Using
    End Sub

    ''' <summary>
    ''' A description mapped to the sheet's first column (ordinal 0) is imported, not taken for the
    ''' NONE choice; below version 2 the update runs between the trigger statements.
    ''' </summary>
    <Fact>
    Public Sub ImportTakesTheDescriptionFromTheFirstColumn()
        Using c = ConnectedScreen(1)
            Dim sheet As New DataTable
            For Each strColumn In {"Beschreibung", "LS_FrontBack", "LS_Name", "Wert"}
                sheet.Columns.Add(strColumn)
            Next
            sheet.Rows.Add("Knopf", "b", "Save", "Sichern")
            GetType(usrMainNorleviaLanguage).GetField("dt", BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(c, sheet)
            Dim combos = {c.cbLSDescription, c.cbFrontBack, c.cbLSName, c.cbLSValue}
            For i As Integer = 0 To 3
                Dim col As New usrMainNorleviaLanguage.clsItem(i, sheet.Columns(i).ColumnName)
                combos(i).Items.Add(col)
                combos(i).SelectedItem = col
            Next
            c.cbLanguage.SelectedIndex = 1

            c.ImportXls()

            Assert.Equal("Sichern Knopf", Execute(strDB, "SELECT LS_Value, LS_Description FROM tblNorleviaLanguageStrings WHERE LS_LangID = 2 AND LS_Name = 'Save'").Rows.Cast(Of DataRow).Select(Function(r) r(0) & " " & r(1)).Single())
        End Using
    End Sub

    ''' <summary>
    ''' Language 2 is exported to the file chosen in the save dialog; after its basket text is
    ''' changed in the database, importing that file puts the exported text back.
    ''' </summary>
    <Fact>
    Public Sub ExportedLanguageIsImportedBack()
        Dim strFolder As String = NewFolder()
        Using c = ConnectedScreen(2)
            c.cbLanguage.SelectedIndex = 1
            ' Without a file to save to, the timer leaves the export button off.
            GetType(usrMainNorleviaLanguage).GetMethod("tmr_Tick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {Nothing, EventArgs.Empty})
            Assert.False(c.btnImportExport.Enabled)
            c.dlgSave.InitialDirectory = strFolder
            ClickAccepting(c.btnSaveFile)
            ' A save dialog may leave the current folder where the file goes; the template is still found.
            Dim strStartFolder As String = Environment.CurrentDirectory
            Environment.CurrentDirectory = strFolder
            Try
                Assert.Equal({"Export finished: Export finished successfully."}, ClickAccepting(c.btnImportExport))
            Finally
                Environment.CurrentDirectory = strStartFolder
            End Try
        End Using
        Execute(strDB, "UPDATE tblNorleviaLanguageStrings SET LS_Value = 'Einkaufswagen' WHERE LS_LangID = 2 AND LS_Name = 'Basket'")
        Using c = ConnectedScreen(1)
            c.cbLanguage.SelectedIndex = 1
            c.dlgOpen.InitialDirectory = strFolder
            c.dlgOpen.FileName = IO.Path.Combine(strFolder, "Deutsch_Strings.xls")
            Assert.Empty(ClickAccepting(c.btnBrowseLanguageFile))
            Assert.Empty(MessageBoxesOf(Sub() c.cbSheets.SelectedItem = "sheet1"))
            Assert.Equal("LS_FrontBack LS_Name 2", c.cbFrontBack.Text & " " & c.cbLSName.Text & " " & DirectCast(c.dgvSample.DataSource, DataTable).Rows.Count)
            c.cbLSValue.SelectedIndex = c.cbLSValue.FindStringExact("LS_Value")
            c.cbLSDescription.SelectedIndex = c.cbLSDescription.FindStringExact("LS_Description")
            Assert.Equal({"Import finished: Import finished successfully."}, ClickAccepting(c.btnImportExport))
        End Using
        Assert.Equal("Warenkorb", Scalar(strDB, "SELECT LS_Value FROM tblNorleviaLanguageStrings WHERE LS_LangID = 2 AND LS_Name = 'Basket'"))
    End Sub
End Class
