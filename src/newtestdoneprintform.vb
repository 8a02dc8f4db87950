''' <summary>
''' The testview screen, under the name its callers use.
''' </summary>
Public Class newtestdoneprintform
    Inherits testview
End Class
