Public Class defultaccountname

End Class
