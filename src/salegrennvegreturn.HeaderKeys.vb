' Runs the keyboard flow through the header of a green-vegetable sale entry, from the date picker
' through the account name, contact fields and notes to the product name. Enter on the date picker
' proposes the next entry number and fills an account lookup grid. Typing in the name box
' re-filters that grid. Enter on the name copies the highlighted row into the address and mobile
' boxes. Enter on the notes lists products already recorded for that account. Every handler reuses
' the shared cmd and reader variables on the cnt connection, and each reader is closed before the
' next command runs.
Imports System.Data.OleDb
Partial Public Class salegrennvegreturn
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Escape closes the form. Enter starts a new entry: it sets the totals, numbers the entry and
    ''' opens the account list.
    ''' </summary>
    Private Sub DATETIMEPIKERreg_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DATETIMEPIKERreg.KeyDown
        If e.KeyCode = Keys.Escape Then Me.Close()
        If e.KeyCode = Keys.Enter Then
            ' The totals are reset only while the detail grid has no rows, so pressing Enter again
            ' part-way through an entry keeps its amounts.
            If Me.DataGridView1.Rows.Count = 0 Then
                txtnetamt.Text = 0
                txtamt.Text = 0
                txtfareamt.Text = 0
            End If
            ' The next number is the highest entryno plus one, so a top value of 41 shows 42 in
            ' both invoice boxes. On an empty table the query returns NULL, which the branch below
            ' turns into 1.
            cmd = New OleDbCommand("select max(entryno)+1 from salegreenveg", cnt)
            reader = cmd.ExecuteReader
            ' An aggregate query yields a single row, so this loop body runs once.
            While reader.Read
                If IsDBNull(reader.Item(0)) Then
                    txtinvnoauoto.Text = 1
                    txtinvnoparty.Text = 1
                Else
                    txtinvnoauoto.Text = reader.Item(0)
                    txtinvnoparty.Text = reader.Item(0)
                End If
            End While
            reader.Close()
            Me.DataGridView2accountname.Show()
            Try
                ' Clearing first keeps repeated Enter presses from duplicating rows. PARTY-SUNDRY
                ' DEB accounts are listed before CUSTOMER accounts, with no name filter.
                Me.DataGridView2accountname.Rows.Clear()
                cmd = New OleDbCommand("select accname,add1,hqtname,mob1 from accountnameentry where accgroup='PARTY-SUNDRY DEB'", cnt)
                reader = cmd.ExecuteReader
                While reader.Read
                    Me.DataGridView2accountname.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3))
                End While
                reader.Close()
                cmd = New OleDbCommand("select accname,add1,hqtname,mob1 from accountnameentry where accgroup='CUSTOMER'", cnt)
                reader = cmd.ExecuteReader
                While reader.Read
                    Me.DataGridView2accountname.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3))
                End While
                reader.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
            ' Focus goes to the name box, where typing triggers txtname_TextChanged to narrow the
            ' list.
            txtname.Select()

        End If
    End Sub

    Private Sub DATETIMEPIKERreg_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DATETIMEPIKERreg.ValueChanged
    End Sub

    ''' <summary>
    ''' Reloads the same unfiltered two-group account list as the date picker does, but leaves the
    ''' entry number untouched.
    ''' </summary>
    Private Sub txtinvnoparty_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtinvnoparty.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtname.Select()
            Me.DataGridView2accountname.Show()
            Try
                Me.DataGridView2accountname.Rows.Clear()
                cmd = New OleDbCommand("select accname,add1,hqtname,mob1 from accountnameentry where accgroup='PARTY-SUNDRY DEB'", cnt)
                reader = cmd.ExecuteReader
                While reader.Read
                    Me.DataGridView2accountname.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3))
                End While
                reader.Close()
                cmd = New OleDbCommand("select accname,add1,hqtname,mob1 from accountnameentry where accgroup='CUSTOMER'", cnt)
                reader = cmd.ExecuteReader
                While reader.Read
                    Me.DataGridView2accountname.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3))
                End While
                reader.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Private Sub txtinvnoparty_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtinvnoparty.TextChanged

    End Sub

    ''' <summary>
    ''' Enter accepts the name only when the box is non-empty and the lookup grid has rows. The
    ''' values come from the grid's current row, which is the first match unless the user moved into
    ''' the grid with Down.
    ''' </summary>
    Private Sub txtname_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtname.KeyDown
        If e.KeyCode = Keys.Enter Then
            If txtname.Text = "" Then
                MsgBox("<-- Please Select Account Name -->")
            Else
                If Me.DataGridView2accountname.Rows.Count = 0 Then
                    MsgBox("<-- Please Select Account Name -->")
                    txtname.Select()
                Else
                    ' Grid columns are 0 name, 1 address, 2 hqtname (not copied) and 3 mobile.
                    txtaddress1.Text = Convert.ToString(Me.DataGridView2accountname.CurrentRow.Cells(1).Value)
                    txtmobno.Text = Convert.ToString(Me.DataGridView2accountname.CurrentRow.Cells(3).Value)
                    ' Address and mobile must be read before this line. Assigning txtname.Text
                    ' fires txtname_TextChanged, which clears and refills the grid and shows it
                    ' again. The Hide that follows therefore has to come last.
                    txtname.Text = Me.DataGridView2accountname.CurrentRow.Cells(0).Value
                    txtnotes.Select()
                    Me.DataGridView2accountname.Hide()
                End If
            End If
        End If
        ' Down moves focus into the lookup grid so the user can pick a row for the next Enter.
        If e.KeyCode = Keys.Down Then
            Me.DataGridView2accountname.Select()
        End If
    End Sub

    ''' <summary>
    ''' Runs on every change to the name box and re-queries three groups in a fixed order:
    ''' PARTY-SUNDRY DEB, CUSTOMER, then CASH-IN-HAND. The pattern wraps the text in %, so "ram"
    ''' matches "SHRIRAM". An empty box matches every name in those groups.
    ''' </summary>
    Private Sub txtname_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtname.TextChanged
        Me.DataGridView2accountname.Show()
        Try
            Me.DataGridView2accountname.Rows.Clear()
            cmd = New OleDbCommand("select accname,add1,hqtname,mob1 from accountnameentry where accname like ? and accgroup='PARTY-SUNDRY DEB'", cnt)
            ' OleDb binds ? placeholders by the order parameters are added, so the "?" name itself
            ' plays no part.
            cmd.Parameters.AddWithValue("?", "%" & txtname.Text & "%")
            reader = cmd.ExecuteReader
            While reader.Read
                Me.DataGridView2accountname.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3))
            End While
            reader.Close()
            cmd = New OleDbCommand("select accname,add1,hqtname,mob1 from accountnameentry where accname like ? and accgroup='CUSTOMER'", cnt)
            cmd.Parameters.AddWithValue("?", "%" & txtname.Text & "%")
            reader = cmd.ExecuteReader
            While reader.Read
                Me.DataGridView2accountname.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3))
            End While
            reader.Close()
            cmd = New OleDbCommand("select accname,add1,hqtname,mob1 from accountnameentry where accname like ? and accgroup='CASH-IN-HAND'", cnt)
            cmd.Parameters.AddWithValue("?", "%" & txtname.Text & "%")
            reader = cmd.ExecuteReader
            While reader.Read
                Me.DataGridView2accountname.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3))
            End While
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Enter moves focus on with a simulated Tab, so the next field depends on the form's tab
    ''' order. The same applies to the following key handlers.
    ''' </summary>
    Private Sub txtaddress1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtaddress1.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtaddress1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtaddress1.TextChanged

    End Sub

    ''' <summary>
    ''' Despite its name, this handler is attached to txtvanno, and the txtpartybalance pair further
    ''' down is attached to txttransportname.
    ''' </summary>
    Private Sub txtaddress2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtvanno.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtaddress2_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtvanno.TextChanged

    End Sub

    Private Sub txtpartybalance_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txttransportname.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtpartybalance_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txttransportname.TextChanged

    End Sub

    Private Sub txtmobno_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtmobno.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtmobno_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtmobno.TextChanged

    End Sub

    Private Sub cmbrefby_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbrefby.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub cmbrefby_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbrefby.SelectedIndexChanged

    End Sub

    Private Sub ComboBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ComboBox1.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Enter fills DataGridView2 with each distinct product name recorded in salegreenvegdetails
    ''' for the chosen account. The list is filtered by whatever is already in txtproductname, and a
    ''' constant 0 goes in the second column.
    ''' </summary>
    Private Sub txtnotes_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtnotes.KeyDown
        If e.KeyCode = Keys.Enter Then
            Me.DataGridView2.Show()
            Try
                Me.DataGridView2.Rows.Clear()
                cmd = New OleDbCommand("select distinct productname,0 from salegreenvegdetails where productname like ? and accountname=? ", cnt)
                ' The product pattern is added first and the account name second, matching the
                ' order of the two ? markers in the query.
                cmd.Parameters.AddWithValue("?", "%" & Me.txtproductname.Text & "%")
                cmd.Parameters.AddWithValue("?", txtname.Text)
                reader = cmd.ExecuteReader
                While reader.Read
                    Me.DataGridView2.Rows.Add(reader.Item(0), reader.Item(1))
                End While
                reader.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
            txtproductname.Select()
        Else
        End If
    End Sub

    ''' <summary>
    ''' Any edit to the notes shows DataGridView3productname, which is a different grid from the
    ''' DataGridView2 filled on Enter.
    ''' </summary>
    Private Sub txtnotes_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtnotes.TextChanged
        Me.DataGridView3productname.Show()
    End Sub

End Class
