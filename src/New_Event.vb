''' <summary>
''' Declares New_Event with an empty body, so it defines no behaviour.
''' </summary>
Public Class New_Event

End Class
