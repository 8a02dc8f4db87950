Public Class unitnameveg

End Class
