Public Class testdonereportprint

End Class
