''' <summary>
''' The lanviniapathoerp screen, under the name its callers use.
''' </summary>
Public Class softwizpathoerp
    Inherits lanviniapathoerp
End Class
