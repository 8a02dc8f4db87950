Public Class advancesearchreg

End Class
