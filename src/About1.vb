''' <summary>
''' Declares About1 with an empty body, adding no fields, methods or handlers.
''' </summary>
Public Class About1

End Class
