Public Class usrMenu

    Public Event ItemSelected(ByVal strName As String)

    Private Sub Btn_Click(sender As Object, e As EventArgs) Handles btnUpdateFromFile.Click, btnFendeviaToNorlevia.Click, btnNorleviaToNorlevia.Click, btnImportExportLanguage.Click, btnReset.Click, btnLogoHome.Click, btnExecuteSQL.Click
        ' The host receives the clicked button's Tag, not its text, so changing a Tag in the
        ' designer changes what the host sees (the logo sends "home").
        RaiseEvent ItemSelected(CStr(DirectCast(sender, System.Windows.Forms.Button).Tag))
        ' Focus goes back to the logo button after every menu choice, so the clicked item does not
        ' keep focus.
        btnLogoHome.Focus()
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs)
        System.Diagnostics.Process.Start("iexplore.exe", "http://www.shop-vendor.example/t-DataTool/")
    End Sub

    Private Sub lblWelcomeMessage_Click(sender As Object, e As EventArgs)
        'Welcome message panel - leaving here
        'just to cover incase it has code later
    End Sub
    ''' <summary>
    ''' FormatNumber with 3 decimals shows the version as "v2.908".
    ''' </summary>
    Private Sub usrMenu_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'Here we could call for updates, or do custom version updating if we need

        'Version label, so we can see the current version
        lblVersion.Text = "v" & FormatNumber(General.DATATOOL_VERSION, 3)

        'Load saved connections in here as this is like the splash/first screen the user sees
        DTConnectionManager.LoadConnections()
        'Set up the tooltips
        ttpMenuTooltips.SetToolTip(btnUpdateFromFile, "Import data from a suitably formatted CSV file or Excel spreadsheet")
        ttpMenuTooltips.SetToolTip(btnFendeviaToNorlevia, "Import data from a FendeVia v6.x or 7.x to Norlevia")
        ttpMenuTooltips.SetToolTip(btnNorleviaToNorlevia, "Import data from an older Norlevia to a new db of the latest version")
        ttpMenuTooltips.SetToolTip(btnImportExportLanguage, "Import a language pack file, or export current language data as a language pack file")
        ttpMenuTooltips.SetToolTip(btnExecuteSQL, "Run an SQL script against a Norlevia database")
        ttpMenuTooltips.SetToolTip(btnReset, "Reset the admin password on a Norlevia site if you've lost or forgotten it")
        ttpMenuTooltips.SetToolTip(btnSavedConnections, "Manage saved data connections")
    End Sub

    ''' <summary>
    ''' Saved connections has no Tag and is not in the shared handler, so it opens its own modal
    ''' dialog and the host is never told.
    ''' </summary>
    Private Sub btnSavedConnections_Click(sender As Object, e As EventArgs) Handles btnSavedConnections.Click
        Dim objfrmConnections As New frmConnections
        objfrmConnections.ShowDialog()
        objfrmConnections.Dispose()
    End Sub

    Private Sub lblAbout_Click(sender As Object, e As EventArgs) Handles lblAbout.Click
        Dim objFrmLicense As New frmLicense
        objFrmLicense.ShowDialog()
    End Sub
End Class
