Public Class salewhosaleestbatchdetails

End Class
