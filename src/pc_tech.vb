''' <summary>
''' Declares pc_tech with an empty body, so it adds no members or behaviour here.
''' </summary>
Public Class pc_tech

End Class
