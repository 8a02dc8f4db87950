Public Class riskbondeye

End Class
