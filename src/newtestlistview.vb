Public Class newtestlistview

End Class
