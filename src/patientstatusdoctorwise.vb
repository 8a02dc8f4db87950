Public Class patientstatusdoctorwise

End Class
