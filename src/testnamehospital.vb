' Maintains the testname table behind a Windows form. The grid lists each test name with its net
' cost, and picking a row loads that test's fields into the edit boxes, where Button1 inserts,
' Button2 updates and Button3 deletes. Every query goes through the shared cmd, reader and cnt
' objects, so each reader is closed before the next command reuses them, and cnt must already be
' open. The handlers swap which buttons are visible: Button1 for a new entry, and Button2 and
' Button3 once a row is loaded. Saves, updates and deletes also write matching rows in
' testgroupname, and an update also sets testnameerp, all keyed by the same test id or name.
Imports System.Data.OleDb
Public Class testnamehospital

    ''' <summary>
    ''' Starts the form in new-entry mode: only Button1 stays visible, the grid holds every test,
    ''' and txttestid is pre-filled with the next id.
    ''' </summary>
    Private Sub testnamehospital_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Button2.Hide()
        Button3.Hide()
        Try
            DataGridView1testbooking.Rows.Clear()
            ' Column 0 of the grid holds the test name, which the click, key and delete handlers
            ' use as the lookup key for the full record.
            cmd = New OleDbCommand("select testname,nettestcost from testname order by testname asc", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read
                Me.DataGridView1testbooking.Rows.Add(reader(0), reader(1))
            Loop
            reader.Close()

            ' The next id is one past the current maximum, so ids 1 to 7 give 8. Gaps left by
            ' deleted rows are not reused.
            cmd = New OleDbCommand("select max(testid)+1 from testname", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read
                ' MAX over an empty table returns NULL rather than no row, so the first test gets
                ' id 1.
                If (IsDBNull(reader(0))) Then
                    txttestid.Text = 1
                Else
                    txttestid.Text = reader(0)
                End If
            Loop
            reader.Close()
            txttestname.Select()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub RadioButton3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub txtgroupname_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub txtteastnamesearch_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtteastnamesearch.Click
        ' Clearing the box raises TextChanged, which reloads the grid with every test because an
        ' empty pattern becomes "%%".
        txtteastnamesearch.Text = ""
    End Sub

    Private Sub txtteastnamesearch_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtteastnamesearch.TextChanged
        Try
            DataGridView1testbooking.Rows.Clear()
            ' The search text is wrapped in % on both sides, so "glu" matches any name that
            ' contains it. The grid is rebuilt on every keystroke.
            cmd = New OleDbCommand("select testname,nettestcost from testname where testname like ? order by testname asc", cnt)
            cmd.Parameters.AddWithValue("?", "%" + txtteastnamesearch.Text + "%")
            reader = cmd.ExecuteReader
            Do While reader.Read

                Me.DataGridView1testbooking.Rows.Add(reader(0), reader(1))
            Loop
            reader.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub cmbtestgroup_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbtestgroup.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Enter moves focus to the next control in tab order. The other text boxes on the form
            ' do the same.
            SendKeys.Send("{tab}")
        End If
        If e.KeyCode = Keys.F3 Then
            ' Making departmententry an owned form keeps it in front of this form while both are
            ' open.
            AddOwnedForm(departmententry)
            departmententry.Show()
        End If
    End Sub

    Private Sub cmbtestgroup_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbtestgroup.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Puts the form in edit mode and loads the clicked row's full record into the edit boxes.
    ''' </summary>
    Private Sub DataGridView1testbooking_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1testbooking.CellClick
        Try
            Button1.Hide()
            Button2.Show()
            Button3.Show()
            ' The boxes are reset first, so if no row matches the name they show blanks and zeros
            ' rather than the previous test.
            txttestid.Text = 0
            txttestname.Text = ""
            txttestcode.Text = ""
            txttestcharge.Text = 0
            txttestnet.Text = 0
            cmbtesttax.Text = 0
            txtremarks.Text = ""
            cmbtestgroup.Text = ""

            ' The lookup is by name, not id. If several rows share a name, the loop overwrites the
            ' boxes for each one and the last row read wins.
            cmd = New OleDbCommand("select testid,testname,codeoftest,testcharge,nettestcost,tex,testgroup,remarks from testname where testname=?", cnt)
            cmd.Parameters.AddWithValue("?", DataGridView1testbooking.CurrentRow.Cells(0).Value)
            reader = cmd.ExecuteReader
            Do While reader.Read
                txttestid.Text = reader(0)
                txttestname.Text = reader(1)
                txttestcode.Text = reader(2)
                txttestcharge.Text = reader(3)
                txttestnet.Text = reader(4)
                cmbtesttax.Text = reader(5)
                cmbtestgroup.Text = reader(6)
                txtremarks.Text = reader(7)
            Loop
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub DataGridView1testbooking_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1testbooking.CellContentClick

    End Sub

    ''' <summary>
    ''' Handles three grid keys: F3 starts a new entry, Delete removes the current test, and F4
    ''' loads the current test for editing.
    ''' </summary>
    Private Sub DataGridView1testbooking_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1testbooking.KeyDown
        If e.KeyCode = Keys.F3 Then

            ' This repeats the next-id query from Load, and a NULL maximum again gives 1.
            cmd = New OleDbCommand("select max(testid)+1 from testname", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read
                If (IsDBNull(reader(0))) Then
                    txttestid.Text = 1
                Else
                    txttestid.Text = reader(0)
                End If
            Loop
            reader.Close()
            ' Button1 is shown and the other two hidden, so a save from here inserts a new row.
            Button1.Show()
            Button2.Hide()
            Button3.Hide()

            txttestname.Text = ""
            txttestcode.Text = ""
            txttestcharge.Text = 0
            txttestnet.Text = 0
            cmbtesttax.Text = 0
            txtremarks.Text = ""
            cmbtestgroup.Text = ""
            txttestname.Select()
        End If
        If (e.KeyCode = Keys.Delete) Then
            Try
                ' A test that appears in sampledetails cannot be deleted. The first matching idno
                ' is named in the message, and the handler stops before asking.
                cmd = New OleDbCommand("select idno from sampledetails where testname=?", cnt)
                cmd.Parameters.AddWithValue("?", DataGridView1testbooking.CurrentRow.Cells(0).Value)
                reader = cmd.ExecuteReader
                Do While reader.Read
                    MsgBox(" NO DELETE TEST NAME BESOUSE [ SAMPLE BILL -" & reader(0) & " ]-PLEASE CHECK", MsgBoxStyle.OkOnly)
                    ' The early Exit Sub skips the Close after the loop, so the reader is closed
                    ' here instead.
                    reader.Close()
                    Exit Sub
                Loop
                reader.Close()

            Catch ex As Exception
                MsgBox(ex.Message)
                Exit Sub
            End Try


            If MsgBox(" DO YOU WANT TO DELETE", MsgBoxStyle.Information + vbYesNo) = vbYes Then

                Try
                    ' Both deletes use the grid's test name. The testgroupname row is matched on
                    ' groupname, which Button1 fills with the test name.
                    cmd = New OleDbCommand("delete from testname where testname=?", cnt)
                    cmd.Parameters.AddWithValue("?", DataGridView1testbooking.CurrentRow.Cells(0).Value)
                    cmd.ExecuteNonQuery()
                    cmd = New OleDbCommand("delete from testgroupname where groupname=?", cnt)
                    cmd.Parameters.AddWithValue("?", DataGridView1testbooking.CurrentRow.Cells(0).Value)
                    cmd.ExecuteNonQuery()

                    ' Only the grid row is removed. The grid is not reloaded, and the edit boxes
                    ' keep whatever they held.
                    DataGridView1testbooking.Rows.Remove(DataGridView1testbooking.CurrentRow)

                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            End If
        End If
        ' Does the same as the click handler: it switches to edit mode and loads the current row's
        ' record by name.
        If e.KeyCode = Keys.F4 Then
            Try
                Button1.Hide()
                Button2.Show()
                Button3.Show()
                txttestid.Text = 0
                txttestname.Text = ""
                txttestcode.Text = ""
                txttestcharge.Text = 0
                txttestnet.Text = 0
                cmbtesttax.Text = 0
                txtremarks.Text = ""
                cmbtestgroup.Text = ""

                cmd = New OleDbCommand("select testid,testname,codeoftest,testcharge,nettestcost,tex,testgroup,remarks from testname where testname=?", cnt)
                cmd.Parameters.AddWithValue("?", DataGridView1testbooking.CurrentRow.Cells(0).Value)
                reader = cmd.ExecuteReader
                Do While reader.Read
                    txttestid.Text = reader(0)
                    txttestname.Text = reader(1)
                    txttestcode.Text = reader(2)
                    txttestcharge.Text = reader(3)
                    txttestnet.Text = reader(4)
                    cmbtesttax.Text = reader(5)
                    cmbtestgroup.Text = reader(6)
                    txtremarks.Text = reader(7)
                Loop
                reader.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Runs when any key is released in the grid, after KeyDown has handled that key. Moving with
    ''' the arrow keys therefore reloads the boxes in edit mode for the newly current row.
    ''' </summary>
    Private Sub DataGridView1testbooking_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1testbooking.KeyUp
        Try
            Button1.Hide()
            Button2.Show()
            Button3.Show()
            txttestid.Text = 0
            txttestname.Text = ""
            txttestcode.Text = ""
            txttestcharge.Text = 0
            txttestnet.Text = 0
            cmbtesttax.Text = 0
            txtremarks.Text = ""
            cmbtestgroup.Text = ""

            cmd = New OleDbCommand("select testid,testname,codeoftest,testcharge,nettestcost,tex,testgroup,remarks from testname where testname=?", cnt)
            cmd.Parameters.AddWithValue("?", DataGridView1testbooking.CurrentRow.Cells(0).Value)
            reader = cmd.ExecuteReader
            Do While reader.Read
                txttestid.Text = reader(0)
                txttestname.Text = reader(1)
                txttestcode.Text = reader(2)
                txttestcharge.Text = reader(3)
                txttestnet.Text = reader(4)
                cmbtesttax.Text = reader(5)
                cmbtestgroup.Text = reader(6)
                txtremarks.Text = reader(7)
            Loop
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Inserts a new test after confirmation, with a matching testgroupname row.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If MsgBox(" DO YOU WANT TO SAVE", MsgBoxStyle.Information + vbYesNo) = vbYes Then
            ' The rate-2 text is read with Val, so an empty box counts as 0. A
            ' rate 2 of 0 takes rate 1, so 250 and 0 are saved as 250 and 250.
            If (Val(txttestnet.Text) = 0) Then
                txttestnet.Text = txttestcharge.Text
            End If

            ' OleDb ignores parameter names and binds each ? by position. The nine AddWithValue
            ' calls must follow the column order of testname, and the last two columns take the
            ' literals 'HINDINAME' and 'testreport'.
            cmd = New OleDbCommand("insert into testname values(?,?,?,?,?,?,?,?,?,'HINDINAME','testreport')", cnt)
            cmd.Parameters.AddWithValue("?", txttestid.Text)
            cmd.Parameters.AddWithValue("?", txttestname.Text)
            cmd.Parameters.AddWithValue("?", txttestcode.Text)
            cmd.Parameters.AddWithValue("?", txttestcharge.Text)
            cmd.Parameters.AddWithValue("?", cmbtesttax.Text)
            cmd.Parameters.AddWithValue("?", txttestnet.Text)
            cmd.Parameters.AddWithValue("?", cmbtestgroup.Text)
            cmd.Parameters.AddWithValue("?", txtremarks.Text)
            ' The test name is passed a second time for the ninth column, the column the update
            ' statement calls nameofchech.
            cmd.Parameters.AddWithValue("?", txttestname.Text)
            cmd.ExecuteNonQuery()
            ' The testgroupname row gets the test id twice, with the test name and the charge,
            ' plus the literal 'testprint'. Update and Button3 later find this row by id.
            cmd = New OleDbCommand("insert into testgroupname values(?,?,?,?,'testprint')", cnt)
            cmd.Parameters.AddWithValue("?", Me.txttestid.Text)
            cmd.Parameters.AddWithValue("?", Me.txttestname.Text)
            cmd.Parameters.AddWithValue("?", txttestid.Text)
            cmd.Parameters.AddWithValue("?", txttestcharge.Text)
            cmd.ExecuteNonQuery()

            ' The id is advanced locally instead of being queried again, so after saving id 8 the
            ' box shows 9. Val turns a non-numeric id into 0, which gives 1.
            txttestid.Text = Val(txttestid.Text) + 1
            txttestname.Text = ""
            txttestcode.Text = ""
            txttestcharge.Text = 0
            txttestnet.Text = 0
            cmbtesttax.Text = 0
            txtremarks.Text = ""
            ' cmbtestgroup is left as it was, so consecutive entries keep the same group. The grid
            ' is not refreshed with the new test.
            txttestname.Select()
        End If
    End Sub

    ''' <summary>
    ''' Deletes the loaded test after the same sampledetails check that the grid's Delete key uses.
    ''' Here the check uses the name in the text box, not the grid row.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        Try
            ' If the name in the box was edited after loading, both the check and the deletes
            ' apply to the edited name.
            cmd = New OleDbCommand("select idno from sampledetails where testname=?", cnt)
            cmd.Parameters.AddWithValue("?", txttestname.Text)
            reader = cmd.ExecuteReader
            Do While reader.Read
                MsgBox(" NO DELETE TEST NAME BESOUSE [ SAMPLE BILL -" & reader(0) & " ]-PLEASE CHECK", MsgBoxStyle.OkOnly)
                reader.Close()
                Exit Sub
            Loop
            reader.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try
        If MsgBox(" DO YOU WANT TO DELETE", MsgBoxStyle.Information + vbYesNo) = vbYes Then

            Try
                cmd = New OleDbCommand("delete from testname where testname=?", cnt)
                cmd.Parameters.AddWithValue("?", txttestname.Text)
                cmd.ExecuteNonQuery()
                ' This delete matches testgroupname on both id and name, so both boxes must still
                ' hold the loaded values.
                cmd = New OleDbCommand("delete from testgroupname where id=? and groupname=?", cnt)
                cmd.Parameters.AddWithValue("?", txttestid.Text)
                cmd.Parameters.AddWithValue("?", txttestname.Text)
                cmd.ExecuteNonQuery()
                txttestname.Text = ""
                txttestcode.Text = ""
                txttestcharge.Text = 0
                txttestnet.Text = 0
                cmbtesttax.Text = 0
                txtremarks.Text = ""

                ' After a delete the id box gets the next free id again. If the deleted test held
                ' the maximum id, that id is offered again.
                cmd = New OleDbCommand("select max(testid)+1 from testname", cnt)
                reader = cmd.ExecuteReader
                Do While reader.Read
                    If (IsDBNull(reader(0))) Then
                        txttestid.Text = 1
                    Else
                        txttestid.Text = reader(0)
                    End If
                Loop
                reader.Close()
                txttestname.Select()

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Private Sub GroupBox2_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox2.Enter

    End Sub

    ''' <summary>
    ''' Writes the edit boxes back to the test whose id is in txttestid, then updates the related
    ''' testgroupname and testnameerp rows.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If MsgBox(" DO YOU WANT TO UPDATE", MsgBoxStyle.Information + vbYesNo) = vbYes Then
            ' A net cost of 0 takes the charge, the same as on save.
            If (Val(txttestnet.Text) = 0) Then
                txttestnet.Text = txttestcharge.Text
            End If
            ' testid is both a value that is set and the WHERE key, and both come from txttestid.
            ' The update therefore finds the row only if the id box still holds the loaded id.
            cmd = New OleDbCommand("update testname set testid=?,testname=?,codeoftest=?,testcharge=?,tex=?,nettestcost=?,testgroup=?,remarks=?,nameofchech=? where testid=?", cnt)
            cmd.Parameters.AddWithValue("?", txttestid.Text)
            cmd.Parameters.AddWithValue("?", txttestname.Text)
            cmd.Parameters.AddWithValue("?", txttestcode.Text)
            cmd.Parameters.AddWithValue("?", txttestcharge.Text)
            cmd.Parameters.AddWithValue("?", cmbtesttax.Text)
            cmd.Parameters.AddWithValue("?", txttestnet.Text)
            cmd.Parameters.AddWithValue("?", cmbtestgroup.Text)
            cmd.Parameters.AddWithValue("?", txtremarks.Text)
            cmd.Parameters.AddWithValue("?", txttestname.Text)
            cmd.Parameters.AddWithValue("?", txttestid.Text)
            cmd.ExecuteNonQuery()


            ' The testgroupname row with the same id gets the new name, the charge as rateper, and
            ' the group as titlename.
            cmd = New OleDbCommand("update testgroupname set groupname=?,id=?,rateper=?,titlename=? where id=?", cnt)
            cmd.Parameters.AddWithValue("?", txttestname.Text)
            cmd.Parameters.AddWithValue("?", txttestid.Text)
            cmd.Parameters.AddWithValue("?", txttestcharge.Text)
            cmd.Parameters.AddWithValue("?", cmbtestgroup.Text)
            cmd.Parameters.AddWithValue("?", txttestid.Text)
            cmd.ExecuteNonQuery()
            ' testnameerp rows with this id get the test name in testgroupname.
            cmd = New OleDbCommand("update testnameerp set testgroupname=? where id=?", cnt)
            cmd.Parameters.AddWithValue("?", txttestname.Text)
            cmd.Parameters.AddWithValue("?", txttestid.Text)
            cmd.ExecuteNonQuery()

            ' The id, the group and the visible buttons are kept, so another update can follow.
            ' The grid still shows the old name until it is reloaded.
            txttestname.Text = ""
            txttestcode.Text = ""
            txttestcharge.Text = 0
            txttestnet.Text = 0
            cmbtesttax.Text = 0
            txtremarks.Text = ""
            txttestname.Select()
        End If
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Closes the form with no save, so unsaved box contents are lost.
        Me.Close()
    End Sub

    Private Sub txttestname_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txttestname.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txttestname_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txttestname.TextChanged

    End Sub

    Private Sub txttestcode_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txttestcode.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txttestcode_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txttestcode.TextChanged

    End Sub

    Private Sub txttestcharge_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txttestcharge.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    ''' <summary>
    ''' Allows digits (codes 48 to 57), backspace (8) and the decimal point (46). Setting Handled
    ''' discards any other key.
    ''' </summary>
    Private Sub txttestcharge_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txttestcharge.KeyPress
        If Asc(e.KeyChar) > 47 And Asc(e.KeyChar) < 58 Then

        ElseIf Asc(e.KeyChar) = 8 Or Asc(e.KeyChar) = 46 Then
        Else
            e.Handled = True
        End If
        ' A second decimal point is rejected, so typing "." into "12.5" does nothing. Pasted text
        ' bypasses this filter.
        If (Asc(e.KeyChar) = 46 And txttestcharge.Text.Contains(".")) Then e.Handled = True
    End Sub

    Private Sub txttestcharge_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txttestcharge.TextChanged

    End Sub

    Private Sub txttestnet_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txttestnet.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Enter jumps straight to the tax box instead of following tab order.
            cmbtesttax.Select()
        Else

        End If
    End Sub

    Private Sub txttestnet_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txttestnet.KeyPress
        ' Uses the same digit, backspace and single-point filter as the charge box.
        If Asc(e.KeyChar) > 47 And Asc(e.KeyChar) < 58 Then

        ElseIf Asc(e.KeyChar) = 8 Or Asc(e.KeyChar) = 46 Then
        Else
            e.Handled = True
        End If
        If (Asc(e.KeyChar) = 46 And txttestnet.Text.Contains(".")) Then e.Handled = True
    End Sub

    Private Sub txttestnet_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txttestnet.TextChanged

    End Sub

    Private Sub cmbtesttax_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbtesttax.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Enter moves from tax to remarks directly.
            txtremarks.Select()
        Else

        End If
    End Sub

    Private Sub cmbtesttax_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cmbtesttax.KeyPress
        ' The tax combo accepts only typed digits, backspace and one decimal point, with the same
        ' rule as the cost boxes.
        If Asc(e.KeyChar) > 47 And Asc(e.KeyChar) < 58 Then

        ElseIf Asc(e.KeyChar) = 8 Or Asc(e.KeyChar) = 46 Then
        Else
            e.Handled = True
        End If
        If (Asc(e.KeyChar) = 46 And cmbtesttax.Text.Contains(".")) Then e.Handled = True
    End Sub

    Private Sub cmbtesttax_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbtesttax.TextChanged

    End Sub

    Private Sub txtremarks_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtremarks.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Enter on remarks moves focus to the next control in tab order, the same as the other
            ' boxes.
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtremarks_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtremarks.TextChanged

    End Sub
End Class
