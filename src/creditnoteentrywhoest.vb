Public Class creditnoteentrywhoest

End Class
