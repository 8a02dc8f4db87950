Public Class patientreport

End Class
