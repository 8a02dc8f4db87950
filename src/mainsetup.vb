Public Class mainsetup

End Class
