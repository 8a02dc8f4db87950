Public Class patientduesamtpatho

End Class
