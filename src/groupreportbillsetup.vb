Public Class groupreportbillsetup

End Class
