Public Class typeofinv

End Class
