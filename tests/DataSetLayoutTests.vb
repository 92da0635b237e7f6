Public Class DataSetLayoutTests

    ' Each source layout of the Norlevia upgrade: the copied table keeps its key, the shipped
    ' schema file holds the class's tables, and a related table can be swapped out as the
    ' upgrade does it (relations cleared, then removed).
    <Fact>
    Public Sub UpgradeLayoutsKeepKeysAndMatchTheirSchemaFiles()
        Dim layouts As DataSet() = {New NorlaZo.dsAdapters, New NorlaZo.dsAdapters14, New NorlaZo.dsAdapters20, New NorlaZo.dsAdapters25}
        For Each ds As DataSet In layouts
            Assert.Equal("V_ID", ds.Tables("tblNorleviaVersions").Copy().PrimaryKey(0).ColumnName)

            Dim fromFile As New DataSet
            fromFile.ReadXmlSchema(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "KDT_Resources", ds.DataSetName & ".xsd"))
            Assert.Equal(Describe(ds), Describe(fromFile))

            For Each layout As DataSet In {ds, fromFile}
                layout.Tables("tblNorleviaVersions").ParentRelations.Clear()
                layout.Tables("tblNorleviaVersions").ChildRelations.Clear()
                layout.Tables.Remove("tblNorleviaVersions")
            Next
        Next
    End Sub

    Private Shared Function Describe(ds As DataSet) As String
        Return String.Join(vbLf, ds.Tables.Cast(Of DataTable).Select(Function(t) t.TableName & ": " &
            String.Join(",", t.Columns.Cast(Of DataColumn).Select(Function(c) c.ColumnName & " " & c.DataType.Name)) &
            " key " & String.Join(",", t.PrimaryKey.Select(Function(c) c.ColumnName))))
    End Function

End Class
