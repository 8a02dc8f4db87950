Public Class regview

End Class
