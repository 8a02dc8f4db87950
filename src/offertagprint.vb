Public Class offertagprint

End Class
