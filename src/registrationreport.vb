Public Class registrationreport

End Class
