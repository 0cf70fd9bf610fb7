''' <summary>
''' Declares jastaslive with an empty body, so it adds no members or behaviour here.
''' </summary>
Public Class jastaslive

End Class
