' Saves a sale bill from this form to an OleDb database. salebpos first writes one summary row for
' the bill into saleposdetails, then writes one row per filled grid line into salepos. Both
' inserts reuse the class's shared cmd and cnt. Each line row repeats the bill date and invoice
' number so that it can be matched to its summary row.
Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Partial Public Class salebillprint
    Inherits System.Windows.Forms.Form

    Sub salebpos()


        ' The insert names no columns, so OleDb binds the ? markers by position only. The @p names
        ' are ignored, and the 24 values must follow the table's column order exactly.
        cmd = New OleDbCommand("insert into saleposdetails values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)", cnt)
        cmd.Parameters.AddWithValue("@p1", DateTimePicker1.Text)
        cmd.Parameters.AddWithValue("@p2", txtinvno.Text)
        cmd.Parameters.AddWithValue("@p3", cmbpartyname.Text)
        cmd.Parameters.AddWithValue("@p4", txtpno.Text)
        cmd.Parameters.AddWithValue("@p5", txtnetamt.Text)
        cmd.Parameters.AddWithValue("@p6", cmbpaydetail.Text)
        cmd.Parameters.AddWithValue("@p7", txtpartydetals.Text)
        cmd.Parameters.AddWithValue("@p8", txtreceiveamt.Text)
        cmd.Parameters.AddWithValue("@p9", cmbperson.Text)
        cmd.Parameters.AddWithValue("@p10", cmbtransport.Text)
        cmd.Parameters.AddWithValue("@p11", cmbvehıcla.Text)
        cmd.Parameters.AddWithValue("@p12", txtremarks.Text)
        cmd.Parameters.AddWithValue("@p13", txtonamt.Text)
        cmd.Parameters.AddWithValue("@p14", txtper.Text)
        cmd.Parameters.AddWithValue("@p15", txtcashdisamt.Text)
        cmd.Parameters.AddWithValue("@p16", txtfrieght.Text)
        cmd.Parameters.AddWithValue("@p17", txtaddress1.Text)
        cmd.Parameters.AddWithValue("@p18", txtmob1.Text)
        cmd.Parameters.AddWithValue("@p19", txtroundedoffsale.Text)
        cmd.Parameters.AddWithValue("@p20", txtchallanno.Text)
        cmd.Parameters.AddWithValue("@p21", txtroadpermitno.Text)
        cmd.Parameters.AddWithValue("@p22", txtbillfrieght.Text)
        ' The twenty-third column is always written as 0, whatever the form shows.
        cmd.Parameters.AddWithValue("@p23", 0)
        cmd.Parameters.AddWithValue("@p24", DateTimePicker2.Text)
        ' ExecuteNonQuery needs cnt to be open already, and the summary row is written before any
        ' line row.
        cmd.ExecuteNonQuery()

        ' Rows.Count includes the grid's blank new-entry row when users may add rows, so that row
        ' is skipped.
        For i As Integer = 0 To DataGridView1saleentry.Rows.Count - 1
            If DataGridView1saleentry.Rows(i).IsNewRow Then Continue For

            ' These 19 values also follow the salepos column order rather than the grid's, so
            ' cells are read out of sequence. For example, the seventh value comes from cell 10
            ' and the eighth from cell 4.
            cmd = New OleDbCommand("insert into salepos values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)", cnt)
            ' Prefixing "" turns an empty cell's Nothing into an empty string, so this column gets
            ' text rather than a null.
            cmd.Parameters.AddWithValue("@p1", "" & DataGridView1saleentry.Rows(i).Cells(0).Value)
            cmd.Parameters.AddWithValue("@p2", DataGridView1saleentry.Rows(i).Cells(1).Value)
            ' Val takes the leading number of the cell text, so "12kg" gives 12, and a cell with
            ' no leading number gives 0.
            cmd.Parameters.AddWithValue("@p3", Val(DataGridView1saleentry.Rows(i).Cells(2).Value))
            cmd.Parameters.AddWithValue("@p4", Val(DataGridView1saleentry.Rows(i).Cells(3).Value))
            ' Each line carries the same bill date and invoice number as the summary row, which is
            ' what ties the lines to their bill.
            cmd.Parameters.AddWithValue("@p5", DateTimePicker1.Text)
            cmd.Parameters.AddWithValue("@p6", txtinvno.Text)
            cmd.Parameters.AddWithValue("@p7", Val(DataGridView1saleentry.Rows(i).Cells(10).Value))
            cmd.Parameters.AddWithValue("@p8", Val(DataGridView1saleentry.Rows(i).Cells(4).Value))
            cmd.Parameters.AddWithValue("@p9", Val(DataGridView1saleentry.Rows(i).Cells(5).Value))
            cmd.Parameters.AddWithValue("@p10", Val(DataGridView1saleentry.Rows(i).Cells(11).Value))
            cmd.Parameters.AddWithValue("@p11", Val(DataGridView1saleentry.Rows(i).Cells(12).Value))
            cmd.Parameters.AddWithValue("@p12", "" & DataGridView1saleentry.Rows(i).Cells(7).Value)
            cmd.Parameters.AddWithValue("@p13", "" & DataGridView1saleentry.Rows(i).Cells(13).Value)
            ' Cells given without Val or a "" prefix are passed exactly as the cell holds them,
            ' with no conversion.
            cmd.Parameters.AddWithValue("@p14", DataGridView1saleentry.Rows(i).Cells(6).Value)
            cmd.Parameters.AddWithValue("@p15", DataGridView1saleentry.Rows(i).Cells(14).Value)
            cmd.Parameters.AddWithValue("@p16", "" & DataGridView1saleentry.Rows(i).Cells(15).Value)
            cmd.Parameters.AddWithValue("@p17", DataGridView1saleentry.Rows(i).Cells(16).Value)
            cmd.Parameters.AddWithValue("@p18", DataGridView1saleentry.Rows(i).Cells(17).Value)
            cmd.Parameters.AddWithValue("@p19", DataGridView1saleentry.Rows(i).Cells(18).Value)
            cmd.ExecuteNonQuery()
            reader.Close()
        Next

    End Sub



    Private Sub ReporsaleBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub

    Private Sub DataGridView1saleentry_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1saleentry.CellDoubleClick


    End Sub
    Public Sub dosprintsetup()

    End Sub
End Class
