''' <summary>
''' Declares New_Doument2 as an empty class, with no fields or handlers.
''' </summary>
Public Class New_Doument2

End Class
