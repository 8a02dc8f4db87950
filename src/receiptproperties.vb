Public Class receiptproperties

End Class
