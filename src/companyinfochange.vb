Public Class companyinfochange

End Class
