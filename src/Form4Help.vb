''' <summary>
''' Declares the Form5-style help window class Form4Help, with no members or handlers here.
''' </summary>
Public Class Form4Help

End Class
