Public Class productmonitor

End Class
