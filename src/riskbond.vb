Public Class riskbond

End Class
