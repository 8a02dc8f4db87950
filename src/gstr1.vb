Public Class gstr1

End Class
