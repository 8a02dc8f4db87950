Public Class paysalary

End Class
