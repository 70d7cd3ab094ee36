''' <summary>
''' Declares Document_home with an empty body, so it has no behaviour of its own.
''' </summary>
Public Class Document_home

End Class
