Public Class salesupplieritemgreenveg

End Class
