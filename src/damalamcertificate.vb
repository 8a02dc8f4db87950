Public Class damalamcertificate

End Class
