''' <summary>
''' Wholesale sale bill. Sale lists, ledgers and the batch list fill it, as a new bill or an opened one.
''' </summary>
Public Class saleentrywho

End Class
