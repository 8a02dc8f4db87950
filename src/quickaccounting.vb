' Keeps a ledger for one account at a time. The user picks an account from a searchable grid, sees
' its opening amount, its posted receipts and gives, and a due total. The form can record a new
' receipt or voucher, or replace one already posted. Selecting an account by click or key-up
' always runs accountdetails before incomeexpdetails, because the due total reads lbloppamt and
' lblgroupname, which accountdetails fills. The labels lblnewupdate, lblentrytype and lblentryno
' hold the form's mode: Button1 and Button2 set the entry type, F4 on the ledger grid switches to
' UPDATE, and Button3 saves according to that state. Database work shares one command, reader and
' connection, so each reader is closed before the next command runs.
Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports System.Runtime.InteropServices
Public Class quickaccounting
    ''' <summary>
    ''' Next bill number, computed in Button3 as max(billno)+1, or 1 when incomeexp has no bills.
    ''' Both rows of a new entry share it.
    ''' </summary>
    Dim entryno As Decimal
    ''' <summary>
    ''' Absolute due total that Button4 writes into each report row.
    ''' </summary>
    Dim balanceamtprint As Decimal
    ''' <summary>
    ''' Set per ledger row in Button4 from incomeexp, then emptied after each report row is inserted
    ''' so a value never carries into the next row.
    ''' </summary>
    Dim chno, bankname As String


    ''' <summary>
    ''' Appends each value as a positional "?" parameter to the current cmd. OleDb binds by
    ''' position, so arguments must follow the placeholder order, and this must be called after cmd
    ''' is replaced by the new command.
    ''' </summary>
    Private Sub addparams(ByVal ParamArray values() As Object)
        For Each value As Object In values
            cmd.Parameters.AddWithValue("?", value)
        Next
    End Sub

    ''' <summary>
    ''' Arms a Receipt entry. It refuses when no account is loaded. In UPDATE mode it only asks for
    ''' a restart, since nothing in this class sets lblnewupdate back to NEW.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If lblname.Text = "" Then
            MsgBox(" Please Seelct Account Name ")
            DataGridView1accname.Select()
        Else
            If lblnewupdate.Text = "NEW" Then
            Else
                MsgBox("Sorry Please Restart Quick Account >")
                Exit Sub

            End If
            txtamount.Text = ""
            txtnotes.Text = ""
            txtamount.Select()
            ' Button3 reads lblentrytype to choose the receipt branch; Label16 only shows the word
            ' to the user.
            lblentrytype.Text = "Receipt"
            Label16.Text = "Receipt"
        End If

    End Sub

    Private Sub txtamount_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtamount.KeyDown
        ' Enter moves from amount to notes, and Enter in notes moves to Button3, giving a keyboard
        ' path of amount, notes, save.
        If e.KeyCode = Keys.Enter Then
            txtnotes.Select()
        ElseIf e.KeyCode = Keys.Up Then

        End If


    End Sub

    ''' <summary>
    ''' Allows digits (codes 48 to 57), backspace (8) and period (46); any other key is swallowed by
    ''' setting Handled.
    ''' </summary>
    Private Sub txtamount_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtamount.KeyPress
        If (Asc(e.KeyChar) > 47 And Asc(e.KeyChar) < 58) Then

        ElseIf (Asc(e.KeyChar) <> 8 And Asc(e.KeyChar) <> 46) Then
            e.Handled = True
        End If

        ' Blocks a second period, so "12.5" can be typed but "12.5." cannot.
        If (Asc(e.KeyChar) = Asc(".")) And txtamount.Text.Contains(".") Then

            e.Handled = True
        End If

    End Sub

    Private Sub txtamount_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtamount.TextChanged

    End Sub

    Private Sub txtnotes_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtnotes.KeyDown
        ' Puts focus on the save button so a further Enter saves the entry.
        If e.KeyCode = Keys.Enter Then
            Button3.Select()
        ElseIf e.KeyCode = Keys.Up Then

        End If


    End Sub

    Private Sub txtnotes_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtnotes.TextChanged

    End Sub

    ''' <summary>
    ''' Saves the entry. Validation rejects no account, and an amount that is empty, a single space
    ''' or exactly "0"; other zero forms such as "0.00" pass.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If lblname.Text = "" Then
            MsgBox(" Please Seelct Account Name ")
            DataGridView1accname.Select()
        ElseIf (txtamount.Text = "" Or txtamount.Text = " " Or txtamount.Text = "0") Then
            MsgBox(" Please Enter Rs. AMount ")
            txtamount.Select()
            Exit Sub

        Else

            ' The aggregate yields one row, which is NULL on an empty table, hence entryno 1. With
            ' bills 1 to 41 stored, entryno becomes 42. It is read in UPDATE mode too, where the
            ' loaded bill number is used instead.
            cmd = New OleDbCommand("select max(billno)+1 from incomeexp", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader(0)) Then
                    entryno = 1
                Else
                    entryno = reader(0)
                End If
            End While
            reader.Close()

            ' NEW mode writes two rows with the same bill number: a party row (ascno 1) naming
            ' lblname, and a row (ascno 2) for the mode-of-payment account on the opposite Dr/Cr
            ' side. The ledger grid loads only ascno 1 rows.
            If lblnewupdate.Text = "NEW" Then
                If lblentrytype.Text = "Receipt" Then
                    ' The insert has no column list, so the 15 values must follow the table's own
                    ' column order. A receipt puts the amount fifth and 0 sixth; the grid row
                    ' added below places it in the receipt column filled from incomeamt.
                    cmd = New OleDbCommand("insert into incomeexp values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)", cnt)
                    addparams(entryno, DATETIMEPIKERreg.Text, lblname.Text, txtnotes.Text, Val(txtamount.Text), 0, "RECEIPT", cmbmodeofpay.Text, "0", DATETIMEPIKERreg.Text, "0", CStr(entryno), "RECEIPT", 1, "Cr")
                    cmd.ExecuteNonQuery()
                    cmd = New OleDbCommand("insert into incomeexp values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)", cnt)
                    addparams(entryno, DATETIMEPIKERreg.Text, cmbmodeofpay.Text, txtnotes.Text, Val(txtamount.Text), 0, "RECEIPT", cmbmodeofpay.Text, "0", DATETIMEPIKERreg.Text, "0", CStr(entryno), "RECEIPT", 2, "Dr")
                    cmd.ExecuteNonQuery()
                    ' The row is added directly rather than reloaded. Its columns are date, notes,
                    ' type, give, receipt, 0 and bill number, matching the layout incomeexpdetails
                    ' loads.
                    DataGridView1.Rows.Add(DATETIMEPIKERreg.Text, txtnotes.Text, "Receipt", 0, txtamount.Text, 0, entryno)
                End If

                ' Voucher mirrors the receipt with the amount in the sixth slot and Dr/Cr swapped.
                ' Its second row stores "CASH-IN-HAND" as the seventh value, where a receipt
                ' repeats "RECEIPT".
                If lblentrytype.Text = "Voucher" Then
                    cmd = New OleDbCommand("insert into incomeexp values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)", cnt)
                    addparams(entryno, DATETIMEPIKERreg.Text, lblname.Text, txtnotes.Text, 0, Val(txtamount.Text), "VOUCHER", cmbmodeofpay.Text, "0", DATETIMEPIKERreg.Text, "0", CStr(entryno), "VOUCHER", 1, "Dr")
                    cmd.ExecuteNonQuery()
                    cmd = New OleDbCommand("insert into incomeexp values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)", cnt)
                    addparams(entryno, DATETIMEPIKERreg.Text, cmbmodeofpay.Text, txtnotes.Text, 0, Val(txtamount.Text), "CASH-IN-HAND", cmbmodeofpay.Text, "0", DATETIMEPIKERreg.Text, "0", CStr(entryno), "VOUCHER", 2, "Cr")
                    cmd.ExecuteNonQuery()
                    ' The amount goes in the give column (index 3) and the row is labelled "Give".
                    DataGridView1.Rows.Add(DATETIMEPIKERreg.Text, txtnotes.Text, "Give", txtamount.Text, 0, 0, entryno)
                End If
                ' Clears the inputs but keeps lblentrytype, so several entries of the same type
                ' can be typed without pressing Button1 or Button2 again.
                txtamount.Text = ""
                txtnotes.Text = ""
                txtamount.Select()
            Else
                ' UPDATE mode replaces the bill loaded by F4. It deletes every row with that bill
                ' number, then reinserts both rows under the same number, so the bill number stays
                ' the same. It accepts both casings because lblentrytype comes either from the
                ' buttons ("Receipt") or from the stored entrytype ("RECEIPT").
                If lblnewupdate.Text = "UPDATE" Then
                    If lblentrytype.Text = "Receipt" Or lblentrytype.Text = "RECEIPT" Then
                        ' The delete matches bill number only, so both halves of the pair are
                        ' removed before they are recreated.
                        cmd = New OleDbCommand("delete from incomeexp where billno=" & Val(lblentryno.Text) & "", cnt)
                        cmd.ExecuteNonQuery()


                        cmd = New OleDbCommand("insert into incomeexp values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)", cnt)
                        addparams(Val(lblentryno.Text), DATETIMEPIKERreg.Text, lblname.Text, txtnotes.Text, Val(txtamount.Text), 0, "RECEIPT", cmbmodeofpay.Text, "0", DATETIMEPIKERreg.Text, "0", CStr(Val(lblentryno.Text)), "RECEIPT", 1, "Cr")
                        cmd.ExecuteNonQuery()

                        cmd = New OleDbCommand("insert into incomeexp values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)", cnt)
                        addparams(Val(lblentryno.Text), DATETIMEPIKERreg.Text, cmbmodeofpay.Text, txtnotes.Text, Val(txtamount.Text), 0, "RECEIPT", cmbmodeofpay.Text, "0", DATETIMEPIKERreg.Text, "0", CStr(Val(lblentryno.Text)), "RECEIPT", 2, "Dr")
                        cmd.ExecuteNonQuery()
                        DataGridView1.Rows.Add(DATETIMEPIKERreg.Text, txtnotes.Text, "Receipt", 0, txtamount.Text, 0, Val(lblentryno.Text))

                    End If

                    ' Voucher replacement follows the same delete-then-insert-two-rows order as
                    ' the receipt branch above.
                    If lblentrytype.Text = "Voucher" Or lblentrytype.Text = "VOUCHER" Then
                        cmd = New OleDbCommand("delete from incomeexp where billno=" & Val(lblentryno.Text) & "", cnt)
                        cmd.ExecuteNonQuery()

                        cmd = New OleDbCommand("insert into incomeexp values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)", cnt)
                        addparams(Val(lblentryno.Text), DATETIMEPIKERreg.Text, lblname.Text, txtnotes.Text, 0, Val(txtamount.Text), "VOUCHER", cmbmodeofpay.Text, "0", DATETIMEPIKERreg.Text, "0", CStr(Val(lblentryno.Text)), "VOUCHER", 1, "Dr")
                        cmd.ExecuteNonQuery()

                        cmd = New OleDbCommand("insert into incomeexp values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)", cnt)
                        addparams(Val(lblentryno.Text), DATETIMEPIKERreg.Text, cmbmodeofpay.Text, txtnotes.Text, 0, Val(txtamount.Text), "CASH-IN-HAND", cmbmodeofpay.Text, "0", DATETIMEPIKERreg.Text, "0", CStr(Val(lblentryno.Text)), "VOUCHER", 2, "Cr")
                        cmd.ExecuteNonQuery()
                        DataGridView1.Rows.Add(DATETIMEPIKERreg.Text, txtnotes.Text, "Give", txtamount.Text, 0, 0, Val(lblentryno.Text))
                    End If

                Else
                    ' Any other mode value stops without writing anything.
                    MsgBox("Sorry Please Restart Quick Account >")
                    Exit Sub
                End If
                ' The form stays in UPDATE mode with lblentryno unchanged, so another save
                ' replaces the same bill again.
                txtamount.Text = ""
                txtnotes.Text = ""
                txtamount.Select()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Fills the account grid with every account name and mobile number, then fills the
    ''' mode-of-payment list with BANK accounts followed by CASH-IN-HAND accounts. These are the
    ''' same two queries F5 reruns in cmbmodeofpay_KeyDown.
    ''' </summary>
    Private Sub quickaccounting_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        cmd = New OleDbCommand("select distinct accname,mob1 from accountnameentry order by accname asc", cnt)
        reader = cmd.ExecuteReader()

        While reader.Read
            DataGridView1accname.Rows.Add(reader(0), reader(1))

        End While
        reader.Close()

        cmd = New OleDbCommand("select distinct accname from accountnameentry where accgroup='BANK'", cnt)
        reader = cmd.ExecuteReader()

        While reader.Read
            cmbmodeofpay.Items.Add(reader(0))

        End While
        reader.Close()

        cmd = New OleDbCommand("select distinct accname from accountnameentry where accgroup='CASH-IN-HAND'", cnt)
        reader = cmd.ExecuteReader()

        While reader.Read
            cmbmodeofpay.Items.Add(reader(0))

        End While
        reader.Close()

        ' With focus on the account grid, arrow keys move the selection, and each key release
        ' reloads that account's details.
        DataGridView1accname.Select()
    End Sub

    Private Sub TextBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox1.KeyDown
        ' Up returns to the account grid. F3 opens ladzerentery as an owned form, which stays
        ' above this one, with two of its buttons hidden and the group preset to "PARTY-SUNDRY
        ' DEB".
        If e.KeyCode = Keys.Up Then
            DataGridView1accname.Select()
        End If
        If e.KeyCode = Keys.F3 Then
            Me.AddOwnedForm(ladzerentery)
            ladzerentery.Show()
            ladzerentery.Button2.Hide()
            ladzerentery.Button3.Hide()
            ladzerentery.cmbgroup.Text = "PARTY-SUNDRY DEB"
        End If

    End Sub

    ''' <summary>
    ''' The filter runs in TextChanged, after the typed key has reached Text, so it uses the text
    ''' including this keystroke.
    ''' </summary>
    Private Sub TextBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1.KeyPress

    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        ' Each edit clears the grid and reruns the search with the text anywhere in the name:
        ' "ram" becomes "%ram%". Empty text gives "%%", which matches every non-null name.
        DataGridView1accname.Rows.Clear()
        cmd = New OleDbCommand("select distinct accname,mob1 from accountnameentry where accname like ? order by accname asc", cnt)
        addparams("%" & TextBox1.Text & "%")
        reader = cmd.ExecuteReader()

        While reader.Read
            DataGridView1accname.Rows.Add(reader(0), reader(1))

        End While
        reader.Close()

    End Sub

    Private Sub TextBox2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox2.KeyDown
        If e.KeyCode = Keys.Up Then
            DataGridView1accname.Select()
        End If

    End Sub

    Private Sub TextBox2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox2.KeyPress

    End Sub

    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged
        ' Same search as TextBox1, but against the mobile number.
        DataGridView1accname.Rows.Clear()
        cmd = New OleDbCommand("select distinct accname,mob1 from accountnameentry where mob1 like ? order by accname asc", cnt)
        addparams("%" & TextBox2.Text & "%")
        reader = cmd.ExecuteReader()

        While reader.Read
            DataGridView1accname.Rows.Add(reader(0), reader(1))

        End While
        reader.Close()

    End Sub

    ''' <summary>
    ''' Both the click and the content-click handlers reload, account first, because the totals
    ''' depend on the labels accountdetails sets.
    ''' </summary>
    Private Sub DataGridView1accname_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1accname.CellClick
        accountdetails()
        incomeexpdetails()

    End Sub

    Private Sub DataGridView1accname_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1accname.CellContentClick
        accountdetails()
        incomeexpdetails()

    End Sub

    Sub accountdetails()
        ' Labels are reset first, so a name with no matching account leaves blanks and zeros.
        DataGridView1.Rows.Clear()

        lblname.Text = ""
        lblmobileno.Text = ""
        lbladdress.Text = ""
        lblxcity.Text = ""
        lbltotalgive.Text = "0"
        lbltotalrec.Text = "0"
        lblduestotal.Text = "0"
        lblgroupname.Text = "."


        cmd = New OleDbCommand("select accname,mob1,add1,city,oppdr,oppcr,accgroup from accountnameentry where accname=? ", cnt)
        ' Appending "" turns a null cell into an empty string, so the query receives text rather
        ' than Nothing.
        addparams(DataGridView1accname.CurrentRow.Cells.Item(0).Value & "")
        reader = cmd.ExecuteReader()
        While reader.Read
            lblname.Text = reader(0)
            lblmobileno.Text = reader(1)
            lbladdress.Text = reader(2)
            lblxcity.Text = reader(3)
            lblgroupname.Text = reader(6)

            ' The opening amount's sign depends on the group. For COMPANY-SUNDRY CRE it is oppcr
            ' minus oppdr; otherwise it is oppdr minus oppcr. With oppdr 500 and oppcr 200, other
            ' groups show 300 and CRE shows -300.
            If lblgroupname.Text = "COMPANY-SUNDRY CRE" Then
                lbloppamt.Text = reader(5) - reader(4)
            Else
                lbloppamt.Text = (reader(4)) - (reader(5))
            End If


        End While
        reader.Close()

    End Sub

    ''' <summary>
    ''' Loads only ascno 1 rows for the selected account, the party side of each pair, into the
    ''' ledger grid. Give (expamt) and receipt (incomeamt) sums accumulate in the labels as rows are
    ''' read.
    ''' </summary>
    Sub incomeexpdetails()
        DataGridView1.Rows.Clear()
        lbltotalgive.Text = "0"
        lbltotalrec.Text = "0"
        lblduestotal.Text = "0"
        ' Concatenating the literal 1 simply produces "ascno=1".
        cmd = New OleDbCommand("select dateentry,remarks,entrytype,expamt,incomeamt,ascno,billno from incomeexp where accountname=? and ascno=" & 1 & "", cnt)
        addparams(DataGridView1accname.CurrentRow.Cells.Item(0).Value & "")
        reader = cmd.ExecuteReader()
        While reader.Read
            DataGridView1.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6))

            ' Running totals are kept in the label text itself and re-read with Val on each row.
            lbltotalgive.Text = Val(lbltotalgive.Text) + Val(reader(3))
            lbltotalrec.Text = Val(lbltotalrec.Text) + Val(reader(4))

        End While
        reader.Close()
        ' For CRE the due total is |give - (receipts + opening)|; for other groups it is |opening
        ' + give - receipts|, both rounded to 2 places. For a CRE account with opening 300, gives
        ' 1000 and receipts 400, that is |1000 - 700| = 300, and the suffix below makes "300  Dr".
        If lblgroupname.Text = "COMPANY-SUNDRY CRE" Then
            lblduestotal.Text = Math.Abs(Math.Round(Val(lbltotalgive.Text) - Val(Val(lbltotalrec.Text) + Val(lbloppamt.Text)), 2))
        Else
            lblduestotal.Text = Math.Abs(Math.Round(Val(lbloppamt.Text) + Val(lbltotalgive.Text) - Val(lbltotalrec.Text), 2))
        End If
        ' The suffix compares receipts and gives with the opening amount on the side its group
        ' stores it. Opening 300, receipts 400 against gives 1000 gives "900  Dr".
        If (lblgroupname.Text = "COMPANY-SUNDRY CRE" And Val(lbltotalrec.Text) + Val(lbloppamt.Text) > Val(lbltotalgive.Text)) Or (lblgroupname.Text <> "COMPANY-SUNDRY CRE" And Val(lbltotalrec.Text) > Val(lbloppamt.Text) + Val(lbltotalgive.Text)) Then
            lblduestotal.Text = lblduestotal.Text & "  Cr"
        Else
            lblduestotal.Text = lblduestotal.Text & "  Dr"

        End If
    End Sub

    Private Sub DataGridView1accname_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1accname.KeyDown
        ' Escape asks before closing the form. F3 opens the same account form as TextBox1 with the
        ' party group preset.
        If e.KeyCode = Keys.Escape Then
            If MsgBox("DO YOU TO BACK TO HOME ", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                Me.Close()


            End If

        End If
        If e.KeyCode = Keys.F3 Then
            Me.AddOwnedForm(ladzerentery)
            ladzerentery.Show()
            ladzerentery.Button2.Hide()
            ladzerentery.Button3.Hide()
            ladzerentery.cmbgroup.Text = "PARTY-SUNDRY DEB"
        End If


    End Sub

    ''' <summary>
    ''' Reloads after every key release, so arrow navigation keeps the details in step with the
    ''' selected row.
    ''' </summary>
    Private Sub DataGridView1accname_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1accname.KeyUp
        accountdetails()
        incomeexpdetails()

    End Sub

    ''' <summary>
    ''' Voucher counterpart of Button1. Label16 reads "Give" while lblentrytype is set to "Voucher"
    ''' for Button3.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If lblname.Text = "" Then
            MsgBox(" Please Seelct Account Name ")
            DataGridView1accname.Select()
        Else
            If lblnewupdate.Text = "NEW" Then
            Else
                MsgBox("Sorry Please Restart Quick Account >")
                Exit Sub

            End If
            txtamount.Text = ""
            txtnotes.Text = ""
            lblentrytype.Text = "Voucher"
            Label16.Text = "Give"
            txtamount.Select()
        End If

    End Sub

    Private Sub DataGridView2_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    Private Sub DataGridView2_HandleCreated(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1.HandleCreated

    End Sub

    ''' <summary>
    ''' Keys on the ledger grid act on the current row's bill number in column 6.
    ''' </summary>
    Private Sub DataGridView2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1.KeyDown


        If e.KeyCode = Keys.Escape Then
            If MsgBox("DO YOU TO BACK TO HOME ", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                Me.Close()


            End If

        End If


        ' Delete removes every incomeexp row with that bill number, both halves of the pair, then
        ' recomputes totals; incomeexpdetails clears and reloads the grid from the table.
        If e.KeyCode = Keys.Delete Then
            If MsgBox("DO YOU TO DELETE : " & DataGridView1.CurrentRow.Cells.Item(6).Value & " ", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then

                cmd = New OleDbCommand("delete from incomeexp where billno=? ", cnt)
                addparams(DataGridView1.CurrentRow.Cells.Item(6).Value)
                cmd.ExecuteNonQuery()
                DataGridView1.Rows.Remove(DataGridView1.CurrentRow)
                incomeexpdetails()
            End If


        End If
        ' F4 switches to UPDATE and loads the bill's party row (matched by account and bill
        ' number) into the inputs. The reload afterwards reads the table, which still holds the
        ' bill until Button3 deletes and reinserts it.
        If e.KeyCode = Keys.F4 Then
            If MsgBox("DO YOU TO DELETE AND UPDATE MODE : " & DataGridView1.CurrentRow.Cells.Item(6).Value & " ", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                lblnewupdate.Text = "UPDATE"
                lbltotalgive.Text = "0"
                lbltotalrec.Text = "0"
                lblduestotal.Text = "0"
                lblentryno.Text = DataGridView1.CurrentRow.Cells.Item(6).Value
                cmd = New OleDbCommand("select dateentry,remarks,entrytype,expamt,incomeamt,ascno,billno from incomeexp where accountname=? and billno=?", cnt)
                addparams(lblname.Text, Val(lblentryno.Text))
                reader = cmd.ExecuteReader()
                While reader.Read
                    DATETIMEPIKERreg.Text = reader(0)
                    txtnotes.Text = reader(1)
                    lblentrytype.Text = reader(2)
                    ' One of the two amounts is 0 for a party row, so the sum recovers the entered
                    ' amount: give 250 and receipt 0 give 250.
                    txtamount.Text = Val(reader(3)) + Val(reader(4))
                    lblentryno.Text = reader(6)
                End While
                reader.Close()
                DataGridView1.Rows.Remove(DataGridView1.CurrentRow)
                incomeexpdetails()
                txtamount.Select()

            End If


        End If
    End Sub

    Private Sub cmbmodeofpay_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbmodeofpay.KeyDown
        ' F3 opens the account form with group "BANK". F5 clears and refills the list, so accounts
        ' added meanwhile appear without duplicates.
        If e.KeyCode = Keys.F3 Then
            Me.AddOwnedForm(ladzerentery)
            ladzerentery.Show()
            ladzerentery.Button2.Hide()
            ladzerentery.Button3.Hide()
            ladzerentery.cmbgroup.Text = "BANK"
        End If
        If e.KeyCode = Keys.F5 Then
            cmbmodeofpay.Items.Clear()
            cmd = New OleDbCommand("select distinct accname from accountnameentry where accgroup='BANK'", cnt)
            reader = cmd.ExecuteReader()

            While reader.Read
                cmbmodeofpay.Items.Add(reader(0))

            End While
            reader.Close()

            cmd = New OleDbCommand("select distinct accname from accountnameentry where accgroup='CASH-IN-HAND'", cnt)
            reader = cmd.ExecuteReader()

            While reader.Read
                cmbmodeofpay.Items.Add(reader(0))

            End While
            reader.Close()
        End If

    End Sub

    Private Sub cmbmodeofpay_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbmodeofpay.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Exports the ledger grid to a new Excel workbook after reloading it. Columns are chosen from
    ''' the first grid row's cell colours: if any of its cells is Orange, only those columns are
    ''' written; otherwise kk stays 0 and every column is written. With 7 columns and none Orange,
    ''' all 7 headers and values go out.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        accountdetails()
        incomeexpdetails()
        Dim app As New Microsoft.Office.Interop.Excel.ApplicationClass
        Dim wb As Microsoft.Office.Interop.Excel._Workbook = app.Workbooks.Add(Type.Missing)
        Dim sheet As Microsoft.Office.Interop.Excel._Worksheet = Nothing

        Try
            sheet = DirectCast(wb.ActiveSheet(), Microsoft.Office.Interop.Excel._Worksheet)
            sheet.Name = "ExportedFromDatGrid"
            Dim StartRow = 1
            Dim StartCol = 1
            Dim j As Integer
            Dim i As Integer
            Dim kk = 0

            For j = 0 To DataGridView1.Columns.Count - 1
                If DataGridView1.Rows.Item(0).Cells(j).Style.BackColor = Color.Orange Then
                    kk = 1
                End If
            Next

            ' Writes headers into row 1, advancing StartCol once per exported column.
            For j = 0 To DataGridView1.Columns.Count - 1
                If (DataGridView1.Rows.Item(0).Cells(j).Style.BackColor = Color.Orange) Then
                    If StartRow = 1 Then
                        sheet.Cells(StartRow, StartCol) = DataGridView1.Columns(j).HeaderText
                    End If
                    StartCol = StartCol + 1
                End If

                If kk = 0 Then
                    If StartRow = 1 Then
                        sheet.Cells(StartRow, StartCol) = DataGridView1.Columns(j).HeaderText
                    End If
                    StartCol = StartCol + 1
                End If

            Next


            ' Data begins on sheet row 2 at column 1. The first grid row's colours decide the
            ' columns for every row.
            StartCol = 1
            StartRow = StartRow + 1
            Dim ii As Integer

            For i = 0 To DataGridView1.Rows.Count - 1
                For ii = 0 To DataGridView1.Columns.Count - 1
                    If (DataGridView1.Rows.Item(0).Cells(ii).Style.BackColor = Color.Orange) Then
                        ' Empty cells are written as "0.00" so each exported row keeps the same
                        ' column positions.
                        If (DataGridView1.Rows.Item(i).Cells(ii).Value <> Nothing) Then
                            sheet.Cells(StartRow, StartCol) = DataGridView1.Rows.Item(i).Cells(ii).Value.ToString()
                            StartCol = StartCol + 1
                        Else
                            sheet.Cells(StartRow, StartCol) = "0.00"
                            StartCol = StartCol + 1
                        End If

                    End If

                    If kk = 0 Then
                        If (DataGridView1.Rows.Item(i).Cells(ii).Value <> Nothing) Then
                            sheet.Cells(StartRow, StartCol) = DataGridView1.Rows.Item(i).Cells(ii).Value.ToString()
                            StartCol = StartCol + 1
                        Else
                            sheet.Cells(StartRow, StartCol) = "0.00"
                            StartCol = StartCol + 1
                        End If

                    End If
                Next
                StartCol = 1
                StartRow = StartRow + 1

            Next


            ' Saves under a fixed name on the desktop. Any failure, including this one, is
            ' reported by the Catch.
            wb.SaveAs(Environment.GetFolderPath(Environment.SpecialFolder.Desktop) & "\Single Ladger_REPORT.xlsx")

            MessageBox.Show("Export Successfull-> Single Ladger REPORT")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            ' Finally quits Excel whether the export succeeded or failed.
            app.Quit()
            wb = Nothing
            app = Nothing
        End Try


    End Sub

    ''' <summary>
    ''' Rebuilds the reporta table for printing. It clears the table, then inserts one row per
    ''' ledger row with company details from homepage, party details, the row's values, cheque and
    ''' bank text, the due total and a serial number, then shows printshow.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim i As Integer
        accountdetails()
        incomeexpdetails()

        Try
            cmd = New OleDbCommand("delete from reporta", cnt)
            cmd.ExecuteNonQuery()
            balanceamtprint = 0

            For i = 0 To DataGridView1.Rows.Count - 1
                ' The stored types "RECEIPT" and "VOUCHER" match here because the grid was just
                ' reloaded from the table. A null chno empties both values; otherwise bankname
                ' comes from remarks.
                If DataGridView1.Rows(i).Cells(2).Value = "RECEIPT" Or DataGridView1.Rows(i).Cells(2).Value = "VOUCHER" Then
                    cmd = New OleDbCommand("select chno,remarks from incomeexp where billno=?", cnt)
                    addparams(DataGridView1.Rows(i).Cells(6).Value & "")
                    reader = cmd.ExecuteReader()
                    While reader.Read
                        If IsDBNull(reader(0)) Then
                            chno = ""
                            bankname = ""
                        Else
                            chno = reader(0)
                            bankname = reader(1)
                        End If


                    End While
                    reader.Close()
                End If
                ' The value is the same for every row. Val reads the leading number of a due total
                ' such as "300  Dr", giving 300 and dropping the suffix.
                balanceamtprint = Math.Abs(Math.Round((Val(lblduestotal.Text)), 2))

                ' The column list skips r15 and puts r60 after r24. With the 26 values in this
                ' order, the serial i+1 lands in r60, the due total in r24 and the opening amount
                ' in r26.
                cmd = New OleDbCommand("insert into reporta(r1,r2,r3,r4,r5,r6,r7,r8,r9,r10,r11,r12,r13,r14,r16,r17,r18,r19,r20,r21,r22,r23,r24,r60,r25,r26) values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)", cnt)
                addparams(homepage.Labelcompany.Text, homepage.Labeladd1.Text, homepage.Labeladd2.Text, homepage.Labelmob1.Text, "gst", "state", "0", "0", DataGridView1.Rows(i).Cells(0).Value & "", DataGridView1.Rows(i).Cells(2).Value & "", DataGridView1.Rows(i).Cells(6).Value & "", DataGridView1.Rows(i).Cells(3).Value & "", DataGridView1.Rows(i).Cells(4).Value & "", DataGridView1.Rows(i).Cells(5).Value & "", lblname.Text, lblname.Text, lbladdress.Text, lblmobileno.Text, "TextBox3.Text", chno & "", DataGridView1.Rows(i).Cells(1).Value & "", bankname & "", CStr(balanceamtprint), i + 1, "ComboBox2.Text", lbloppamt.Text)
                cmd.ExecuteNonQuery()
                ' Reset so a row without its own lookup does not reuse the previous bill's cheque
                ' data.
                chno = ""
                bankname = ""
            Next
            ' The "minist" text is set on printshow's label before it is shown.
            printshow.Label1printshow.Text = "minist"
            printshow.Show()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Fills a copy of the minist.xlsx template for the selected account. The template is first
    ''' copied from the EXPORT_FILE folder under the startup path to the desktop; if the copy fails,
    ''' the method stops before Excel is started.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Dim totalgive, totalrec As Decimal
        accountdetails()
        incomeexpdetails()

        Try
            FileCopy(Application.StartupPath & "\EXPORT_FILE\minist.xlsx", Environment.GetFolderPath(Environment.SpecialFolder.Desktop) & "\minist.xlsx")
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try
        Dim APP As New Microsoft.Office.Interop.Excel.Application
        APP.Visible = True
        ' Excel opens visible, and an extra blank workbook is added before the desktop copy is
        ' opened.
        APP.Workbooks.Add()

        Dim workbook As Microsoft.Office.Interop.Excel.Workbook = APP.Workbooks.Open(Environment.GetFolderPath(Environment.SpecialFolder.Desktop) & "\minist.xlsx")
        Dim worksheet As Microsoft.Office.Interop.Excel.Worksheet = workbook.Worksheets(1)

        totalgive = 0
        totalrec = 0

        ' Ledger rows start at sheet row 6: column A holds date and notes, B the type, C the bill
        ' number, D give and E receipt.
        Dim l As Integer = 6
        For i As Integer = 0 To DataGridView1.Rows.Count - 1

            worksheet.Cells(l, 1).value = DataGridView1.Rows(i).Cells(0).Value & " : " & DataGridView1.Rows(i).Cells(1).Value
            worksheet.Cells(l, 2).value = DataGridView1.Rows(i).Cells(2).Value
            worksheet.Cells(l, 3).value = DataGridView1.Rows(i).Cells(6).Value
            worksheet.Cells(l, 4).value = DataGridView1.Rows(i).Cells(3).Value
            worksheet.Cells(l, 5).value = DataGridView1.Rows(i).Cells(4).Value

            l = l + 1

        Next
        ' The header area uses fixed cells: date in B2, party and address in B3, and opening, give
        ' total, receipt total and due total across row 4.
        worksheet.Cells(2, 2).value = "Date:-" & DATETIMEPIKERreg.Text
        worksheet.Cells(3, 2).value = "M/s :-" & lblname.Text & "-" & lbladdress.Text
        worksheet.Cells(4, 3).value = "opp:-" & lbloppamt.Text
        worksheet.Cells(4, 4).value = lbltotalgive.Text
        worksheet.Cells(4, 5).value = lbltotalrec.Text
        worksheet.Cells(4, 6).value = lblduestotal.Text


        APP.DisplayAlerts = False  ' to disable message
        ' Excel is not quit here, so the filled workbook stays open for the user.
        APP.SaveWorkspace()
    End Sub

    ''' <summary>
    ''' Closes the form.
    ''' </summary>
    Private Sub Button6_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Me.Close()
    End Sub
End Class
