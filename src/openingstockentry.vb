Public Class openingstockentry

End Class
