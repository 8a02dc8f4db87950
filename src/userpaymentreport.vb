Public Class userpaymentreport

End Class
