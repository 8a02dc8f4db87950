Public Class expensesentryhospital

End Class
