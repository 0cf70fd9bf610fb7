''' <summary>
''' applewizkid's Chat menu item opens this form, and this body adds no members to it.
''' </summary>
Public Class glennchat

End Class
