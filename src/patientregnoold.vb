Public Class patientregnoold

End Class
