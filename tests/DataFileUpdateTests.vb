Imports System.Data.SqlClient
Imports System.Diagnostics
Imports System.Net
Imports System.Net.Sockets
Imports NorlaZo

''' <summary>
''' The command-line import (MainModule.Main with arguments) and the per-row database helpers of
''' usrMainDataFileUpdate, run against the SQL Server stand-in (stubs/SqlServer). The file reading
''' goes through OLE DB, which Mono lacks, so the tests stop where that read starts.
''' </summary>
Public Class DataFileUpdateTests

    Private Const DB_NAME As String = "dfNorlevia"
    Private Const DB_VERSION As String = "2.901"
    Private Const DB_OTHER As String = "dfNotNorlevia"

    Private Shared ReadOnly objLock As New Object
    Private Shared intPort As Integer
    Private Shared prcStandIn As Process

    ''' <summary>
    ''' Starts the stand-in once per run, with a Norlevia database of DB_VERSION and a database
    ''' without Norlevia tables. SQLSTANDIN may name the stand-in exe; otherwise it is looked for
    ''' under stubs/SqlServer beside the tests folder.
    ''' </summary>
    Private Shared Function StandInPort() As Integer
        SyncLock objLock
            If prcStandIn IsNot Nothing Then Return intPort
            Dim strExe As String = Environment.GetEnvironmentVariable("SQLSTANDIN")
            If String.IsNullOrEmpty(strExe) Then
                Dim dir As New IO.DirectoryInfo(AppDomain.CurrentDomain.BaseDirectory)
                While dir IsNot Nothing AndAlso Not IO.Directory.Exists(IO.Path.Combine(dir.FullName, "stubs"))
                    dir = dir.Parent
                End While
                Assert.True(dir IsNot Nothing, "stubs/SqlServer not found; set SQLSTANDIN")
                strExe = IO.Directory.GetFiles(IO.Path.Combine(dir.FullName, "stubs", "SqlServer"), "SqlServerStandIn.exe", IO.SearchOption.AllDirectories).First()
            End If
            Dim strData As String = IO.Path.Combine(IO.Path.GetTempPath(), "dfstandin_" & Guid.NewGuid.ToString("N"))
            IO.Directory.CreateDirectory(strData)
            RunStandIn(strExe, "/makedb " & DB_NAME & " " & DB_VERSION & " /data:" & strData).WaitForExit()
            Dim l As New TcpListener(IPAddress.Loopback, 0)
            l.Start()
            intPort = CType(l.LocalEndpoint, IPEndPoint).Port
            l.Stop()
            prcStandIn = RunStandIn(strExe, intPort & " /data:" & strData)
            AddHandler AppDomain.CurrentDomain.DomainUnload, Sub() If Not prcStandIn.HasExited Then prcStandIn.Kill()
            ' A database name with no SQLite file behind it is an empty database.
            For i As Integer = 1 To 50
                Try
                    Using c As New SqlConnection(ConnString(DB_OTHER))
                        c.Open()
                        Using cmd As New SqlCommand("CREATE TABLE tblOther (ID int)", c)
                            cmd.ExecuteNonQuery()
                        End Using
                    End Using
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

    Private Shared Function ConnString(strDB As String) As String
        Return "Data Source=127.0.0.1," & StandInPort() & ";Initial Catalog=" & strDB & ";uid=sa;password=pw"
    End Function

    Private Shared Function Scalar(strSQL As String) As Object
        Using c As New SqlConnection(ConnString(DB_NAME))
            c.Open()
            Using cmd As New SqlCommand(strSQL, c)
                Return cmd.ExecuteScalar()
            End Using
        End Using
    End Function

    ''' <summary>Runs Sub Main with /output:display and returns what it wrote.</summary>
    Private Shared Function RunCommandLine(ParamArray args As String()) As String
        Dim sw As New IO.StringWriter
        Dim oldOut As IO.TextWriter = Console.Out
        Console.SetOut(sw)
        Try
            MainModule.Main({"/output:display"}.Concat(args).ToArray())
        Finally
            Console.SetOut(oldOut)
        End Try
        Return sw.ToString()
    End Function

    Private Shared Function DbArgs(strDB As String) As String()
        Return {"/mode:update", "/dbserver:127.0.0.1," & StandInPort(), "/dbuser:sa", "/dbpass:pw", "/dbname:" & strDB}
    End Function

#Region "Command line"

    <Fact>
    Public Sub CommandLine_HelpShowsTheSwitches()
        Dim s As String = RunCommandLine("/help")
        Assert.Contains("/MODE:[ignore|update|deleteall]", s)
        Assert.Contains("/NORLEVIAIMAGESFOLDER:[folderpath]", s)
        Assert.DoesNotContain("Checking parameters", s)
    End Sub

    <Fact>
    Public Sub CommandLine_ReportsUnknownModeAndEachMissingSwitch()
        Dim s As String = RunCommandLine("/mode:sometimes", "/file:prices.xls")
        Assert.Contains("Invalid parameter -> sometimes", s)
        For Each strSwitch As String In {"/dbuser:", "/dbpass:", "/dbserver:", "/dbname:", "/datasheet:"}
            Assert.Contains("Required parameter -> " & strSwitch, s)
        Next
        Assert.DoesNotContain("Testing connection", s)

        s = RunCommandLine("/mode:update", "/usewindowsauth", "/bogus")
        Assert.Contains("UNKNOWN PARAMETER ->/bogus", s)
    End Sub

    <Fact>
    Public Sub CommandLine_ImagesFolderSwitchTakesTheWholePath()
        RunCommandLine("/norleviaimagesfolder:/srv/images")
        Assert.Equal("/srv/images", usrMainDataFileUpdate.IMAGE_UPLOADS_FOLDER)
    End Sub

    <Fact>
    Public Sub CommandLine_RefusesADatabaseThatIsNotNorlevia()
        Dim s As String = RunCommandLine(DbArgs(DB_OTHER).Concat({"/file:none.csv"}).ToArray())
        Assert.Contains("Norlevia Database Check Error", s)
        Assert.DoesNotContain("Checking file location", s)
    End Sub

    <Fact>
    Public Sub CommandLine_NorleviaDatabase_ChecksFileAndImagesFolder()
        Dim strMissing As String = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid.ToString("N") & ".csv")
        Dim s As String = RunCommandLine(DbArgs(DB_NAME).Concat({"/file:" & strMissing}).ToArray())
        Assert.Contains(" v" & CSng(Val(DB_VERSION)) & " [ok]", s)
        Assert.Contains("File doesn't exist -> " & strMissing, s)

        ' An existing CSV goes on to the OLE DB read (not implemented under Mono; the error is
        ' reported and the run goes on), then the missing images folder stops it.
        Dim strCsv As String = IO.Path.GetTempFileName()
        Dim s2 As String = RunCommandLine(DbArgs(DB_NAME).Concat({"/file:" & strCsv, "/norleviaimagesfolder:/no/such/folder", "/test"}).ToArray())
        Assert.Contains("Attempting to read file", s2)
        Assert.Contains("OleDb", s2)
        Assert.Contains("Norlevia images folder doesn't exist", s2)
        Assert.DoesNotContain("TESTS DONE", s2)
    End Sub

#End Region

End Class
