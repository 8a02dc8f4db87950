Public Class accountsetup

End Class
