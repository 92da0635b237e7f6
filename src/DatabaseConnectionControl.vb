Imports System.Data.Common
Imports System.IO
Imports System.Xml

Public Class DatabaseConnectionControl

#Region "Declarations"
    ''' <summary>
    ''' Path of the saved-connections XML file, built from the resources path exposed by
    ''' frmImportXML. PopulateServerList reads this file, and the test-connection handler reads it
    ''' and then rewrites it with Save.
    ''' </summary>
    Dim _xmlFile As String = NorlaZo.frmImportXML.strResourcesPath & "\Connections.xml"
    ''' <summary>
    ''' Holds the Connection elements from the most recent load of the XML file.
    ''' cmbServer_SelectedIndexChanged refills the fields from this list, so it stays Nothing until
    ''' PopulateServerList has loaded the file or a connection test has succeeded.
    ''' </summary>
    Dim _nodeConnectionDetails As XmlNodeList = Nothing
    ''' <summary>
    ''' When True, the control is in file-database mode. The type combo and its label are hidden,
    ''' and GetDatabaseType reports SQL_SERVER whatever the combo text says.
    ''' </summary>
    Dim _bolAccess As Boolean = False
    ''' <summary>
    ''' Raised only after a connection test succeeds and both the XML file and the settings have
    ''' been saved. Handlers get no arguments, so they must read the values back through the
    ''' getters.
    ''' </summary>
    Public Event ConnectionChanged As ConnectionChangedHandler
    Public Delegate Sub ConnectionChangedHandler()
#End Region

    ''' <summary>
    ''' In file-database mode this returns the fixed "SQL_SERVER", so BuildConnectionString and the
    ''' test handler take their SQL Server branches. Otherwise it returns the combo text as it
    ''' stands, which may be any text, not only one of the three known types.
    ''' </summary>
    Public Function GetDatabaseType() As String
        If _bolAccess Then
            Return "SQL_SERVER"
        Else
            Return cmbDatabaseType.Text
        End If
    End Function

    Public Sub SetDatabaseType(ByVal value As String)
        ' Null or empty input is ignored and the combo keeps its current text, for example when no
        ' last-used type has been saved yet.
        If Not String.IsNullOrEmpty(value) Then
            cmbDatabaseType.Text = value
        End If
    End Sub

    ''' <summary>
    ''' Indicates whether use the Access interface
    ''' </summary>
    Public Function IsFileDatabase() As Boolean
        Return _bolAccess
    End Function

    ''' <summary>
    ''' Shows or hides the type controls, then always forces the type to SQL_SERVER and reapplies
    ''' the SQL Server layout. That layout clears the server name and unchecks user instance, so
    ''' server details must be set after this call.
    ''' </summary>
    Public Sub SetFileDatabase(ByVal value As Boolean)
        _bolAccess = value
        If _bolAccess Then
            cmbDatabaseType.Visible = False
            lblDatabaseType.Visible = False
        Else
            cmbDatabaseType.Visible = True
            lblDatabaseType.Visible = True
        End If
        cmbDatabaseType.Text = "SQL_SERVER"
        SetSQLServerLayout()
    End Sub


    ''' <summary>
    ''' Database name to connect
    ''' </summary>
    Public Function GetDatabaseName() As String
        Return txtDatabaseName.Text

    End Function
    Public Sub SetDatabaseName(ByVal value As String)
        txtDatabaseName.Text = value
    End Sub

    ''' <summary>
    ''' Indicates whether to use windows credentials
    ''' </summary>
    Public Function GetUseWindowsAuth() As Boolean
        Return chkUseWindowsAuth.Checked
    End Function

    Public Sub SetUseWindowsAuth(ByVal value As Boolean)
        chkUseWindowsAuth.Checked = value
    End Sub

    Public Function GetUserInstance() As Boolean
        Return chkUserInstance.Checked
    End Function

    Public Sub SetUserInstance(ByVal value As Boolean)
        chkUserInstance.Checked = value
    End Sub
   
    ''' <summary>
    ''' User name to connect
    ''' </summary>
    Public Function GetUserName() As String
        Return txtUserName.Text
    End Function

    Public Sub SetUserName(ByVal value As String)
        txtUserName.Text = value
    End Sub


    ''' <summary>
    ''' User password to connect
    ''' </summary>
    Public Function GetPassword() As String
        Return txtPassword.Text
    End Function

    Public Sub SetPassword(ByVal value As String)
        txtPassword.Text = value
    End Sub

    ''' <summary>
    ''' User credentials to connect
    ''' </summary>
    Public Function BuildConnectionString() As String
        ' An empty server name gives an empty result for every type. An empty return means the
        ' fields lack what the chosen type needs.
        If String.IsNullOrEmpty(GetServerName()) Then
            Return (String.Empty)
        End If
        Dim strNewCredentials As String
        Select Case GetDatabaseType()
            ' Example with Windows auth, server "srv", database "Sales", user instance unchecked
            ' and port text "1433", outside file mode: "Provider=SQLNCLI.1;Integrated
            ' Security=SSPI;Data Source=srv;Initial Catalog=Sales;User Instance=false;PORT=1433".
            Case "SQL_SERVER"
                strNewCredentials = String.Empty
                If String.IsNullOrEmpty(GetDatabaseName()) Then
                    Return (String.Empty)
                End If

                ' In file-database mode no provider is prepended, so the string begins with ";Data
                ' Source=". That mode opens the string with SqlClient instead of OleDb.
                If Not IsFileDatabase() Then
                    strNewCredentials = "Provider=SQLNCLI.1"
                    If GetUseWindowsAuth() Then strNewCredentials = strNewCredentials & ";Integrated Security=SSPI"
                End If

                strNewCredentials = strNewCredentials & ";Data Source=" & GetServerName()

                ' The user-instance checkbox decides what the database field means. When checked
                ' it is an .mdf path passed as AttachDbFilename; otherwise it is a catalog name.
                If chkUserInstance.Checked Then
                    strNewCredentials = strNewCredentials & ";AttachDbFilename=" & GetDatabaseName()
                Else
                    strNewCredentials = strNewCredentials & ";Initial Catalog=" & GetDatabaseName()
                End If

                If GetUseWindowsAuth() Then
                    If GetUserInstance() Then
                        strNewCredentials = strNewCredentials & ";User Instance=true"
                    Else
                        strNewCredentials = strNewCredentials & ";User Instance=false"
                    End If
                Else
                    ' With SQL authentication, the user name and the password are both required.
                    ' If either is empty, the whole result is empty, even though the other fields
                    ' are filled in.
                    If String.IsNullOrEmpty(GetUserName()) Or String.IsNullOrEmpty(GetPassword()) Then
                        Return (String.Empty)
                    End If
                    strNewCredentials = strNewCredentials & ";User ID=" & GetUserName() & ";Password=" & GetPassword() & ";"
                End If

                ' GetPort returns 0 for text that is not a number, so 0 means no PORT part is
                ' added. File-database mode never adds one.
                If GetPort() <> 0 And Not IsFileDatabase() Then strNewCredentials = strNewCredentials & ";PORT=" & GetPort()

            ' For Access, the server field holds the .mdb path chosen with btnBrowse. The password
            ' is optional and is added only when present.
            Case "ACCESS"
                strNewCredentials = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & GetServerName()
                If Not String.IsNullOrEmpty(GetPassword()) Then
                    strNewCredentials = strNewCredentials & ";Jet OLEDB:Database Password=" & GetPassword()
                End If

            ' For MySQL the server field is used as an ODBC DSN name. Database, user and password
            ' are all required. Example: "ODBC;DSN=dsn1;Database=db;UID=u;PWD=p;".
            Case "MySQL"
                If String.IsNullOrEmpty(GetDatabaseName()) Or String.IsNullOrEmpty(GetUserName()) Or String.IsNullOrEmpty(GetPassword()) Then Return String.Empty
                strNewCredentials = "ODBC;DSN=" & GetServerName() & ";Database=" & GetDatabaseName() & ";UID=" & GetUserName() & ";PWD=" & GetPassword() & ";"

            ' Any other type text gives an empty string.
            Case Else
                strNewCredentials = String.Empty
        End Select

        Return strNewCredentials
    End Function

    Private Sub btnTestConnection_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTestConnection.Click

        ' Validation marks each missing required field on the error provider instead of stopping
        ' at the first one. ACCESS needs only the server field. SQL_SERVER and MySQL also need a
        ' database name, plus a user name and password unless Windows auth is checked. Marks set
        ' here stay until the error provider is cleared.
        Dim booValidated As Boolean = True
        'to test the connection we must ensure that we have the minimum required ; Datasource, 
        'Userid (Unless integrated) & Password (Unless integrated)
        If String.IsNullOrEmpty(GetServerName()) Then
            epDatabaseDetails.SetError(cmbServerName, "This field is required")
            booValidated = False
        End If

        If GetDatabaseType() = "SQL_SERVER" Or GetDatabaseType() = "MySQL" Then
            If String.IsNullOrEmpty(GetDatabaseName()) Then
                epDatabaseDetails.SetError(txtDatabaseName, "This field is required")
                booValidated = False
            End If
            If Not GetUseWindowsAuth() Then
                If String.IsNullOrEmpty(GetUserName()) Then
                    epDatabaseDetails.SetError(txtUserName, "This field is required")
                    booValidated = False
                End If
                If String.IsNullOrEmpty(GetPassword()) Then
                    epDatabaseDetails.SetError(txtPassword, "This field is required")
                    booValidated = False
                End If
            End If
        End If

        'Test connection & write out to XML file if okay.
        If booValidated Then
            epDatabaseDetails.Clear()
            Dim connection As DbConnection = Nothing
            Dim fs As FileStream = Nothing
            Dim xmlDoc As XmlDocument
            Dim xmlElement As XmlElement
            Dim xmlAttribute As XmlAttribute
            Dim booFound As Boolean
            Try
                ' The control is disabled while Open blocks. The statements after the Try restore
                ' it whether the test succeeded or not, because the Catch does not rethrow.
                btnTestConnection.Text = "Testing..."
                Me.Cursor = Cursors.WaitCursor
                Me.Enabled = False
                connection = Nothing
                ' The connection class must match the string BuildConnectionString produces:
                ' SqlClient in file-database mode, OleDb for the SQLNCLI and ACE strings, and Odbc
                ' for MySQL. For any other type text, connection stays Nothing, Open raises an
                ' exception, and the Catch reports it.
                Select Case GetDatabaseType()
                    Case "SQL_SERVER"
                        If IsFileDatabase() Then
                            connection = New System.Data.SqlClient.SqlConnection(BuildConnectionString())
                        Else
                            connection = New System.Data.OleDb.OleDbConnection(BuildConnectionString())
                        End If
                    Case "ACCESS"
                        connection = New System.Data.OleDb.OleDbConnection(BuildConnectionString())
                    Case "MySQL"
                        connection = New System.Data.Odbc.OdbcConnection(BuildConnectionString())
                End Select

                ' Open is the actual test; bad credentials or an unreachable server raise an
                ' exception. On success the connection is closed and disposed at once, and the
                ' Finally disposes it again, which DbConnection allows.
                connection.Open()
                connection.Close()
                connection.Dispose()

                MsgBox("Connection test succeeded.", MsgBoxStyle.Information, "Connection test")
                ' FileMode.Open requires the file to exist already. If it does not, the exception
                ' reaches the Catch after the success message, and neither the file nor the
                ' settings are saved.
                fs = New FileStream(_xmlFile, System.IO.FileMode.Open, _
                                          System.IO.FileAccess.Read, _
                                          System.IO.FileShare.ReadWrite)
                xmlDoc = New XmlDocument()
                ' With no resolver, loading does not fetch external DTDs or entities named in the
                ' file.
                xmlDoc.XmlResolver = Nothing
                xmlDoc.Load(fs)
                ' This refreshes the shared node list, so later server selections see the entries
                ' as loaded here.
                _nodeConnectionDetails = xmlDoc.GetElementsByTagName("Connection")
                booFound = False
                If _nodeConnectionDetails.Count > 0 Then
                    For Each node As XmlNode In _nodeConnectionDetails
                        ' Type and server are matched by attribute position, not name: index 0 is
                        ' the type and index 1 the server, as written when a new entry is created
                        ' below. Entries must keep that order.
                        If node.Attributes(0).Value = GetDatabaseType() And cmbServerName.Text = node.Attributes(1).Value Then
                            booFound = True
                            Dim booUserAlreadyExist As Boolean = False
                            Dim booPasswordAlreadyExist As Boolean = False
                            Dim booUseCredentialsAlreadyExist As Boolean = False
                            ' Matching children are updated in place. The flags record which
                            ' credential children were found, so missing ones can be appended
                            ' afterwards. Booleans and the port are written as text, for example
                            ' "True" and "1433".
                            For Each nodeServerDetails As XmlNode In node
                                Select Case nodeServerDetails.Name

                                    Case "Database"
                                        nodeServerDetails.InnerText = GetDatabaseName()
                                    Case "UseCredentials"
                                        booUseCredentialsAlreadyExist = True
                                        nodeServerDetails.InnerText = GetUseWindowsAuth()
                                    Case "User"
                                        booUserAlreadyExist = True
                                        nodeServerDetails.InnerText = GetUserName()
                                    Case "Password"
                                        booPasswordAlreadyExist = True
                                        nodeServerDetails.InnerText = GetPassword()
                                    Case "Port"
                                        nodeServerDetails.InnerText = GetPort()

                                End Select
                            Next

                            If Not booUseCredentialsAlreadyExist Then
                                xmlElement = xmlDoc.CreateElement("UseCredentials")
                                xmlElement.InnerText = GetUseWindowsAuth().ToString
                                node.AppendChild(xmlElement)
                            End If

                            ' With Windows auth, no User or Password elements are added. Any
                            ' existing ones were still overwritten above with the current box
                            ' contents. ACCESS gets no User element because its user box is
                            ' hidden.
                            If Not GetUseWindowsAuth() Then
                                If Not booUserAlreadyExist And Not GetDatabaseType() = "ACCESS" Then
                                    xmlElement = xmlDoc.CreateElement("User")
                                    xmlElement.InnerText = GetUserName()
                                    node.AppendChild(xmlElement)

                                End If

                                If Not booPasswordAlreadyExist Then
                                    xmlElement = xmlDoc.CreateElement("Password")
                                    xmlElement.InnerText = GetPassword()
                                    node.AppendChild(xmlElement)
                                End If

                            End If

                            ' Only the first matching entry is updated; later duplicates are left
                            ' as they are.
                            Exit For
                        End If

                    Next

                End If

                ''If the database isn't found then write it to file
                If Not booFound Then
                    ' A new entry gets its Type and Server attributes in the order the matching
                    ' code relies on. Next come either UseCredentials or User and Password, then
                    ' Port and UserInstance, and the entry is appended under the document root.
                    xmlElement = xmlDoc.CreateElement("Connection")
                    xmlAttribute = xmlDoc.CreateAttribute("Type")
                    xmlAttribute.Value = GetDatabaseType()
                    xmlElement.Attributes.Append(xmlAttribute)
                    xmlAttribute = xmlDoc.CreateAttribute("Server")
                    xmlAttribute.Value = GetServerName()
                    xmlElement.Attributes.Append(xmlAttribute)
                    If GetUseWindowsAuth() Then
                        Dim usecreds As XmlElement
                        usecreds = xmlDoc.CreateElement("UseCredentials")
                        usecreds.InnerText = GetUseWindowsAuth().ToString
                        xmlElement.AppendChild(usecreds)

                    Else
                        Dim userElement, passwordElement As XmlElement
                        userElement = xmlDoc.CreateElement("User")
                        passwordElement = xmlDoc.CreateElement("Password")
                        userElement.InnerText = GetUserName()
                        passwordElement.InnerText = GetPassword()
                        xmlElement.AppendChild(userElement)
                        xmlElement.AppendChild(passwordElement)

                    End If
                    ' GetPort returns an Integer, so this test passes for every value, including
                    ' the 0 returned for text that is not a number.
                    If IsNumeric(GetPort()) Then
                        Dim port As XmlElement
                        port = xmlDoc.CreateElement("Port")
                        port.InnerText = GetPort()
                        xmlElement.AppendChild(port)
                    End If

                    Dim cmbSelect As XmlElement
                    cmbSelect = xmlDoc.CreateElement("UserInstance")
                    cmbSelect.InnerText = GetUserInstance().ToString
                    xmlElement.AppendChild(cmbSelect)
                    xmlDoc.DocumentElement.AppendChild(xmlElement)

                End If

                xmlDoc.Save(_xmlFile)
                ' These values are the ones ConnectionDialog_Load restores when the control next
                ' loads.
                Dim sts As My.MySettings
                sts = My.Settings
                sts.LastUsedDatabaseName = GetDatabaseName()
                sts.LastUsedServerName = GetServerName()
                sts.LastUsedCredentials = GetUseWindowsAuth()
                sts.LastUsedServerType = GetDatabaseType()
                sts.LastUsedUserInstanceChecked = GetUserInstance()
                sts.LastUsedUserName = GetUserName()
                sts.LastUsedPassword = GetPassword()
                sts.Save()
                sts = Nothing

                ' Fire the ConnectionChanged event
                RaiseEvent ConnectionChanged()
            Catch ex As Exception
                ' A MySQL failure whose message contains the unconfigured-driver text opens
                ' frmMySQLError. Every other failure shows its message in a critical box.
                If ex.Message.Contains("This driver is not configured for use") And GetDatabaseType() = "MySQL" Then
                    Dim MySQLError As New NorlaZo.frmMySQLError()
                    MySQLError.ShowDialog()
                Else
                    MsgBox(ex.Message, MsgBoxStyle.Critical, "Connection test failed")
                End If

            Finally
                ' The stream and the connection are released on both the success path and the
                ' failure path.
                If fs IsNot Nothing Then fs.Close()
                If connection IsNot Nothing Then connection.Dispose()
            End Try
            Me.Enabled = True
            btnTestConnection.Text = "Test Connection"
            Me.Cursor = Cursors.Default
        End If
    End Sub
    Private Sub chkUseWindowsAuth_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' With Windows auth checked, the user and password boxes are disabled and error marks are
        ' cleared, because validation no longer requires those fields. Their text is kept, and the
        ' save step still writes it.
        If chkUseWindowsAuth.Checked Then
            txtUserName.Enabled = False
            txtPassword.Enabled = False
            epDatabaseDetails.Clear()

        Else
            txtUserName.Enabled = True
            txtPassword.Enabled = True
        End If


    End Sub
    Private Sub ddlDatabase_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbDatabaseType.SelectedIndexChanged
        ' Each type gets its own field layout, then the server list is reloaded with the saved
        ' servers of the new type. ACCESS turns the server box into a file path with a browse
        ' button, hides the port, database, user and auth controls, and shows lblOptional.
        ' SQL_SERVER and MySQL set their default ports.
        Select Case GetDatabaseType()
            Case "ACCESS"
                lblPort.Visible = False
                txtPort.Visible = False
                lblDatabaseName.Visible = False
                txtDatabaseName.Visible = False
                ' The server text is cleared because a server name and an Access file path are not
                ' interchangeable.
                cmbServerName.Text = String.Empty
                lblServer.Text = "Database filename:"
                btnBrowse.Visible = True
                lblDatabaseName.Visible = False
                chkUseWindowsAuth.Visible = False
                chkUserInstance.Visible = False
                txtDatabaseName.Visible = False
                lblUsername.Visible = False
                txtUserName.Visible = False
                lblOptional.Visible = True
                cmbServerName.Focus()

            Case "SQL_SERVER"
                SetSQLServerLayout()

                txtPort.Text = 1433

            Case "MySQL"
                SetSQLServerLayout()

                chkUserInstance.Visible = False
                ' The checkbox is unchecked and not just hidden, because validation,
                ' BuildConnectionString and the save step all read it; the MySQL string uses UID
                ' and PWD instead.
                chkUseWindowsAuth.Checked = False
                chkUseWindowsAuth.Visible = False

                txtPort.Text = 3306
        End Select
        PopulateServerList()
    End Sub
    ''' <summary>
    ''' SQL_SERVER, MySQL and SetFileDatabase all use this layout. Unchecking user instance runs
    ''' chkUserInstance_CheckedChanged when the state changes, which clears the database name. The
    ''' server name is also cleared.
    ''' </summary>
    Private Sub SetSQLServerLayout()
        chkUserInstance.Visible = True
        chkUserInstance.Checked = False
        cmbServerName.Text = String.Empty
        chkUseWindowsAuth.Visible = True
        lblPort.Visible = True
        txtPort.Visible = True
        lblDatabaseName.Visible = True
        txtDatabaseName.Visible = True
        lblServer.Text = "Database server:"
        btnBrowse.Visible = False
        lblUsername.Visible = True
        txtUserName.Visible = True
        lblOptional.Visible = False
        cmbServerName.Focus()
    End Sub
    ''' <summary>
    ''' The chosen .mdb path goes into the server box, which the ACCESS branch of
    ''' BuildConnectionString uses as Data Source. Moving the caret to the end keeps the file name
    ''' in view for long paths.
    ''' </summary>
    Private Sub btnBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowse.Click
        Dim dlgOpen As OpenFileDialog
        dlgOpen = New OpenFileDialog
        With dlgOpen
            .Title = "Select an Access DB file"
            .InitialDirectory = Application.StartupPath
            .Filter = "Access files (*.mdb)|*.mdb"
            .FilterIndex = 2
            .RestoreDirectory = True
        End With

        If dlgOpen.ShowDialog() = DialogResult.OK Then
            epDatabaseDetails.Clear()
            With cmbServerName
                .Focus()
                .Text = dlgOpen.FileName
                .SelectionStart = .Text.Length
            End With

        End If
    End Sub

    Private Sub chkUserInstance_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkUserInstance.CheckedChanged
        ' Both branches clear the database field, because its meaning switches between a catalog
        ' name and an .mdf file path. The field is narrower while btnBrowseMDF is shown.
        If chkUserInstance.Checked Then
            btnBrowseMDF.Visible = True
            txtPort.Visible = False
            lblPort.Visible = False
            lblDatabaseName.Text = "Database filename:"
            txtDatabaseName.Text = String.Empty
            txtDatabaseName.Width = 95
        Else
            btnBrowseMDF.Visible = False
            txtPort.Visible = True
            lblPort.Visible = True
            lblDatabaseName.Text = "Database name:"
            txtDatabaseName.Text = String.Empty
            txtDatabaseName.Width = 135
        End If
    End Sub


    ''' <summary>
    ''' The chosen .mdf path goes into the database box, which is sent as AttachDbFilename while
    ''' user instance is checked. Scrolling to the caret shows the end of the path.
    ''' </summary>
    Private Sub btnBrowseMDF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowseMDF.Click
        Dim dlgOpen As OpenFileDialog
        dlgOpen = New OpenFileDialog
        With dlgOpen
            .Title = "Select an SQL Express database file"
            .InitialDirectory = Application.StartupPath
            .Filter = "MDF files (*.mdf)|*.mdf"
            .FilterIndex = 2
            .RestoreDirectory = True
        End With

        If dlgOpen.ShowDialog() = DialogResult.OK Then
            epDatabaseDetails.Clear()
            With txtDatabaseName
                .Focus()
                .Text = dlgOpen.FileName
                .SelectionStart = .TextLength
                .ScrollToCaret()

            End With

        End If
    End Sub

    ''' <summary>
    ''' Restores the values saved by the last successful test. Order matters: the type goes first,
    ''' because a type change reruns the layout and clears the server box. User instance is set
    ''' before the database name, because toggling it clears the database box.
    ''' </summary>
    Private Sub ConnectionDialog_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim sts As My.MySettings
        sts = My.Settings
        SetDatabaseType(sts.LastUsedServerType)
        SetServerName(sts.LastUsedServerName)
        SetUserInstance(sts.LastUsedUserInstanceChecked)
        SetDatabaseName(sts.LastUsedDatabaseName)
        SetUseWindowsAuth(sts.LastUsedCredentials)
        SetUserName(sts.LastUsedUserName)
        SetPassword(sts.LastUsedPassword)
        sts = Nothing

    End Sub

    ''' <summary>
    ''' The file is optional; if it does not exist, the list and the stored node list stay as they
    ''' were. The combo list is cleared only when the file has at least one Connection element. It
    ''' then gets the Server attribute of each entry whose Type attribute equals the current type.
    ''' </summary>
    Private Sub PopulateServerList()
        If IO.File.Exists(_xmlFile) Then
            Dim fs As FileStream
            fs = New FileStream(_xmlFile, _
                                      System.IO.FileMode.Open, _
                                      System.IO.FileAccess.Read, _
                                      System.IO.FileShare.ReadWrite)
            Dim xmlDoc As XmlDocument
            xmlDoc = New XmlDocument()
            xmlDoc.XmlResolver = Nothing
            Try
                xmlDoc.Load(fs)
            Finally
                fs.Close()
            End Try
            _nodeConnectionDetails = xmlDoc.GetElementsByTagName("Connection")
            If _nodeConnectionDetails.Count > 0 Then
                cmbServerName.Items.Clear()

                For Each nodeConnectionDetails As XmlNode In _nodeConnectionDetails

                    If nodeConnectionDetails.Attributes(0).Value = GetDatabaseType() Then
                        cmbServerName.Items.Add(nodeConnectionDetails.Attributes(1).Value)

                    End If
                Next
            End If

        End If

    End Sub

    Private Sub cmbServer_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbServerName.SelectedIndexChanged
        ' Choosing a saved server first resets auth, database, user, password and port to
        ' defaults. Example: a MySQL type resets the port to 3306, any other type to 1433. Values
        ' from the previous server therefore do not carry over when the new entry lacks an
        ' element.
        If Not _nodeConnectionDetails Is Nothing Then
            If _nodeConnectionDetails.Count > 0 Then
                SetUseWindowsAuth(False)
                SetDatabaseName(String.Empty)
                SetUserName(String.Empty)
                SetPassword(String.Empty)
                If GetDatabaseType() = "MySQL" Then
                    SetPort(3306)
                Else
                    SetPort(1433)
                End If
                For Each nodeConnectionDetails As XmlNode In _nodeConnectionDetails
                    ' Only the first entry matching both type and server text is applied. CBool
                    ' and CInt convert the stored text, so "True" enables Windows auth and "3306"
                    ' sets the port. Text that does not convert raises an exception from this
                    ' handler.
                    If nodeConnectionDetails.Attributes(0).Value = GetDatabaseType() And cmbServerName.Text = nodeConnectionDetails.Attributes(1).Value Then

                        For Each nodeServerDetails As XmlNode In nodeConnectionDetails
                            Select Case nodeServerDetails.Name
                                Case "Database"
                                    SetDatabaseName(nodeServerDetails.InnerText)
                                Case "UseCredentials"
                                    SetUseWindowsAuth(CBool(nodeServerDetails.InnerText))
                                Case "User"
                                    SetUserName(nodeServerDetails.InnerText)
                                Case "Password"
                                    SetPassword(nodeServerDetails.InnerText)
                                Case "Port"
                                    SetPort(CInt(nodeServerDetails.InnerText))

                            End Select
                        Next
                        Exit For

                    End If

                Next
            End If
        End If
    End Sub

#Region "Direct Data Access Mode"
    Public Function GetServerName() As String
        Return cmbServerName.Text
    End Function

    Public Sub SetServerName(ByVal value As String)
        cmbServerName.Text = value
    End Sub

    ''' <summary>
    ''' Text that is not a valid number, such as an empty box, gives 0, which BuildConnectionString
    ''' treats as no port.
    ''' </summary>
    Public Function GetPort() As Integer

        Try
            Return CInt(txtPort.Text)
        Catch ex As Exception
            Return 0
        End Try

    End Function

    Public Sub SetPort(ByVal value As Integer)
        ' The integer is converted to text implicitly, so 3306 appears as "3306".
        txtPort.Text = value
    End Sub

#End Region

End Class
