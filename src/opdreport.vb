Public Class opdreport

End Class
