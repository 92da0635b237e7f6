Imports System.Data.SqlClient
Imports System.Net
Imports System.Net.Sockets
Imports System.Reflection
Imports NorlaZo

''' <summary>
''' The language screen (usrMainNorleviaLanguage) against the SQL Server stand-in
''' (stubs/SqlServer) holding a Norlevia database with two languages. The .xls reading and writing
''' go through OLE DB, which Mono lacks, so the tests drive the screen up to that point.
''' </summary>
<Collection("Screens")>
Public Class NorleviaLanguageTests

    Private Const DB_NAME As String = "lgNorlevia"
    Private Const DB_VERSION As String = "1.4"

    Private Shared ReadOnly objLock As New Object
    Private Shared intPort As Integer

    ''' <summary>
    ''' Starts the stand-in once per run (SQLSTANDIN may name its exe; otherwise it is looked for
    ''' under stubs/SqlServer) with a Norlevia database holding languages 1 and 2 and their strings.
    ''' </summary>
    Private Shared Function StandInPort() As Integer
        SyncLock objLock
            If intPort <> 0 Then Return intPort
            Dim strExe As String = Environment.GetEnvironmentVariable("SQLSTANDIN")
            If String.IsNullOrEmpty(strExe) Then
                Dim dir As New DirectoryInfo(AppDomain.CurrentDomain.BaseDirectory)
                While dir IsNot Nothing AndAlso Not Directory.Exists(Path.Combine(dir.FullName, "stubs"))
                    dir = dir.Parent
                End While
                Assert.True(dir IsNot Nothing, "stubs/SqlServer not found; set SQLSTANDIN")
                strExe = Directory.GetFiles(Path.Combine(dir.FullName, "stubs", "SqlServer"), "SqlServerStandIn.exe", SearchOption.AllDirectories).First()
            End If
            Dim strData As String = Path.Combine(Path.GetTempPath(), "lgstandin_" & Guid.NewGuid.ToString("N"))
            RunStandIn(strExe, "/makedb " & DB_NAME & " " & DB_VERSION & " /data:" & strData).WaitForExit()
            Dim l As New TcpListener(IPAddress.Loopback, 0)
            l.Start()
            Dim intFree As Integer = CType(l.LocalEndpoint, IPEndPoint).Port
            l.Stop()
            Dim prc As Process = RunStandIn(strExe, intFree & " /data:" & strData)
            AddHandler AppDomain.CurrentDomain.DomainUnload, Sub() If Not prc.HasExited Then prc.Kill()
            intPort = intFree
            For i As Integer = 1 To 50
                Try
                    Execute("DELETE FROM tblNorleviaLanguageStrings; DELETE FROM tblNorleviaLanguages; " &
                        "INSERT INTO tblNorleviaLanguages (LANG_ID, LANG_BackName, LANG_FrontName) VALUES (1, 'English', 'English'); " &
                        "INSERT INTO tblNorleviaLanguages (LANG_ID, LANG_BackName, LANG_FrontName) VALUES (2, 'Deutsch', 'Deutsch'); " &
                        "INSERT INTO tblNorleviaLanguageStrings (LS_FrontBack, LS_Name, LS_Value, LS_Description, LS_LangID) VALUES ('f', 'Basket', 'Basket', 'Top link', 1); " &
                        "INSERT INTO tblNorleviaLanguageStrings (LS_FrontBack, LS_Name, LS_Value, LS_Description, LS_LangID) VALUES ('f', 'Basket', 'Warenkorb', 'Top link', 2); " &
                        "INSERT INTO tblNorleviaLanguageStrings (LS_FrontBack, LS_Name, LS_Value, LS_Description, LS_LangID) VALUES ('b', 'Save', 'Speichern', NULL, 2)")
                    Exit For
                Catch ex As SqlException When i < 50
                    Threading.Thread.Sleep(200)
                End Try
            Next
            Return intPort
        End SyncLock
    End Function

    Private Shared Function RunStandIn(strExe As String, strArgs As String) As Process
        Dim psi As New ProcessStartInfo("mono", """" & strExe & """ " & strArgs)
        psi.UseShellExecute = False
        psi.RedirectStandardOutput = True
        Dim p As Process = Process.Start(psi)
        p.BeginOutputReadLine()
        Return p
    End Function

    Private Shared Function Execute(strSQL As String) As DataTable
        Dim dt As New DataTable
        Using da As New SqlDataAdapter(strSQL, "Data Source=127.0.0.1," & intPort & ";Initial Catalog=" & DB_NAME & ";uid=sa;password=pw")
            da.Fill(dt)
        End Using
        Return dt
    End Function

    ''' <summary>Chooses import (1) or export (2), enters the stand-in database and tests the connection, as a user does.</summary>
    Private Shared Function ConnectedScreen(intMode As Integer) As usrMainNorleviaLanguage
        Dim c As New usrMainNorleviaLanguage()
        c.LoadUserControl()
        c.cbImportOrExport.SelectedIndex = intMode
        c.usrConnectionDetails.ServerName = "127.0.0.1," & StandInPort()
        c.usrConnectionDetails.DatabaseName = DB_NAME
        c.usrConnectionDetails.UserName = "sa"
        c.usrConnectionDetails.Password = "pw"
        c.usrConnectionDetails.TestConnection()
        Return c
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

            Assert.Equal("Sichern Knopf", Execute("SELECT LS_Value, LS_Description FROM tblNorleviaLanguageStrings WHERE LS_LangID = 2 AND LS_Name = 'Save'").Rows.Cast(Of DataRow).Select(Function(r) r(0) & " " & r(1)).Single())
        End Using
    End Sub
End Class
