''' <summary>
''' Declares JRChat with an empty body, so it adds no members or behaviour here.
''' </summary>
Public Class JRChat

End Class
