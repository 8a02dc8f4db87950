Partial Class testreportform
    Inherits System.Windows.Forms.Form

End Class
