Public Class stockstatmentvegshort

End Class
