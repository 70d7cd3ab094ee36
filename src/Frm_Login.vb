''' <summary>
''' Declares Frm_Login as an empty class, with no members or event handlers.
''' </summary>
Public Class Frm_Login

End Class
