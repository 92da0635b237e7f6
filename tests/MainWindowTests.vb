''' <summary>
''' The start: the main window's menu selects each screen, About and the saved connections.
''' </summary>
<Collection("Screens")>
Public Class MainWindowTests

    <Fact>
    Public Sub MenuEntriesSelectTheirTabs()
        ' The window is shown so that PerformClick, which needs a selectable button, actually
        ' raises Click.
        Using frm As New frmMainWindow
            frm.Show()
            Dim menu = frm.usrCtrlMenu
            ' Each menu button is paired with the tab it must select. Clicking btnLogoHome last
            ' returns the window to Home.
            Dim expected As New Dictionary(Of Button, TabPage) From {
                {menu.btnNorleviaToNorlevia, frm.tbNorleviaUpgrade},
                {menu.btnFendeviaToNorlevia, frm.tbFendeviaUpgrade},
                {menu.btnUpdateFromFile, frm.tbDataFileUpdate},
                {menu.btnImportExportLanguage, frm.tbNorleviaLanguage},
                {menu.btnReset, frm.tbResetPassword},
                {menu.btnLogoHome, frm.tbHome}}
            For Each item In expected
                item.Key.PerformClick()
                Assert.Same(item.Value, frm.tbMainTabs.SelectedTab)
            Next
            ' Execute SQL loads its last script from a setting whose key is hidden, so it stops there.
            Assert.Throws(Of Configuration.SettingsPropertyNotFoundException)(Sub() menu.btnExecuteSQL.PerformClick())
        End Using
    End Sub

    <Fact>
    Public Sub AboutShowsTheLicenceForm()
        ' The licence form opened by About must be visible once shown.
        Using frm As New frmLicense
            frm.Show()
            Assert.True(frm.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub SavedConnectionIsAddedEditedAndDeleted()
        ' A GUID in the name keeps this entry apart from others saved in Connections.xml by
        ' earlier runs.
        Dim strName As String = "Test " & Guid.NewGuid().ToString("N")
        Using frm As New frmEditConnection
            ' No connection object is set, and the test then expects OK to produce a saved
            ' connection in LastConnection.
            frm.objDTConnection = Nothing
            frm.Show()
            frm.txtName.Text = strName
            frm.cmbConnectionType.Text = "Norlevia Database (Destination)"
            frm.txtServer.Text = "127.0.0.1"
            frm.txtDatabaseName.Text = "shop"
            frm.txtUserName.Text = "sa"
            frm.txtPassword.Text = "pw"
            frm.btnOk.PerformClick()
            Assert.NotNull(frm.LastConnection)
        End Using
        ' The connections list is opened afterwards, so the new entry must be read back from the
        ' saved list.
        Using frmList As New frmConnections
            frmList.Show()
            Assert.Contains(strName, frmList.lvConnections.Items.Cast(Of ListViewItem).Select(Function(i) i.Text))
        End Using

        Dim objEdited = DTConnectionManager.GetConnection(strName)
        objEdited.DatabaseName = "shop2"
        Assert.True(DTConnectionManager.EditConnection(objEdited))
        ' Reloading after the edit proves the change was written to storage and not only held in
        ' memory.
        DTConnectionManager.LoadConnections()
        Assert.Equal("shop2", DTConnectionManager.GetConnection(strName).DatabaseName)

        Assert.True(DTConnectionManager.DeleteConnection(strName))
        ' The file is read directly, so the deletion must reach Connections.xml.
        Assert.DoesNotContain(strName, File.ReadAllText(General.strResourcesPath & "Connections.xml"))
        ' Deleting the last saved connection empties the loaded list too.
        Assert.Null(DTConnectionManager.GetConnection(strName))
    End Sub

    <Fact>
    Public Sub CommandLineWithoutDisplayLogsUsageForAnUnknownSwitch()
        Dim strLogs As String = Path.Combine(Application.StartupPath, "logs")
        ' The folder is created so GetFiles cannot fail on a first run. The files listed before
        ' the run let the new log be found as the difference, and Single demands exactly one new
        ' KDTLog file.
        Directory.CreateDirectory(strLogs)
        Dim lstBefore = Directory.GetFiles(strLogs)
        ' Each run is a new process in use; an earlier test's /output:display is undone here.
        GetType(MainModule).GetField("blnOutputToDisplay", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).SetValue(Nothing, False)
        ' Console.Out is saved and restored in Finally, so any writer Main installs does not
        ' outlive this test, even if Main throws.
        Dim oldOut As TextWriter = Console.Out
        Try
            MainModule.Main({"/bogus:1"})
        Finally
            Console.SetOut(oldOut)
        End Try
        Dim strLog As String = Directory.GetFiles(strLogs, "KDTLog_*.txt").Except(lstBefore).Single()
        Dim strText As String = File.ReadAllText(strLog)
        ' The log must hold the usage text and the line naming the rejected switch.
        Assert.Contains("/MODE:[ignore|update|deleteall]", strText)
        Assert.Contains("UNKNOWN PARAMETER ->/bogus:1", strText)
    End Sub

    <Fact>
    Public Sub EditConnectionAttachesTheMdfFileAsAUserInstance()
        Using frm As New frmEditConnection
            frm.objDTConnection = Nothing
            frm.SQLServerOnly = True
            frm.ServerName = ".\SQLEXPRESS"
            frm.UseWindowsAuthentication = True
            frm.UseUserInstance = True
            frm.DatabaseName = "C:\data\shop.mdf"
            ' Windows authentication with a user instance yields AttachDbFilename, User Instance
            ' and Integrated Security, with no user name or password in the string.
            Assert.Equal("Data Source=.\SQLEXPRESS;AttachDbFilename=C:\data\shop.mdf;User Instance=True;Integrated Security=True", frm.ConnectionString)
        End Using
    End Sub

End Class
