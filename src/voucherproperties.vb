Public Class voucherproperties

End Class
