Public Class Counting

End Class
