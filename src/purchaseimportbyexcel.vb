''' <summary>
''' Declares a class with no members, fields or event handlers.
''' </summary>
Public Class purchaseimportbyexcel

End Class
