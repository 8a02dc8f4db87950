Public Class accountnamedefult

End Class
