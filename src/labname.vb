Public Class labname

End Class
