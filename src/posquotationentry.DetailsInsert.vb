' Saves a quotation through the form's shared OleDb command and connection. It writes one header
' row built from the form's text fields, then one line row for each grid row. salebpos needs cnt
' to be open before it is called. It replaces the shared cmd field for every insert.
Imports System.Data.OleDb

Partial Public Class posquotationentry
    Inherits System.Windows.Forms.Form

    Sub salebpos()
        ' OleDb parameters bind by position, not by name. The 23 values below must follow the
        ' column order of saleposdetailsqtn. Adding or moving a field means changing both the
        ' placeholder list and the order of the AddWithValue calls.
        cmd = New OleDbCommand("insert into saleposdetailsqtn values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)", cnt)
        cmd.Parameters.AddWithValue("?", DateTimePicker1.Text)
        cmd.Parameters.AddWithValue("?", txtinvno.Text)
        cmd.Parameters.AddWithValue("?", cmbpartyname.Text)
        cmd.Parameters.AddWithValue("?", txtpno.Text)
        cmd.Parameters.AddWithValue("?", txtnetamt.Text)
        cmd.Parameters.AddWithValue("?", cmbpaydetail.Text)
        cmd.Parameters.AddWithValue("?", txtpartydetals.Text)
        cmd.Parameters.AddWithValue("?", txtreceiveamt.Text)
        cmd.Parameters.AddWithValue("?", cmbperson.Text)
        cmd.Parameters.AddWithValue("?", cmbtransport.Text)
        cmd.Parameters.AddWithValue("?", cmbvehıcla.Text)
        cmd.Parameters.AddWithValue("?", txtremarks.Text)
        cmd.Parameters.AddWithValue("?", txtonamt.Text)
        cmd.Parameters.AddWithValue("?", txtper.Text)
        cmd.Parameters.AddWithValue("?", txtcashdisamt.Text)
        cmd.Parameters.AddWithValue("?", txtfrieght.Text)
        cmd.Parameters.AddWithValue("?", txtaddress1.Text)
        cmd.Parameters.AddWithValue("?", txtmob1.Text)
        cmd.Parameters.AddWithValue("?", txtroundedoffsale.Text)
        cmd.Parameters.AddWithValue("?", txtchallanno.Text)
        cmd.Parameters.AddWithValue("?", txtroadpermitno.Text)
        cmd.Parameters.AddWithValue("?", txtbillfrieght.Text)
        ' The last header column always gets the constant 0 rather than a form value.
        cmd.Parameters.AddWithValue("?", 0)
        cmd.ExecuteNonQuery()

        Dim x As Integer
        Dim o As Integer = 0
        ' Rows.Count - 1 is the last index, so the loop visits every row in the grid.
        For x = o To DataGridView1saleentry.Rows.Count - 1
            ' Each line row repeats the header's date and txtinvno.Text, which is what ties it
            ' back to the header row.
            cmd = New OleDbCommand("insert into saleposqnt values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)", cnt)
            ' Prefixing "" turns a Nothing cell into an empty string. Val turns numeric cells into
            ' a Double, giving 0 for empty text and 12 for "12abc". Cells are not taken in column
            ' order: cell 10 is bound seventh, ahead of cells 4 and 5.
            cmd.Parameters.AddWithValue("?", "" & DataGridView1saleentry.Rows(x).Cells(0).Value)
            ' This cell is passed as its raw value, with no conversion.
            cmd.Parameters.AddWithValue("?", DataGridView1saleentry.Rows(x).Cells(1).Value)
            cmd.Parameters.AddWithValue("?", Val(DataGridView1saleentry.Rows(x).Cells(2).Value))
            cmd.Parameters.AddWithValue("?", Val(DataGridView1saleentry.Rows(x).Cells(3).Value))
            cmd.Parameters.AddWithValue("?", DateTimePicker1.Text)
            cmd.Parameters.AddWithValue("?", txtinvno.Text)
            cmd.Parameters.AddWithValue("?", Val(DataGridView1saleentry.Rows(x).Cells(10).Value))
            cmd.Parameters.AddWithValue("?", Val(DataGridView1saleentry.Rows(x).Cells(4).Value))
            cmd.Parameters.AddWithValue("?", Val(DataGridView1saleentry.Rows(x).Cells(5).Value))
            cmd.Parameters.AddWithValue("?", Val(DataGridView1saleentry.Rows(x).Cells(11).Value))
            cmd.Parameters.AddWithValue("?", Val(DataGridView1saleentry.Rows(x).Cells(12).Value))
            cmd.Parameters.AddWithValue("?", "" & DataGridView1saleentry.Rows(x).Cells(7).Value)
            cmd.Parameters.AddWithValue("?", "" & DataGridView1saleentry.Rows(x).Cells(13).Value)
            cmd.Parameters.AddWithValue("?", DataGridView1saleentry.Rows(x).Cells(6).Value)
            cmd.Parameters.AddWithValue("?", DataGridView1saleentry.Rows(x).Cells(14).Value)
            cmd.Parameters.AddWithValue("?", "" & DataGridView1saleentry.Rows(x).Cells(15).Value)
            cmd.Parameters.AddWithValue("?", DataGridView1saleentry.Rows(x).Cells(16).Value)
            cmd.Parameters.AddWithValue("?", DataGridView1saleentry.Rows(x).Cells(17).Value)
            cmd.Parameters.AddWithValue("?", DataGridView1saleentry.Rows(x).Cells(18).Value)
            cmd.ExecuteNonQuery()
            reader.Close()
        Next
    End Sub
    ''' <summary>
    ''' This method has no Handles clause and an empty body.
    ''' </summary>
    Private Sub ReporsaleBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub DataGridView1saleentry_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1saleentry.CellDoubleClick

    End Sub
    Public Sub dosprintsetup()

    End Sub
End Class
