Public Class attandancesheetshow

End Class
