Partial Class greenvegetablework
    Inherits System.Windows.Forms.Form

End Class
