Public Class Search_quarodor

End Class
