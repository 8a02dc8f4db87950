Public Class saleposouick

End Class
