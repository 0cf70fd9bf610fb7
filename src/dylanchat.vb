''' <summary>
''' Declares dylanchat with no members here; Dylan and ChatSelect both show it.
''' </summary>
Public Class dylanchat

End Class
