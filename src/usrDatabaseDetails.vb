Imports System.Data.SqlClient
Imports System.Data.Odbc
Imports System.Data.OleDb

''' <summary>
''' Connection panel of the screens: a saved connection is picked from DTConnectionManager, or
''' entered and edited through frmEditConnection, then tested. The details are held as a
''' DTConnection, and the connection string is built by frmEditConnection.
''' </summary>
Public Class usrDatabaseDetails

    ''' <summary>
    ''' TestConnection raises ConnectionSuccess only after Open and Close both succeed;
    ''' DatabaseDetected does not raise it. UseConnection raises ConnectionChanged only after it
    ''' adopts a saved or edited connection; ClearConnection and the property setters never raise
    ''' it.
    ''' </summary>
    Public Event ConnectionSuccess()
    Public Event ConnectionChanged()

    ''' <summary>
    ''' Holds every connection detail that the properties below read and write. UseConnection and
    ''' ClearConnection replace it with a different object.
    ''' </summary>
    Private objConnection As New DTConnection
    Private _SQLServerOnly As Boolean = False
    Private _FendeviaConnection As Boolean = False
    ''' <summary>
    ''' Becomes True only when TestConnection succeeds, when DatabaseDetected gets non-empty text,
    ''' or when the host sets it. Starting a test, clearing, or switching connections resets it to
    ''' False.
    ''' </summary>
    Private _IsTestedSuccessfully As Boolean = False

    Public Property ConnectionName() As String
        Get
            Return objConnection.Name
        End Get
        Set(ByVal value As String)
            objConnection.Name = value
        End Set
    End Property
    Public Property Description() As String
        Get
            Return objConnection.Description
        End Get
        Set(ByVal value As String)
            objConnection.Description = value
        End Set
    End Property
    Public Property ConnectionType() As String
        Get
            Return objConnection.ConnectionType
        End Get
        Set(ByVal value As String)
            objConnection.ConnectionType = value
        End Set
    End Property
    ''' <summary>
    ''' While SQLServerOnly is set, the getter reports "SQL Server" whatever is stored. The setter
    ''' ignores Nothing or an empty string, so a blank value cannot wipe the stored type.
    ''' </summary>
    Public Property DatabaseType() As String
        Get
            If _SQLServerOnly Then
                Return "SQL Server"
            Else
                Return objConnection.DatabaseType
            End If
        End Get
        Set(ByVal value As String)
            If Not String.IsNullOrEmpty(value) Then
                objConnection.DatabaseType = value
            End If
        End Set
    End Property
    Public Property DatabaseName() As String
        Get
            Return objConnection.DatabaseName
        End Get
        Set(ByVal value As String)
            objConnection.DatabaseName = value
        End Set
    End Property
    Public Property ServerName() As String
        Get
            Return objConnection.ServerAddress
        End Get
        Set(ByVal value As String)
            objConnection.ServerAddress = value
        End Set
    End Property
    Public Property UserName() As String
        Get
            Return objConnection.UserName
        End Get
        Set(ByVal value As String)
            objConnection.UserName = value
        End Set
    End Property
    Public Property Password() As String
        Get
            Return objConnection.Password
        End Get
        Set(ByVal value As String)
            objConnection.Password = value
        End Set
    End Property
    Public Property FendeviaTablePrefix() As String
        Get
            Return objConnection.TablePrefix
        End Get
        Set(ByVal value As String)
            objConnection.TablePrefix = value
        End Set
    End Property
    ''' <summary>
    ''' A non-numeric or empty PortNumber reads as 0. For example, "1433" gives 1433 and "" gives 0.
    ''' Setting 0 stores the text "0".
    ''' </summary>
    Public Property Port() As Integer
        Get
            If IsNumeric(objConnection.PortNumber) Then Return CInt(objConnection.PortNumber)
            Return 0
        End Get
        Set(ByVal value As Integer)
            objConnection.PortNumber = CStr(value)
        End Set
    End Property
    Public Property UseWindowsAuthentication() As Boolean
        Get
            Return objConnection.WindowsAuthentication
        End Get
        Set(ByVal value As Boolean)
            objConnection.WindowsAuthentication = value
        End Set
    End Property
    Public Property UseUserInstance() As Boolean
        Get
            Return objConnection.UserInstance
        End Get
        Set(ByVal value As Boolean)
            objConnection.UserInstance = value
        End Set
    End Property
    ''' <summary>
    ''' The saved-connection list is filtered only when RefreshSavedConnections runs (on Load,
    ''' ClearConnection or UseConnection), so this should be set before the control loads.
    ''' </summary>
    Public Property SQLServerOnly() As Boolean
        Get
            Return _SQLServerOnly
        End Get
        Set(ByVal value As Boolean)
            _SQLServerOnly = value
        End Set
    End Property
    Public Property FendeviaConnection() As Boolean
        Get
            Return _FendeviaConnection
        End Get
        Set(ByVal value As Boolean)
            _FendeviaConnection = value
        End Set
    End Property
    Public Property IsTestedSuccessfully() As Boolean
        Get
            Return _IsTestedSuccessfully
        End Get
        Set(ByVal value As Boolean)
            _IsTestedSuccessfully = value
        End Set
    End Property

    ''' <summary>
    ''' Each read creates a hidden frmEditConnection, hands it SQLServerOnly and the current
    ''' details, calls PrepareForEdit, takes the string it builds, then disposes the form.
    ''' </summary>
    Public ReadOnly Property ConnectionString() As String
        Get
            Using frm As New frmEditConnection
                frm.SQLServerOnly = _SQLServerOnly
                frm.objDTConnection = objConnection
                frm.PrepareForEdit()
                Return frm.ConnectionString
            End Using
        End Get
    End Property

    ''' <summary>
    ''' Keeps the connection type, database type and port so the panel stays on the same kind of
    ''' database; every other detail is blank. The list is rebuilt with nothing selected, and no
    ''' ConnectionChanged is raised.
    ''' </summary>
    Public Sub ClearConnection()
        Dim objCleared As New DTConnection
        objCleared.ConnectionType = objConnection.ConnectionType
        objCleared.DatabaseType = objConnection.DatabaseType
        objCleared.PortNumber = objConnection.PortNumber
        objConnection = objCleared
        _IsTestedSuccessfully = False
        lblDatabaseDetected.Text = String.Empty
        RefreshSavedConnections(Nothing)
    End Sub

    ''' <summary>
    ''' The host shows what it found on the tested connection; an empty text means it is not a
    ''' database the host can use.
    ''' </summary>
    Public Sub DatabaseDetected(ByVal strDetected As String)
        lblDatabaseDetected.Text = strDetected
        _IsTestedSuccessfully = Not String.IsNullOrEmpty(strDetected)
    End Sub

    Public Sub TestConnection()
        ' The reset comes first so that a failed or abandoned test leaves the panel untested and
        ' clears any earlier detection text.
        _IsTestedSuccessfully = False
        lblDatabaseDetected.Text = String.Empty
        ' Each read of ConnectionString builds it through a new frmEditConnection, so it is read once.
        Dim strConnectionString As String = ConnectionString
        ' With no details there is nothing to open, so the method stops here without raising any
        ' event.
        If String.IsNullOrEmpty(strConnectionString) Then
            MsgBox("Please choose a saved connection or enter a new one.", MsgBoxStyle.Exclamation, "Connection test failed")
            Exit Sub
        End If

        Dim connection As Common.DbConnection
        ' Because DatabaseType reports "SQL Server" while SQLServerOnly is set, SqlClient is used
        ' only in that mode. Otherwise MySQL uses ODBC and every other type uses OLE DB. For
        ' example, SQLServerOnly False with type "SQL Server" gives an OleDbConnection.
        If DatabaseType = "MySQL" Then
            connection = New OdbcConnection(strConnectionString)
        ElseIf DatabaseType = "Access" Or Not _SQLServerOnly Then
            connection = New OleDbConnection(strConnectionString)
        Else
            connection = New SqlConnection(strConnectionString)
        End If

        Try
            Me.Cursor = Cursors.WaitCursor
            ' Opening and closing at once is enough to prove the server, credentials and database
            ' are reachable. Any exception counts as a failed test.
            connection.Open()
            connection.Close()
            _IsTestedSuccessfully = True
        Catch ex As Exception
            ' The driver-configuration message gets its own dialog only for MySQL; every other
            ' error text is shown as it stands.
            If ex.Message.Contains("This driver is not configured for use") And DatabaseType = "MySQL" Then
                Dim MySQLError As New NorlaZo.frmMySQLError()
                MySQLError.ShowDialog()
            Else
                MsgBox(ex.Message, MsgBoxStyle.Critical, "Connection test failed")
            End If
        Finally
            ' Restores the cursor on both the success path and the failure path.
            Me.Cursor = Cursors.Default
        End Try

        ' Raised outside the Try, after the cursor is restored, so an exception in a handler is
        ' not reported as a failed connection test.
        If _IsTestedSuccessfully Then RaiseEvent ConnectionSuccess()
    End Sub

    ''' <summary>
    ''' Lists every saved connection name, or only those of type "SQL Server" when SQLServerOnly is
    ''' set. strSelect picks the entry to select, and Nothing leaves none selected. The label shows
    ''' the current server and database joined by a space.
    ''' </summary>
    Private Sub RefreshSavedConnections(ByVal strSelect As String)
        cmbSavedConnections.Items.Clear()
        For Each objSaved As DTConnection In DTConnectionManager.objDTConnections
            If Not _SQLServerOnly OrElse objSaved.DatabaseType = "SQL Server" Then
                cmbSavedConnections.Items.Add(objSaved.Name)
            End If
        Next
        cmbSavedConnections.SelectedItem = strSelect
        lblConnectionDetails.Text = ServerName & " " & DatabaseName
    End Sub

    Private Sub usrDatabaseDetails_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ' Selects whatever name the host put into ConnectionName before the control loaded.
        RefreshSavedConnections(ConnectionName)
    End Sub

    Private Sub cmbSavedConnections_SelectionChangeCommitted(ByVal sender As Object, ByVal e As EventArgs) Handles cmbSavedConnections.SelectionChangeCommitted
        ' SelectionChangeCommitted fires only on a user's choice, not when RefreshSavedConnections
        ' sets SelectedItem, so adopting a connection does not loop back here.
        UseConnection(DTConnectionManager.GetConnection(CStr(cmbSavedConnections.SelectedItem)))
    End Sub

    Private Sub UseConnection(ByVal objSaved As DTConnection)
        ' A Nothing argument leaves the current details, test state and list untouched, and raises
        ' no event.
        If objSaved Is Nothing Then Exit Sub
        objConnection = objSaved
        _IsTestedSuccessfully = False
        lblDatabaseDetected.Text = String.Empty
        RefreshSavedConnections(objSaved.Name)
        ' Raised last, so handlers see the new details, the cleared test state and the refreshed
        ' list.
        RaiseEvent ConnectionChanged()
    End Sub

    Private Sub btnNew_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnNew.Click
        EditConnection(Nothing)
    End Sub

    Private Sub btnEdit_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnEdit.Click
        ' Looks up the saved copy by the current name. If the lookup gives Nothing, the editor
        ' opens as it does for a new connection.
        EditConnection(DTConnectionManager.GetConnection(ConnectionName))
    End Sub

    ''' <summary>
    ''' Nothing opens the editor for a new connection; what it saves becomes this panel's
    ''' connection.
    ''' </summary>
    Private Sub EditConnection(ByVal objSaved As DTConnection)
        Using frm As New frmEditConnection
            frm.objDTConnection = objSaved
            frm.ShowDialog()
            ' The dialog result is not checked. Whatever LastConnection holds is adopted, and it
            ' is read before the Using block disposes the form.
            UseConnection(frm.LastConnection)
        End Using
    End Sub

    Private Sub btnTest_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnTest.Click
        TestConnection()
    End Sub
End Class
