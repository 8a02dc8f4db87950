' Finds product names in purchase, purchase estimate and debit note detail rows that do not exist
' in the productname master table, and lets the user rename them. Button1 loads every distinct
' name, date and entry from the three detail tables and marks in red the rows whose name has no
' master record. Clicking a row's Replace cell copies its name into txtitemnameerror, and typing
' in txtitemnamenew fills a suggestion list from the master. Button2 then rewrites the old name to
' the new one in all three tables. All queries share the cmd, reader and cnt members, so each
' reader must be closed before the next command runs.
Imports System.Data.OleDb
Public Class purchaseitemnamereplace

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        DataGridView1.Rows.Clear()
        ' Each source table fills the same grid and tags its rows P, P.EST or DN in the fifth
        ' column. Because the query is distinct over name, date and entry number, one product
        ' appears once per entry it is used in.
        cmd = New OleDbCommand("select distinct productname,invdate,entryno from purchaseentrydetail order by productname asc", cnt)
        reader = cmd.ExecuteReader
        Do While reader.Read
            DataGridView1.Rows.Add(reader(0), reader(1), reader(2), "Replace", "P")
        Loop
        reader.Close()
        cmd = New OleDbCommand("select distinct productname,invdate,entryno from purchaseentrydetailest order by productname asc", cnt)
        reader = cmd.ExecuteReader
        Do While reader.Read
            DataGridView1.Rows.Add(reader(0), reader(1), reader(2), "Replace", "P.EST")
        Loop
        reader.Close()
        cmd = New OleDbCommand("select distinct productname,invdate,entryno from debitnoteentrydetail order by productname asc", cnt)
        reader = cmd.ExecuteReader
        Do While reader.Read
            DataGridView1.Rows.Add(reader(0), reader(1), reader(2), "Replace", "DN")
        Loop
        reader.Close()

        ' Checks each grid row against the master. For example, a row named "Widget" with no
        ' productname record gets red text, while rows with a match keep their default style.
        For i As Integer = 0 To DataGridView1.Rows.Count - 1
            Try
                cmd = New OleDbCommand("select * from productname where productname=?", cnt)
                ' OleDb parameters are matched by position, so the single "?" takes the row's
                ' name.
                cmd.Parameters.AddWithValue("?", DataGridView1.Rows(i).Cells(0).Value)
                reader = cmd.ExecuteReader
                If reader.HasRows Then

                Else
                    DataGridView1.Rows(i).DefaultCellStyle.BackColor = Color.White
                    DataGridView1.Rows(i).DefaultCellStyle.ForeColor = Color.Red
                End If
                reader.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        Next

    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
        ' Only a click while the Replace cell (column 3) is selected picks the row. Clicks on
        ' other cells do nothing.
        If DataGridView1.CurrentRow.Cells(3).Selected Then
            txtitemnameerror.Text = DataGridView1.CurrentRow.Cells(0).Value
            txtitemnamenew.Select()
        Else

        End If
    End Sub

    Private Sub txtitemnamenew_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtitemnamenew.KeyDown
        If e.KeyCode = Keys.Down Then
            DataGridView3itemlist.Select()
        End If
    End Sub

    Private Sub txtitemnamenew_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtitemnamenew.KeyPress
        DataGridView3itemlist.Rows.Clear()

        DataGridView3itemlist.Show()
        ' KeyPress runs before the typed character reaches the text box, so this search uses the
        ' previous text. TextChanged below repeats it with the updated text.
        cmd = New OleDbCommand("select productname from productname where productname like ? order by productname asc", cnt)
        ' Wrapping the text in % makes this a substring match, so "dg" lists "Widget".
        cmd.Parameters.AddWithValue("?", "%" & txtitemnamenew.Text & "%")
        reader = cmd.ExecuteReader

        Do While reader.Read

            DataGridView3itemlist.Rows.Add(reader(0))
        Loop
        reader.Close()

    End Sub

    Private Sub txtitemnamenew_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtitemnamenew.TextChanged
        DataGridView3itemlist.Rows.Clear()

        DataGridView3itemlist.Show()
        cmd = New OleDbCommand("select productname from productname where productname like ? order by productname asc", cnt)
        cmd.Parameters.AddWithValue("?", "%" & txtitemnamenew.Text & "%")
        reader = cmd.ExecuteReader

        Do While reader.Read

            DataGridView3itemlist.Rows.Add(reader(0))
        Loop
        reader.Close()
    End Sub

    Private Sub DataGridView3itemlist_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView3itemlist.CellContentClick
    End Sub

    Private Sub DataGridView3itemlist_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView3itemlist.KeyDown
        If e.KeyCode = Keys.Escape Then
            DataGridView3itemlist.Hide()
        End If
        ' Enter copies the highlighted suggestion into the new-name box and returns focus there.
        ' Escape only hides the list.
        If e.KeyCode = Keys.Enter AndAlso DataGridView3itemlist.CurrentRow IsNot Nothing Then
            txtitemnamenew.Text = DataGridView3itemlist.CurrentRow.Cells(0).Value
            DataGridView3itemlist.Hide()
            txtitemnamenew.Select()
        Else

        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If txtitemnamenew.Text = "" Then Exit Sub
        If MsgBox("S U C C E S S - E N T R Y", MsgBoxStyle.Information + vbYesNo) = MsgBoxResult.Yes Then
            Try


                ' Closes the shared reader left open by an earlier search, because the connection
                ' cannot run the updates while a reader is still open on it.
                reader.Close()

                ' In every update the first "?" is the new name and the second is the old one.
                ' Every row holding the old name is changed, not just the row that was clicked.
                ' The grid is not reloaded, so Button1 must be clicked again to see the result.
                cmd = New OleDbCommand("update purchaseentrydetail set productname=?  where productname=?", cnt)
                cmd.Parameters.AddWithValue("?", txtitemnamenew.Text)
                cmd.Parameters.AddWithValue("?", txtitemnameerror.Text)
                cmd.ExecuteNonQuery()

                cmd = New OleDbCommand("update purchaseentrydetailest set productname=?  where productname=?", cnt)
                cmd.Parameters.AddWithValue("?", txtitemnamenew.Text)
                cmd.Parameters.AddWithValue("?", txtitemnameerror.Text)
                cmd.ExecuteNonQuery()

                cmd = New OleDbCommand("update debitnoteentrydetail set productname=?  where productname=?", cnt)
                cmd.Parameters.AddWithValue("?", txtitemnamenew.Text)
                cmd.Parameters.AddWithValue("?", txtitemnameerror.Text)
                cmd.ExecuteNonQuery()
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
        ' Opens the product entry form as an owned form and pre-fills it with the selected row's
        ' name, so that a missing name can be added to the master table instead of being replaced.
        AddOwnedForm(productnameentry)
        productnameentry.Show()
        If DataGridView1.CurrentRow IsNot Nothing Then
            productnameentry.cmbproductname.Text = DataGridView1.CurrentRow.Cells(0).Value
        End If
        productnameentry.cmbproductname.Select()
    End Sub
End Class
