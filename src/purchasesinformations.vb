' Lists purchase entries for a product: each edit of the product code box queries purchase detail
' rows with that code, appends them to the grid and adds each row's quantity and free count onto
' the total boxes.
Imports System.Data.OleDb
Public Class purchasesinformations

    Private Sub txtproductidno_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtproductidno.TextChanged
        Try
            cmd = New OleDbCommand("select companysupplier,billno,purdate,mrp,salerate,qty,free,disper1,disamt1 from purchasesentrydetail where procode=?", cnt)
            ' OleDb binds parameters by position rather than name, so this single value fills the
            ' one placeholder in the query.
            cmd.Parameters.AddWithValue("?", txtproductidno.Text)
            reader = cmd.ExecuteReader
            Dim rows As DataGridViewRowCollection = DataGridView1saleprodsuctinfo.Rows
            While reader.Read
                ' Cells follow the column order of the select list, so the grid needs nine columns
                ' in that same order.
                rows.Add(New Object() {reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8)})
                ' Columns 5 and 6 are qty and free in the select list.
                txttotalqty.Text += reader(5)
                txttotalfree.Text += reader(6)
            End While
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub purchasesinformation_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub DataGridView1saleprodsuctinfo_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1saleprodsuctinfo.CellContentClick

    End Sub
End Class
