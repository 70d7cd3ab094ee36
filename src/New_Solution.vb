Public Class New_Solution

End Class
