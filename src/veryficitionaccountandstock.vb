''' <summary>
''' The veryficitionaccountandstockcurrent screen, under the name its callers use.
''' </summary>
Public Class veryficitionaccountandstock
    Inherits veryficitionaccountandstockcurrent
End Class
