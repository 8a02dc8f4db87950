Public Class einvoiceformat

End Class
