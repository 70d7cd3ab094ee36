''' <summary>
''' Declares Register as an empty class, with no members or handlers.
''' </summary>
Public Class Register

End Class
