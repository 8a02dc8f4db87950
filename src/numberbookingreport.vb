Public Class numberbookingreport

End Class
