''' <summary>
''' Declares New_Document_folder with an empty body, holding no state or logic.
''' </summary>
Public Class New_Document_folder

End Class
