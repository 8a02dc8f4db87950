Public Class companymaster

End Class
