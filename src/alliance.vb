''' <summary>
''' Declares the alliance class with an empty body and no members.
''' </summary>
Public Class alliance

End Class
