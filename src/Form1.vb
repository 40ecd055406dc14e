''' <summary>
''' Form class with no members declared here, so it adds no behavior of its own.
''' </summary>
Public Class Form1

End Class
