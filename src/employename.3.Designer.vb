Partial Class employename
    Inherits System.Windows.Forms.Form

End Class
