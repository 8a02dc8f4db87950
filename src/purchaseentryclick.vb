Public Class purchaseentryclick

End Class
