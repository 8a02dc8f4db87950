Partial Class testreportformupdate
    Inherits System.Windows.Forms.Form

End Class
