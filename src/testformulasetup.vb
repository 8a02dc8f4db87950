Public Class testformulasetup

End Class
