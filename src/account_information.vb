Public Class account_information

End Class
