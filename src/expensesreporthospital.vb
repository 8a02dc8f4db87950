Public Class expensesreporthospital

End Class
