Public Class helpbarcode

End Class
