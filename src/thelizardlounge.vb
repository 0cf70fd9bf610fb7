''' <summary>
''' Declares thelizardlounge with an empty body, so it adds no members or behaviour here.
''' </summary>
Public Class thelizardlounge

End Class
