' Maintains a table of names, each with a numeric id and a remark, through a form with an id combo
' box, name and remark text boxes, and a lookup grid. The load handler fills the grid and the
' combo from the table and proposes the next free id. Choosing an id loads its name and remark.
' The three buttons then add, replace or delete the row under that id. Every query runs on one
' connection, `cnt`, which must already be open, and reuses the same `cmd` and `reader` objects.
' Each reader is closed before the next query opens another.
Imports System.Data.OleDb
Public Class Nameentry

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The add, edit and delete buttons all refuse to run while the name box is empty.
        If txtname.Text = "" Then
            MsgBox("PLS NAME")

        Else


            ' Only a Yes answer goes on to write anything. No leaves the table as it was.
            Dim A As Integer = MsgBox("S U C C E S S - E D I T", MsgBoxStyle.YesNo + MsgBoxStyle.Information)
            If A = vbYes Then

                Dim trn As OleDbTransaction = Nothing
                Try
                    ' An edit replaces the row: it deletes by id, then inserts again under the
                    ' same id. If the insert throws, the delete is rolled back and the old entry
                    ' stays.
                    trn = cnt.BeginTransaction()
                    cmd = New OleDbCommand("delete from generalexaname where nameid=?", cnt, trn)
                    cmd.Parameters.AddWithValue("?", cmbidno.Text)
                    cmd.ExecuteNonQuery()

                    ' Values are bound by position as id, name, remark, so they must match the
                    ' table's column order. If no row had this id, the delete removes nothing and
                    ' the edit becomes a plain insert.
                    cmd = New OleDbCommand("insert into generalexaname values(?,?,?)", cnt, trn)
                    cmd.Parameters.AddWithValue("?", cmbidno.Text)
                    cmd.Parameters.AddWithValue("?", txtname.Text)
                    cmd.Parameters.AddWithValue("?", txtremarks.Text)
                    cmd.ExecuteNonQuery()
                    trn.Commit()

                Catch ex As Exception
                    ' `trn` is still Nothing when `BeginTransaction` itself threw, so there is
                    ' nothing to roll back.
                    If trn IsNot Nothing Then trn.Rollback()
                    MsgBox(ex.Message)
                End Try

            End If
        End If

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If txtname.Text = "" Then
            MsgBox("PLS NAME")
        Else
            Try


                ' A single insert with no transaction or confirmation. A duplicate id fails here
                ' only if the table enforces a unique key.
                cmd = New OleDbCommand("insert into generalexaname values(?,?,?)", cnt)
                cmd.Parameters.AddWithValue("?", cmbidno.Text)
                cmd.Parameters.AddWithValue("?", txtname.Text)
                cmd.Parameters.AddWithValue("?", txtremarks.Text)
                cmd.ExecuteNonQuery()


                ' The new name is also appended to both grids on the Roombooking form. This
                ' happens only on the add path, not on edit or delete.
                Roombooking.DataGridView1generalexa.Rows.Add(New Object() {txtname.Text})
                Roombooking.DataGridView2lacalexa.Rows.Add(New Object() {txtname.Text})
                txtname.Text = ""

                txtremarks.Text = "No Any"
                ' VB turns the text into a number before adding, so "7" + 1 gives 8. This advances
                ' the proposed id for the next entry.
                cmbidno.Text = cmbidno.Text + 1
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

        End If

    End Sub

    Private Sub Nameentry_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Groupmname.Hide()
        cmbidno.Select()

        Try
            ' First pass: every row's first three columns (id, name, remark) go into the lookup
            ' grid.
            cmd = New OleDbCommand("select * from generalexaname", cnt)
            reader = cmd.ExecuteReader

            While reader.Read = True
                DataGridView1idno.Rows.Add(New Object() {reader(0), reader(1), reader(2)})

            End While
            ' The reader is closed here so the next `ExecuteReader` on the same connection can
            ' open a new one.
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        Try
            cmd = New OleDbCommand("select * from generalexaname", cnt)
            reader = cmd.ExecuteReader

            While reader.Read = True
                ' Second pass over the same table, loading only the ids into the combo's drop-down
                ' list.
                cmbidno.Items.Add(reader.Item(0))


            End While
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        Try
            ' Proposes the next id. With ids 1, 2 and 5 this returns 6. On an empty table MAX
            ' gives NULL, so the text falls back to 1.
            cmd = New OleDbCommand("select max(nameid)+1 from generalexaname", cnt)
            reader = cmd.ExecuteReader

            While reader.Read = True
                If IsDBNull(reader(0)) Then
                    cmbidno.Text = 1

                Else
                    cmbidno.Text = reader(0)
                End If

            End While
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If txtname.Text = "" Then
            MsgBox("PLS NAME")

        Else


            Dim A As Integer = MsgBox("S U C C E S S - E N T R Y", MsgBoxStyle.YesNo + MsgBoxStyle.Information)
            If A = vbYes Then

                Try

                    ' This deletes right away with no transaction. An id that matches no row
                    ' removes nothing, but the fields are still cleared.
                    cmd = New OleDbCommand("delete from generalexaname where nameid=?", cnt)
                    cmd.Parameters.AddWithValue("?", cmbidno.Text)
                    cmd.ExecuteNonQuery()
                    txtname.Text = ""
                    txtremarks.Text = "0"
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try

            End If


        End If

    End Sub

    Private Sub cmbidno_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbidno.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Enter acts like Tab, moving focus to the next control. The other KeyDown handlers
            ' below do the same.
            SendKeys.Send("{tab}")
        End If

        ' F2 opens the lookup group and puts focus on its grid, so the user can choose an id with
        ' the arrow keys.
        If e.KeyCode = Keys.F2 Then
            Groupmname.Show()


            DataGridView1idno.Select()


            SendKeys.Send("{tab}")
        End If

    End Sub

    Private Sub cmbidno_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbidno.SelectedIndexChanged
        Try
            ' Loads the name and remark stored under the chosen id into the text boxes.
            cmd = New OleDbCommand("select * from generalexaname where nameid=?", cnt)
            cmd.Parameters.AddWithValue("?", cmbidno.Text)
            reader = cmd.ExecuteReader()
            While reader.Read = True
                ' Adds the id to the drop-down only if it is missing, so it never appears twice.
                If Not cmbidno.Items.Contains(reader.Item(0)) Then cmbidno.Items.Add(reader.Item(0))

                txtname.Text = reader(1)
                txtremarks.Text = reader(2)

            End While
            reader.Close()
        Catch ex As Exception
            ' Closes a reader left open by the failure, so later queries on the connection can
            ' still open one.
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub txtname_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtname.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtname_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtname.TextChanged

    End Sub

    Private Sub txtremarks_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtremarks.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtremarks_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtremarks.TextChanged

    End Sub

    Private Sub Button3_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Button3.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub Button1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Button1.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Groupmname.Hide()
    End Sub

    Private Sub DataGridView1idno_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1idno.CellContentClick

    End Sub

    Private Sub DataGridView1idno_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1idno.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Enter on a grid row copies that row's id into the combo, closes the lookup and moves
            ' focus on.
            cmbidno.Text = DataGridView1idno.CurrentRow.Cells(0).Value
            cmbidno.Select()
            Groupmname.Hide()
            SendKeys.Send("{tab}")

        End If

    End Sub
End Class
