Public Class regornobooking

End Class
