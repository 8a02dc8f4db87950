Public Class advicemedicine

End Class
