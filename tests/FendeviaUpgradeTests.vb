Imports System.Data.SqlClient
Imports System.Diagnostics
Imports System.Net
Imports System.Net.Sockets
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

    Private Const DB_NAME As String = "fvNorlevia"

    Private Shared ReadOnly objLock As New Object
    Private Shared intPort As Integer

    ''' <summary>
    ''' Starts the stand-in once per run (SQLSTANDIN may name its exe; otherwise it is looked for
    ''' under stubs/SqlServer) with a Norlevia database.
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
                strExe = Path.Combine(dir.FullName, "stubs", "SqlServer", "bin", "Debug", "net48", "SqlServerStandIn.exe")
            End If
            Dim strData As String = Path.Combine(Path.GetTempPath(), "fvstandin_" & Guid.NewGuid.ToString("N"))
            RunStandIn(strExe, "/makedb " & DB_NAME & " 2.9 /data:" & strData).WaitForExit()
            Dim l As New TcpListener(IPAddress.Loopback, 0)
            l.Start()
            Dim intFree As Integer = CType(l.LocalEndpoint, IPEndPoint).Port
            l.Stop()
            Dim prc As Process = RunStandIn(strExe, intFree & " /data:" & strData)
            AddHandler AppDomain.CurrentDomain.DomainUnload, Sub() If Not prc.HasExited Then prc.Kill()
            intPort = intFree
            For i As Integer = 1 To 50
                Try
                    Execute("SELECT 1")
                    Exit For
                Catch ex As SqlException When i < 50
                    Threading.Thread.Sleep(200)
                End Try
            Next
            ' The screen tests a Norlevia destination by tblNorleviaSiteConfig, which the layouts
            ' the stand-in builds may not hold.
            Try
                Execute("CREATE TABLE tblNorleviaSiteConfig (SC_Name nvarchar(100) NOT NULL PRIMARY KEY, SC_Value nvarchar(255) NULL)")
            Catch ex As SqlException
            End Try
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

    ''' <summary>
    ''' The same string the screen's panel builds for the stand-in database.
    ''' </summary>
    Private Shared Function ConnectionString() As String
        Return "Data Source=127.0.0.1," & StandInPort() & ";Initial Catalog=" & DB_NAME & ";uid=sa;password=pw;Persist Security Info=True"
    End Function

    Private Shared Function Execute(strSQL As String) As Object
        Using cn As New SqlConnection("Data Source=127.0.0.1," & intPort & ";Initial Catalog=" & DB_NAME & ";uid=sa;password=pw;Persist Security Info=True")
            cn.Open()
            Return New SqlCommand(strSQL, cn).ExecuteScalar()
        End Using
    End Function

    ''' <summary>
    ''' Runs action and closes every message box it shows, returning their texts, so a failing
    ''' step fails the test instead of waiting for a click.
    ''' </summary>
    Private Shared Function MessageBoxesOf(action As Action) As List(Of String)
        Dim shown As New List(Of String)
        Using t As New Timer With {.Interval = 200}
            AddHandler t.Tick, Sub()
                                   For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                       If f.GetType().Name = "MessageBoxForm" Then
                                           shown.Add(f.Text & ": " & CStr(f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)))
                                           f.Close()
                                       End If
                                   Next
                               End Sub
            t.Start()
            action()
        End Using
        Return shown
    End Function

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

            c.ModeSource.ServerName = "127.0.0.1," & StandInPort()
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
        DatabaseImporter.ExecuteScript(New SqlConnection(ConnectionString()), strScript, strErrors, Nothing)
        Assert.Equal("", strErrors)
        Assert.Equal(1, CInt(Execute("SELECT COUNT(*) FROM tblFendeviaScriptTest")))
    End Sub

End Class
