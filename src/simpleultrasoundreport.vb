Public Class simpleultrasoundreport

End Class
