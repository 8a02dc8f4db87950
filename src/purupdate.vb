Public Class purupdate

End Class
