Public Class saleopticalupdate

End Class
