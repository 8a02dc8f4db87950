Public Class leavereport

End Class
