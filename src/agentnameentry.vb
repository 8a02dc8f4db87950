Public Class agentnameentry

End Class
