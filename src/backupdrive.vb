Public Class backupdrive

End Class
