''' <summary>
''' brandon's Chat item and ChatSelect's The Lions Den both open this form, and this body adds
''' nothing.
''' </summary>
Public Class thelionsden

End Class
