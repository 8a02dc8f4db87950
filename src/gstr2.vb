Public Class gstr2

End Class
