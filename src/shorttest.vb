Public Class shorttest

End Class
