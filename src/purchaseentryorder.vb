''' <summary>
''' Purchase order: the order list opens an order in it.
''' </summary>
Public Class purchaseentryorder

End Class
