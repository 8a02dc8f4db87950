Public Class patientwisetesterp

End Class
