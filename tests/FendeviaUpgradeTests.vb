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

            c.usrSourceDetails.DatabaseType = "MySQL"
            c.usrSourceDetails.ServerName = "127.0.0.1"
            c.usrSourceDetails.DatabaseName = "fendevia"
            c.usrSourceDetails.UserName = "fendevia"
            c.usrSourceDetails.Password = "fendevia"
            Assert.Empty(MessageBoxesOf(AddressOf c.usrSourceDetails.TestConnection))
            Assert.True(c.grpDestination.Enabled)
            Assert.False(c.btnStartUpgrade.Enabled)

            c.usrDestinationDetails.ServerName = SERVER
            c.usrDestinationDetails.DatabaseName = DB_NAME
            c.usrDestinationDetails.UserName = "sa"
            c.usrDestinationDetails.Password = "pw"
            Assert.Empty(MessageBoxesOf(AddressOf c.usrDestinationDetails.TestConnection))
            Assert.True(c.btnStartUpgrade.Enabled)
            Assert.EndsWith("Tested OK", c.lblConnectionStatus.Text)

            c.LoadUserControl()
            Assert.False(c.grpDestination.Enabled)
            Assert.False(c.btnStartUpgrade.Enabled)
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
