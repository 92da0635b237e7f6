' STAND-IN, NOT SQL SERVER: placeholder, filled in below.
Public Module NorleviaDb
    Public Function Make(name As String, version As String, xsdFolder As String) As Integer
        Return 1
    End Function
End Module
