''' <summary>
''' Declares the settings form, whose TabPage2 title follows the chosen language.
''' </summary>
Public Class settings

End Class
