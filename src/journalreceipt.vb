''' <summary>
''' Journal voucher: journal update and the account screens fill it when a voucher is opened.
''' </summary>
Public Class journalreceipt

End Class
