Public Class multireportonetime1

End Class
