Public Class holidaymaster

End Class
