' Serves as a keyboard-driven lookup list that picks a patient or account and copies it into the
' creditnoteentry form. Each key typed on the grid is collected in lblsearch, and the grid is
' re-queried at once. ComboBox1 chooses which column is matched, and
' creditnoteentry.lblsoftwaretype chooses the table: registration when it reads "R",
' accountnameentry otherwise. Enter writes the current row into creditnoteentry and closes; for
' registered patients it also writes age, mobile, sex, referrer and the latest bill number. Escape
' closes without writing. CheckBox1 switches between registered and unregistered patients, which
' changes the search column, the patient type sent back and the form F3 opens.
Imports System.Data.OleDb

Public Class inventorypatientregtlistcn
    ''' <summary>
    ''' Set to 1 at the start of every key press, so the REG search takes its prefix LIKE branch
    ''' rather than the exact-match branch.
    ''' </summary>
    Dim likeproduct As Decimal
    ''' <summary>
    ''' Column index of the grid's current cell, captured before each re-query when the grid has
    ''' rows.
    ''' </summary>
    Dim curcell As Integer
    Dim counter As Integer
    Dim CompanyName As String
    Dim groupname As String
    ''' <summary>
    ''' Paints the selected row gray with white text and every other row white with black text, so
    ''' the chosen row stays visible. A row counts as selected when any of its first three cells is
    ''' selected.
    ''' </summary>
    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        For cellclick As Integer = 0 To DataGridView1.Rows.Count - 1
            If DataGridView1.Rows(cellclick).Cells(0).Selected = True Or DataGridView1.Rows(cellclick).Cells(1).Selected = True Or DataGridView1.Rows(cellclick).Cells(2).Selected = True Then
                DataGridView1.Rows(cellclick).DefaultCellStyle.BackColor = Color.Gray
                DataGridView1.Rows(cellclick).DefaultCellStyle.ForeColor = Color.White

            Else
                DataGridView1.Rows(cellclick).DefaultCellStyle.BackColor = Color.White
                DataGridView1.Rows(cellclick).DefaultCellStyle.ForeColor = Color.Black
            End If
        Next

    End Sub

    Private Sub DataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    ''' <summary>
    ''' Handles the keys that end or redirect the lookup; typed characters are handled by KeyPress.
    ''' </summary>
    Private Sub DataGridView1_KeyDown(sender As Object, e As KeyEventArgs) Handles DataGridView1.KeyDown
        ' Escape hands control back to the calling forms without copying anything, leaving the
        ' cursor in the name box.
        If e.KeyCode = Keys.Escape Then
            creditnoteentry.Enabled = True
            paymentreceipt.Enabled = True
            creditnoteentry.txtname.Select()
            Me.Close()
        End If
        ' F3 opens ladgeraccount when CheckBox1 is ticked and registration otherwise, as a form
        ' owned by this list so it shows above it. Exit Sub stops F3 from reaching the checks
        ' further down.
        If e.KeyCode = Keys.F3 Then
            If CheckBox1.Checked = True Then
                AddOwnedForm(ladgeraccount)
                ladgeraccount.Show()

            Else
                AddOwnedForm(registration)
                registration.Show()
            End If
            Exit Sub
        End If

        ' The patient type is written before the empty-grid check, so it is set even when nothing
        ' is chosen.
        If e.KeyCode = Keys.Enter Then
            If CheckBox1.Checked = True Then
                creditnoteentry.txtpatienttype.Text = "unreg"
            Else
                creditnoteentry.txtpatienttype.Text = "reg"
            End If

            If DataGridView1.Rows.Count = 0 Then
                MsgBox("<-- Please Add Account Name --->")
                Exit Sub
            End If
            ' For the registration query, columns 0 to 2 are regid, namepatient and address1, so
            ' they map straight to the registration number, name and address boxes.
            creditnoteentry.txtpatientregno.Text = DataGridView1.CurrentRow.Cells(0).Value
            creditnoteentry.txtname.Text = DataGridView1.CurrentRow.Cells(1).Value
            creditnoteentry.txtaddress1.Text = DataGridView1.CurrentRow.Cells(2).Value
            If CheckBox1.Checked = False Then
                If creditnoteentry.lblsoftwaretype.Text = "R" Then
                    ' Only registered patients in "R" mode get the extra details; OleDb binds the
                    ' ? placeholder by position to the chosen regid.
                    cmd = New OleDbCommand("select age,mob1,sex,refby from registration where regid=?", cnt)
                    cmd.Parameters.AddWithValue("?", DataGridView1.CurrentRow.Cells(0).Value)
                    reader = cmd.ExecuteReader
                    ' Try/Finally closes the reader even if reading throws, before the reader
                    ' variable is reused for the bill-number query.
                    Try
                        Do While reader.Read
                            ' Any NULL in age, mob1, sex or refby is shown as an empty string.
                            ' This also fills the age box on testreportentrysingle's
                            ' default instance.
                            testreportentrysingle.txtage.Text = reader(0).ToString()
                            ' Age and sex are joined with a slash, e.g. age 34 and sex M give "34
                            ' / M".
                            creditnoteentry.txtageandgender.Text = reader(0).ToString() & " / " & reader(2).ToString()
                            creditnoteentry.txtmobno.Text = reader(1).ToString()
                            creditnoteentry.cmbrefby.Text = reader(3).ToString()
                        Loop
                    Finally
                        reader.Close()
                    End Try

                    ' An aggregate always returns one row. With no match that row holds NULL, which
                    ' is shown as an empty string.
                    cmd = New OleDbCommand("select max(regbillno) from registration where regid=?", cnt)
                    cmd.Parameters.AddWithValue("?", DataGridView1.CurrentRow.Cells(0).Value)
                    reader = cmd.ExecuteReader
                    ' The aggregate yields a single row, so this loop writes the bill number once.
                    Do While reader.Read
                        creditnoteentry.txtregbillno.Text = reader(0).ToString()

                    Loop
                    reader.Close()
                Else
                    ' Outside "R" mode the grid holds accountnameentry rows, whose first column is
                    ' accname. So the name comes from column 0, and column 1 (accgroup) goes into
                    ' the registration number box, overwriting the assignments made above.
                    creditnoteentry.txtpatientregno.Text = DataGridView1.CurrentRow.Cells(1).Value
                    creditnoteentry.txtname.Text = DataGridView1.CurrentRow.Cells(0).Value
                    creditnoteentry.txtaddress1.Text = DataGridView1.CurrentRow.Cells(2).Value

                End If

            End If

            ' Marks the name as filled, highlights the address box and moves the cursor there
            ' before the list closes.
            creditnoteentry.txtname.BackColor = Color.White
            creditnoteentry.txtaddress1.BackColor = Color.GreenYellow
            creditnoteentry.txtaddress1.Select()
            Me.Close()
        End If
        If e.KeyCode = Keys.F3 Then
            AddOwnedForm(registration)
            registration.Show()
            Exit Sub
        End If


        ' F4 also opens the registration form as an owned form.
        If e.KeyCode = Keys.F4 Then
            AddOwnedForm(registration)
            registration.Show()
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' Focuses the grid on load so keystrokes go straight to its KeyDown and KeyPress handlers.
    ''' </summary>
    Private Sub inventoryaccountlist_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        DataGridView1.Select()
    End Sub
    ''' <summary>
    ''' Builds an incremental search. Each character is appended to lblsearch, Backspace (code 8)
    ''' drops the last one, and the grid is reloaded from the database with the new text on every
    ''' key.
    ''' </summary>
    Private Sub DataGridView1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles DataGridView1.KeyPress
        likeproduct = 1

        ' Backspace on an empty search is ignored, so Remove is never called with index -1.
        If Asc(e.KeyChar) = 8 Then
            If lblsearch.Text <> "" Then
                lblsearch.Text = lblsearch.Text.Remove(lblsearch.Text.Count - 1, 1)
            End If

        Else
            lblsearch.Text = lblsearch.Text & e.KeyChar
        End If


        ' The registration search runs only while sign is 0; the account search below does not
        ' check it.
        If sign = 0 Then
            If DataGridView1.Rows.Count > 0 Then
                curcell = Me.DataGridView1.CurrentCell.ColumnIndex
            End If


            If creditnoteentry.lblsoftwaretype.Text = "R" Then
                ' REG matches regid by prefix: "12" becomes "12%" and finds 12, 120 and 1234. An
                ' empty search gives "%" and lists every row.
                If ComboBox1.Text = "REG" Then
                    If likeproduct = 0 Then
                        Dim ds As DataSet = New DataSet
                        Dim strSelect As String = "SELECT regid,namepatient,address1,regbillno,balanceamt from registration where regid=?"
                        Dim da As OleDb.OleDbDataAdapter = New OleDb.OleDbDataAdapter(strSelect, cnt)
                        da.SelectCommand.Parameters.AddWithValue("?", lblsearch.Text)
                        Dim ckb As OleDbCommandBuilder = New OleDb.OleDbCommandBuilder(da)
                        da.Fill(ds, "registration")
                        DataGridView1.Columns(0).Width = 100
                        DataGridView1.Columns(1).Width = 400
                        DataGridView1.Columns(2).Width = 150

                        If DataGridView1.Rows.Count > 0 Then
                            DataGridView1.CurrentCell = DataGridView1.Rows(0).Cells(0)
                        End If
                    Else
                        Dim ds As DataSet = New DataSet
                        Dim strSelect As String = "SELECT regid,namepatient,address1,regbillno,balanceamt from registration where regid like ?"
                        Dim da As OleDb.OleDbDataAdapter = New OleDb.OleDbDataAdapter(strSelect, cnt)
                        da.SelectCommand.Parameters.AddWithValue("?", lblsearch.Text & "%")
                        Dim ckb As OleDbCommandBuilder = New OleDb.OleDbCommandBuilder(da)
                        da.Fill(ds, "registration")
                        DataGridView1.DataSource = ds.Tables(0)
                        DataGridView1.Columns(0).Width = 100
                        DataGridView1.Columns(1).Width = 400
                        DataGridView1.Columns(2).Width = 150

                        ' Making the first cell of row 0 current puts the top match under the
                        ' cursor, so Enter picks it without moving.
                        If DataGridView1.Rows.Count > 0 Then
                            DataGridView1.CurrentCell = DataGridView1.Rows(0).Cells(0)
                        End If
                    End If

                End If

                ' M.REG, MOB and NAME run the same prefix search on manualregno, mob1 and
                ' namepatient. Each builds a fresh DataSet, so the grid shows only the latest
                ' result.
                If ComboBox1.Text = "M.REG" Then

                    Dim ds As DataSet = New DataSet
                    Dim strSelect As String = "SELECT regid,namepatient,address1,regbillno,balanceamt from registration where manualregno like ?"
                    Dim da As OleDb.OleDbDataAdapter = New OleDb.OleDbDataAdapter(strSelect, cnt)
                    da.SelectCommand.Parameters.AddWithValue("?", lblsearch.Text & "%")
                    Dim ckb As OleDbCommandBuilder = New OleDb.OleDbCommandBuilder(da)
                    da.Fill(ds, "registration")
                    DataGridView1.DataSource = ds.Tables(0)
                    DataGridView1.Columns(0).Width = 100
                    DataGridView1.Columns(1).Width = 400
                    DataGridView1.Columns(2).Width = 150

                    If DataGridView1.Rows.Count > 0 Then
                        DataGridView1.CurrentCell = DataGridView1.Rows(0).Cells(0)
                    End If
                End If

                If ComboBox1.Text = "MOB" Then
                    Dim ds As DataSet = New DataSet
                    Dim strSelect As String = "SELECT regid,namepatient,address1,regbillno,balanceamt from registration where mob1 like ?"
                    Dim da As OleDb.OleDbDataAdapter = New OleDb.OleDbDataAdapter(strSelect, cnt)
                    da.SelectCommand.Parameters.AddWithValue("?", lblsearch.Text & "%")
                    Dim ckb As OleDbCommandBuilder = New OleDb.OleDbCommandBuilder(da)
                    da.Fill(ds, "registration")
                    DataGridView1.DataSource = ds.Tables(0)
                    DataGridView1.Columns(0).Width = 100
                    DataGridView1.Columns(1).Width = 400
                    DataGridView1.Columns(2).Width = 150

                    If DataGridView1.Rows.Count > 0 Then
                        DataGridView1.CurrentCell = DataGridView1.Rows(0).Cells(0)
                    End If
                End If

                If ComboBox1.Text = "NAME" Then
                    Dim ds As DataSet = New DataSet
                    Dim strSelect As String = "SELECT regid,namepatient,address1,regbillno,balanceamt from registration where namepatient like ?"
                    Dim da As OleDb.OleDbDataAdapter = New OleDb.OleDbDataAdapter(strSelect, cnt)
                    da.SelectCommand.Parameters.AddWithValue("?", lblsearch.Text & "%")
                    Dim ckb As OleDbCommandBuilder = New OleDb.OleDbCommandBuilder(da)
                    da.Fill(ds, "registration")
                    DataGridView1.DataSource = ds.Tables(0)
                    DataGridView1.Columns(0).Width = 100
                    DataGridView1.Columns(1).Width = 400
                    DataGridView1.Columns(2).Width = 150

                    If DataGridView1.Rows.Count > 0 Then
                        DataGridView1.CurrentCell = DataGridView1.Rows(0).Cells(0)
                    End If
                End If

            End If

        End If

        ' Outside "R" mode the search always runs on account names, whatever ComboBox1 held, and
        ' matches anywhere in the name. For example, "ram" becomes "%ram%" and finds any accname
        ' containing it, listed alphabetically.
        If creditnoteentry.lblsoftwaretype.Text <> "R" Then
            ComboBox1.Text = "NAME"
            If ComboBox1.Text = "NAME" Then


                Dim ds As DataSet = New DataSet
                Dim strSelect As String = "SELECT accname,accgroup,idno,statename,balanceamt FROM accountnameentry where accname like ? order by accname asc"
                Dim da As OleDb.OleDbDataAdapter = New OleDb.OleDbDataAdapter(strSelect, cnt)
                da.SelectCommand.Parameters.AddWithValue("?", "%" & lblsearch.Text & "%")
                Dim ckb As OleDbCommandBuilder = New OleDb.OleDbCommandBuilder(da)
                da.Fill(ds, "accountnameentry")
                DataGridView1.DataSource = ds.Tables(0)
                ' Only two columns are sized here, with the wider one for accname since it comes
                ' first.
                DataGridView1.Columns(0).Width = 450
                DataGridView1.Columns(1).Width = 150

                If DataGridView1.Rows.Count > 0 Then
                    DataGridView1.CurrentCell = DataGridView1.Rows(0).Cells(0)
                End If
                If ComboBox1.Text = "MOB" Then


                    Dim ds1 As DataSet = New DataSet
                    Dim strSelect1 As String = "SELECT accname,accgroup,idno,statename,balanceamt FROM accountnameentry where accname like ? order by accname asc"
                    Dim da1 As OleDb.OleDbDataAdapter = New OleDb.OleDbDataAdapter(strSelect, cnt)
                    da1.SelectCommand.Parameters.AddWithValue("?", "%" & lblsearch.Text & "%")
                    Dim ckb1 As OleDbCommandBuilder = New OleDb.OleDbCommandBuilder(da1)
                    da.Fill(ds, "accountnameentry")
                    DataGridView1.DataSource = ds1.Tables(0)
                    DataGridView1.Columns(0).Width = 450
                    DataGridView1.Columns(1).Width = 150

                    If DataGridView1.Rows.Count > 0 Then
                        DataGridView1.CurrentCell = DataGridView1.Rows(0).Cells(0)
                    End If
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Repeats the CellClick highlighting so rows reached with the arrow keys are painted the same
    ''' way.
    ''' </summary>
    Private Sub DataGridView1_KeyUp(sender As Object, e As KeyEventArgs) Handles DataGridView1.KeyUp
        For cellclick As Integer = 0 To DataGridView1.Rows.Count - 1
            If DataGridView1.Rows(cellclick).Cells(0).Selected = True Or DataGridView1.Rows(cellclick).Cells(1).Selected = True Or DataGridView1.Rows(cellclick).Cells(2).Selected = True Then
                DataGridView1.Rows(cellclick).DefaultCellStyle.BackColor = Color.Gray
                DataGridView1.Rows(cellclick).DefaultCellStyle.ForeColor = Color.White

            Else
                DataGridView1.Rows(cellclick).DefaultCellStyle.BackColor = Color.White
                DataGridView1.Rows(cellclick).DefaultCellStyle.ForeColor = Color.Black
            End If
        Next
    End Sub

    ''' <summary>
    ''' Ticked means an unregistered patient searched by name; unticked returns to
    ''' registration-number search. Focus goes back to the grid so typing continues the search.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked = True Then
            ComboBox1.Text = "NAME"
            DataGridView1.Select()
        Else
            ComboBox1.Text = "REG"
            DataGridView1.Select()
        End If
    End Sub

    ''' <summary>
    ''' Enter in the combo box returns focus to the grid, so the next characters typed feed the
    ''' search.
    ''' </summary>
    Private Sub ComboBox1_KeyDown(sender As Object, e As KeyEventArgs) Handles ComboBox1.KeyDown
        If e.KeyCode = Keys.Enter Then
            DataGridView1.Select()
        End If
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged

    End Sub
End Class
