Public Class diagnosticname

End Class
