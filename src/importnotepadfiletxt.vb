Public Class importnotepadfiletxt

End Class
