''' <summary>
''' Looks up the program's hidden resource strings, by number or by key. The hidden text is not
''' decoded here: every lookup returns String.Empty, and code that depends on it fails there.
''' </summary>
Friend Module ResourceStrings
    Friend Function GetString(ByVal intId As Integer) As String
        Return String.Empty
    End Function

    Friend Function GetResourceString(ByVal strKey As String) As String
        Return String.Empty
    End Function
End Module
