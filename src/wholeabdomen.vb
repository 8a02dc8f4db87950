''' <summary>
''' The wholeabdomenmiss screen, under the name its callers use.
''' </summary>
Public Class wholeabdomen
    Inherits wholeabdomenmiss
End Class
