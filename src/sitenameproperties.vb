Public Class sitenameproperties

End Class
