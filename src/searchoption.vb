Public Class searchoption

End Class
