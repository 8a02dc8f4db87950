''' <summary>
''' Purchase estimate bill. Purchase lists and the ledger fill it, as a new bill or an opened one.
''' </summary>
Public Class purchaseentryestimate

End Class
