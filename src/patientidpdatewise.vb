Public Class patientidpdatewise

End Class
