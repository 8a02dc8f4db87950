Public Class appointmententry

End Class
