Public Class roombookingregnolist

End Class
