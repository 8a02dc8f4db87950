Public Class Roomname

End Class
