Public Class dischargesummaryreport

End Class
