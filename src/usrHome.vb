''' <summary>
''' Declares the usrHome class, which adds no members or behaviour of its own.
''' </summary>
Public Class usrHome

End Class
