Public Class departmententry

End Class
