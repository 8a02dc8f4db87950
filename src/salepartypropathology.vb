Public Class salepartypropathology

End Class
