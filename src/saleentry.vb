''' <summary>
''' Retail sale bill. Sale reports, the hospital bill screens and the batch lists fill it, as a new bill or an opened one.
''' </summary>
Public Class saleentry

End Class
