Partial Class NorleviaData
    Partial Class BaseAttributeDataTable

    End Class

    Partial Class BaseOptionDataTable

    End Class

    Partial Class GroupOptionDataTable
        Partial Class GroupRow

        End Class

    End Class

    Partial Class BaseAttribute_LANGDataTable

    End Class
End Class
