Public Class commissionentrymanual

End Class
