Public Class searchparameterspl

End Class
