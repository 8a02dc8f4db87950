Public Class ladzerentryspecialname

End Class
