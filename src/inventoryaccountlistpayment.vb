' Serves as a pick list: the grid shows registration rows filtered as the user types, and pressing
' Enter passes the chosen row back to whichever entry form opened the list, as named by
' Label2.Text. Each typed character updates the search text in lblsearch. When suggest.sign is 0,
' the registration table is queried again by the field chosen in ComboBox1 and the grid is rebound
' to the result. Enter copies the current row into the caller form, and in most modes also reads
' address, mobile and balance from accountnameentry by name, then re-enables the caller and
' closes. Escape hands focus back to the callers, F3 and F5 open account forms, and CellClick and
' KeyUp repaint the selected row.
Imports System.Data.OleDb
Public Class inventoryaccountlistpayment
    ''' <summary>
    ''' Set to 1 on every keypress, so the prefix LIKE query is the branch that runs in the REG
    ''' search.
    ''' </summary>
    Dim likeproduct As Decimal
    ''' <summary>
    ''' Column index of the current cell, taken before each search requery.
    ''' </summary>
    Private curcell As Integer
    Dim counter As Integer
    Dim CompanyName As String
    Dim groupname As String
    ''' <summary>
    ''' Walks every row so that an earlier highlight is cleared. Any row with a selected cell in its
    ''' first three columns turns gray with white text, and all other rows go back to white with
    ''' black text. For example, clicking row 2, column 1 greys row 2 and resets every other row.
    ''' </summary>
    Private Sub DataGridView1_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        Dim row As Integer = 0
        For row = 0 To DataGridView1.Rows.Count - 1
            If DataGridView1.Rows(row).Cells(0).Selected Or DataGridView1.Rows(row).Cells(1).Selected Or DataGridView1.Rows(row).Cells(2).Selected Then
                DataGridView1.Rows(row).DefaultCellStyle.BackColor = Color.Gray
                DataGridView1.Rows(row).DefaultCellStyle.ForeColor = Color.White
            Else
                DataGridView1.Rows(row).DefaultCellStyle.BackColor = Color.White
                DataGridView1.Rows(row).DefaultCellStyle.ForeColor = Color.Black
            End If
        Next
    End Sub
    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
    End Sub

    ''' <summary>
    ''' Handles every key action of the list: Escape returns to the caller, Enter picks the row, F3
    ''' opens a new account form and F5 opens the current account for editing.
    ''' </summary>
    Private Sub DataGridView1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1.KeyDown
        ' Re-enables three entry forms whatever the mode, then closes. Me.Close does not leave
        ' this handler, so execution goes on into the later Escape block, which re-enables and
        ' focuses the caller named by Label2.
        If e.KeyCode = Keys.Escape Then

            saleentrywho.Enabled = True
            purchaseentryestimate.Enabled = True
            purchaseentry.Enabled = True

            Me.Close()

        End If
        If e.KeyCode = Keys.Enter Then
            ' With no rows there is no CurrentRow to read, so the handler warns and stops before
            ' any caller form is touched.
            If DataGridView1.Rows.Count = 0 Then
                MsgBox("<-- Please Add Account Name --->")
                Exit Sub
            End If
            ' Label2.Text holds the mode set by the opening form, and each branch writes only into
            ' that form's controls.
            If Label2.Text = "SALE" Then
                saleentry.txtname.Text = DataGridView1.CurrentRow.Cells(0).Value

                saleentry.Enabled = True
                Try
                    ' Fields are blanked to a single space before the lookup. If no
                    ' accountnameentry row matches the name, they show cleared values instead of
                    ' the previous party's details.
                    saleentry.txtmobno.Text = " "
                    saleentry.txtaddress1.Text = " "
                    saleentry.txtmobno.Text = " "
                    cmd = New OleDbCommand("select * from accountnameentry where accname=?", cnt)
                    cmd.Parameters.AddWithValue("?", saleentry.txtname.Text)
                    ' If several accounts share the name, each row read overwrites the fields, so
                    ' the last row returned wins.
                    reader = cmd.ExecuteReader

                    Do While reader.Read
                        saleentry.txtaddress1.Text = reader(3)
                        ' Uses ordinal columns: 3 is the address and 7 the mobile number, matching
                        ' the F5 mapping further down.
                        saleentry.txtmobno.Text = reader(7)
                    Loop
                    reader.Close()

                Catch ex As Exception
                    ' The error is only shown; the method still goes on to focus the caller and
                    ' close this list.
                    MsgBox(ex.Message)
                End Try
                saleentry.txtname.BackColor = Color.White
                ' Marks the address box and puts focus there so that entry continues on the next
                ' field.
                saleentry.txtaddress1.BackColor = Color.GreenYellow
                saleentry.txtaddress1.Select()
                Me.Close()
            ElseIf Label2.Text = "SALEWHO" Then
                saleentrywho.txtname.Text = DataGridView1.CurrentRow.Cells(0).Value
                ' Column 3 of the row is compared with accountwork.Labelstate.Text. A match sets
                ' the invoice format to "gstinv", and any other value sets "igstinv".
                If DataGridView1.CurrentRow.Cells(3).Value = accountwork.Labelstate.Text Then
                    saleentrywho.cmbinvformat.Text = "gstinv"
                Else
                    saleentrywho.cmbinvformat.Text = "igstinv"
                End If

                saleentrywho.Enabled = True
                Try
                    saleentrywho.txtmobno.Text = " "
                    saleentrywho.txtaddress1.Text = " "
                    saleentrywho.txtmobno.Text = " "
                    cmd = New OleDbCommand("select * from accountnameentry where accname=?", cnt)
                    cmd.Parameters.AddWithValue("?", saleentrywho.txtname.Text)
                    reader = cmd.ExecuteReader

                    Do While reader.Read
                        saleentrywho.txtaddress1.Text = reader(3)
                        saleentrywho.txtmobno.Text = reader(7)
                        ' Column 20 is shown with a "Balance:" prefix. The SALE branch above does
                        ' not fill this field.
                        saleentrywho.txtpartybalance.Text = "Balance:" & reader(20)

                    Loop
                    reader.Close()

                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
                saleentrywho.txtname.BackColor = Color.White
                saleentrywho.txtaddress1.BackColor = Color.GreenYellow
                saleentrywho.txtaddress1.Select()
                Me.Close()

            ElseIf Label2.Text = "PUR" Then
                ' Same lookup pattern as SALE, but without recoloring the name and address boxes.
                purchaseentry.txtname.Text = DataGridView1.CurrentRow.Cells(0).Value

                purchaseentry.Enabled = True
                Try
                    purchaseentry.txtmobno.Text = " "
                    purchaseentry.txtaddress1.Text = " "
                    purchaseentry.txtmobno.Text = " "
                    cmd = New OleDbCommand("select * from accountnameentry where accname=?", cnt)
                    cmd.Parameters.AddWithValue("?", purchaseentry.txtname.Text)
                    reader = cmd.ExecuteReader

                    Do While reader.Read
                        purchaseentry.txtaddress1.Text = reader(3)
                        purchaseentry.txtmobno.Text = reader(7)
                        purchaseentry.txtpartybalance.Text = "Balance:" & reader(20)

                    Loop
                    reader.Close()

                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
                purchaseentry.txtaddress1.Select()
                purchaseentry.Enabled = True

                Me.Close()
            ElseIf Label2.Text = "PURORDER" Then
                ' Same pattern for the purchase order form.
                purchaseentryorder.txtname.Text = DataGridView1.CurrentRow.Cells(0).Value

                purchaseentryorder.Enabled = True
                Try
                    purchaseentryorder.txtmobno.Text = " "
                    purchaseentryorder.txtaddress1.Text = " "
                    purchaseentryorder.txtmobno.Text = " "
                    cmd = New OleDbCommand("select * from accountnameentry where accname=?", cnt)
                    cmd.Parameters.AddWithValue("?", purchaseentryorder.txtname.Text)
                    reader = cmd.ExecuteReader

                    Do While reader.Read
                        purchaseentryorder.txtaddress1.Text = reader(3)
                        purchaseentryorder.txtmobno.Text = reader(7)
                        purchaseentryorder.txtpartybalance.Text = "Balance:" & reader(20)

                    Loop
                    reader.Close()

                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
                purchaseentryorder.txtaddress1.Select()
                purchaseentryorder.Enabled = True

                Me.Close()

            ElseIf Label2.Text = "PUR-EST" Then
                ' Same pattern for the purchase estimate form.
                purchaseentryestimate.txtname.Text = DataGridView1.CurrentRow.Cells(0).Value

                purchaseentryestimate.Enabled = True
                Try
                    purchaseentryestimate.txtmobno.Text = " "
                    purchaseentryestimate.txtaddress1.Text = " "
                    purchaseentryestimate.txtmobno.Text = " "
                    cmd = New OleDbCommand("select * from accountnameentry where accname=?", cnt)
                    cmd.Parameters.AddWithValue("?", purchaseentryestimate.txtname.Text)
                    reader = cmd.ExecuteReader

                    Do While reader.Read
                        purchaseentryestimate.txtaddress1.Text = reader(3)
                        purchaseentryestimate.txtmobno.Text = reader(7)
                        purchaseentryestimate.txtpartybalance.Text = "Balance:" & reader(20)

                    Loop
                    reader.Close()

                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
                purchaseentryestimate.txtaddress1.Select()
                purchaseentryestimate.Enabled = True

                Me.Close()


            ElseIf Label2.Text = "DEBIT" Then
                ' Same pattern for the debit note form.
                debitnoteentry.txtname.Text = DataGridView1.CurrentRow.Cells(0).Value

                debitnoteentry.Enabled = True
                Try
                    debitnoteentry.txtmobno.Text = " "
                    debitnoteentry.txtaddress1.Text = " "
                    debitnoteentry.txtmobno.Text = " "
                    cmd = New OleDbCommand("select * from accountnameentry where accname=?", cnt)
                    cmd.Parameters.AddWithValue("?", debitnoteentry.txtname.Text)
                    reader = cmd.ExecuteReader

                    Do While reader.Read
                        debitnoteentry.txtaddress1.Text = reader(3)
                        debitnoteentry.txtmobno.Text = reader(7)
                        debitnoteentry.txtpartybalance.Text = "Balance:" & reader(20)

                    Loop
                    reader.Close()

                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
                debitnoteentry.txtaddress1.Select()
                debitnoteentry.Enabled = True

                Me.Close()

            ElseIf Label2.Text = "PAYMENT" Then

                ' txtactiveacs.Text is compared with a number by VB's implicit conversion and
                ' picks which of three account slots to fill. With "2", cmbaccount2 gets cell 0
                ' and txtbalance2 gets cell 4. With "3", only the account name is set. With any
                ' other value, no slot changes.
                If paymentreceipt.txtactiveacs.Text = 1 Then
                    paymentreceipt.cmbaccount1.Text = DataGridView1.CurrentRow.Cells(1).Value
                    paymentreceipt.txtbalance1.Text = DataGridView1.CurrentRow.Cells(4).Value
                ElseIf paymentreceipt.txtactiveacs.Text = 2 Then
                    paymentreceipt.cmbaccount2.Text = DataGridView1.CurrentRow.Cells(0).Value
                    paymentreceipt.txtbalance2.Text = DataGridView1.CurrentRow.Cells(4).Value
                ElseIf paymentreceipt.txtactiveacs.Text = 3 Then
                    paymentreceipt.cmbaccount3.Text = DataGridView1.CurrentRow.Cells(0).Value
                End If
                ' Set whatever slot is chosen. Cells 3 and 4 are regbillno and balanceamt in the
                ' search query's column order.
                paymentreceipt.txtregbillno.Text = DataGridView1.CurrentRow.Cells(3).Value
                paymentreceipt.Enabled = True

                Me.Close()
            End If
        End If
        ' Runs after the first Escape block. For SALE, PUR, PAYMENT and DEBIT it re-enables the
        ' caller and puts focus back on its name or account field.
        If e.KeyCode = Keys.Escape Then
            If Label2.Text = "SALE" Then
                saleentry.Enabled = True
                saleentry.txtname.Select()
                Me.Close()
            End If
            If Label2.Text = "PUR" Then
                purchaseentry.Enabled = True
                purchaseentry.txtname.Select()
                Me.Close()

            End If
            If Label2.Text = "PAYMENT" Then
                paymentreceipt.Enabled = True
                paymentreceipt.cmbaccount1.Select()
                Me.Close()
            End If
            If Label2.Text = "DEBIT" Then
                debitnoteentry.Enabled = True
                debitnoteentry.txtname.Select()

                Me.Close()
            End If
        End If
        If e.KeyCode = Keys.F3 Then
            ' Making the account form owned by this list keeps it on top of the list while both
            ' are open.
            Me.AddOwnedForm(accountnameentrysale)
            accountnameentrysale.Show()
        End If
        If e.KeyCode = Keys.F5 Then
            ' Opens the ledger form with Button2 and Button3 shown and Button1 hidden, then fills
            ' it from the current row's account.
            Me.AddOwnedForm(ladzerentery)
            ladzerentery.Show()
            ladzerentery.Button2.Show()
            ladzerentery.Button3.Show()
            ladzerentery.Button1.Hide()
            Try
                cmd = New OleDbCommand("select * from accountnameentry where accname=?", cnt)
                ' Convert.ToString turns a DBNull or Nothing cell into an empty string instead of
                ' failing inside AddWithValue.
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1.CurrentRow.Cells(0).Value))
                reader = cmd.ExecuteReader

                Do While reader.Read

                    ' Reader ordinals 0 to 18 map in column order onto the form's fields, from
                    ' TextBox5 through txtdlno.
                    ladzerentery.TextBox5.Text = reader(0)
                    ladzerentery.cmbgroup.Text = reader(1)
                    ladzerentery.txtname.Text = reader(2)
                    ladzerentery.txtaddress1.Text = reader(3)
                    ladzerentery.txtaddress2.Text = reader(4)
                    ladzerentery.cmbcity.Text = reader(5)
                    ladzerentery.txtpicode.Text = reader(6)
                    ladzerentery.txtmob1.Text = reader(7)
                    ladzerentery.txtmoB2.Text = reader(8)
                    ladzerentery.txtemail.Text = reader(9)
                    ladzerentery.txtpanno.Text = reader(10)
                    ladzerentery.txtaadharno.Text = reader(11)
                    ladzerentery.txtregno.Text = reader(12)
                    ladzerentery.txtdropp.Text = reader(13)
                    ladzerentery.txtcropp.Text = reader(14)
                    ladzerentery.txtcreditlimit.Text = reader(15)
                    ladzerentery.cmbstate.Text = reader(16)
                    ladzerentery.cmbperson.Text = reader(17)
                    ladzerentery.txtdlno.Text = reader(18)

                Loop
                reader.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

        End If

    End Sub

    ''' <summary>
    ''' Focusing the grid on load sends keystrokes straight to the KeyPress search.
    ''' </summary>
    Private Sub inventoryaccountlist_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.DataGridView1.Select()
    End Sub
    Private Sub DataGridView1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DataGridView1.KeyPress
        ' Reset on each key, so the branch choice in the REG search is made fresh for every
        ' keystroke.
        likeproduct = 1

        ' Control characters other than Backspace are not added to the search text.
        If Char.IsControl(e.KeyChar) AndAlso Asc(e.KeyChar) <> 8 Then
            ' Do nothing
            Exit Sub
        ElseIf Asc(e.KeyChar) = 8 Then
            ' Backspace on an empty search is ignored, so Remove is never called with index -1.
            ' For example, "AB" becomes "A", and then typing C gives "AC".
            If Not lblsearch.Text = "" Then
                lblsearch.Text = lblsearch.Text.Remove(lblsearch.Text.Count - 1, 1)
            End If
        Else
            ' Printable characters are appended, so the search grows one key at a time.
            lblsearch.Text = lblsearch.Text & e.KeyChar

        End If

        ' When suggest.sign is not 0 the grid is left unchanged, although lblsearch has still been
        ' updated above.
        If suggest.sign = 0 Then


            ' CurrentCell is Nothing on an empty grid, so the column index is read only when rows
            ' exist.
            If DataGridView1.Rows.Count > 0 Then
                curcell = DataGridView1.CurrentCell.ColumnIndex
            End If

            ' ComboBox1 picks the searched field: REG searches regid, BILL_NO regbillno, NAME
            ' namepatient, and MOB mob1.
            If ComboBox1.Text = "REG" Then
                If likeproduct = 0 Then
                    Dim ds As DataSet = New DataSet
                    Dim str As String = "SELECT regid,namepatient,address1,regbillno,balanceamt from registration where regid=" & lblsearch.Text & ""
                    Dim da As OleDbDataAdapter = New OleDbDataAdapter(str, cnt)
                    Dim cbd As OleDbCommandBuilder = New OleDbCommandBuilder(da)
                    da.Fill(ds, "registration")
                    DataGridView1.Columns(0).Width = 100
                    DataGridView1.Columns(1).Width = 100
                    DataGridView1.Columns(2).Width = 150
                    If DataGridView1.Rows.Count > 0 Then
                        DataGridView1.CurrentCell = DataGridView1.Rows(0).Cells(0)
                    End If
                Else
                    Dim ds As DataSet = New DataSet
                    Dim str As String = "SELECT regid,namepatient,address1,regbillno,balanceamt from registration where regid like ?"
                    Dim da As OleDbDataAdapter = New OleDbDataAdapter(str, cnt)
                    ' A trailing % makes this a prefix match. For example, typing "12" matches
                    ' regid 12, 123 and 1200.
                    da.SelectCommand.Parameters.AddWithValue("?", lblsearch.Text & "%")
                    Dim cbd As OleDbCommandBuilder = New OleDbCommandBuilder(da)
                    da.Fill(ds, "registration")
                    ' Rebinding replaces the grid's rows with the new result, so the column widths
                    ' are set again after each bind.
                    DataGridView1.DataSource = ds.Tables(0)
                    DataGridView1.Columns(0).Width = 100
                    DataGridView1.Columns(1).Width = 400
                    DataGridView1.Columns(2).Width = 150
                    ' The current cell moves to the first result so that Enter picks the top
                    ' match.
                    If DataGridView1.Rows.Count > 0 Then
                        DataGridView1.CurrentCell = DataGridView1.Rows(0).Cells(0)
                    End If
                End If
            End If

            If ComboBox1.Text = "BILL_NO" Then
                Dim ds As DataSet = New DataSet
                ' Same prefix search on the bill number column.
                Dim str As String = "SELECT regid,namepatient,address1,regbillno,balanceamt from registration where regbillno like ?"
                Dim da As OleDbDataAdapter = New OleDbDataAdapter(str, cnt)
                da.SelectCommand.Parameters.AddWithValue("?", lblsearch.Text & "%")
                Dim cbd As OleDbCommandBuilder = New OleDbCommandBuilder(da)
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
                ' Prefix search on the patient name. The LIKE match is done by the database.
                Dim str As String = "SELECT regid,namepatient,address1,regbillno,balanceamt from registration where namepatient like ?"
                Dim da As OleDbDataAdapter = New OleDbDataAdapter(str, cnt)
                da.SelectCommand.Parameters.AddWithValue("?", lblsearch.Text & "%")
                Dim cbd As OleDbCommandBuilder = New OleDbCommandBuilder(da)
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
                ' Filters on mob1 even though that column is not among those the grid shows.
                Dim str As String = "SELECT regid,namepatient,address1,regbillno,balanceamt from registration where mob1 like ?"
                Dim da As OleDbDataAdapter = New OleDbDataAdapter(str, cnt)
                da.SelectCommand.Parameters.AddWithValue("?", lblsearch.Text & "%")
                Dim cbd As OleDbCommandBuilder = New OleDbCommandBuilder(da)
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
    End Sub
    ''' <summary>
    ''' Repeats the CellClick repaint after each key is released, so the highlight follows arrow-key
    ''' movement.
    ''' </summary>
    Private Sub DataGridView1_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1.KeyUp
        Dim row As Integer = 0
        For row = 0 To DataGridView1.Rows.Count - 1
            If DataGridView1.Rows(row).Cells(0).Selected Or DataGridView1.Rows(row).Cells(1).Selected Or DataGridView1.Rows(row).Cells(2).Selected Then
                DataGridView1.Rows(row).DefaultCellStyle.BackColor = Color.Gray
                DataGridView1.Rows(row).DefaultCellStyle.ForeColor = Color.White
            Else
                DataGridView1.Rows(row).DefaultCellStyle.BackColor = Color.White
                DataGridView1.Rows(row).DefaultCellStyle.ForeColor = Color.Black
            End If
        Next
    End Sub

End Class
