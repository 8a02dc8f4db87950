''' <summary>
''' Product history: the product lists hand it the product name and date.
''' </summary>
Public Class producthistory

End Class
