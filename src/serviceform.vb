Public Class serviceform

End Class
