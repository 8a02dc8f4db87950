''' <summary>
''' Voucher report and update: receiptreporthospital lists the
''' voucherhospital rows by date, account, number and user, totals them and deletes them, so the
''' menus' voucher report is that screen.
''' </summary>
Public Class expensesreporthospital
    Inherits receiptreporthospital

End Class
