Public Class emailsetup

End Class
