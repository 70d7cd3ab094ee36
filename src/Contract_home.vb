Public Class Contract_home

End Class
