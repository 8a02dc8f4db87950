''' <summary>
''' The stockvaluebatchwise screen, under the name its callers use.
''' </summary>
Public Class stockvaluebatchwise2025
    Inherits stockvaluebatchwise
End Class
