' Lists every product name used in the sale, estimate and credit-note detail tables, marks names
' that have no match in the productname master table, and renames a chosen name across all six
' tables. Button1 fills the main grid, and clicking a row's Replace cell puts its name in
' txtitemnameerror. Typing in txtitemnamenew filters a pick list of master names, and Button2
' writes the new name over the old one. Every query uses the shared cmd, reader and cnt, so each
' reader is closed before the next command runs on the connection.
Imports System.Data.OleDb

Public Class saleitemnamereplace
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Clearing first keeps repeated loads from stacking duplicate rows.
        DataGridView1.Rows.Clear()

        ' Each of the six queries adds rows of name, invoice date and entry number, plus a Replace
        ' label and a tag for the source table. DISTINCT covers all three columns, so a name used
        ' on two lines of one entry shows once, but the same name on three entries shows three
        ' times.
        cmd = New OleDbCommand("select distinct productname,invdate,entryno from salewhosaledetail order by productname asc", cnt)
        reader = cmd.ExecuteReader
        While reader.Read
            DataGridView1.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), "Replace", "W")
        End While
        ' The reader must be closed here, or the next ExecuteReader on cnt cannot run while it is
        ' still open.
        reader.Close()

        cmd = New OleDbCommand("select distinct productname,invdate,entryno from saleentrydetail order by productname asc", cnt)
        reader = cmd.ExecuteReader
        While reader.Read
            DataGridView1.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), "Replace", "R")
        End While
        reader.Close()

        cmd = New OleDbCommand("select distinct productname,invdate,entryno from saleentrydetailest order by productname asc", cnt)
        reader = cmd.ExecuteReader
        While reader.Read
            DataGridView1.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), "Replace", "R.EST")
        End While
        reader.Close()

        cmd = New OleDbCommand("select distinct productname,invdate,entryno from salewholsaleestmatedetail order by productname asc", cnt)
        reader = cmd.ExecuteReader
        While reader.Read
            DataGridView1.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), "Replace", "W.EST")
        End While
        reader.Close()

        cmd = New OleDbCommand("select distinct productname,invdate,entryno from creditnotedetailest order by productname asc", cnt)
        reader = cmd.ExecuteReader
        While reader.Read
            DataGridView1.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), "Replace", "CN.EST")
        End While
        reader.Close()


        cmd = New OleDbCommand("select distinct productname,invdate,entryno from creditnotedetail order by productname asc", cnt)
        reader = cmd.ExecuteReader
        While reader.Read
            DataGridView1.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), "Replace", "CN")
        End While
        reader.Close()


        Dim x As Integer
        ' Runs one master lookup per grid row, so 200 rows means 200 queries. Rows whose name is
        ' missing from the master are shown red on white, and matching rows keep the default
        ' style.
        For x = 0 To DataGridView1.Rows.Count - 1
            Try

                cmd = New OleDbCommand("select * from productname where productname=?", cnt)
                ' Convert.ToString turns a Nothing or DBNull cell into an empty string, so the
                ' parameter always gets a string.
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1.Rows(x).Cells(0).Value))
                reader = cmd.ExecuteReader
                If reader.HasRows = True Then
                Else
                    DataGridView1.Rows(x).DefaultCellStyle.BackColor = Color.White
                    DataGridView1.Rows(x).DefaultCellStyle.ForeColor = Color.Red
                End If

                reader.Close()
            Catch ex As Exception
                ' An error is reported for that row only, and the loop goes on to the next row.
                MsgBox(ex.Message)
            End Try

        Next
    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
        ' Only a click while the Replace column (cell 3) is selected takes the name. Clicks on the
        ' other cells are ignored.
        If DataGridView1.CurrentRow.Cells(3).Selected Then
            txtitemnameerror.Text = DataGridView1.CurrentRow.Cells(0).Value
            txtitemnamenew.Select()

        End If


    End Sub

    Private Sub txtitemnamenew_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtitemnamenew.KeyDown
        ' The Down arrow moves focus from the text box into the suggestion grid.
        If e.KeyCode = Keys.Down Then
            DataGridView3itemlist.Select()
        End If
    End Sub

    Private Sub txtitemnamenew_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtitemnamenew.KeyPress
        ' KeyPress fires before the typed character reaches Text, so this list reflects the
        ' previous text. TextChanged below then rebuilds it with the updated text.
        DataGridView3itemlist.Rows.Clear()
        DataGridView3itemlist.Show()


        cmd = New OleDbCommand("select productname from productname where productname like ? order by productname asc", cnt)
        ' The surrounding % signs make a contains match: typing "sug" lists both "sugar 1kg" and
        ' "brown sugar".
        cmd.Parameters.AddWithValue("?", "%" & txtitemnamenew.Text & "%")
        reader = cmd.ExecuteReader
        While reader.Read
            DataGridView3itemlist.Rows.Add(reader.Item(0))
        End While
        reader.Close()
    End Sub

    Private Sub txtitemnamenew_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtitemnamenew.TextChanged
        ' Empty text becomes "%%", which lists every master product.
        DataGridView3itemlist.Rows.Clear()
        DataGridView3itemlist.Show()

        cmd = New OleDbCommand("select productname from productname where productname like ? order by productname asc", cnt)
        cmd.Parameters.AddWithValue("?", "%" & txtitemnamenew.Text & "%")
        reader = cmd.ExecuteReader
        While reader.Read
            DataGridView3itemlist.Rows.Add(reader.Item(0))
        End While
        reader.Close()
    End Sub

    Private Sub DataGridView3itemlist_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView3itemlist.CellContentClick

    End Sub

    Private Sub DataGridView3itemlist_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView3itemlist.KeyDown
        ' Escape hides the list and leaves the typed text as it is.
        If e.KeyCode = Keys.Escape Then
            DataGridView3itemlist.Hide()
        End If

        If e.KeyCode = Keys.Enter Then
            ' Enter copies the highlighted master name into the new-name box and gives focus back
            ' to it.
            txtitemnamenew.Text = DataGridView3itemlist.CurrentRow.Cells(0).Value
            DataGridView3itemlist.Hide()
            txtitemnamenew.Select()
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Only an empty new name stops the rename. The old-name box is not checked here.
        If txtitemnamenew.Text = "" Then Exit Sub
        If MsgBox("S U C C E S S - E N T R Y", MsgBoxStyle.YesNo + MsgBoxStyle.Information) = MsgBoxResult.Yes Then
            Try
                reader.Close()
                ' OleDb parameters are positional, so the new name must be added first (SET) and
                ' the old name second (WHERE). Each of the six updates runs on its own with no
                ' transaction. An exception partway through leaves the earlier tables renamed and
                ' the later ones unchanged.
                cmd = New OleDbCommand("update salewhosaledetail set productname=?  where productname=?", cnt)
                cmd.Parameters.AddWithValue("?", txtitemnamenew.Text)
                cmd.Parameters.AddWithValue("?", txtitemnameerror.Text)
                cmd.ExecuteNonQuery()

                cmd = New OleDbCommand("update saleentrydetail set productname=?  where productname=?", cnt)
                cmd.Parameters.AddWithValue("?", txtitemnamenew.Text)
                cmd.Parameters.AddWithValue("?", txtitemnameerror.Text)
                cmd.ExecuteNonQuery()

                cmd = New OleDbCommand("update saleentrydetailest set productname=?  where productname=?", cnt)
                cmd.Parameters.AddWithValue("?", txtitemnamenew.Text)
                cmd.Parameters.AddWithValue("?", txtitemnameerror.Text)
                cmd.ExecuteNonQuery()

                cmd = New OleDbCommand("update salewholsaleestmatedetail set productname=?  where productname=?", cnt)
                cmd.Parameters.AddWithValue("?", txtitemnamenew.Text)
                cmd.Parameters.AddWithValue("?", txtitemnameerror.Text)
                cmd.ExecuteNonQuery()


                cmd = New OleDbCommand("update creditnotedetailest set productname=?  where productname=?", cnt)
                cmd.Parameters.AddWithValue("?", txtitemnamenew.Text)
                cmd.Parameters.AddWithValue("?", txtitemnameerror.Text)
                cmd.ExecuteNonQuery()


                cmd = New OleDbCommand("update creditnotedetail set productname=?  where productname=?", cnt)
                cmd.Parameters.AddWithValue("?", txtitemnamenew.Text)
                cmd.Parameters.AddWithValue("?", txtitemnameerror.Text)
                cmd.ExecuteNonQuery()

                ' The main grid is not reloaded, so it keeps showing the old names until Button1
                ' is clicked again.
                txtitemnameerror.Text = ""
                txtitemnamenew.Text = ""
                DataGridView1.Select()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Close()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Showing productnameentry as an owned form keeps it above this one. Its combo box is
        ' prefilled with the current grid row's name.
        Me.AddOwnedForm(productnameentry)
        productnameentry.Show()
        productnameentry.cmbproductname.Text = DataGridView1.CurrentRow.Cells(0).Value
        productnameentry.cmbproductname.Select()
    End Sub
End Class
