Public Class odslip

End Class
