Public Class stockstatmentveg

End Class
