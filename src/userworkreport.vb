Public Class userworkreport

End Class
