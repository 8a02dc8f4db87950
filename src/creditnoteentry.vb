''' <summary>
''' Sale return (credit note), retail. Sale reports and lists fill it, as a new note or an opened one.
''' </summary>
Public Class creditnoteentry

End Class
