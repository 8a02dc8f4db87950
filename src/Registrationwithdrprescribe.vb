Public Class Registrationwithdrprescribe

End Class
