Public Class accountnameentrysale

End Class
