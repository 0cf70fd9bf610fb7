''' <summary>
''' Declares the class without adding any fields, methods or event handlers here.
''' </summary>
Public Class mbtechtalk

End Class
