''' <summary>
''' Declares the Form1 class with no members or behavior of its own.
''' </summary>
Public Class Form1
End Class
