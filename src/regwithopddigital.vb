Public Class regwithopddigital

End Class
