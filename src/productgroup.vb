Public Class productgroup

End Class
