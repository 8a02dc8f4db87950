''' <summary>
''' Purchase return (debit note). The return list, the ledger and the batch list fill it, as a new note or an opened one.
''' </summary>
Public Class debitnoteentry

End Class
