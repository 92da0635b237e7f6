' Keeps database connection profiles in an XML file under the resources path and mirrors them in a
' shared in-memory list. LoadConnections turns each DBConnection element into a DTConnection.
' NewConnection, EditConnection and DeleteConnection each reload the file from disk, change the
' XML, save it and then call LoadConnections so the list matches the file again. Profiles are
' matched by Name ignoring case, and the first match wins. The write methods show any failure in a
' message box and return False instead of throwing.
Option Strict On

Imports System.IO
Imports System.Xml

Public Class DTConnectionManager
    ''' <summary>
    ''' The path is built once, when the class is first used. Because the parts are joined directly,
    ''' General.strResourcesPath must end with a separator for the file to sit inside that folder.
    ''' </summary>
    Private Shared strConnectionsFilePath As String = General.strResourcesPath & "Connections.xml"
    ''' <summary>
    ''' This field is shared and overwritten by LoadConnections, EditConnection and
    ''' DeleteConnection. Its contents only matter within the call that filled it.
    ''' </summary>
    Shared nodeListConnections As XmlNodeList = Nothing

    ''' <summary>
    ''' The list is cleared and refilled in place, so references to it stay valid. The DTConnection
    ''' objects in it are new after each reload.
    ''' </summary>
    Public Shared objDTConnections As New List(Of DTConnection)
    Public Shared Sub LoadConnections()
        If IO.File.Exists(strConnectionsFilePath) Then
            Dim xmlDocument As New XmlDocument()
            ' A malformed file throws here. LoadConnections has no handler, so a direct caller
            ' gets the exception, while the write methods catch it in their own Catch blocks.
            xmlDocument.Load(strConnectionsFilePath)
            nodeListConnections = xmlDocument.GetElementsByTagName("DBConnection")
            ' A missing file leaves the loaded list as it was; a file with no profiles empties it.
            objDTConnections.Clear()
            If nodeListConnections.Count > 0 Then
                For Each objNode As XmlNode In nodeListConnections
                    Dim objDTConnection As New DTConnection
                    ' Each element must carry all twelve attributes. A missing one makes
                    ' Attributes return Nothing and .Value throw. Because the list was already
                    ' cleared, the throw leaves it holding only the profiles read so far.
                    objDTConnection.Name = objNode.Attributes("Name").Value
                    objDTConnection.Description = objNode.Attributes("Description").Value
                    objDTConnection.DatabaseType = objNode.Attributes("DatabaseType").Value
                    objDTConnection.ServerAddress = objNode.Attributes("ServerAddress").Value
                    objDTConnection.DatabaseName = objNode.Attributes("DatabaseName").Value
                    objDTConnection.UserName = objNode.Attributes("UserName").Value
                    objDTConnection.Password = objNode.Attributes("Password").Value
                    ' CBool reads values such as True or False, which is the form CStr writes in
                    ' the save methods. Other text throws InvalidCastException.
                    objDTConnection.WindowsAuthentication = CBool(objNode.Attributes("WindowsAuthentication").Value)
                    objDTConnection.UserInstance = CBool(objNode.Attributes("UserInstance").Value)
                    objDTConnection.ConnectionType = objNode.Attributes("ConnectionType").Value
                    objDTConnection.PortNumber = objNode.Attributes("PortNumber").Value
                    objDTConnection.TablePrefix = objNode.Attributes("TablePrefix").Value
                    objDTConnections.Add(objDTConnection)
                Next
            End If
        End If
    End Sub

    ''' <summary>
    ''' Performs a case-insensitive linear search, so "Prod" finds a profile saved as "PROD". Name
    ''' must not be Nothing. A miss returns Nothing.
    ''' </summary>
    Public Shared Function GetConnection(Name As String) As DTConnection
        For Each objConnection As DTConnection In objDTConnections
            If objConnection.Name.ToLower = Name.ToLower Then
                Return objConnection
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' No duplicate check is made here. Adding an existing name creates a second element, and
    ''' GetConnection, EditConnection and DeleteConnection only ever reach the first one.
    ''' </summary>
    Public Shared Function NewConnection(objConnection As DTConnection) As Boolean
        Try
            Dim xmlDoc As New XmlDocument
            ' Unlike LoadConnections, this does not check that the file exists. A missing file
            ' goes to the Catch block and the function returns False.
            xmlDoc.Load(strConnectionsFilePath)
            Dim xmlElement As XmlElement = xmlDoc.CreateElement("DBConnection")

            Dim xmlAttribute As XmlAttribute
            With objConnection
                xmlAttribute = xmlDoc.CreateAttribute("Name")
                xmlAttribute.Value = .Name
                xmlElement.Attributes.Append(xmlAttribute)

                xmlAttribute = xmlDoc.CreateAttribute("Description")
                xmlAttribute.Value = .Description
                xmlElement.Attributes.Append(xmlAttribute)

                xmlAttribute = xmlDoc.CreateAttribute("DatabaseType")
                xmlAttribute.Value = .DatabaseType
                xmlElement.Attributes.Append(xmlAttribute)

                xmlAttribute = xmlDoc.CreateAttribute("ServerAddress")
                xmlAttribute.Value = .ServerAddress
                xmlElement.Attributes.Append(xmlAttribute)

                xmlAttribute = xmlDoc.CreateAttribute("DatabaseName")
                xmlAttribute.Value = .DatabaseName
                xmlElement.Attributes.Append(xmlAttribute)

                xmlAttribute = xmlDoc.CreateAttribute("UserName")
                xmlAttribute.Value = .UserName
                xmlElement.Attributes.Append(xmlAttribute)

                xmlAttribute = xmlDoc.CreateAttribute("Password")
                xmlAttribute.Value = .Password
                xmlElement.Attributes.Append(xmlAttribute)

                xmlAttribute = xmlDoc.CreateAttribute("WindowsAuthentication")
                ' CStr of a Boolean gives True or False, which CBool in LoadConnections reads
                ' back.
                xmlAttribute.Value = CStr(.WindowsAuthentication)
                xmlElement.Attributes.Append(xmlAttribute)

                xmlAttribute = xmlDoc.CreateAttribute("UserInstance")
                xmlAttribute.Value = CStr(.UserInstance)
                xmlElement.Attributes.Append(xmlAttribute)

                xmlAttribute = xmlDoc.CreateAttribute("ConnectionType")
                xmlAttribute.Value = .ConnectionType
                xmlElement.Attributes.Append(xmlAttribute)

                xmlAttribute = xmlDoc.CreateAttribute("PortNumber")
                xmlAttribute.Value = .PortNumber
                xmlElement.Attributes.Append(xmlAttribute)

                xmlAttribute = xmlDoc.CreateAttribute("TablePrefix")
                xmlAttribute.Value = .TablePrefix
                xmlElement.Attributes.Append(xmlAttribute)
            End With
            ' The new profile is appended as the last child of the root element, so the file must
            ' already have a root element.
            xmlDoc.DocumentElement.AppendChild(xmlElement)
            xmlDoc.Save(strConnectionsFilePath)
            ' The in-memory list is never edited directly. Reloading from the saved file is what
            ' brings the new profile into objDTConnections.
            LoadConnections() 'need to refresh doc

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error - New Connection", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End Try
        Return True
    End Function

    Public Shared Function EditConnection(objConnection As DTConnection) As Boolean
        Try
            Dim xmlDoc As New XmlDocument
            xmlDoc.Load(strConnectionsFilePath)
            nodeListConnections = xmlDoc.GetElementsByTagName("DBConnection")

            If nodeListConnections.Count > 0 Then
                For Each objNode As XmlNode In nodeListConnections
                    ' Name is the lookup key and is never rewritten, so this method cannot rename
                    ' a profile.
                    If objNode.Attributes("Name").Value.ToLower = objConnection.Name.ToLower Then
                        With objConnection
                            objNode.Attributes("Description").Value = .Description
                            objNode.Attributes("DatabaseType").Value = .DatabaseType
                            objNode.Attributes("ServerAddress").Value = .ServerAddress
                            objNode.Attributes("DatabaseName").Value = .DatabaseName
                            objNode.Attributes("UserName").Value = .UserName
                            objNode.Attributes("Password").Value = .Password
                            objNode.Attributes("WindowsAuthentication").Value = CStr(.WindowsAuthentication)
                            objNode.Attributes("UserInstance").Value = CStr(.UserInstance)
                            objNode.Attributes("ConnectionType").Value = .ConnectionType
                            objNode.Attributes("PortNumber").Value = .PortNumber
                            objNode.Attributes("TablePrefix").Value = .TablePrefix
                        End With
                        ' Only the first matching element is updated.
                        Exit For
                    End If
                Next
            End If
            ' The file is saved even when no name matched, and the function still returns True.
            xmlDoc.Save(strConnectionsFilePath)
            LoadConnections() 'need to refresh doc
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error - Edit Connection", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End Try
        Return True
    End Function

    Public Shared Function DeleteConnection(strConnectionName As String) As Boolean
        Try
            Dim xmlDoc As New XmlDocument
            xmlDoc.Load(strConnectionsFilePath)
            nodeListConnections = xmlDoc.GetElementsByTagName("DBConnection")

            If nodeListConnections.Count > 0 Then
                For Each objNode As XmlNode In nodeListConnections
                    If objNode.Attributes("Name").Value.ToLower = strConnectionName.ToLower Then
                        ' GetElementsByTagName returns a live list, so leaving the loop right
                        ' after the removal keeps enumeration from continuing over the changed
                        ' list.
                        objNode.ParentNode.RemoveChild(objNode)
                        Exit For
                    End If
                Next
            End If

            ' As in EditConnection, an unknown name leaves the file unchanged and still returns
            ' True.
            xmlDoc.Save(strConnectionsFilePath)
            LoadConnections() 'need to refresh doc
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error - Delete Connection", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End Try
        Return True
    End Function

End Class

''' <summary>
''' Holds one connection profile as public fields. Strings start as Nothing and Booleans as False
''' until they are filled from the XML or by a caller.
''' </summary>
Public Class DTConnection

    Public Name As String = Nothing
    Public Description As String = Nothing
    Public DatabaseType As String = Nothing
    Public DatabaseName As String = Nothing
    Public ServerAddress As String = Nothing
    Public WindowsAuthentication As Boolean = False
    Public UserInstance As Boolean = False
    Public ConnectionType As String = Nothing
    ''' <summary>
    ''' The port is stored as text and copied to and from the XML verbatim, with no numeric check.
    ''' </summary>
    Public PortNumber As String = Nothing
    Public UserName As String = Nothing
    Public Password As String = Nothing
    Public TablePrefix As String = Nothing

End Class
