Public Class salesorder

End Class
