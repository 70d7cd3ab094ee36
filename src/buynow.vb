''' <summary>
''' Declares buynow as an empty class, with no members or behaviour.
''' </summary>
Public Class buynow

End Class
