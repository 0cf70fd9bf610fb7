''' <summary>
''' Declares an empty atmosphir class, which the chat menu item in adz shows.
''' </summary>
Public Class atmosphir

End Class
