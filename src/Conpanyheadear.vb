Public Class Conpanyheadear

End Class
