Public Class home

End Class
