Public Class Doctorname

End Class
