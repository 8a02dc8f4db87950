Public Class saleorderreturn

End Class
