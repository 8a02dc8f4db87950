Public Class dischargesummarysetup

End Class
