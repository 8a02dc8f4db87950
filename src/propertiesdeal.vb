Public Class propertiesdeal

End Class
