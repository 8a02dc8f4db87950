''' <summary>
''' Maintains the wardname table through one form: on load it fills the bed-room-type list from the
''' roomtype table, fills the grid from wardname and proposes the next id. The grid shows each row
''' as an "Edit" cell, then table columns 1 to 5, then the id in cell 6. Clicking a row copies it
''' back into the input controls, which Save, Update and Delete then read. All database work goes
''' through the shared cmd, reader and cnt, so cnt must be open before the form loads, and each
''' reader is closed before the next command runs. After every write, gridefill reloads the grid so
''' it matches the table.
''' </summary>
Public Class wardentry

    ''' <summary>
    ''' Enter is turned into Tab so the user can move through the fields in tab order without the
    ''' mouse; the other KeyDown handlers below do the same for their own control.
    ''' </summary>
    Private Sub txtidno_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtidno.KeyDown
        If (e.KeyCode = Keys.Enter) Then
            SendKeys.Send("{tab}")
        End If
    End Sub

   
    Private Sub txtidno_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtidno.TextChanged

    End Sub

    Private Sub txtwardname_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtwardname.KeyDown
        If (e.KeyCode = Keys.Enter) Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtwardname_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtwardname.TextChanged

    End Sub

    Private Sub cmbbuilding_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbbuilding.KeyDown
        If (e.KeyCode = Keys.Enter) Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub cmbbuilding_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbbuilding.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Although its name says ward, this handler is wired to cmbfloor's KeyDown.
    ''' </summary>
    Private Sub cmbward_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbfloor.KeyDown
        If (e.KeyCode = Keys.Enter) Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub cmbward_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbfloor.SelectedIndexChanged

    End Sub

    Private Sub txtbedroom_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtbedroom.KeyDown
        If (e.KeyCode = Keys.Enter) Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtbedroom_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbedroom.TextChanged

    End Sub

    Private Sub cmbbedroomtype_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbbedroomtype.KeyDown
        If (e.KeyCode = Keys.Enter) Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub cmbbedroomtype_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbbedroomtype.SelectedIndexChanged

    End Sub

    Private Sub wardentry_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Each first-column value of roomtype becomes one choice in the bed-room-type list.
            cmd = New OleDb.OleDbCommand("select * from roomtype", cnt)
            reader = cmd.ExecuteReader
            While (reader.Read = True)
                cmbbedroomtype.Items.Add(reader.Item(0))
            End While
            reader.Close()
            cmd = New OleDb.OleDbCommand("select * from wardname", cnt)
            reader = cmd.ExecuteReader
            While (reader.Read = True)

                ' The id from column 0 goes last, into cell 6, which is where the cell-click
                ' handler looks for it; columns 1 to 5 keep their table order.
                DataGridView1ward.Rows.Add("Edit", reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4), reader.Item(5), reader.Item(0))
            End While
            reader.Close()

            ' On an empty table max(idno) is NULL, so the sum is NULL too and the id starts at 1;
            ' with ids 1, 2 and 5 the box shows 6.
            cmd = New OleDb.OleDbCommand("select max(idno)+1 from wardname", cnt)
            reader = cmd.ExecuteReader
            While (reader.Read = True)
                If (IsDBNull(reader.Item(0))) Then
                    txtidno.Text = 1
                Else
                    txtidno.Text = reader.Item(0)
                End If

            End While
            reader.Close()

        Catch ex As Exception
            ' An error in any query skips the steps after it, and this message is the only report.
            MsgBox(ex.Message)

        End Try
    End Sub

    Private Sub Button3save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3save.Click
        Dim result As MsgBoxResult
        result = MsgBox("S U C C E S S - W A R D - E N T R Y", MsgBoxStyle.YesNo Or MsgBoxStyle.Information)
        ' Nothing is written unless the user answers Yes.
        If (result = MsgBoxResult.Yes) Then
            Try
                ' The id box may hold an existing id copied from the grid, so take the next free id.
                cmd = New OleDb.OleDbCommand("select max(idno)+1 from wardname", cnt)
                Dim nextid As Object = cmd.ExecuteScalar()
                If (IsDBNull(nextid)) Then
                    txtidno.Text = 1
                Else
                    txtidno.Text = nextid
                End If
                ' OleDb binds ? parameters by position, so the six values must follow the column
                ' order of wardname: id first, then the same order the grid shows.
                cmd = New OleDb.OleDbCommand("insert into wardname values(?,?,?,?,?,?)", cnt)
                cmd.Parameters.AddWithValue("?", CDbl(txtidno.Text))
                cmd.Parameters.AddWithValue("?", txtwardname.Text)
                cmd.Parameters.AddWithValue("?", cmbbuilding.Text)
                cmd.Parameters.AddWithValue("?", cmbfloor.Text)
                cmd.Parameters.AddWithValue("?", txtbedroom.Text)
                cmd.Parameters.AddWithValue("?", cmbbedroomtype.Text)
                cmd.ExecuteNonQuery()
                txtwardname.Text = ""
                txtbedroom.Text = ""
                cmbbedroomtype.Text = ""
                cmbbuilding.Text = " "
                ' With Option Strict off, + between the id text and 1 adds numerically, so "6"
                ' becomes 7 rather than "61", readying the box for the next entry.
                txtidno.Text = txtidno.Text + 1
                gridefill()
                txtwardname.Focus()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Clears the grid and refills it from wardname in the same cell layout as the load. It has no
    ''' Try of its own, so its errors reach the caller's Catch.
    ''' </summary>
    Sub gridefill()
        DataGridView1ward.Rows.Clear()
        cmd = New OleDb.OleDbCommand("select * from wardname", cnt)
        reader = cmd.ExecuteReader
        While (reader.Read = True)
            DataGridView1ward.Rows.Add("Edit", reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4), reader.Item(5), reader.Item(0))

        End While
        reader.Close()
    End Sub


    Private Sub DataGridView1ward_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1ward.CellClick
        ' Cell 6 holds the id, so Update and Delete will now act on the clicked row.
        txtidno.Text = DataGridView1ward.CurrentRow.Cells(6).Value
        txtwardname.Text = DataGridView1ward.CurrentRow.Cells(1).Value
        cmbbuilding.Text = DataGridView1ward.CurrentRow.Cells(2).Value
        cmbfloor.Text = DataGridView1ward.CurrentRow.Cells(3).Value
        txtbedroom.Text = DataGridView1ward.CurrentRow.Cells(4).Value
        cmbbedroomtype.Text = DataGridView1ward.CurrentRow.Cells(5).Value
        txtwardname.Select()
    End Sub

    Private Sub DataGridView1ward_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1ward.CellContentClick

    End Sub

    Private Sub Button4update_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4update.Click
        Dim result As MsgBoxResult
        result = MsgBox("S U C C E S S - W A R D - U P D A T E", MsgBoxStyle.YesNo Or MsgBoxStyle.Information)
        If (result = MsgBoxResult.Yes) Then
            Dim tr As OleDb.OleDbTransaction = Nothing
            Try
                ' The update is a delete followed by an insert inside one transaction, so if the
                ' insert fails the rollback restores the old row, and the id is kept.
                tr = cnt.BeginTransaction()
                cmd = New OleDb.OleDbCommand("delete from wardname where idno=?", cnt)
                ' While a transaction is pending on cnt, OleDb refuses to run a command that has
                ' not been given that transaction.
                cmd.Transaction = tr
                ' A non-numeric id makes CDbl throw before anything is deleted, and the Catch then
                ' rolls back the empty transaction.
                cmd.Parameters.AddWithValue("?", CDbl(txtidno.Text))
                cmd.ExecuteNonQuery()
                cmd = New OleDb.OleDbCommand("insert into wardname values(?,?,?,?,?,?)", cnt)
                cmd.Transaction = tr
                cmd.Parameters.AddWithValue("?", CDbl(txtidno.Text))
                cmd.Parameters.AddWithValue("?", txtwardname.Text)
                cmd.Parameters.AddWithValue("?", cmbbuilding.Text)
                cmd.Parameters.AddWithValue("?", cmbfloor.Text)
                cmd.Parameters.AddWithValue("?", txtbedroom.Text)
                cmd.Parameters.AddWithValue("?", cmbbedroomtype.Text)
                cmd.ExecuteNonQuery()
                tr.Commit()
                ' Clearing tr after Commit stops the Catch from calling Rollback on a finished
                ' transaction if gridefill fails.
                tr = Nothing
                gridefill()

                txtwardname.Focus()
            Catch ex As Exception
                If tr IsNot Nothing Then
                    tr.Rollback()
                End If
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Private Sub Button5del_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5del.Click
        Dim result As MsgBoxResult
        result = MsgBox("S U C C E S S - W A R D - D E L E T E", MsgBoxStyle.YesNo Or MsgBoxStyle.Information)
        If (result = MsgBoxResult.Yes) Then
            Try
                ' Every row with this id is removed, with no transaction; if none matches, nothing
                ' changes and the grid is still reloaded.
                cmd = New OleDb.OleDbCommand("delete from wardname where idno=?", cnt)
                cmd.Parameters.AddWithValue("?", CDbl(txtidno.Text))
                cmd.ExecuteNonQuery()
                ' Only these fields are cleared; the id and floor keep their values.
                txtwardname.Text = ""
                txtbedroom.Text = ""
                cmbbedroomtype.Text = ""
                cmbbuilding.Text = " "
                gridefill()

                txtwardname.Focus()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub
End Class
