' Drives keyboard entry through the header of a vegetable sale entry, querying the OleDb
' connection `cnt` through the form's shared `cmd` and `reader` fields. Enter on the date picker
' proposes the next entry number from `salegreenveg` and fills an account lookup grid. Typing a
' name filters that grid, and Enter copies the chosen account's address and mobile into the
' header. Enter on notes then loads the product list. Each handler closes `reader` before issuing
' the next command, because the same shared reader is reused on one connection.
Imports System
Imports System.Math
Imports System.Data.OleDb
Imports System.Data
Imports System.Data.Common
Imports System.Drawing.Printing

Partial Public Class salevegetable
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Escape closes the form. Enter starts a new entry: it resets the totals, numbers the entry
    ''' and opens the account lookup.
    ''' </summary>
    Private Sub DATETIMEPIKERreg_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DATETIMEPIKERreg.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
        If e.KeyCode = Keys.Enter Then
            ' Totals are zeroed only while the item grid has no rows, so Enter on the date keeps
            ' the figures of lines already entered.
            If DataGridView1.Rows.Count = 0 Then
                txtnetamt.Text = 0
                txtamt.Text = 0
                txtfareamt.Text = 0
            End If
            ' The next entry number is computed in SQL: if the highest `entryno` is 41, both
            ' invoice boxes receive 42.
            cmd = New OleDbCommand("select max(entryno)+1 from salegreenveg", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read
                ' `max` over an empty table returns NULL, so the first entry is numbered 1.
                If IsDBNull(reader(0)) = True Then
                    txtinvnoauoto.Text = 1
                    txtinvnoparty.Text = 1
                Else
                    txtinvnoauoto.Text = reader(0)
                    txtinvnoparty.Text = reader(0)
                End If
            Loop
            reader.Close()
            DataGridView2accountname.Show()
            Try
                DataGridView2accountname.Rows.Clear()
                ' Only the `PARTY-SUNDRY DEB` and `CUSTOMER` groups are loaded here, in that order
                ' and without a name filter.
                cmd = New OleDbCommand("select accname,add1,hqtname,mob1 from accountnameentry where accgroup='PARTY-SUNDRY DEB'", cnt)
                reader = cmd.ExecuteReader
                Do While reader.Read
                    DataGridView2accountname.Rows.Add(reader(0), reader(1), reader(2), reader(3))
                Loop
                reader.Close()
                cmd = New OleDbCommand("select accname,add1,hqtname,mob1 from accountnameentry where accgroup='CUSTOMER'", cnt)
                reader = cmd.ExecuteReader
                Do While reader.Read
                    DataGridView2accountname.Rows.Add(reader(0), reader(1), reader(2), reader(3))
                Loop
                reader.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
            txtname.Select()
        End If
    End Sub

    Private Sub DATETIMEPIKERreg_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DATETIMEPIKERreg.ValueChanged

    End Sub

    ''' <summary>
    ''' Enter here shows the same unfiltered two-group account list as the date picker, but moves
    ''' focus to the name box before loading.
    ''' </summary>
    Private Sub txtinvnoparty_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtinvnoparty.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtname.Select()
            DataGridView2accountname.Show()
            Try
                DataGridView2accountname.Rows.Clear()
                cmd = New OleDbCommand("select accname,add1,hqtname,mob1 from accountnameentry where accgroup='PARTY-SUNDRY DEB'", cnt)
                reader = cmd.ExecuteReader
                Do While reader.Read
                    DataGridView2accountname.Rows.Add(reader(0), reader(1), reader(2), reader(3))
                Loop
                reader.Close()
                cmd = New OleDbCommand("select accname,add1,hqtname,mob1 from accountnameentry where accgroup='CUSTOMER'", cnt)
                reader = cmd.ExecuteReader
                Do While reader.Read
                    DataGridView2accountname.Rows.Add(reader(0), reader(1), reader(2), reader(3))
                Loop
                reader.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If

    End Sub

    Private Sub txtinvnoparty_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtinvnoparty.TextChanged

    End Sub

    Private Sub txtname_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtname.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Enter is refused with a message when the name box is empty or the lookup grid has no
            ' matching rows.
            If txtname.Text = "" Then
                MsgBox("<-- Please Select Account Name -->", )
            Else
                If DataGridView2accountname.Rows.Count = 0 Then
                    MsgBox("<-- Please Select Account Name -->", )
                    txtname.Select()
                Else
                    ' Address (cell 1) and mobile (cell 3) are read before the name is written
                    ' back. Writing the name fires `txtname_TextChanged`, which clears and refills
                    ' the grid and would move `CurrentRow`.
                    txtaddress1.Text = Convert.ToString(DataGridView2accountname.CurrentRow.Cells(1).Value)
                    txtmobno.Text = Convert.ToString(DataGridView2accountname.CurrentRow.Cells(3).Value)
                    ' Cell 2, `hqtname`, is not copied into the header.
                    txtname.Text = DataGridView2accountname.CurrentRow.Cells(0).Value
                    txtnotes.Select()
                    ' The grid is hidden last, because the `TextChanged` triggered two lines above
                    ' shows it again.
                    DataGridView2accountname.Hide()
                End If
            End If
        ElseIf e.KeyCode = Keys.Down Then
            ' Down arrow moves focus into the lookup grid so a row can be chosen as `CurrentRow`
            ' before Enter.
            DataGridView2accountname.Select()
        End If

    End Sub

    ''' <summary>
    ''' On every keystroke the lookup grid is rebuilt from scratch with three separate queries.
    ''' </summary>
    Private Sub txtname_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtname.TextChanged
        DataGridView2accountname.Show()
        Try
            DataGridView2accountname.Rows.Clear()
            cmd = New OleDbCommand("select accname,add1,hqtname,mob1 from accountnameentry where accname like ? and accgroup='PARTY-SUNDRY DEB'", cnt)
            ' The typed text is wrapped as a contains pattern: typing `RAM` sends `%RAM%` and
            ' matches any account name containing `RAM`. Empty text gives `%%`, which lists every
            ' account in the group.
            cmd.Parameters.AddWithValue("?", "%" & txtname.Text & "%")
            reader = cmd.ExecuteReader
            Do While reader.Read
                DataGridView2accountname.Rows.Add(reader(0), reader(1), reader(2), reader(3))
            Loop
            reader.Close()
            cmd = New OleDbCommand("select accname,add1,hqtname,mob1 from accountnameentry where accname like ? and accgroup='CUSTOMER'", cnt)
            cmd.Parameters.AddWithValue("?", "%" & txtname.Text & "%")
            reader = cmd.ExecuteReader
            Do While reader.Read
                DataGridView2accountname.Rows.Add(reader(0), reader(1), reader(2), reader(3))
            Loop
            reader.Close()
            ' `CASH-IN-HAND` accounts appear only when filtering by typed name, appended after the
            ' party and customer rows.
            cmd = New OleDbCommand("select accname,add1,hqtname,mob1 from accountnameentry where accname like ? and accgroup='CASH-IN-HAND'", cnt)
            cmd.Parameters.AddWithValue("?", "%" & txtname.Text & "%")
            reader = cmd.ExecuteReader
            Do While reader.Read
                DataGridView2accountname.Rows.Add(reader(0), reader(1), reader(2), reader(3))
            Loop
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Enter is turned into a Tab keystroke, so focus follows the form's tab order to the next
    ''' control.
    ''' </summary>
    Private Sub txtaddress1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtaddress1.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtaddress1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtaddress1.TextChanged

    End Sub

    ''' <summary>
    ''' Despite its name, this handler is wired to `txtvanno` and simply advances focus on Enter.
    ''' </summary>
    Private Sub txtaddress2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtvanno.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtaddress2_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtvanno.TextChanged

    End Sub

    ''' <summary>
    ''' Wired to `txttransportname`; Enter advances focus like the other header fields.
    ''' </summary>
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
    ''' Enter fills `DataGridView2` with every product name and manufacturer, then hands focus to
    ''' the product name box for item entry.
    ''' </summary>
    Private Sub txtnotes_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtnotes.KeyDown
        If e.KeyCode = Keys.Enter Then
            DataGridView2.Show()
            Try
                DataGridView2.Rows.Clear()
                cmd = New OleDbCommand("select productname,mfgname from productname", cnt)
                reader = cmd.ExecuteReader
                Do While reader.Read
                    DataGridView2.Rows.Add(reader(0), reader(1))
                Loop
                reader.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
            txtproductname.Select()
        Else

        End If
    End Sub

    Private Sub txtnotes_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtnotes.TextChanged
        ' Any edit of the notes shows `DataGridView3productname`, without querying or refilling
        ' it.
        DataGridView3productname.Show()
    End Sub
End Class
