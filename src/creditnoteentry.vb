''' <summary>
''' Sale return (credit note), retail. Sale reports and lists fill it, as a new note or an opened one.
''' It is the sale return (credit note) screen salewhosaleposcreditnote, which saves into creditnoteentry and creditnotedetail.
''' </summary>
Public Class creditnoteentry
    Inherits salewhosaleposcreditnote

    ' Names its callers give to boxes of the screen it is.
    Public ReadOnly Property DataGridView1itemsale As System.Windows.Forms.DataGridView
        Get
            Return DataGridView1sale
        End Get
    End Property
    Public ReadOnly Property txtinvnoauoto As System.Windows.Forms.TextBox
        Get
            Return txtentryno
        End Get
    End Property
    Public ReadOnly Property txtseriesinvnomanual As System.Windows.Forms.TextBox
        Get
            Return txtseries
        End Get
    End Property
    Public ReadOnly Property txtmobno As System.Windows.Forms.TextBox
        Get
            Return txtmobileno
        End Get
    End Property
    Public ReadOnly Property DATETIMEPIKERreg As System.Windows.Forms.DateTimePicker
        Get
            Return DateTimePicker3entry
        End Get
    End Property
    Public ReadOnly Property txtamt As System.Windows.Forms.TextBox
        Get
            Return txtamountfooter
        End Get
    End Property
    Public ReadOnly Property txtdis As System.Windows.Forms.TextBox
        Get
            Return txtdisfooter
        End Get
    End Property
    Public ReadOnly Property txttax As System.Windows.Forms.TextBox
        Get
            Return txttaxamtfooter
        End Get
    End Property
    Public ReadOnly Property txtadj As System.Windows.Forms.TextBox
        Get
            Return txtaddless
        End Get
    End Property
    Public ReadOnly Property Button1save As System.Windows.Forms.Button
        Get
            Return Button4
        End Get
    End Property
    Public ReadOnly Property Button2update As System.Windows.Forms.Button
        Get
            Return Button2
        End Get
    End Property

    ' The reports and lists that open a note here fill each line in the classic sale grid's order: the saved detail row's
    ' columns, its line number in cell 23, 29 cells. This screen's code reads and writes a line in its own order (as its own
    ' list, pointofcreditnoteupdate, fills it), so such a line is put into that order as it comes in (.NET raises RowsAdded
    ' with the line's cells set, Mono sets them one by one after it).
    Private Sub classicline(sender As Object, e As Object) Handles DataGridView1sale.RowsAdded, DataGridView1sale.CellValueChanged
        Dim r = DataGridView1sale.Rows(e.RowIndex)
        If r.Cells(28).Value Is Nothing Then Exit Sub
        Dim v = r.Cells.Cast(Of DataGridViewCell).Select(Function(c) c.Value).ToArray()
        r.Cells(28).Value = Nothing
        r.Cells(17).Value = txtseries.Text
        r.SetValues(v(0), v(1), v(2), v(3), v(4), v(6), v(7), v(8), v(9), v(12), v(13), v(14), v(15), v(28), v(5), 0, v(10), txtseries.Text, v(9), "", v(3), Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing)
    End Sub
End Class
