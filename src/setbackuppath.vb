Public Class setbackuppath

End Class
