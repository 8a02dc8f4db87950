Public Class employeenamelist

End Class
