''' <summary>
''' Looks up the program's hidden strings (the My.Settings keys among them). The hidden text is not
''' decoded here: every lookup returns String.Empty, and code that depends on it fails there.
''' </summary>
Friend Module StringLookup
    Friend Function ars(ByVal intId As Integer) As String
        Return String.Empty
    End Function
End Module
