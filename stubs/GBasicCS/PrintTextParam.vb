' Stand-in for the GBasicCS library, holding only the type that CO3xx uses.
Public Class PrintTextParam
End Class
