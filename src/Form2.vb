''' <summary>
''' Declares an empty form class, with no fields or event handlers of its own.
''' </summary>
Public Class Form2

End Class
