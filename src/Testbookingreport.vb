Public Class Testbookingreport

End Class
