Partial Class testreportformquick
    Inherits System.Windows.Forms.Form


End Class
