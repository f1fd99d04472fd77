''' <summary>
''' Declares the login form, whose Button2 text follows the chosen language.
''' </summary>
Public Class login

End Class
