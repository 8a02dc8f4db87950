''' <summary>
''' Wholesale estimate sale bill. The estimate lists and the batch list fill it, as a new bill or an opened one.
''' </summary>
Public Class saleentrywhoest

End Class
