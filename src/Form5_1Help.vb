''' <summary>
''' Declares the Form5_1Help class, which adds no members or event handlers here.
''' </summary>
Public Class Form5_1Help

End Class
