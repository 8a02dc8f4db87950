Partial Class newjobentry
    Inherits System.Windows.Forms.Form

End Class
