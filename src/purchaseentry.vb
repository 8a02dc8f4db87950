''' <summary>
''' Purchase bill. Purchase lists, the ledger and the account lists fill it, as a new bill or an opened one.
''' It is the purchase screen purwhosalepos, which saves into purchaseentry, purchaseentrydetail and stockentry.
''' </summary>
Public Class purchaseentry
    Inherits purwhosalepos

    ' Names its callers give to boxes of the screen it is.
    Public ReadOnly Property DataGridView1 As System.Windows.Forms.DataGridView
        Get
            Return DataGridView1sale
        End Get
    End Property
    Public ReadOnly Property txtinvnoauoto As System.Windows.Forms.TextBox
        Get
            Return txtentryno
        End Get
    End Property
    Public ReadOnly Property txtinvnoparty As System.Windows.Forms.TextBox
        Get
            Return txtinvnopur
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
    Public ReadOnly Property txtcashdisper As System.Windows.Forms.TextBox
        Get
            Return txtdisperfoot
        End Get
    End Property
    Public ReadOnly Property txtcashdisamt As System.Windows.Forms.TextBox
        Get
            Return txtdisperamtfoot
        End Get
    End Property
    Public ReadOnly Property cmbinvmode As System.Windows.Forms.ComboBox
        Get
            Return cmbbilltype
        End Get
    End Property
    Public Shadows ReadOnly Property Button1 As System.Windows.Forms.Button
        Get
            Return btnsave
        End Get
    End Property
    Public ReadOnly Property Button2 As System.Windows.Forms.Button
        Get
            Return btnupdate
        End Get
    End Property

    ' The reports and lists that open a bill here fill each line in the classic purchase grid's order: the saved detail
    ' row's columns, its line number in cell 23, 28 cells or more. This screen's code reads and writes a line in its own
    ' order (as its own list, pointofpurchaseupdate, fills it), so such a line is put into that order as it comes in (.NET
    ' raises RowsAdded with the line's cells set, Mono sets them one by one after it); the bill's own invoice number and
    ' series are read back, as the callers put its series in the invoice box.
    Private openedbill As String = ""
    Private Sub classicline(sender As Object, e As Object) Handles DataGridView1sale.RowsAdded, DataGridView1sale.CellValueChanged
        Dim r = DataGridView1sale.Rows(e.RowIndex)
        If r.Cells(27).Value Is Nothing Then Exit Sub
        Dim v = r.Cells.Cast(Of DataGridViewCell).Select(Function(c) c.Value).ToArray()
        r.Cells(27).Value = Nothing
        If e.RowIndex = 0 Then
            openedbill = txtentryno.Text
            billheader()
        End If
        r.Cells(17).Value = txtseries.Text
        r.SetValues(v(0), v(1), v(2), v(3), v(4), v(6), v(7), v(8), v(9), v(12), v(13), v(14), v(15), "", v(5), 0, v(10), txtseries.Text, v(26), v(27), v(9), "", v(23), Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing)
    End Sub

    ' The screen's save leaves the bill's notes empty (NULL), and the bill lists that open a bill here read them into txtnotes.
    Private Sub savenotes(sender As Object, e As EventArgs) Handles btnsave.Click
        Dim c As New System.Data.OleDb.OleDbCommand("update purchaseentry set invnotes=? where invnotes is null", cnt)
        c.Parameters.AddWithValue("@invnotes", txtnotes.Text)
        c.ExecuteNonQuery()
    End Sub

    ' The purchase report fills a bill before it shows the screen, whose Load numbers a new bill; an opened bill keeps its own.
    Protected Overrides Sub OnLoad(e As EventArgs)
        MyBase.OnLoad(e)
        If openedbill <> "" Then billheader()
    End Sub

    Sub billheader()
        txtentryno.Text = openedbill
        Dim c As New System.Data.OleDb.OleDbCommand("select invno,invseries from purchaseentry where entryno=?", cnt)
        c.Parameters.AddWithValue("@entryno", Val(openedbill))
        Dim rd = c.ExecuteReader
        While rd.Read
            txtinvnopur.Text = rd(0) & ""
            txtseries.Text = rd(1) & ""
        End While
        rd.Close()
    End Sub
End Class
