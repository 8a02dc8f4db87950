Public Class baccode

End Class
