''' <summary>
''' Declares the public class viewtestidform, adding no fields, methods or behavior here.
''' </summary>
Public Class viewtestidform

End Class
