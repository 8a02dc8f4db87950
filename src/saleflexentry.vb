''' <summary>
''' Flex (size-wise) sale bill. The flex item list and the ledger fill it.
''' </summary>
Public Class saleflexentry

End Class
