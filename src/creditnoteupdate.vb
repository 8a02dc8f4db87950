Public Class creditnoteupdate

End Class
