Imports System.Reflection
Imports System.Security.Cryptography
Imports System.Text
Imports NorlaZo

''' <summary>
''' The Execute SQL (usrMainExecuteSQL) and Reset password (usrMainResetPassword) screens against
''' the SQL Server stand-in (stubs/SqlServer) holding a Norlevia database.
''' </summary>
<Collection("Screens")>
Public Class ExecuteSqlResetPasswordTests

    ''' <summary>
    ''' Built once for the class and shared by its tests; each test makes its own table with a GUID
    ''' name, so the row checks see only that test's changes. The no-admin test makes its own
    ''' database instead, because it empties the admin table.
    ''' </summary>
    Private Shared ReadOnly DB_NAME As String = NewNorleviaDb("er", "2.9")

    Shared Sub New()
        ' The shared constructor runs once, before the class is first used. Deleting first leaves
        ' exactly one admin row, named 'admin', whatever the database held. The reset test relies
        ' on that row when it expects UsernameValue to read "admin".
        Execute(DB_NAME, "DELETE FROM tblNorleviaAdminTooLUser; INSERT INTO tblNorleviaAdminTooLUser (AdminTooLUserName, AdminTooLUserPass) VALUES (N'admin', N'old')")
    End Sub

    ''' <summary>
    ''' Fills a details panel with DB_NAME and the sa login, then tests the connection. Asserting
    ''' that no message box appeared makes a failed connection fail here rather than at a later,
    ''' less clear step. The screens only enable their action buttons after a good test.
    ''' </summary>
    Private Shared Sub Connect(panel As usrDatabaseDetails)
        panel.ServerName = SERVER
        panel.DatabaseName = DB_NAME
        panel.UserName = "sa"
        panel.Password = "pw"
        Assert.Empty(MessageBoxesOf(AddressOf panel.TestConnection))
    End Sub

    Private Shared Sub Click(b As Button)
        ' The click goes through the protected OnClick by reflection. Button.PerformClick raises
        ' Click only when the button can be selected, and a control never placed on a shown form
        ' cannot be selected.
        GetType(Button).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(b, {EventArgs.Empty})
    End Sub


    Private Shared Function ScriptFile(strScript As String) As String
        ' A GUID name keeps script files from repeated or parallel runs apart in the shared temp
        ' folder.
        Dim strFile As String = Path.Combine(Path.GetTempPath(), "er_" & Guid.NewGuid.ToString("N") & ".sql")
        File.WriteAllText(strFile, strScript)
        Return strFile
    End Function

    Private Shared Function ExecTestRows(strTable As String) As String
        ' Returns "ID=Name" pairs in ID order, joined by commas. For example, rows (1,'two') and
        ' (2,'new') give "1=two,2=new".
        Return String.Join(",", Execute(DB_NAME, "SELECT ID, Name FROM " & strTable & " ORDER BY ID").Rows.Cast(Of DataRow).Select(Function(r) r("ID") & "=" & r("Name")))
    End Function

    ''' <summary>A new table holding rows 1 and 3.</summary>
    Private Shared Function ExecTestTable() As String
        Dim t As String = "tblExec" & Guid.NewGuid.ToString("N")
        Execute(DB_NAME, "CREATE TABLE " & t & " (ID int NOT NULL PRIMARY KEY, Name nvarchar(50))")
        ' Rows 1 and 3 leave ID 2 free, so a script can insert 2, and row 3 is there to delete or
        ' to collide with.
        Execute(DB_NAME, "INSERT INTO " & t & " (ID, Name) VALUES (1, N'one'); INSERT INTO " & t & " (ID, Name) VALUES (3, N'three')")
        Return t
    End Function

    <Fact>
    Public Sub ExecuteSqlWithoutAFileAsksForOne()
        Using c As New usrMainExecuteSQL()
            ' With no file name, the screen sets an ErrorProvider message on the file box and
            ' writes nothing to the log.
            c.txtFileName.Text = String.Empty
            Click(c.btnExecuteSQL)
            Assert.Equal("Please select a script file...", c.epExecuteSQL.GetError(c.txtFileName))
            Assert.Equal(String.Empty, c.txtLog.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ExecuteSqlRunsTheScriptAndWritesTheLog()
        Dim t As String = ExecTestTable()
        Using c As New usrMainExecuteSQL()
            Connect(c.UsrDatabaseDetails)
            Assert.True(c.btnExecuteSQL.Enabled)
            ' Traced: row 1 becomes 'two', row 2 is inserted as 'new', and row 3 is deleted, which
            ' leaves "1=two,2=new".
            c.txtFileName.Text = ScriptFile("UPDATE " & t & " SET Name = N'two' WHERE ID = 1;" & vbCrLf &
                                            "INSERT INTO " & t & " (ID, Name) VALUES (2, N'new');" & vbCrLf &
                                            "DELETE FROM " & t & " WHERE ID = 3" & vbCrLf)
            ' Success shows no message box; it is reported only in the log text and in the file at
            ' DatabaseImporter.LogFilePath.
            Dim shown = MessageBoxesOf(Sub() Click(c.btnExecuteSQL))
            Assert.Empty(shown)
            Assert.Equal("1=two,2=new", ExecTestRows(t))
            Assert.StartsWith("Executing script file " & c.txtFileName.Text & " against database " & DB_NAME, c.txtLog.Text)
            Assert.DoesNotContain("Error while execute", c.txtLog.Text)
            Assert.True(c.lnkLogFile.Visible)
            Assert.Contains("Executing script file", File.ReadAllText(DatabaseImporter.LogFilePath))
        End Using
    End Sub

    <Fact>
    Public Sub ExecuteSqlRollsBackEveryStatementWhenOneFails()
        Dim t As String = ExecTestTable()
        Using c As New usrMainExecuteSQL()
            Connect(c.UsrDatabaseDetails)
            ' The last INSERT repeats primary key 3, so it fails. Expecting the table to stay
            ' "1=one,3=three" proves the earlier UPDATE and INSERT were rolled back with it.
            c.txtFileName.Text = ScriptFile("UPDATE " & t & " SET Name = N'changed' WHERE ID = 1;" & vbCrLf &
                                            "INSERT INTO " & t & " (ID, Name) VALUES (2, N'new');" & vbCrLf &
                                            "INSERT INTO " & t & " (ID, Name) VALUES (3, N'duplicate')")
            Dim shown = MessageBoxesOf(Sub() Click(c.btnExecuteSQL))
            ' A failed script shows no message box either; the error is found only in the log
            ' text.
            Assert.Empty(shown)
            Assert.Equal("1=one,3=three", ExecTestRows(t))
            Assert.Contains("Error while execute you query:", c.txtLog.Text)
        End Using
    End Sub

    Private Shared Function WebConfig(strSalt As String) As String
        Dim strFile As String = Path.Combine(Path.GetTempPath(), "er_" & Guid.NewGuid.ToString("N") & ".config")
        ' The salt is placed into the XML unescaped, so callers pass plain text with no quotes or
        ' angle brackets.
        File.WriteAllText(strFile, "<?xml version=""1.0""?><configuration><appSettings>" &
                          "<add key=""PasswordHashSalt"" value=""" & strSalt & """ /></appSettings></configuration>")
        Return strFile
    End Function

    Private Shared Sub LoadHashSalt(c As usrMainResetPassword, strFile As String)
        ' LoadHashSalt is private; it is called with the config path and True as its second
        ' argument.
        GetType(usrMainResetPassword).GetMethod("LoadHashSalt", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {strFile, True})
    End Sub

    <Fact>
    Public Sub ResetPasswordStoresTheSaltedHashOfTheNewPassword()
        Using c As New usrMainResetPassword()
            c.LoadUserControl()
            Dim strConfig As String = WebConfig("s4lt")
            Assert.Empty(MessageBoxesOf(Sub() LoadHashSalt(c, strConfig)))
            ' A salt that loads enables the database group, and the screen shows the config path.
            Assert.True(c.DatabaseGroup.Enabled)
            Assert.Equal(strConfig, c.WebConfigPath.Text)

            Connect(c.DatabaseDetails)
            ' After connecting, the screen reads the admin name from the row seeded by the shared
            ' constructor.
            Assert.Equal("admin", c.UsernameValue.Text)
            Assert.True(c.ResetButton.Enabled)

            Dim shown = MessageBoxesOf(Sub() Click(c.ResetButton))
            Assert.Single(shown)
            Assert.StartsWith("L O G I N    D E T A I L S    R E S E T: The password for the admin user has been reset.", shown(0))
            Dim strPassword As String = c.PasswordValue.Text
            ' The new password is generated by the screen and must be eight characters long.
            Assert.Equal(8, strPassword.Length)
            ' The stored value must be the Base64 text of SHA-256 over the UTF-16LE bytes of the
            ' new password followed by the salt. For example, a password of "abcdefgh" is hashed
            ' as the bytes of "abcdefghs4lt".
            Dim strExpected As String = Convert.ToBase64String(SHA256.Create().ComputeHash(Encoding.Unicode.GetBytes(strPassword & "s4lt")))
            Assert.Equal(strExpected, Execute(DB_NAME, "SELECT AdminTooLUserPass FROM tblNorleviaAdminTooLUser WHERE AdminTooLUserName = N'admin'").Rows(0)(0))
        End Using
    End Sub

    <Fact>
    Public Sub ResetPasswordRefusesATrialWebConfig()
        Using c As New usrMainResetPassword()
            c.LoadUserControl()
            Dim strConfig As String = WebConfig("trial")
            Dim shown = MessageBoxesOf(Sub() LoadHashSalt(c, strConfig))
            ' A salt of "trial" is refused with exactly one error box, and both the database group
            ' and the reset button stay disabled.
            Assert.Equal({"E R R O R: Unfortunately, hosted.example trial subscriptions do not allow you to amend your web.config files."}, shown)
            Assert.False(c.DatabaseGroup.Enabled)
            Assert.False(c.ResetButton.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub ResetPasswordWithoutAnAdminUserReportsNoReset()
        Dim strDB As String = NewNorleviaDb("er", "2.9")
        Execute(strDB, "DELETE FROM tblNorleviaAdminTooLUser")
        Using c As New usrMainResetPassword()
            c.LoadUserControl()
            Dim strConfig As String = WebConfig("s4lt")
            Assert.Empty(MessageBoxesOf(Sub() LoadHashSalt(c, strConfig)))
            ' The fields are filled by hand because Connect would point the panel at DB_NAME
            ' rather than this empty database.
            c.DatabaseDetails.ServerName = SERVER
            c.DatabaseDetails.DatabaseName = strDB
            c.DatabaseDetails.UserName = "sa"
            c.DatabaseDetails.Password = "pw"
            Assert.Empty(MessageBoxesOf(AddressOf c.DatabaseDetails.TestConnection))
            ' With no admin row, the label shows "Missing Username", yet the reset button can
            ' still be clicked.
            Assert.Equal("Missing Username", c.UsernameValue.Text)

            Assert.StartsWith("E R R O R : PASSWORD RESET ISSUE: ", Assert.Single(MessageBoxesOf(Sub() Click(c.ResetButton))))
            ' After the failed reset, the password label keeps "-".
            Assert.Equal("-", c.PasswordValue.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ExecuteSqlReportsARejectedLoginInTheLog()
        Dim t As String = ExecTestTable()
        Using c As New usrMainExecuteSQL()
            Connect(c.UsrDatabaseDetails)
            c.txtFileName.Text = ScriptFile("UPDATE " & t & " SET Name = N'two' WHERE ID = 1")
            ' The server refuses the login to a database it does not hold.
            c.UsrDatabaseDetails.DatabaseName = "er_missing"
            Assert.Empty(MessageBoxesOf(Sub() Click(c.btnExecuteSQL)))
            Assert.Contains("Error while execute you query:", c.txtLog.Text)
            Assert.Equal("1=one,3=three", ExecTestRows(t))
        End Using
    End Sub

End Class
