' Saves, updates and deletes POS purchase bills through OleDb, using the shared `connection.cmd`,
' `connection.reader` and `connection.cnt`, and plain `cmd`, `reader` and `cnt` in delete. Load
' fills the lists, proposes the next entry number and copies salessetup flags into form fields
' such as casebox, which save and update read later. Save validates the date and name, adjusts
' cash by bill type, calls middlecalsettle, then on confirmation runs saleetrywhosetup and, only
' if erroshow stays 0, the stock, print and dues steps before resetting for the next entry. Update
' and delete first refuse cancelled bills and check the user's userlock flag, then take the bill's
' old quantities back out of stockentry. Each successful path logs a userwork row tagged POS-PUR
' with NEW, UPDATE or DELETE.
Imports System.Data.OleDb
Partial Public Class purwhosalepos
    Inherits System.Windows.Forms.Form

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsave.Click
        Label12.Hide()

        ' The dates are compared as text, so the picker's format must match
        ' Today.ToShortDateString for today's date to pass without a prompt. Answering No sends
        ' focus back to the date and stops the save. Answering Yes keeps the other date.
        If Today.ToShortDateString = DateTimePicker3entry.Text Then
        Else
            If MsgBox("Do You Want To Change Date", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.No Then
                DateTimePicker3entry.Select()
                Exit Sub
            End If

        End If
        ' Only an empty name or a single space is rejected; two spaces would pass. The reset after
        ' a save sets a non-walk-in name to " ", so this check makes the user choose a party for
        ' the next bill.
        If txtname.Text = " " Or txtname.Text = "" Then
            MsgBox("<-- Please Enter Account Name -->")
            txtname.Select()
            Exit Sub
        End If

        ' The match is case-sensitive, so only "Credit" and "CREDIT" zero cash and online before
        ' middlecalsettle runs; "credit" is not matched.
        If cmbbilltype.Text = "Credit" Or cmbbilltype.Text = "CREDIT" Then
            txtcash.Text = 0
            txtonline.Text = 0
        End If
        ' Load disables both payment boxes, and only the exact text "OTHER" enables them again for
        ' split payment.
        If cmbbilltype.Text = "OTHER" Then
            txtcash.Enabled = True
            txtonline.Enabled = True
        End If

        ' This runs after the bill-type adjustments and before the CASH copy below, so a CASH bill
        ' takes whatever net amount stands once it returns. For example, if txtnetamt reads
        ' 1250.00, txtcash becomes 1250.00.
        middlecalsettle()
        ckhroundedoff.Checked = True
        If cmbbilltype.Text = "CASH" Or cmbbilltype.Text = "Cash" Then
            txtcash.Text = txtnetamt.Text
        End If
        dueamatshow()

        ' Nothing is written to the database unless the user answers Yes; No leaves the form
        ' filled in as it is.
        If MsgBox("DO YOU WANT TO SAVE", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then

            ' casebox comes from salessetup column 4 at Load, and casesprint runs before the bill
            ' is written only when it is 1.
            If casebox = 1 Then
                casesprint()
            End If

            saleetrywhosetup()

            ' erroshow is read after saleetrywhosetup returns. A nonzero value skips the stock
            ' update, print, dues, log and reset, and the line after this block sets it back to 0
            ' so the next save starts clean.
            If erroshow = 0 Then
                salestockupdatewho()
                If CheckBox5.Checked = True Then       '----PRINT CHECK ON OR OF---
                    winprint()
                End If
                realtimepartydues()

                '---------------------------   User Work Started  -----------------------   

                connection.cmd = New OleDbCommand("insert into userwork values('" & "POS-PUR" & "','" & "NEW" & "',?,?,?,?,?,?,?,?)", connection.cnt)
                ' The insert has no column list, so the values must follow the userwork table's
                ' column order: the two literals, then the entry number twice (p1 and p3), date
                ' text, name, net amount, user, time and today's date.
                connection.cmd.Parameters.AddWithValue("@p1", txtentryno.Text)
                connection.cmd.Parameters.AddWithValue("@p2", DateTimePicker3entry.Text)
                connection.cmd.Parameters.AddWithValue("@p3", txtentryno.Text)
                connection.cmd.Parameters.AddWithValue("@p4", txtname.Text)
                ' Val reads the leading number and gives 0 for text that does not start with one;
                ' "12.5abc" becomes 12.5.
                connection.cmd.Parameters.AddWithValue("@p5", Val(txtnetamt.Text))
                connection.cmd.Parameters.AddWithValue("@p6", accountwork.lblusername.Text)
                connection.cmd.Parameters.AddWithValue("@p7", accountwork.lbltime.Text)
                ' p8 is a Date value, while p2 stores the entry picker's text as it is shown.
                connection.cmd.Parameters.AddWithValue("@p8", Today)
                connection.cmd.ExecuteNonQuery()

                '---------------------------   User Work End -----------------------   

                MsgBox("<---- Success ---->")

                ' Walk-in names in these exact spellings stay for the next bill; any other party
                ' is cleared to " " so the name check stops the next save until a party is chosen.
                If txtname.Text = "Cash Sale" Or txtname.Text = "Counter Sale" Or txtname.Text = "counter sale" Or txtname.Text = "CASH SALE" Or txtname.Text = "COUNTER SALE" Then

                Else
                    txtname.Text = " "
                End If

                ' Text fields reset to " " and amount fields to 0, so the next bill starts with
                ' zero totals.
                txtaddress1.Text = " "
                txtmobileno.Text = 0
                txtamountfooter.Text = 0
                txtdisfooter.Text = 0
                txttaxamtfooter.Text = 0
                txtnetamt.Text = 0
                RichTextBox1.Text = "-"
                txtaddress2.Text = " "
                txtgstno.Text = " "
                txtfrieghtamt.Text = 0
                txtdisperfoot.Text = 0
                txtdisperamtfoot.Text = 0

                ' The item grid is emptied and the history grid filled by the Space key on mobile
                ' number is cleared and hidden again.
                DataGridView1sale.Rows.Clear()
                DataGridView1purinfo.Rows.Clear()
                DataGridView1purinfo.Hide()
                ' The next number is the current one plus 1 (41 becomes 42), worked out locally
                ' rather than re-read with max(entryno)+1 as Load does.
                txtentryno.Text = Val(txtentryno.Text) + 1
                DateTimePicker3entry.Select()
            End If
            erroshow = 0

        End If

    End Sub

    ''' <summary>
    ''' Hides the optional panels, fills the account, godown and series lists, proposes the next
    ''' entry number and applies each salessetup flag to controls and form fields before focus goes
    ''' to the date.
    ''' </summary>
    Private Sub opticalbill_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txtseries.Hide()
        DateTimePicker1.Enabled = False
        txtbarcodeno.Hide()
        GroupBox7item.Hide()
        GroupBox7batchdetails.Hide()
        DataGridView4posgride.Hide()
        GroupBox7itemgride.Hide()
        DataGridView3.Hide()
        Label62.Hide()
        txtfreeqty.Hide()
        Label58.Hide()
        GroupBox6.Hide()
        DataGridView1purinfo.Hide()

        Label96.Hide()

        ' Cash and online stay disabled until a save or update sees the bill type "OTHER".
        txtcash.Enabled = False
        txtonline.Enabled = False

        GroupBox2.Hide()
        GroupBox4.Hide()
        GroupBox5.Hide()
        DataGridView3.Hide()
        ''------------------- Account Named Taken
        connection.cmd = New OleDbCommand("select accname from accountnameentry where accgroup='COMPANY-SUNDRY CRE' order by accname asc", connection.cnt)
        ' The party drop-down offers only accounts in group COMPANY-SUNDRY CRE, sorted by name.
        connection.reader = connection.cmd.ExecuteReader
        While connection.reader.Read = True
            txtname.Items.Add(connection.reader(0))
        End While
        connection.reader.Close()
        ''---- -------------- Auto Vill no
        connection.cmd = New OleDbCommand("select max(entryno)+1 from saleentrywho", connection.cnt)  '---------id auto increment
        ' On an empty table max(entryno) is NULL, NULL+1 stays NULL and the IsDBNull branch starts
        ' at 1. If the highest entry is 57, the box shows 58.
        connection.reader = connection.cmd.ExecuteReader
        While connection.reader.Read = True
            If (IsDBNull(connection.reader(0))) Then
                txtentryno.Text = 1
            Else
                txtentryno.Text = connection.reader(0)
            End If

        End While
        connection.reader.Close()

        '-------------- Godown Name-----
        connection.cmd = New OleDbCommand("select godownname from godownname", connection.cnt)
        ' Godown names go into the combo, which later stays enabled and visible only when
        ' salessetup column 13 is "Y".
        connection.reader = connection.cmd.ExecuteReader
        While connection.reader.Read = True
            cmbgodownbranchname.Items.Add(connection.reader(0))

        End While
        connection.reader.Close()

        '------------------------------------------------------
        connection.cmd = New OleDbCommand("select invname from inv_type", connection.cnt)
        ' Each inv_type row overwrites txtseries and billformatname, so the last row read wins. A
        ' NULL name stores the literal "Seires".
        connection.reader = connection.cmd.ExecuteReader
        While connection.reader.Read = True
            If (IsDBNull(connection.reader(0))) Then
                txtseries.Text = "Seires"
                billformatname = "Seires"
            Else
                txtseries.Text = connection.reader(0)
                billformatname = connection.reader(0)

            End If
        End While
        connection.reader.Close()

        '----------------------------
        Try
            ' The branches below read columns by position, so each index must match the order of
            ' this select list. Every salessetup row read overwrites the previous row's settings.
            connection.cmd = New OleDbCommand("select pointofsaleserialno,pointofsalemode,pointofsalestock,pointofsalefree,pointofsalecase,pointofsalebatch,negativeqtysale,pointofsaleautobarcode,pointofsaleinclusiverate,qrcodebillpayment,qrcodebilldetail,wholsalepossalecalc,batchname,godownbranchnoyes,realtimebalance from salessetup", connection.cnt)
            connection.reader = connection.cmd.ExecuteReader
            While connection.reader.Read = True
                If connection.reader(0) = 1 Then

                End If
                ' The mode flag only shows or hides GroupBox3.
                If connection.reader(1) = 1 Then

                    GroupBox3.Show()
                Else

                    GroupBox3.Hide()
                End If

                ' realstock records the stock flag, and the header of DataGridView3's second
                ' column shows "Qty" only when stock is on.
                If connection.reader(2) = 1 Then

                    realstock = 1
                    DataGridView3.Columns(1).HeaderText = "Qty"

                Else

                    realstock = 0
                    DataGridView3.Columns(1).HeaderText = "-"

                End If
                ' freeqty and the free-quantity box and label follow the free flag.
                If connection.reader(3) = 1 Then

                    freeqty = 1
                    txtfreeqty.Show()
                    Label58.Show()

                Else

                    freeqty = 0
                    txtfreeqty.Hide()
                    Label58.Hide()

                End If
                ' casebox set here decides whether save and update call casesprint.
                If connection.reader(4) = 1 Then

                    casebox = 1
                    GroupBox6.Show()

                Else

                    casebox = 0
                    GroupBox6.Hide()

                End If

                ' CheckBox3 is set to the opposite of the batch flag: batches on leaves it
                ' unchecked. DataGridView3 is hidden either way.
                If connection.reader(5) = 1 Then
                    batchshow = 1
                    CheckBox3.Checked = False
                    DataGridView3.Hide()
                Else
                    batchshow = 0
                    CheckBox3.Checked = True
                    DataGridView3.Hide()

                End If
                ' The negative-quantity setting and, below, the inclusive-rate setting are stored
                ' as read, without checking.
                negativeqtysetup = connection.reader(6)

                If connection.reader(7) = 1 Then
                    chkbarcodebill.Checked = True
                    txtbarcodeno.Show()
                Else
                    chkbarcodebill.Checked = False
                    txtbarcodeno.Hide()
                End If
                incusiverate = connection.reader(8)

                If connection.reader(9) = 1 Then
                    ckhqrcode.Checked = True
                Else
                    ckhqrcode.Checked = False
                End If

                If connection.reader(10) = 1 Then
                    ckhqrcodebilldetails.Checked = True
                Else
                    ckhqrcodebilldetails.Checked = False
                End If

                ' The code A, T or N picks the heading of DataGridView1sale column 8 and Label25.
                ' Any other code leaves the designer's heading.
                lblcalculation.Text = connection.reader(11)
                If lblcalculation.Text = "A" Then

                    DataGridView1sale.Columns(8).HeaderText = "Amount"
                    Label25.Text = "Amount"

                End If
                If lblcalculation.Text = "T" Then

                    DataGridView1sale.Columns(8).HeaderText = "Taxable(Less Dis)"
                    Label25.Text = "Taxable(Less Dis)"
                End If
                If lblcalculation.Text = "N" Then

                    DataGridView1sale.Columns(8).HeaderText = "Net Amt"
                    Label25.Text = "Net Amt"
                End If
                ' The batch caption from column 12 labels the batch column of both grids and
                ' Label118.
                DataGridView1sale.Columns(1).HeaderText = connection.reader(12)
                DataGridView4batch.Columns(0).HeaderText = connection.reader(12)
                Label118.Text = connection.reader(12)

                ' Column 13 is compared with the text "Y", unlike the 1/0 flags above.
                If connection.reader(13) = "Y" Then
                    CheckBox6.Checked = True
                    cmbgodownbranchname.Enabled = True
                    CheckBox6.Show()
                    cmbgodownbranchname.Show()

                Else
                    CheckBox6.Checked = False
                    cmbgodownbranchname.Enabled = False
                    CheckBox6.Hide()
                    cmbgodownbranchname.Hide()
                End If

                realtimebalanceshow = connection.reader(14)

            End While
        Catch ex As Exception
            ' Any error in reading setup is shown, and Finally closes the reader so the next query
            ' can open one.
            MsgBox(ex.Message)
        Finally
            connection.reader.Close()
        End Try
        ' A new-bill form starts with only save available.
        btnupdate.Hide()
        btndel.Hide()

        ' The label's text is compared as a number. A negative value, for example "-3", sets the
        ' entry date to the financial-year end date from accountwork and shows a warning.
        If accountwork.lblfinancialdayas.Text < 0 Then
            DateTimePicker3entry.Text = accountwork.DateTimePicker1endfinan.Text
            MsgBox("!!! Be Care Full > Please Change Financial Year Date !!!")

        End If

        DateTimePicker3entry.Select()
    End Sub

    ''' <summary>
    ''' Enter is turned into Tab, so focus moves on in tab order.
    ''' </summary>
    Private Sub txtreceiptno_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        Else

        End If
    End Sub

    Private Sub txtreceiptno_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Enter moves on in tab order, as in the receipt handler.
    ''' </summary>
    Private Sub txttokentno_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        Else

        End If
    End Sub

    Private Sub txttokentno_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub txtregno_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)

    End Sub

    Private Sub txtregno_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub txtpatientname_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)

        ' Enter jumps straight to the first address line.
        If e.KeyCode = Keys.Enter Then
            txtaddress1.Select()
        Else

        End If

    End Sub

    Private Sub txtpatientname_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Escape goes back to the name. Enter moves the yellow highlight, which marks the field in
    ''' use, on to the second address line.
    ''' </summary>
    Private Sub txtaddress_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtaddress1.KeyDown
        If e.KeyCode = Keys.Escape Then

            txtname.Select()

            Exit Sub
        End If

        If e.KeyCode = Keys.Enter Then

            txtaddress1.BackColor = Color.White
            txtaddress2.BackColor = Color.Yellow
            txtaddress2.Select()
            Exit Sub
        End If
    End Sub

    Private Sub txtaddress_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtaddress1.TextChanged

    End Sub

    ''' <summary>
    ''' Escape steps back to the second address line; Space and Enter are handled below.
    ''' </summary>
    Private Sub txtmobileno_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtmobileno.KeyDown

        If e.KeyCode = Keys.Escape Then

            txtaddress2.Select()
            Exit Sub
        End If

        If e.KeyCode = Keys.Space Then
            ' Space lists earlier bills for this mobile number, using the text as it stands when
            ' the key goes down.
            DataGridView1purinfo.Rows.Clear()
            DataGridView1purinfo.Show()
            ' Detail rows are joined to their bill header on entryno and filtered by the header's
            ' mobile number.
            connection.cmd = New OleDbCommand("select s.invdate,s.entryno,s.saleqty,s.salefree,s.purrate,s.disper1,s.productname from salewhosaledetail s,saleentrywho ss  where s.entryno=ss.entryno and ss.mobileno=?", connection.cnt)
            connection.cmd.Parameters.AddWithValue("@mobileno", txtmobileno.Text)
            connection.reader = connection.cmd.ExecuteReader
            While connection.reader.Read = True

                ' The third cell joins product, quantity and free quantity; product "Pen" with 10
                ' and 2 free shows "Pen : 10+2".
                DataGridView1purinfo.Rows.Add(connection.reader(0), connection.reader(1), connection.reader(6) & " : " & connection.reader(2) & "+" & connection.reader(3), connection.reader(4), connection.reader(5))

            End While
            connection.reader.Close()
        End If

        ' Enter opens the item panel. A GST number of exactly "0" sends focus to ComboBox1, and
        ' anything else, including the " " left by a reset, goes to the product name.
        If e.KeyCode = Keys.Enter Then

            GroupBox7item.Show()
            If txtgstno.Text = "0" Then

                txtmobileno.BackColor = Color.White

                ComboBox1.BackColor = Color.Yellow
                ComboBox1.Select()
                Exit Sub
            End If
            txtmobileno.BackColor = Color.White

            txtproductname.BackColor = Color.Yellow
            txtproductname.Select()
            Exit Sub
        End If

    End Sub

    Private Sub txtmobileno_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtmobileno.TextChanged

    End Sub

    Private Sub DateTimePicker1order_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)

    End Sub

    Private Sub DateTimePicker1order_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub DateTimePicker2delivery_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)

    End Sub

    Private Sub DateTimePicker2delivery_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub txtsphright_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)
    End Sub

    Private Sub txtsphright_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub txtsphleft_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)

    End Sub

    Private Sub txtsphleft_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub txtsphadd_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)

    End Sub

    Private Sub txtsphadd_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub txtcylright_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)

    End Sub

    Private Sub txtcylright_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub txtcylleft_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)

    End Sub

    Private Sub txtcylleft_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub txtcyladd_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)

    End Sub

    Private Sub txtcyladd_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub txtaxisright_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)

    End Sub

    Private Sub txtaxisright_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub txtaxisleft_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)

    End Sub

    Private Sub txtaxisleft_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub txtaxisadd_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)

    End Sub

    Private Sub txtaxisadd_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub txtframe_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)

    End Sub

    Private Sub txtlens_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub txtadv_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)

    End Sub

    Private Sub txtadv_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub GroupBox2_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnupdate.Click
        ' Val turns the entry number into a number before it is joined into the SQL, so
        ' non-numeric text queries entry 0. A "Cancel" entry type stops the update.
        connection.cmd = New OleDbCommand("select entrytype from purchaseentry where entryno=" & Val(txtentryno.Text) & "", connection.cnt)
        connection.reader = connection.cmd.ExecuteReader
        While connection.reader.Read = True
            If connection.reader(0) = "Cancel" Then
                MsgBox("Sorry Bill Cancel So No Any Action ")
                connection.reader.Close()
                Exit Sub
            End If
        End While
        connection.reader.Close()
        Label12.Hide()
        ' Same bill-type preparation as save, but without the date and name checks and without
        ' dueamatshow.
        If cmbbilltype.Text = "Credit" Or cmbbilltype.Text = "CREDIT" Then
            txtcash.Text = 0
            txtonline.Text = 0
        End If
        If cmbbilltype.Text = "OTHER" Then
            txtcash.Enabled = True
            txtonline.Enabled = True
        End If
        middlecalsettle()
        ckhroundedoff.Checked = True
        If cmbbilltype.Text = "CASH" Or cmbbilltype.Text = "Cash" Then
            txtcash.Text = txtnetamt.Text
        End If

        Try

            ' The user must have a userlock row; without one the update stops with a message.
            connection.cmd = New OleDbCommand("select * from userlock where username=?", connection.cnt)
            connection.cmd.Parameters.AddWithValue("@username", accountwork.txtusername.Text)
            connection.reader = connection.cmd.ExecuteReader
            If connection.reader.HasRows = True Then

            Else
                MsgBox("<-- Please Created User In User Control -->")
                connection.reader.Close()
                Exit Sub
            End If
            connection.reader.Close()

            connection.cmd = New OleDbCommand("select saledelmed from userlock where username=?", connection.cnt)
            connection.cmd.Parameters.AddWithValue("@username", accountwork.txtusername.Text)
            connection.reader = connection.cmd.ExecuteReader
            ' The user's one userlock row is read once: the stock lines below reuse the reader, so a While read it again closed.
            If connection.reader.Read = True Then
                ' A saledelmed value of 0 allows updating; any other value shows the lock message
                ' below.
                If connection.reader(0) = 0 Then
                    ' The reader is closed before the prompt so the stock query can open a new one
                    ' on the shared reader.
                    connection.reader.Close()
                    If MsgBox("DO YOU WANT TO UPDATE", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                        '----------SALE DEL---------

                        If casebox = 1 Then
                            casesprint()
                        End If

                        ' The bill's old quantities are taken back out first. Because + binds
                        ' tighter than &, saleqty 10 and salefree 2 build "totalstock=totalstock
                        ' -12" for that product and batch.
                        connection.cmd = New OleDbCommand("select saleqty,salefree,productname,batchno from purchaseentrydetail where entryno=?", connection.cnt)
                        connection.cmd.Parameters.AddWithValue("@entryno", txtentryno.Text)
                        connection.reader = connection.cmd.ExecuteReader
                        While connection.reader.Read = True

                            connection.cmd = New OleDbCommand("update stockentry set totalstock=totalstock -" & Val(connection.reader(0)) + Val(connection.reader(1)) & " where productname=? and batchno=?", connection.cnt)
                            connection.cmd.Parameters.AddWithValue("@productname", connection.reader(2))
                            connection.cmd.Parameters.AddWithValue("@batchno", connection.reader(3))
                            connection.cmd.ExecuteNonQuery()
                        End While
                        connection.reader.Close()

                        ' The bill is rewritten and stock updated only after the old quantities
                        ' have been subtracted above.
                        salebillupdateset()

                        salestockupdatewho()

                        realtimepartydues()

                        lblnoofitem.Text = DataGridView1sale.Rows.Count
                    Else
                        ' Answering No leaves the database as it was; the reader is already
                        ' closed.
                        Exit Sub
                    End If
                    '-----------------------pos sale print-------------------------
                    If CheckBox5.Checked = True Then       '----PRINT CHECK ON OR OF---
                        ' Unlike save, update asks before printing even when the print box is
                        ' checked.
                        If MsgBox("SAVE SUCCESS [ DO YOU WANT TO PRINT ]... ", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                            winprint()
                        End If
                    End If

                    ckhroundedoff.Checked = True

                    '-------------------- user work----
                    connection.cmd = New OleDbCommand("insert into userwork values('" & "POS-PUR" & "','" & "UPDATE" & "',?,?,?,?,?,?,?,?)", connection.cnt)
                    ' Same positional userwork layout as save, tagged UPDATE.
                    connection.cmd.Parameters.AddWithValue("@p1", txtentryno.Text)
                    connection.cmd.Parameters.AddWithValue("@p2", DateTimePicker3entry.Text)
                    connection.cmd.Parameters.AddWithValue("@p3", txtentryno.Text)
                    connection.cmd.Parameters.AddWithValue("@p4", txtname.Text)
                    connection.cmd.Parameters.AddWithValue("@p5", Val(txtnetamt.Text))
                    connection.cmd.Parameters.AddWithValue("@p6", accountwork.lblusername.Text)
                    connection.cmd.Parameters.AddWithValue("@p7", accountwork.lbltime.Text)
                    connection.cmd.Parameters.AddWithValue("@p8", Today)
                    connection.cmd.ExecuteNonQuery()

                    '---------------------------   User Work End -----------------------   
                Else
                    MsgBox("< Sorry Bill Update Lock,Please Open Admin -->")
                    connection.reader.Close()
                    Exit Sub
                End If
            End If
            connection.reader.Close()
            ' The form closes once the update path finishes.
            Me.Close()
        Catch ex As Exception
            ' No transaction wraps these commands, so any statements that ran before an error stay
            ' applied.
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Deletes the purchase bill opened for delete, as salewhosalepos's Delete deletes a sale bill:
    ''' its quantity plus free quantity is taken back out of stock before its rows are deleted, and the
    ''' party's dues are recomputed from the bills left after.
    ''' </summary>
    Private Sub btndel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btndel.Click
        ' OleDb binds "?" parameters by order, not by name, so the order of AddWithValue calls
        ' must match the placeholders.
        cmd = New OleDbCommand("select entrytype from purchaseentry where entryno=?", cnt)
        cmd.Parameters.AddWithValue("?", Val(txtentryno.Text))
        reader = cmd.ExecuteReader()
        While reader.Read
            ' A cancelled bill stops the delete before anything changes.
            If reader(0) = "Cancel" Then
                MsgBox("Sorry Bill Cancel So No Any Action ")
                Exit Sub
            End If
        End While
        reader.Close()
        ' The name must exist in accountnameentry in any group, not only the creditor group listed
        ' at Load.
        cmd = New OleDbCommand("select * from accountnameentry where accname=?", cnt)
        cmd.Parameters.AddWithValue("?", txtname.Text)
        reader = cmd.ExecuteReader()
        If reader.HasRows Then
        Else
            MsgBox("<-- Please Select Correct Account Name -->")
            txtname.Select()
            Exit Sub
        End If
        Try
            ' Delete checks the purdelmed flag, while update checks saledelmed; 0 allows the
            ' action.
            cmd = New OleDbCommand("select purdelmed from userlock where username=?", cnt)
            cmd.Parameters.AddWithValue("?", accountwork.txtusername.Text)
            reader = cmd.ExecuteReader()
            While reader.Read
                If reader(0) = 0 Then
                    If MsgBox("DO YOU WANT TO BILL DELETE : " & txtentryno.Text & " ", MsgBoxStyle.Information Or MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                        Try
                            ' The userlock reader is closed here because the same reader variable
                            ' is needed for the detail query.
                            reader.Close()
                            cmd = New OleDbCommand("select saleqty,salefree,productname,batchno from purchaseentrydetail where entryno=?", cnt)
                            cmd.Parameters.AddWithValue("?", Val(txtentryno.Text))
                            reader = cmd.ExecuteReader()
                            While reader.Read
                                ' Each detail row takes quantity plus free quantity off
                                ' stockentry; 10 and 2 subtract 12 for that product and batch.
                                cmd = New OleDbCommand("update stockentry set totalstock=totalstock-? where productname=? and batchno=?", cnt)
                                cmd.Parameters.AddWithValue("?", Val(reader(0)) + Val(reader(1)))
                                cmd.Parameters.AddWithValue("?", Convert.ToString(reader(2)))
                                cmd.Parameters.AddWithValue("?", Convert.ToString(reader(3)))
                                cmd.ExecuteNonQuery()
                            End While
                            reader.Close()
                            ' The DELETE log row is written before the bill rows are removed,
                            ' using the today picker's text from accountwork as its date.
                            cmd = New OleDbCommand("insert into userwork values('POS-PUR','DELETE',?,?,?,?,?,?,?,?)", cnt)
                            cmd.Parameters.AddWithValue("?", txtentryno.Text)
                            cmd.Parameters.AddWithValue("?", DateTimePicker3entry.Text)
                            cmd.Parameters.AddWithValue("?", txtentryno.Text)
                            cmd.Parameters.AddWithValue("?", txtname.Text)
                            cmd.Parameters.AddWithValue("?", Val(txtnetamt.Text))
                            cmd.Parameters.AddWithValue("?", accountwork.lblusername.Text)
                            cmd.Parameters.AddWithValue("?", accountwork.lbltime.Text)
                            cmd.Parameters.AddWithValue("?", accountwork.DATETIMEPIKER1today.Text)
                            cmd.ExecuteNonQuery()
                            ' The header is deleted first, then the detail rows, whose quantities
                            ' were already taken out of stock above.
                            cmd = New OleDbCommand("delete from purchaseentry where entryno=?", cnt)
                            cmd.Parameters.AddWithValue("?", Val(txtentryno.Text))
                            cmd.ExecuteNonQuery()
                            cmd = New OleDbCommand("delete from purchaseentrydetail where entryno=?", cnt)
                            cmd.Parameters.AddWithValue("?", Val(txtentryno.Text))
                            cmd.ExecuteNonQuery()
                            Call realtimepartydues()
                        Catch ex As Exception
                            MsgBox(ex.Message)
                        End Try
                    End If
                Else
                    MsgBox("< Sorry Bill Delete Lock,Please Open Admin -->")
                    Exit Sub
                End If
                ' Answering No also reaches this point, so the form closes without deleting. Exit
                ' While makes sure only the first userlock row is acted on.
                reader.Close()
                Me.Close()
                Exit While
            End While
        Catch ex As Exception
            ' Errors raised outside the inner Try, such as in the userlock query, are shown here.
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
