Public Class testbooking

End Class
