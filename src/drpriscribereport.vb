Public Class drpriscribereport

End Class
