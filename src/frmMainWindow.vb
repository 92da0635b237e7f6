Public Class frmMainWindow
    Private Sub frmMainWindow_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        'Hide visible tabs on load
        tbMainTabs.Location = New System.Drawing.Point(tbMainTabs.Location.X, -22)

        'Set window default title
        Me.Text = "NorlaZo"

        ' This replaces the designer's 1070 by 500 minimum, so the window may become narrower but
        ' must be taller.
        Me.MinimumSize = New Size(800, 600)

        'Set the main panel to scrolllable, this way we
        'ensure that long menus are still available.
        SplitContainer1.Panel2.AutoScroll = True

    End Sub

    Private Sub usrCtrlMenu_ItemSelected(strName As String) Handles usrCtrlMenu.ItemSelected
        'On clicking of menu buttons
        Select Case strName.ToLower
            Case "home" 'show home
                tbMainTabs.SelectedTab = tbHome
            Case "norleviaupgrade" 'upgrade norlevia
                ' Each screen is loaded before its tab is selected, and again on every menu click,
                ' not only the first.
                usrCtrlNorleviaUpgrade.LoadUserControl()
                tbMainTabs.SelectedTab = tbNorleviaUpgrade
            Case "fendeviaupgrade" 'upgrade fendevia
                usrCtrlFendeviaUpgrade.LoadUserControl()
                tbMainTabs.SelectedTab = tbFendeviaUpgrade
            Case "datafileupdate" 'update data files
                usrCtrlDataFileUpdate.LoadUserControl()
                tbMainTabs.SelectedTab = tbDataFileUpdate
            Case "norlevialanguage" 'show language management
                usrCtrlNorleviaLanguage.LoadUserControl()
                tbMainTabs.SelectedTab = tbNorleviaLanguage
            Case "executesql" 'show executre SQL
                usrCrtlExecuteSQL.LoadUserControl()
                tbMainTabs.SelectedTab = tbExecuteSQL
            Case "resetpassword" ' show reset password
                usrCtrlResetPassword.LoadUserControl()
                tbMainTabs.SelectedTab = tbResetPassword
        End Select
    End Sub

End Class
