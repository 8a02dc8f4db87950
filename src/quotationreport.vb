Public Class quotationreport

End Class
