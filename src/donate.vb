''' <summary>
''' Declares the donate class with no members of its own here.
''' </summary>
Public Class donate

End Class
