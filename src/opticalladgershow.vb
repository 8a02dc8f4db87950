Public Class opticalladgershow

End Class
