Imports System.Data.SqlClient

''' <summary>
''' The SQL Server stand-in (stubs/SqlServer) that test.sh starts on 127.0.0.1,1433, and fresh
''' uniquely named databases on it.
''' </summary>
Friend Module StandIn

    Friend Const SERVER As String = "127.0.0.1,1433"

    Friend Function ConnString(strDB As String) As String
        Return "Data Source=" & SERVER & ";Initial Catalog=" & strDB & ";uid=sa;password=pw"
    End Function

    ''' <summary>A new Norlevia database of strVersion (EXEC standin_makedb); returns its name.</summary>
    Friend Function NewNorleviaDb(strPrefix As String, strVersion As String) As String
        Dim strDB As String = strPrefix & Guid.NewGuid.ToString("N").Substring(0, 12)
        Execute("master", "EXEC standin_makedb N'" & strDB & "', N'" & strVersion & "'")
        Return strDB
    End Function

    ''' <summary>A new database without tables; returns its name.</summary>
    Friend Function NewDb(strPrefix As String) As String
        Dim strDB As String = strPrefix & Guid.NewGuid.ToString("N").Substring(0, 12)
        Execute("master", "CREATE DATABASE " & strDB)
        Return strDB
    End Function

    ''' <summary>A new, empty folder under the temp folder, for the files a screen's file dialog
    ''' shows. Mono's file dialog deadlocks when it is closed while it still makes thumbnails of
    ''' images in the folder it shows, as /tmp may hold.</summary>
    Friend Function NewFolder() As String
        Return IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid.ToString("N"))).FullName
    End Function

    ''' <summary>Runs strSQL on strDB and returns its rows.</summary>
    Friend Function Execute(strDB As String, strSQL As String) As DataTable
        Dim dt As New DataTable
        Using da As New SqlDataAdapter(strSQL, ConnString(strDB))
            da.Fill(dt)
        End Using
        Return dt
    End Function

    Friend Function Scalar(strDB As String, strSQL As String) As Object
        Using c As New SqlConnection(ConnString(strDB)), cmd As New SqlCommand(strSQL, c)
            c.Open()
            Return cmd.ExecuteScalar()
        End Using
    End Function

End Module
