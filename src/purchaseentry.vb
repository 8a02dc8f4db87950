''' <summary>
''' Purchase bill. Purchase lists, the ledger and the account lists fill it, as a new bill or an opened one.
''' </summary>
Public Class purchaseentry

End Class
