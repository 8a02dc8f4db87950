Public Class purandsaleitemwise

End Class
