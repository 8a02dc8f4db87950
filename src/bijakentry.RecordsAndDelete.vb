' Part of the bijakentry form that loads and deletes records through the shared `connection`
' command, reader and connection objects. When CheckBox2 is ticked, releasing a key in the
' account-name grid refills two grids with purchase and sale rows for the selected account between
' the two picker dates. The delete button removes a whole entry by its number, and the Delete key
' removes one item line. Every query uses positional `?` placeholders, so parameters must be added
' in the same order as they appear in the SQL.
Imports System.Data.OleDb

Imports System.Drawing.Printing
Imports System.Drawing.Image
Partial Public Class bijakentry
    Inherits System.Windows.Forms.Form

    Private Sub DataGridView2accountname_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView2accountname.KeyUp
        If CheckBox2.Checked = True AndAlso DataGridView2accountname.CurrentRow IsNot Nothing Then
            DataGridView2.Rows.Clear()
            ' The literal 0 fills the seventh grid column with zero, so the grid's 14 columns line
            ' up with the 14 selected values.
            connection.cmd = New OleDb.OleDbCommand("select productname,batchno,purrate,qty,weight,amount,0,disper,gstper,itemdisamt,onamt,taxamt,netrate,netamt from purchasegreenveg where entrydate between ? and ? and accountname=?", connection.cnt)
            ' `.Date` drops the time part of both pickers, so the range runs from midnight of the
            ' start day to midnight of the end day.
            connection.cmd.Parameters.Add("?", OleDbType.Date).Value = DateTimePicker1.Value.Date
            connection.cmd.Parameters.Add("?", OleDbType.Date).Value = DateTimePicker2.Value.Date
            ' Cells(0) of the current row holds the account name, and `Convert.ToString` turns an
            ' empty cell into an empty string instead of Nothing.
            connection.cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView2accountname.CurrentRow.Cells(0).Value))
            connection.reader = connection.cmd.ExecuteReader
            While connection.reader.Read
                DataGridView2.Rows.Add(connection.reader(0), connection.reader(1), connection.reader(2), connection.reader(3), connection.reader(4), connection.reader(5), connection.reader(6), connection.reader(7), connection.reader(8), connection.reader(9), connection.reader(10), connection.reader(11), connection.reader(12), connection.reader(13))
            End While
            ' The reader is closed here so that the next command can open a new reader on the same
            ' connection.
            connection.reader.Close()

            DataGridView3.Rows.Clear()
            ' Sale rows are matched on the trademark column against the same account name. The
            ' grid takes the first 16 columns of `select *`, so the table's column order decides
            ' what each grid column shows.
            connection.cmd = New OleDb.OleDbCommand("select * from salegreenvegdetails where entrydate between ? and ? and trademark=?", connection.cnt)
            connection.cmd.Parameters.Add("?", OleDbType.Date).Value = DateTimePicker1.Value.Date
            connection.cmd.Parameters.Add("?", OleDbType.Date).Value = DateTimePicker2.Value.Date
            connection.cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView2accountname.CurrentRow.Cells(0).Value))
            connection.reader = connection.cmd.ExecuteReader
            While connection.reader.Read
                DataGridView3.Rows.Add(connection.reader(0), connection.reader(1), connection.reader(2), connection.reader(3), connection.reader(4), connection.reader(5), connection.reader(6), connection.reader(7), connection.reader(8), connection.reader(9), connection.reader(10), connection.reader(11), connection.reader(12), connection.reader(13), connection.reader(14), connection.reader(15))
            End While
            connection.reader.Close()
        End If
        
    End Sub
   
    Private Sub btndel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btndel.Click
        If MsgBox("DO YOU WANT TO BIILL DELETE : " & txtentryno.Text & " ", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Try
                ' Detail rows are deleted before the short record. If either step throws, the
                ' remaining step is skipped and the error text is shown.
                connection.cmd = New OleDbCommand("delete from bijakentrydetail where entryno=?", connection.cnt)
                connection.cmd.Parameters.AddWithValue("?", txtentryno.Text)
                connection.cmd.ExecuteNonQuery()

                connection.cmd = New OleDbCommand("delete from bijakentryshort where entryno=?", connection.cnt)
                connection.cmd.Parameters.AddWithValue("?", txtentryno.Text)
                connection.cmd.ExecuteNonQuery()

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub
    Private Sub DataGridView1_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1.KeyDown
        If e.KeyCode = Keys.Delete AndAlso DataGridView1.CurrentRow IsNot Nothing Then
            If MsgBox("DO YOU WANT TO ITEM DELETE : " & txtentryno.Text & " ", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                ' Every row with the same entry number, product name (cell 0) and sale rate (cell
                ' 4) is deleted, so duplicate lines for one product at one rate are all removed
                ' together.
                connection.cmd = New OleDb.OleDbCommand("delete from salegreenvegdetails where entryno=? and productname=? and salerate=?", connection.cnt)
                connection.cmd.Parameters.AddWithValue("?", txtentryno.Text)
                connection.cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1.CurrentRow.Cells(0).Value))
                connection.cmd.Parameters.AddWithValue("?", DataGridView1.CurrentRow.Cells(4).Value)
                connection.cmd.ExecuteNonQuery()

                ' The grid row is removed only after `ExecuteNonQuery` returns. There is no Try
                ' block here, so a database error leaves the row in place and propagates out of
                ' the handler.
                DataGridView1.Rows.Remove(DataGridView1.CurrentRow)
            End If
        End If
    End Sub
End Class
