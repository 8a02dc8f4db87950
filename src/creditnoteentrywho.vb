''' <summary>
''' Sale return (credit note), wholesale. The credit note list fills it when a note is opened.
''' It is the retail credit note screen, creditnoteentry (salewhosaleposcreditnote), under the
''' item grid's name its callers use.
''' </summary>
Public Class creditnoteentrywho
    Inherits creditnoteentry

    Public ReadOnly Property DataGridView1 As System.Windows.Forms.DataGridView
        Get
            Return DataGridView1sale
        End Get
    End Property
End Class
