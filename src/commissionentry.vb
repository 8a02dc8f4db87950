Public Class commissionentry

End Class
