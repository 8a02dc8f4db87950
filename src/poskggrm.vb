Public Class poskggrm

End Class
