Public Class quickmasterentry

End Class
