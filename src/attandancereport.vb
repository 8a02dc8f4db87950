Public Class attandancereport

End Class
