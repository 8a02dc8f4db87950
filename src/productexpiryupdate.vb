Public Class productexpiryupdate

End Class
