Public Class pathoparameterdetails

End Class
