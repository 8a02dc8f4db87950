Public Class companyinfochange
    Inherits Conpanyheadear
    ' The company header screen under the name the setup screen's Button17 opens.
End Class
