Public Class dailyreport

End Class
