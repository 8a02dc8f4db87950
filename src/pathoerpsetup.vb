Public Class pathoerpsetup

End Class
