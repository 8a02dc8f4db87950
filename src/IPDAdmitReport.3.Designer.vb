Partial Class ipdadmitreport
    Inherits System.Windows.Forms.Form

End Class
