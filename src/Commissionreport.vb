Public Class Commissionreport

End Class
