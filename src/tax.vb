Public Class tax

End Class
