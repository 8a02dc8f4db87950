Public Class runsetupfirsttime

End Class
