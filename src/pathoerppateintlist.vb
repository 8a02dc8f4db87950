''' <summary>
''' Serves as a keyboard-driven patient lookup that fills the receipt entry form. Typed keys build a
''' search string in lblsearch, and each keystroke re-queries the registration table by prefix on
''' the column chosen in ComboBox1, then rebinds the grid. Pressing Enter copies the current row
''' into receiptentrypathoerp and loads that patient's sampledetails rows into its grid with a
''' running amount. Escape closes the list and hands focus back to sampleentry, and F3 opens
''' registration. The grid must hold focus so that keystrokes reach the search handler, which is why
''' Load and the combo change both reselect it.
''' </summary>
Public Class pathoerppateintlist
    ''' <summary>
    ''' Set to 1 at the start of every key press, so the REG search always takes the prefix-match
    ''' branch.
    ''' </summary>
    Dim likeproduct As Decimal
    Dim curcell As Integer
    Dim counter As Integer
    Dim CompanyName As String
    Dim groupname As String
    ''' <summary>
    ''' Loop counter shared by the row-highlighting loops in CellClick and KeyUp.
    ''' </summary>
    Dim int As Integer
    Private Sub DataGridView1_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        For int = 0 To DataGridView1.Rows.Count - 1
            ' Only the first three cells are tested, so a row whose fourth cell alone is selected
            ' stays white.
            If DataGridView1.Rows(int).Cells(0).Selected = True Or DataGridView1.Rows(int).Cells(1).Selected = True Or DataGridView1.Rows(int).Cells(2).Selected = True Then
                DataGridView1.Rows(int).DefaultCellStyle.BackColor = Color.Gray
                DataGridView1.Rows(int).DefaultCellStyle.ForeColor = Color.White
            Else
                DataGridView1.Rows(int).DefaultCellStyle.BackColor = Color.White
                DataGridView1.Rows(int).DefaultCellStyle.ForeColor = Color.Black
            End If
        Next
    End Sub
    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    Private Sub DataGridView1_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1.KeyDown


        ' Focus returns to sampleentry.cmbpatient before this list closes.
        If e.KeyCode = Keys.Escape Then
            sampleentry.cmbpatient.Select()
            Me.Close()
        End If
        If e.KeyCode = Keys.Enter Then

            ' An empty grid means the search matched nothing, so there is no row to copy.
            If DataGridView1.Rows.Count = 0 Then
                MsgBox("<-- Please Add Account Name --->")
            Else
                ' Cells 0 to 3 follow the SELECT order regid, namepatient, address1, mob1 used by
                ' the search queries.
                receiptentrypathoerp.txtregno.Text = DataGridView1.CurrentRow.Cells(0).Value
                receiptentrypathoerp.txtpateintname.Text = DataGridView1.CurrentRow.Cells(1).Value
                receiptentrypathoerp.txtaddress1.Text = DataGridView1.CurrentRow.Cells(2).Value
                receiptentrypathoerp.txtmob1.Text = DataGridView1.CurrentRow.Cells(3).Value
                receiptentrypathoerp.GroupBox2.Show()
                receiptentrypathoerp.txtamount.Text = 0
                ' The old rows are cleared and txtamount is reset to 0 first, so the totals come
                ' from this patient's samples alone.
                receiptentrypathoerp.DataGridView1username.Rows.Clear()
                cmd = New OleDb.OleDbCommand("select * from sampledetails where regno=?", cnt)
                cmd.Parameters.AddWithValue("?", DataGridView1.CurrentRow.Cells(0).Value)
                reader = cmd.ExecuteReader

                Do While (reader.Read())
                    ' Each added row gets "DEL" in column 0 and 0 in the last column, which shifts
                    ' every reader field one column to the right. Reader(4) therefore lands in
                    ' cell 5.
                    receiptentrypathoerp.DataGridView1username.Rows.Add("DEL", reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), 0)
                    ' The running amount adds reader(2) and subtracts reader(3) for each sample.
                    ' For example, rows (500, 100) and (300, 0) give 0+500-100 = 400, then
                    ' 400+300-0 = 700.
                    receiptentrypathoerp.txtamount.Text = Val(Val(receiptentrypathoerp.txtamount.Text) + (reader(2))) - Val(reader(3))

                Loop

                reader.Close()
                ' Cell 5 of the receipt grid's current row holds that row's reader(4) value,
                ' because of the "DEL" shift.
                receiptentrypathoerp.txtadjustno.Text = receiptentrypathoerp.DataGridView1username.CurrentRow.Cells(5).Value
                receiptentrypathoerp.cmbcashcredit.Select()
                Me.Close()
            End If
        End If
        ' The registration form is made owned by this list before it is shown.
        If e.KeyCode = Keys.F3 Then
            Me.AddOwnedForm(registration)
            registration.Show()
        End If
    End Sub

    Private Sub inventoryaccountlist_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Selecting the grid on load sends typed characters to DataGridView1_KeyPress, which
        ' builds the search.
        DataGridView1.Select()

    End Sub

    Private Sub DataGridView1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DataGridView1.KeyPress
        likeproduct = 1
        ' Control characters other than Backspace leave the search text and the results unchanged.
        If Char.IsControl(e.KeyChar) AndAlso Asc(e.KeyChar) <> 8 Then
            Exit Sub
        End If
        ' Backspace drops the last character when there is one. Every other printable key is
        ' appended, so typing "1", "2" and then Backspace leaves "1".
        If Asc(e.KeyChar) = 8 Then
            If lblsearch.Text <> "" Then
                lblsearch.Text = lblsearch.Text.Remove(lblsearch.Text.Count - 1, 1)
            End If
        Else
            lblsearch.Text = lblsearch.Text + e.KeyChar
        End If
        ' The grid is re-queried only while suggest.sign is 0. Otherwise lblsearch still changes
        ' but the results stay as they were.
        If suggest.sign = 0 Then
            If DataGridView1.Rows.Count > 0 Then
                curcell = DataGridView1.CurrentCell.ColumnIndex
            End If
            ' ComboBox1 picks the column to match: REG matches regid, PATIENT matches namepatient,
            ' and MOB matches mob1.
            If ComboBox1.Text = "REG" Then
                If likeproduct = 0 Then
                    Dim ds As New DataSet
                    Dim st As String = "SELECT regid,namepatient,address1,mob1 from registration where regid=?"
                    Dim da As New OleDb.OleDbDataAdapter(st, cnt)
                    da.SelectCommand.Parameters.AddWithValue("?", lblsearch.Text)
                    Dim cb As New OleDb.OleDbCommandBuilder(da)
                    da.Fill(ds, "registration")
                    DataGridView1.Columns(0).Width = 100
                    DataGridView1.Columns(1).Width = 500
                    DataGridView1.Columns(2).Width = 200
                    DataGridView1.Columns(3).Width = 200
                    If DataGridView1.Rows.Count > 0 Then
                        DataGridView1.CurrentCell = DataGridView1.Rows(0).Cells(0)
                    End If
                Else
                    Dim ds As New DataSet
                    Dim st As String = "SELECT regid,namepatient,address1,mob1 from registration where regid like ?"
                    Dim da As New OleDb.OleDbDataAdapter(st, cnt)
                    ' The trailing % makes this a prefix match. For example, "12" matches regid
                    ' 12, 123 and 1200.
                    da.SelectCommand.Parameters.AddWithValue("?", lblsearch.Text & "%")
                    Dim cb As New OleDb.OleDbCommandBuilder(da)
                    da.Fill(ds, "registration")
                    ' A new DataSet is bound on every keystroke, so the grid always shows only the
                    ' latest search.
                    DataGridView1.DataSource = ds.Tables(0)
                    DataGridView1.Columns(0).Width = 100
                    DataGridView1.Columns(1).Width = 500
                    DataGridView1.Columns(2).Width = 200
                    DataGridView1.Columns(3).Width = 200
                    ' Row 0 is made current so that an immediate Enter takes the first match.
                    If DataGridView1.Rows.Count > 0 Then
                        DataGridView1.CurrentCell = DataGridView1.Rows(0).Cells(0)
                    End If
                End If
            End If


            ' PATIENT matches names that begin with the typed text.
            If ComboBox1.Text = "PATIENT" Then
                Dim ds As New DataSet
                Dim st As String = "SELECT regid,namepatient,address1,mob1 from registration where namepatient like ?"
                Dim da As New OleDb.OleDbDataAdapter(st, cnt)
                da.SelectCommand.Parameters.AddWithValue("?", lblsearch.Text & "%")
                Dim cb As New OleDb.OleDbCommandBuilder(da)
                da.Fill(ds, "registration")
                DataGridView1.DataSource = ds.Tables(0)
                DataGridView1.Columns(0).Width = 100
                DataGridView1.Columns(1).Width = 500
                DataGridView1.Columns(2).Width = 200
                DataGridView1.Columns(3).Width = 200
                If DataGridView1.Rows.Count > 0 Then
                    DataGridView1.CurrentCell = DataGridView1.Rows(0).Cells(0)
                End If
            End If

            ' MOB matches mobile numbers that begin with the typed text.
            If ComboBox1.Text = "MOB" Then
                Dim ds As New DataSet
                Dim st As String = "SELECT regid,namepatient,address1,mob1 from registration where mob1 like ?"
                Dim da As New OleDb.OleDbDataAdapter(st, cnt)
                da.SelectCommand.Parameters.AddWithValue("?", lblsearch.Text & "%")
                Dim cb As New OleDb.OleDbCommandBuilder(da)
                da.Fill(ds, "registration")
                DataGridView1.DataSource = ds.Tables(0)
                DataGridView1.Columns(0).Width = 100
                DataGridView1.Columns(1).Width = 500
                DataGridView1.Columns(2).Width = 200
                DataGridView1.Columns(3).Width = 200
                If DataGridView1.Rows.Count > 0 Then
                    DataGridView1.CurrentCell = DataGridView1.Rows(0).Cells(0)
                End If
            End If
        End If
    End Sub

    Private Sub DataGridView1_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1.KeyUp
        ' Repeats the CellClick highlighting after arrow keys, so the gray band follows keyboard
        ' navigation.
        For int = 0 To DataGridView1.Rows.Count - 1
            If DataGridView1.Rows(int).Cells(0).Selected = True Or DataGridView1.Rows(int).Cells(1).Selected = True Or DataGridView1.Rows(int).Cells(2).Selected = True Then
                DataGridView1.Rows(int).DefaultCellStyle.BackColor = Color.Gray
                DataGridView1.Rows(int).DefaultCellStyle.ForeColor = Color.White
            Else
                DataGridView1.Rows(int).DefaultCellStyle.BackColor = Color.White
                DataGridView1.Rows(int).DefaultCellStyle.ForeColor = Color.Black
            End If
        Next
    End Sub

    Private Sub lblsearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub lblsearch_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles lblsearch.KeyPress
        ' Digits 0 to 9 (codes 48 to 57) pass. Any other key is blocked unless it is Backspace (8)
        ' or a period (46).
        If Asc(e.KeyChar) > 47 And Asc(e.KeyChar) < 58 Then

        Else
            If Asc(e.KeyChar) <> 8 And Asc(e.KeyChar) <> 46 Then
                e.Handled = True
            End If
        End If
        ' Only one period is allowed. In "12.5", a second "." is rejected.
        If Asc(e.KeyChar) = 46 And lblsearch.Text.Contains(".") = True Then
            e.Handled = True
        End If
    End Sub
    Private Sub lblsearch_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblsearch.TextChanged

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' Moving focus back to the grid lets typing continue under the newly chosen search mode.
        DataGridView1.Select()
    End Sub
End Class
