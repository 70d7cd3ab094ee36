Public Class parent

End Class
