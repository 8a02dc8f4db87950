Public Class newprodutpos

End Class
