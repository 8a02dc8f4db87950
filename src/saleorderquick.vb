''' <summary>
''' Quick sale order: the product lists hand it the party name.
''' </summary>
Public Class saleorderquick

End Class
