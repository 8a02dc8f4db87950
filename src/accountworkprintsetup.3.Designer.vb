Partial Class accountworkprintsetup
    Inherits System.Windows.Forms.Form

End Class
