Public Class patientregnolist

End Class
