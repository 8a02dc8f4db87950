Partial Public Class testdonereport
    Inherits System.Windows.Forms.Form

End Class
