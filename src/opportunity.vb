Public Class opportunity

End Class
