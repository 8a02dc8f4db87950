Public Class commissionreporttestwise

End Class
