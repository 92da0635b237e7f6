Imports System.Data.SqlClient
Imports System.Reflection
Imports NorlaZo

''' <summary>
''' The Fendevia upgrade screen (usrMainFendeviaUpgrade): its source step against the FendeVia
''' MySQL database of stubs/Fendevia on MariaDB over ODBC (the README/CI start MariaDB and load
''' it), its destination step against a Norlevia database on the SQL Server stand-in
''' (stubs/SqlServer), and the script runner its upgrade calls.
''' </summary>
<Collection("Screens")>
Public Class FendeviaUpgradeTests

    Private Shared ReadOnly DB_NAME As String = NewNorleviaDb("fv", "2.9")

    <Fact>
    Public Sub ConnectionStepsOpenTheNextSteps()
        Using frm As New Form
            Dim c As New usrMainFendeviaUpgrade
            frm.Controls.Add(c)
            frm.Show()
            c.LoadUserControl()

            c.ValueSource.DatabaseType = "MySQL"
            c.ValueSource.ServerName = "127.0.0.1"
            c.ValueSource.DatabaseName = "fendevia"
            c.ValueSource.UserName = "fendevia"
            c.ValueSource.Password = "fendevia"
            Assert.Empty(MessageBoxesOf(AddressOf c.ValueSource.TestConnection))
            Assert.True(c.ResultGroup.Enabled)
            Assert.False(c.StartButton.Enabled)

            c.ModeSource.ServerName = SERVER
            c.ModeSource.DatabaseName = DB_NAME
            c.ModeSource.UserName = "sa"
            c.ModeSource.Password = "pw"
            Assert.Empty(MessageBoxesOf(AddressOf c.ModeSource.TestConnection))
            Assert.True(c.StartButton.Enabled)
            Assert.EndsWith("Tested OK", c.CountLabel.Text)

            c.LoadUserControl()
            Assert.False(c.ResultGroup.Enabled)
            Assert.False(c.StartButton.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub ExecuteScriptRunsTheScriptGivenInOneTransaction()
        Dim strScript As String = "CREATE TABLE tblFendeviaScriptTest (ID int NOT NULL PRIMARY KEY, Name nvarchar(50) NULL)" & vbCrLf &
            "GO" & vbCrLf & "INSERT INTO tblFendeviaScriptTest (ID, Name) VALUES (1, N'one')" & vbCrLf
        Dim strErrors As String = ""
        DatabaseImporter.ExecuteScript(New SqlConnection(ConnString(DB_NAME)), strScript, strErrors, Nothing)
        Assert.Equal("", strErrors)
        Assert.Equal(1, CInt(Scalar(DB_NAME, "SELECT COUNT(*) FROM tblFendeviaScriptTest")))
    End Sub

End Class
