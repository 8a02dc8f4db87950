' Records employee leave applications in the leavemaster table through a single form. Loading
' fills the name and entry-number lists and proposes the next entry number. Choosing a number
' loads that row and swaps Save for Edit and Delete, while choosing a name shows the employee's
' allowed, taken and balance leave. Save, Edit and Delete write the form back through positional
' OleDb parameters, whose order must match the table's column order. All handlers share the cmd,
' reader and cnt variables, and none of them opens cnt, so the connection must already be open
' when the form loads.
Imports System.Data.OleDb

Public Class leavemaster

    Private Sub Label8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Label10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label10.Click

    End Sub

    ''' <summary>
    ''' Enter acts as Tab here and in the other KeyDown handlers, so the user can step through the
    ''' fields in tab order by pressing Enter.
    ''' </summary>
    Private Sub DateTimePicker2to_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DateTimePicker2to.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub DateTimePicker2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker2to.ValueChanged

    End Sub


    Private Sub leavemaster_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Start in new-entry mode: only Save is usable until an existing entry number is chosen.
        btnEdit.Hide()
        btnDelete.Hide()
        Try
            cmd = New OleDbCommand("select * from employname", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read()
                ' The chosen name is later matched against the fullname column of employname and
                ' the nameof column of leavemaster, so the value listed here has to match both.
                cmbname.Items.Add(reader(4))
            Loop
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        Try
            cmd = New OleDbCommand("select * from leavemaster", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read()
                ' Column 0 is the entry number that the edit and delete queries match against
                ' idno.
                cmbregid.Items.Add(reader(0))

            Loop
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        Try
            ' MAX over an empty table yields NULL, so the first entry gets 1; with entries up to
            ' 7, the proposed number is 8. The number is only proposed and is not reserved in the
            ' table.
            cmd = New OleDbCommand("select max(idno)+1 from leavemaster", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read()
                If IsDBNull(reader(0)) Then
                    cmbregid.Text = 1
                Else
                    cmbregid.Text = reader(0)
                End If
            Loop
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)

        End Try

    End Sub

    Private Sub cmbregid_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbregid.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub cmbregid_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbregid.SelectedIndexChanged
        ' Choosing an existing number switches to edit mode, and Save is hidden so this number is
        ' not inserted a second time.
        btnEdit.Show()
        btnDelete.Show()
        btnSave.Hide()
        Try
            Dim ds As DataSet
            Dim da As OleDb.OleDbDataAdapter
            Dim cb As OleDb.OleDbCommandBuilder
            ds = New DataSet
            Dim saver As String = "select * from leavemaster where idno=?"
            da = New OleDb.OleDbDataAdapter(saver, cnt)
            ' Val turns the text into a number, so non-numeric text is sent as 0.
            da.SelectCommand.Parameters.AddWithValue("?", Val(Me.cmbregid.Text))
            cb = New OleDb.OleDbCommandBuilder(da)
            da.Fill(ds, "leavemaster")

            ' Columns 1 to 13 are read in the same order the insert writes them. If no row has
            ' this number, Rows(0) throws before any field is set, and the message box shows the
            ' error with the form unchanged.
            DateTimePicker1leaveapply.Text = ds.Tables(0).Rows(0).Item(1)
            cmbname.Text = ds.Tables(0).Rows(0).Item(2)
            txtdes.Text = ds.Tables(0).Rows(0).Item(3)
            txtdep.Text = ds.Tables(0).Rows(0).Item(4)
            txtpurposeofleave.Text = ds.Tables(0).Rows(0).Item(5)
            DateTimePicker1from.Text = ds.Tables(0).Rows(0).Item(6)
            DateTimePicker2to.Text = ds.Tables(0).Rows(0).Item(7)
            txtcl.Text = ds.Tables(0).Rows(0).Item(8)
            txtcpl.Text = ds.Tables(0).Rows(0).Item(9)
            txtblleave.Text = ds.Tables(0).Rows(0).Item(10)
            txtnoofdays.Text = ds.Tables(0).Rows(0).Item(11)
            txtremarks.Text = ds.Tables(0).Rows(0).Item(12)
            txtempidno.Text = ds.Tables(0).Rows(0).Item(13)

            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
    End Sub
    Private Sub DateTimePicker1leaveapply_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DateTimePicker1leaveapply.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub
    Private Sub DateTimePicker1leaveapply_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker1leaveapply.ValueChanged

    End Sub

    Private Sub cmbname_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbname.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub cmbname_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbname.SelectedIndexChanged

        Try

            ' The figures are reset first, so a name with no employee record or no leave taken
            ' shows zeros rather than the previous employee's values.
            txtallowleave.Text = 0
            txtbalanceleave.Text = 0
            cmd = New OleDbCommand("select * from employname where fullname=?", cnt)
            cmd.Parameters.AddWithValue("?", cmbname.Text)
            reader = cmd.ExecuteReader
            Do While reader.Read()

                txtempidno.Text = reader(0)
                ' Column 31 holds the allowed leave; if several employee rows share the name, the
                ' last one read wins.
                txtallowleave.Text = reader(31)

            Loop
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
        ' If the first query failed before its Close, the reader is still open and would block the
        ' next ExecuteReader on the same connection.
        If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
        Try
            txttakeleave.Text = 0
            txtbalanceleave.Text = 0
            ' SUM over no matching rows returns NULL, which the check below leaves as the 0 set
            ' above.
            cmd = New OleDbCommand("select sum(noofday) from leavemaster where nameof=?", cnt)
            cmd.Parameters.AddWithValue("?", cmbname.Text)
            reader = cmd.ExecuteReader
            Do While reader.Read()

                If Not IsDBNull(reader(0)) Then txttakeleave.Text = reader(0)


            Loop
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
        Dim c As Decimal
        ' Balance is allowed minus taken. For example, 12 allowed and 5 taken gives 7; the result
        ' goes negative when more leave was taken than allowed.
        c = (Val(txtallowleave.Text) - Val(txttakeleave.Text))
        txtbalanceleave.Text = Val(c)

    End Sub

    Private Sub txtdes_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtdes.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtdes_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtdes.TextChanged

    End Sub

    Private Sub txtdep_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtdep.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtdep_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtdep.TextChanged

    End Sub

    Private Sub txtpurposeofleave_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtpurposeofleave.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtpurposeofleave_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtpurposeofleave.TextChanged

    End Sub

    Private Sub DateTimePicker1from_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DateTimePicker1from.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub DateTimePicker1from_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker1from.ValueChanged

    End Sub

    Private Sub txtcl_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtcl.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtcl_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtcl.TextChanged

    End Sub

    Private Sub txtcpl_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtcpl.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtcpl_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtcpl.TextChanged

    End Sub

    Private Sub txtblleave_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtblleave.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtblleave_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtblleave.TextChanged

    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ' The Yes/No box is the confirmation step: only Yes saves the entry.
        If MsgBox("S U C C E S S - E N T R Y", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Try
                ' Every save first empties the reporta table.
                cmd = New OleDbCommand("delete from reporta", cnt)
                cmd.ExecuteNonQuery()
                ' OleDb binds ? parameters by position, so the fourteen values below must stay in
                ' the table's column order. The edit handler builds the same list and must be
                ' changed along with it.
                cmd = New OleDbCommand("insert into leavemaster values(?,?,?,?,?,?,?,?,?,?,?,?,?,?)", cnt)
                cmd.Parameters.AddWithValue("?", Val(cmbregid.Text))
                ' Dates are sent as dd-MMM-yyyy text rather than as date values.
                cmd.Parameters.AddWithValue("?", DateTimePicker1leaveapply.Value.ToString("dd-MMM-yyyy"))
                cmd.Parameters.AddWithValue("?", cmbname.Text)
                cmd.Parameters.AddWithValue("?", txtdes.Text)
                cmd.Parameters.AddWithValue("?", txtdep.Text)
                cmd.Parameters.AddWithValue("?", txtpurposeofleave.Text)
                cmd.Parameters.AddWithValue("?", DateTimePicker1from.Value.ToString("dd-MMM-yyyy"))
                cmd.Parameters.AddWithValue("?", DateTimePicker2to.Value.ToString("dd-MMM-yyyy"))
                cmd.Parameters.AddWithValue("?", txtcl.Text)
                cmd.Parameters.AddWithValue("?", txtcpl.Text)
                cmd.Parameters.AddWithValue("?", txtblleave.Text)
                cmd.Parameters.AddWithValue("?", Val(txtnoofdays.Text))
                cmd.Parameters.AddWithValue("?", txtremarks.Text)
                cmd.Parameters.AddWithValue("?", Val(txtempidno.Text))
                cmd.ExecuteNonQuery()
                ' Text fields are cleared to a single space, while the name, employee number and
                ' dates are kept for the next entry.
                txtdes.Text = " "
                txtdep.Text = " "
                txtpurposeofleave.Text = " "
                txtcl.Text = " "
                txtblleave.Text = " "
                txtcpl.Text = " "
                txtnoofdays.Text = "0"
                txtremarks.Text = " "
                ' String plus number adds numerically here, so entry 8 becomes 9. The new number
                ' is not added to the cmbregid list.
                cmbregid.Text = cmbregid.Text + 1
                cmbregid.Select()


            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

        End If
    End Sub

    ''' <summary>
    ''' Editing deletes the row with this entry number and inserts it again with the same number. If
    ''' the insert fails, the delete is rolled back.
    ''' </summary>
    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        If MsgBox("S U C C E S S -   U P D A T E", MsgBoxStyle.YesNo + MsgBoxStyle.Information) = MsgBoxResult.Yes Then
            Dim tr As OleDbTransaction = Nothing
            Try
                ' This delete runs outside the transaction, so a rollback does not restore
                ' reporta.
                cmd = New OleDbCommand("delete from reporta", cnt)
                cmd.ExecuteNonQuery()
                tr = cnt.BeginTransaction()
                ' Once BeginTransaction has been called, every command on cnt must be given tr, or
                ' OleDb refuses to run it.
                cmd = New OleDbCommand("delete from leavemaster where idno=?", cnt, tr)
                cmd.Parameters.AddWithValue("?", Val(cmbregid.Text))
                cmd.ExecuteNonQuery()
                cmd = New OleDbCommand("insert into leavemaster values(?,?,?,?,?,?,?,?,?,?,?,?,?,?)", cnt, tr)
                cmd.Parameters.AddWithValue("?", Val(cmbregid.Text))
                cmd.Parameters.AddWithValue("?", DateTimePicker1leaveapply.Value.ToString("dd-MMM-yyyy"))
                cmd.Parameters.AddWithValue("?", cmbname.Text)
                cmd.Parameters.AddWithValue("?", txtdes.Text)
                cmd.Parameters.AddWithValue("?", txtdep.Text)
                cmd.Parameters.AddWithValue("?", txtpurposeofleave.Text)
                cmd.Parameters.AddWithValue("?", DateTimePicker1from.Value.ToString("dd-MMM-yyyy"))
                cmd.Parameters.AddWithValue("?", DateTimePicker2to.Value.ToString("dd-MMM-yyyy"))
                cmd.Parameters.AddWithValue("?", txtcl.Text)
                cmd.Parameters.AddWithValue("?", txtcpl.Text)
                cmd.Parameters.AddWithValue("?", txtblleave.Text)
                cmd.Parameters.AddWithValue("?", Val(txtnoofdays.Text))
                cmd.Parameters.AddWithValue("?", txtremarks.Text)
                cmd.Parameters.AddWithValue("?", Val(txtempidno.Text))
                cmd.ExecuteNonQuery()


                tr.Commit()
                ' Edit mode stays on after the update, and Save stays hidden.
                cmbregid.Select()
            Catch ex As Exception
                ' tr is Nothing if BeginTransaction was never reached, and its Connection is
                ' Nothing once the transaction has ended, so Rollback is tried only on a live
                ' transaction.
                If tr IsNot Nothing AndAlso tr.Connection IsNot Nothing Then tr.Rollback()
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        If MsgBox("S U C C E S S  D E L E T E", MsgBoxStyle.YesNo + MsgBoxStyle.Information) = MsgBoxResult.Yes Then
            Try
                ' Only this entry is removed; unlike save and edit, this handler leaves reporta as
                ' it is and uses no transaction.
                cmd = New OleDbCommand("delete from leavemaster where idno=?", cnt)
                cmd.Parameters.AddWithValue("?", Val(Me.cmbregid.Text))
                cmd.ExecuteNonQuery()
                ' The name list is kept. The entry-number list still holds the deleted number.
                txtdes.Text = " "
                txtdep.Text = " "
                txtpurposeofleave.Text = " "
                txtcl.Text = " "
                txtblleave.Text = " "
                txtcpl.Text = " "
                txtnoofdays.Text = "0"
                txtremarks.Text = " "
                cmbregid.Select()
            Catch ex As Exception
                MsgBox(ex.Message)

            End Try
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Closing the form discards any field values that have not been saved.
        Me.Close()
    End Sub

    Private Sub TextBox4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbalanceleave.TextChanged

    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtempidno.TextChanged

    End Sub

    Private Sub takeleave_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txttakeleave.TextChanged

    End Sub

    Private Sub allowleave_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtallowleave.TextChanged

    End Sub
End Class
