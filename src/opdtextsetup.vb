Public Class opdtextsetup

End Class
