Public Class Form1

End Class
