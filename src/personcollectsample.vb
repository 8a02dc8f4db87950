Public Class personcollectsample

End Class
