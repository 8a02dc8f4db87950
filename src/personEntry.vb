Public Class personEntry

End Class
