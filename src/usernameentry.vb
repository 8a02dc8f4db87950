Public Class usernameentry

End Class
