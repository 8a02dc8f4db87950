Public Class invoicebillformat

End Class
