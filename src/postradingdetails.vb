Public Class postradingdetails

End Class
