''' <summary>
''' Declares the bluelantern class with an empty body and no members.
''' </summary>
Public Class bluelantern

End Class
