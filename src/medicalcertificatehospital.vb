Public Class medicalcertificatehospital

End Class
