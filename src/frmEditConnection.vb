''' <summary>
''' A dialog for creating or editing a stored database connection that targets SQL Server, Access or
''' MySQL. On load it either fills the controls from objDTConnection, with the name locked, or
''' clears them for a new entry. The change handlers for connection type, database type, Windows
''' authentication and user instance reshape the visible fields and reset dependent values, so the
''' order in which controls are filled matters. OK validates the form, builds a fresh DTConnection
''' from the controls, saves it through DTConnectionManager as a new or edited entry, records it in
''' LastConnection and closes the form on the next timer tick.
''' </summary>
Public Class frmEditConnection

    ''' <summary>
    ''' The connection shown by Load. Because it starts as a new instance, Load takes the edit path
    ''' unless a caller sets this to Nothing before the form is shown.
    ''' </summary>
    Public objDTConnection As New DTConnection
    Public Event ConnectionSuccess()
    ''' <summary>
    ''' When True, DatabaseType reports "SQL Server" whatever the combo says, and ConnectionString
    ''' leaves out the OLE DB Provider prefix and the port.
    ''' </summary>
    Private _SQLServerOnly As Boolean = False
    Private nodeListDBSetting As Xml.XmlNodeList = Nothing
    Private _LastConnection As DTConnection
    Private IsFendeviaConnection As Boolean

    ''' <summary>
    ''' btnOk_Click clears this at the start of every attempt and sets it only after the manager
    ''' accepts the save, so it is Nothing after a failed or rejected attempt.
    ''' </summary>
    Public Property LastConnection() As DTConnection
        Get
            Return _LastConnection
        End Get
        Set(ByVal value As DTConnection)
            _LastConnection = value
        End Set
    End Property

    Public Property ConnectionName() As String
        Get
            Return txtName.Text
        End Get
        Set(ByVal value As String)
            txtName.Text = value
        End Set
    End Property
    Public Property Description() As String
        Get
            Return txtDescription.Text
        End Get
        Set(ByVal value As String)
            txtDescription.Text = value
        End Set
    End Property
    Public Property ConnectionType() As String
        Get
            Return cmbConnectionType.Text
        End Get
        Set(ByVal value As String)
            ' Disabling the combo keeps a caller-chosen connection type fixed for the life of the
            ' dialog.
            cmbConnectionType.Text = Nothing
            cmbConnectionType.Text = value
            cmbConnectionType.Enabled = False
        End Set
    End Property
    Public Property DatabaseType() As String
        Get
            If _SQLServerOnly Then
                Return "SQL Server"
            Else
                Return cmbDatabaseType.Text
            End If
        End Get
        Set(ByVal value As String)
            ' An empty or null value is ignored, so the current selection and its field layout
            ' stay as they are.
            If Not String.IsNullOrEmpty(value) Then
                cmbDatabaseType.Text = value
            End If
        End Set
    End Property
    Public Property SQLServerOnly() As Boolean
        Get
            Return _SQLServerOnly
        End Get
        Set(ByVal value As Boolean)
            ' SelectSQL runs directly because the combo may already show "SQL Server" and then no
            ' change event would fire. That call also clears the server box.
            _SQLServerOnly = value
            cmbDatabaseType.Enabled = (Not _SQLServerOnly)
            cmbDatabaseType.Text = "SQL Server"
            SelectSQL()
        End Set
    End Property
    Public Property DatabaseName() As String
        Get
            Return txtDatabaseName.Text
        End Get
        Set(ByVal value As String)
            txtDatabaseName.Text = value
        End Set
    End Property
    Public Property ServerName() As String
        Get
            Return txtServer.Text
        End Get
        Set(ByVal value As String)
            txtServer.Text = value
        End Set
    End Property
    Public Property Port() As Integer
        Get
            ' The text converts implicitly to Integer. Empty or non-numeric text raises an
            ' exception, and the getter then returns Nothing, which is 0 for an Integer.
            Try
                Return txtPort.Text
            Catch ex As Exception
                Return Nothing
            End Try
        End Get
        Set(ByVal value As Integer)
            txtPort.Text = value
        End Set
    End Property
    Public Property UseWindowsAuthentication() As Boolean
        Get
            Return chkUseWindowsAuth.Checked
        End Get
        Set(ByVal value As Boolean)
            chkUseWindowsAuth.Checked = value
        End Set
    End Property
    Public Property UseUserInstance() As Boolean
        Get
            Return chkUserInstance.Checked
        End Get
        Set(ByVal value As Boolean)
            chkUserInstance.Checked = value
        End Set
    End Property
    Public Property UserName() As String
        Get
            Return txtUserName.Text
        End Get
        Set(ByVal value As String)
            txtUserName.Text = value
        End Set
    End Property
    Public Property Password() As String
        Get
            Return txtPassword.Text
        End Get
        Set(ByVal value As String)
            txtPassword.Text = value
        End Set
    End Property
    Public ReadOnly Property ConnectionString() As String
        Get
            ' Every database type needs the server box: for SQL Server and MySQL it holds the
            ' host, and for Access it holds the file path.
            If String.IsNullOrEmpty(ServerName) Then Return ""
            Select Case DatabaseType
                Case "SQL Server"
                    Dim strConnectionString As String = ""
                    If String.IsNullOrEmpty(DatabaseName) Then Return ""
                    ' Example: with SQLServerOnly off, server "srv", database "Sales", user "u",
                    ' password "p" and port 1433, the result is "Provider=SQLOLEDB;Data
                    ' Source=srv;Initial Catalog=Sales;uid=u;password=p;Persist Security
                    ' Info=True;Port=1433".
                    If Not SQLServerOnly Then
                        strConnectionString = "Provider=SQLOLEDB;"
                    End If
                    strConnectionString &= "Data Source=" & ServerName
                    ' In user-instance mode the database box holds an MDF file path, so the path
                    ' is attached instead of being named as a catalog.
                    If chkUserInstance.Checked Then
                        strConnectionString &= ";AttachDbFilename=" & DatabaseName & ";User Instance=True"
                    Else
                        strConnectionString &= ";Initial Catalog=" & DatabaseName
                    End If
                    If UseWindowsAuthentication Then
                        If Not SQLServerOnly Then
                            strConnectionString &= ";Integrated Security=SSPI;"
                        Else
                            strConnectionString &= ";Integrated Security=True"
                        End If
                    Else
                        ' Without Windows authentication, both credentials must be present.
                        ' Otherwise no partial string is returned.
                        If String.IsNullOrEmpty(UserName) Or String.IsNullOrEmpty(Password) Then Return ""
                        strConnectionString &= ";uid=" & UserName & ";password=" & Password & ";Persist Security Info=True"
                    End If
                    ' Comparing an Integer with Nothing compares it with 0, so the port is added
                    ' only when the port box parses to a nonzero number and SQLServerOnly is off.
                    If Port <> Nothing And SQLServerOnly = False Then
                        strConnectionString &= ";Port=" & Port
                    End If
                    Return strConnectionString
                Case "Access"
                    Dim strConnectionString As String = ""
                    ' For Access, ServerName is the database file path chosen through btnBrowse.
                    ' The password is optional, matching the "optional" label shown for Access.
                    strConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & ServerName

                    If Not String.IsNullOrEmpty(Password) Then
                        strConnectionString &= ";Jet OLEDB:Database Password=" & Password
                    End If

                    Return strConnectionString
                Case "MySQL"
                    ' MySQL needs a database, a user and a password. The port box is not used in
                    ' this string.
                    If String.IsNullOrEmpty(DatabaseName) Or String.IsNullOrEmpty(UserName) Or String.IsNullOrEmpty(Password) Then
                        Return ""
                    Else
                        Return ("DRIVER={MySQL ODBC 5.1 Driver};SERVER=" & ServerName & "; DATABASE=" & DatabaseName & _
                                ";USER=" & UserName _
                                & ";PASSWORD=" & Password & ";OPTION=3;")
                    End If
                Case Else
                    Return ""
            End Select
        End Get
    End Property

    Public Property FendeviaConnection() As Boolean
        Get
            Return IsFendeviaConnection
        End Get
        Set(ByVal value As Boolean)
            IsFendeviaConnection = value
        End Set
    End Property

    Public Property FendeviaTablePrefix() As String
        Get
            Return txtTablePrefix.Text
        End Get
        Set(ByVal value As String)
            txtTablePrefix.Text = value
        End Set
    End Property

    ''' <summary>
    ''' Windows authentication makes the user and password unused, so those boxes are disabled and
    ''' any error markers on them are cleared.
    ''' </summary>
    Private Sub chkUseWindowsAuth_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkUseWindowsAuth.CheckedChanged
        If chkUseWindowsAuth.Checked Then
            txtUserName.Enabled = False
            txtPassword.Enabled = False
            epDatabaseDetails.Clear()
        Else
            txtUserName.Enabled = True
            txtPassword.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Each branch rearranges the layout for the chosen type. The SQL Server and MySQL branches
    ''' call SelectSQL, which empties the server box, so a type change always discards the previous
    ''' server value.
    ''' </summary>
    Private Sub cmbDatabaseType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbDatabaseType.SelectedIndexChanged
        Select Case DatabaseType
            Case "Access"
                lblPort.Visible = False
                txtPort.Visible = False
                lblDatabaseName.Visible = False
                txtDatabaseName.Visible = False
                txtServer.Text = ""
                lblServer.Text = "MS Access File:"
                btnBrowse.Visible = True
                lblDatabaseName.Visible = False
                chkUseWindowsAuth.Visible = False
                chkUserInstance.Visible = False
                txtDatabaseName.Visible = False
                lblUsername.Visible = False
                txtUserName.Visible = False
                lblOptional.Visible = True
                ' The password box is re-enabled explicitly because an earlier Windows
                ' authentication choice may have disabled it, and Access still accepts an optional
                ' password.
                txtPassword.Enabled = True
                txtServer.Width = 135
                txtServer.Focus()
            Case "SQL Server"
                SelectSQL()
                ' SQL Server gets the default port 1433. PrepareForEdit sets the port after the
                ' database type, so a stored port overrides this default.
                txtPort.Text = 1433

            Case "MySQL"
                SelectSQL()
                chkUserInstance.Visible = False
                ' Unchecking raises chkUseWindowsAuth_CheckedChanged, which re-enables the user
                ' and password boxes that MySQL always needs.
                chkUseWindowsAuth.Checked = False
                chkUseWindowsAuth.Visible = False
                txtPort.Text = 3306
        End Select
    End Sub
    ''' <summary>
    ''' Shared layout reset for server-based types. It restores every control the Access branch
    ''' hides and unchecks user instance, which through its handler also clears the database box.
    ''' </summary>
    Private Sub SelectSQL()
        chkUserInstance.Visible = True
        chkUserInstance.Checked = False
        txtServer.Text = ""
        chkUseWindowsAuth.Visible = True
        lblPort.Visible = True
        txtPort.Visible = True
        lblDatabaseName.Visible = True
        txtDatabaseName.Visible = True
        lblServer.Text = "Server Address:"
        btnBrowse.Visible = False
        lblUsername.Visible = True
        txtUserName.Visible = True
        lblOptional.Visible = False
        txtServer.Width = 198
        txtServer.Focus()
    End Sub
    ''' <summary>
    ''' The chosen file path goes into txtServer because, for Access, ConnectionString and
    ''' btnOk_Click read the file location from the server field.
    ''' </summary>
    Private Sub btnBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowse.Click
        Dim OpenFileDialog As New OpenFileDialog
        OpenFileDialog.Title = "Open MS Access File"
        OpenFileDialog.InitialDirectory = Application.StartupPath
        OpenFileDialog.Filter = "All files (*.*)|*.*|Access MDB files (*.mdb)|*.mdb"
        ' FilterIndex is 1-based, so 2 selects the *.mdb filter first.
        OpenFileDialog.FilterIndex = 2
        OpenFileDialog.RestoreDirectory = True

        If OpenFileDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
            epDatabaseDetails.Clear()
            With txtServer
                .Focus()
                .Text = OpenFileDialog.FileName
                .SelectionStart = .Text.Length
            End With
        End If
    End Sub

    ''' <summary>
    ''' Toggling user-instance mode switches the database box between a catalog name and an MDF file
    ''' path. The box is emptied both ways so a value of one kind is not read as the other.
    ''' </summary>
    Private Sub chkUserInstance_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkUserInstance.CheckedChanged
        If chkUserInstance.Checked Then
            btnBrowseMDF.Visible = True
            txtPort.Visible = False
            lblPort.Visible = False
            lblDatabaseName.Text = "MDF File:"
            txtDatabaseName.Text = ""
            txtDatabaseName.Width = 135

        Else
            btnBrowseMDF.Visible = False
            txtPort.Visible = True
            lblPort.Visible = True
            lblDatabaseName.Text = "Database Name:"
            txtDatabaseName.Text = ""
            txtDatabaseName.Width = 198

        End If
    End Sub

    ''' <summary>
    ''' Fills the database box with the chosen MDF path and scrolls to its end so the file name
    ''' stays visible in the narrowed box.
    ''' </summary>
    Private Sub btnBrowseMDF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowseMDF.Click
        Dim OpenFileDialog As New OpenFileDialog

        OpenFileDialog.Title = "Open SQL Server MDF File"
        OpenFileDialog.InitialDirectory = Application.StartupPath
        OpenFileDialog.Filter = "All files (*.*)|*.*|SQL Server MDF files (*.mdf)|*.mdf"
        OpenFileDialog.FilterIndex = 2
        OpenFileDialog.RestoreDirectory = True

        If OpenFileDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
            epDatabaseDetails.Clear()
            With txtDatabaseName
                .Focus()
                .Text = OpenFileDialog.FileName
                .SelectionStart = .TextLength
                .ScrollToCaret()
            End With
        End If
    End Sub

    Private Sub frmEditConnection_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The title and field population depend on whether a connection object was supplied.
        If objDTConnection IsNot Nothing Then
            Me.Text = "Edit Connection - " & objDTConnection.Name
            PrepareForEdit()
        Else
            Me.Text = "New Connection"
            PrepareForNew()
        End If
    End Sub

    ''' <summary>
    ''' The assignment order matters because several assignments fire handlers that reset other
    ''' controls. Each dependent value is therefore written after the control whose handler would
    ''' overwrite it.
    ''' </summary>
    Public Sub PrepareForEdit()
        With objDTConnection
            txtName.Text = .Name
            txtDescription.Text = .Description
            ' Setting the connection type first lets its handler force or unlock the database type
            ' before the stored database type is applied. The stored prefix written afterwards
            ' replaces the default "1" that the handler may insert.
            cmbConnectionType.Text = .ConnectionType
            cmbDatabaseType.Text = .DatabaseType
            txtTablePrefix.Text = .TablePrefix
            ' The server is set after the database type because a type change runs SelectSQL or
            ' the Access branch, both of which clear txtServer.
            txtServer.Text = .ServerAddress
            chkUseWindowsAuth.Checked = .WindowsAuthentication
            ' User instance must be set before the database name, since its CheckedChanged handler
            ' empties txtDatabaseName.
            chkUserInstance.Checked = .UserInstance
            txtUserName.Text = .UserName
            txtPassword.Text = .Password
            txtDatabaseName.Text = .DatabaseName
            ' The port goes last so the stored value replaces the 1433 or 3306 default written by
            ' the database type handler.
            txtPort.Text = .PortNumber
        End With
        ' A disabled name box marks edit mode, which btnOk_Click uses to choose between
        ' EditConnection and NewConnection.
        txtName.Enabled = False
    End Sub

    Public Sub PrepareForNew()
        With objDTConnection
            txtName.Text = String.Empty
            txtDescription.Text = String.Empty
            cmbConnectionType.SelectedText = String.Empty
            txtTablePrefix.Text = String.Empty
            txtServer.Text = String.Empty
            chkUseWindowsAuth.Checked = False
            chkUserInstance.Checked = False
            txtUserName.Text = String.Empty
            txtPassword.Text = String.Empty
            txtDatabaseName.Text = String.Empty
        End With
        ' An enabled name box makes btnOk_Click treat the save as a new connection and check the
        ' name for duplicates.
        txtName.Enabled = True
    End Sub

    ''' <summary>
    ''' The table prefix panel shows only for the source type. Every other type forces SQL Server
    ''' and locks the database type combo.
    ''' </summary>
    Private Sub cmbConnectionType_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cmbConnectionType.SelectedIndexChanged
        If (cmbConnectionType.Text = "Fendevia Database (Source)") Then
            pnlFendeviaPrefix.Visible = True
            ' An empty prefix defaults to "1", which passes the numeric check in
            ' IsDetailsCompleted.
            If String.IsNullOrEmpty(txtTablePrefix.Text) Then txtTablePrefix.Text = "1"
            cmbDatabaseType.Enabled = (Not _SQLServerOnly)
        Else
            ' Only a Fendevia source may use Access or MySQL; the Norlevia roles are fixed to SQL
            ' Server.
            cmbDatabaseType.Text = "SQL Server"
            cmbDatabaseType.Enabled = False
            pnlFendeviaPrefix.Visible = False
        End If
    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        ' Cleared first so that any failed validation or rejected save leaves LastConnection as
        ' Nothing.
        LastConnection = Nothing
        If Not IsDetailsCompleted() Then Exit Sub

        ' The object is built from the controls rather than the wrapper properties. Database type
        ' comparisons here ignore case, whereas IsDetailsCompleted compares exact strings.
        Dim NewConnection As New DTConnection
        With NewConnection
            .Name = txtName.Text
            .Description = txtDescription.Text
            .ConnectionType = cmbConnectionType.Text
            If cmbConnectionType.Text = "Fendevia Database (Source)" Then
                .TablePrefix = txtTablePrefix.Text
            Else
                .TablePrefix = Nothing
            End If
            .DatabaseType = cmbDatabaseType.Text
            .ServerAddress = txtServer.Text
            .DatabaseName = txtDatabaseName.Text
            If .DatabaseType.ToLower = "sql server" Then
                .UserInstance = chkUserInstance.Checked
                .WindowsAuthentication = chkUseWindowsAuth.Checked
                ' An attached MDF file uses no port. Under Windows authentication the credentials
                ' are stored as Nothing rather than as whatever text remains in the boxes.
                If .UserInstance = True Then
                    .PortNumber = Nothing
                Else
                    .PortNumber = txtPort.Text
                End If
                If Not .WindowsAuthentication Then
                    .UserName = txtUserName.Text
                    .Password = txtPassword.Text
                Else
                    .UserName = Nothing
                    .Password = Nothing
                End If
            ' Access stores only the optional password. The other server-related fields are set to
            ' fixed empty or False values.
            ElseIf .DatabaseType.ToLower = "access" Then
                .UserName = Nothing
                .Password = txtPassword.Text
                .UserInstance = False
                .WindowsAuthentication = False
                .PortNumber = Nothing
            ' For MySQL only the credentials and port are assigned here. UserInstance and
            ' WindowsAuthentication keep whatever DTConnection holds by default.
            ElseIf .DatabaseType.ToLower = "mysql" Then
                .UserName = txtUserName.Text
                .Password = txtPassword.Text
                .PortNumber = txtPort.Text
            End If
        End With
        ' An enabled name box means a new connection. A non-Nothing result from GetConnection is
        ' treated as a name clash, and the name is selected so the user can retype it.
        If txtName.Enabled = True Then
            Dim objConnections As DTConnection
            objConnections = DTConnectionManager.GetConnection(NewConnection.Name)
            If objConnections IsNot Nothing Then
                MessageBox.Show("Another connection with same name """ & NewConnection.Name _
                                         & """, please use a different name.", "Error - New Connection", _
                                         MessageBoxButtons.OK, MessageBoxIcon.Error)
                txtName.SelectAll()
                txtName.Focus()
                Exit Sub
            End If
            ' On success the button is disabled so the connection cannot be saved twice, and the
            ' timer lets the completion label show before tmr_Tick closes the form.
            If DTConnectionManager.NewConnection(NewConnection) Then
                Me.Cursor = Cursors.WaitCursor

                LastConnection = NewConnection
                btnOk.Enabled = False
                lblProcessCompleted.Visible = True
                tmr.Enabled = True
                tmr.Start()
            End If
        Else
            If DTConnectionManager.EditConnection(NewConnection) Then
                Me.Cursor = Cursors.WaitCursor

                Me.LastConnection = NewConnection
                btnOk.Enabled = False
                lblProcessCompleted.Visible = True
                tmr.Enabled = True
                tmr.Start()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Checks every rule before returning instead of stopping at the first failure, so all missing
    ''' fields are flagged at once. Returns True only when none of them set an error.
    ''' </summary>
    Public Function IsDetailsCompleted() As Boolean
        Dim NoError As Boolean = True
        ' Markers from an earlier attempt are removed so that only current problems are shown.
        epDatabaseDetails.Clear()
        ' Check if all necessary details have been entered
        If String.IsNullOrEmpty(ConnectionName) Then
            epDatabaseDetails.SetError(txtName, "Required!")
            NoError = False
        End If
        If String.IsNullOrEmpty(ServerName) Then
            epDatabaseDetails.SetError(txtServer, "Required!")
            NoError = False
        End If
        If String.IsNullOrEmpty(ConnectionType) Then
            epDatabaseDetails.SetError(cmbConnectionType, "Required!")
            NoError = False
        End If
        If (ConnectionType = "Fendevia Database (Source)") Then
            If String.IsNullOrEmpty(FendeviaTablePrefix) Then
                epDatabaseDetails.SetError(txtTablePrefix, "Required!")
                NoError = False
            End If
            ' "Required!" and "Numbers Only!" cannot both apply, because this check runs only for
            ' non-empty text. IsNumeric also accepts values such as "1.5" or "-2".
            If (Not String.IsNullOrEmpty(FendeviaTablePrefix) AndAlso _
                Not IsNumeric(FendeviaTablePrefix)) Then
                epDatabaseDetails.SetError(txtTablePrefix, "Numbers Only!")
                NoError = False
            End If
        End If
        ' Access needs only a name, a type and a file path. SQL Server and MySQL also need a
        ' database, plus credentials unless Windows authentication is on. MySQL always has it off.
        If DatabaseType = "SQL Server" Or DatabaseType = "MySQL" Then
            If String.IsNullOrEmpty(DatabaseName) Then
                epDatabaseDetails.SetError(txtDatabaseName, "Required!")
                NoError = False
            End If
            If Not UseWindowsAuthentication Then
                If String.IsNullOrEmpty(UserName) Then
                    epDatabaseDetails.SetError(txtUserName, "Required!")
                    NoError = False
                End If
                If String.IsNullOrEmpty(Password) Then
                    epDatabaseDetails.SetError(txtPassword, "Required!")
                    NoError = False
                End If
            End If
        End If
        Return NoError
    End Function

    ''' <summary>
    ''' Closes without saving. LastConnection keeps its value, which btnOk_Click sets only after a
    ''' successful save.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Fires once after a successful save: it restores the cursor set in btnOk_Click and closes the
    ''' form, so the timer never ticks a second time.
    ''' </summary>
    Private Sub tmr_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmr.Tick
        Me.Cursor = Cursors.Default
        Me.Close()
    End Sub

End Class
