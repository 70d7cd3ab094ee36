''' <summary>
''' Declares RandomKeyGenerator with an empty body, so it generates nothing here.
''' </summary>
Public Class RandomKeyGenerator

End Class
