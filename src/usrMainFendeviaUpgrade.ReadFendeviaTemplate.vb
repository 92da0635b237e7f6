' Loads the XML template at _templateXmlPath, walks each Table node under /NorleviaSystem/DB and
' passes every child whose name lacks "_Duplicates" to TransferFendeviaTables on the given
' connection. A failing table is logged to lstErrors and the loop goes on. DetailProgress tracks
' children within the current Table node, and the totals are shown at the end.
Imports System.Data.SqlClient
Imports System.Xml

Partial Public Class usrMainFendeviaUpgrade
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents reportP2Button As System.Windows.Forms.Button
    Friend WithEvents errorsP2Button As System.Windows.Forms.Button
    Friend WithEvents reportP3Button As System.Windows.Forms.Button
    Friend WithEvents summaryP3Button As System.Windows.Forms.Button
    Friend WithEvents mainP3Button As System.Windows.Forms.Button
    Friend WithEvents errorsP4Button As System.Windows.Forms.Button
    Friend WithEvents summaryP4Button As System.Windows.Forms.Button
    Friend WithEvents mainP4Button As System.Windows.Forms.Button
    Friend WithEvents logFileLinkLabel As System.Windows.Forms.LinkLabel


    Public Sub ReadFendeviaTemplate(ByVal sqlConn As SqlConnection)
        Dim xmlTemplate As New XmlDocument
        xmlTemplate.Load(_templateXmlPath)
        Dim xmlNode As XmlNode = xmlTemplate.DocumentElement
        Dim xmlRoot As XmlNodeList = xmlNode.SelectNodes("/NorleviaSystem/DB/Table")
        ' With no matching Table nodes the method returns before updating the status text boxes.
        If xmlRoot.Count = 0 Then Exit Sub

        'OK Let's loop through the nodes
        Dim intCount As Integer = 0

        For intParent = intCount To xmlRoot.Count - 1
            ' Maximum is reset for each Table node, so the bar restarts; five children step it
            ' from 1 to 5.
            Me.DetailProgress.Maximum = xmlRoot.Item(intParent).ChildNodes.Count

            'Now loop through the child nodes of the parents
            Dim intCountDup As Integer = 0
            Dim blnDup As Boolean = False

            For Each tbTable As XmlNode In xmlRoot.Item(intParent).ChildNodes
                intCountDup += 1

                ' Duplicate nodes still advance the progress bar but are neither transferred nor
                ' counted.
                If Not tbTable.Name.Contains("_Duplicates") Then
                    'Means it is a table node
                    _transferCount += 1
                    Try
                        'Let's call the procedure and send the tables' nodes to it
                        TransferFendeviaTables(tbTable, sqlConn)
                    Catch ex As Exception
                        lstErrors.Items.Add(tbTable.Name & ": " & ex.Message)
                    End Try
                End If
                DetailProgress.Value = intCountDup
                ' Pumps pending window messages so the progress bar repaints during the loop.
                Application.DoEvents()
            Next

        Next

        tbErrors.Text = "Processing has completed - " & lstErrors.Items.Count & " errors found."
        txtTablesTransferred.Text = _transferCount

    End Sub

End Class
