Public Class servicenameentry

End Class
