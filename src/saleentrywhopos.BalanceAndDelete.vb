' Part of the saleentrywhopos form: recomputes a party's stored balance, deletes the bill on
' screen, and moves keyboard focus or shows and hides panels as the user types. accountbalace
' reads the party name from txtname, sums amounts from many ledger tables and writes the result to
' accountnameentry.balanceamt. btndel_Click deletes the bill, then calls salestockupdatewho and
' accountbalace, and only then clears the grid and closes the form. All database work shares the
' form-level cnt, cmd and reader, so each reader is closed before the next command runs on the
' same connection.
Imports System.IO.File
Imports System.Drawing.Printing
Imports System.Drawing
Imports System
Imports System.Data
Imports System.Data.OleDb
Imports System.Drawing.Drawing2D
Partial Public Class saleentrywhopos
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared WithEvents so the Handles clauses further down can attach their event procedures to
    ''' these controls.
    ''' </summary>
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtqty As System.Windows.Forms.TextBox
    Friend WithEvents txtfree As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents txtmrpvalue As System.Windows.Forms.TextBox
    Friend WithEvents txttotalqty As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents txtitemnotes1 As System.Windows.Forms.TextBox
    Friend WithEvents txtboxenter As System.Windows.Forms.TextBox
    Friend WithEvents txtboxpack As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox6 As System.Windows.Forms.CheckBox
    Friend WithEvents txtotherrec As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents txtrecbalance As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Form-level working values. opdr and opcr come from accountnameentry, and cramt, dramt and
    ''' balance are written by accountbalace. stopdirectadd1 is read only by txtaddress2_KeyDown and
    ''' is not set anywhere in this file.
    ''' </summary>
    Dim opdr, opcr, cramt, dramt, balance, stopdirectadd1 As Decimal

    ''' <summary>
    ''' Rebuilds the balance of the account named in txtname from every ledger table and stores it
    ''' in accountnameentry.balanceamt. Each query is a SUM filtered on that name, so the result
    ''' depends only on the database and not on the grid contents.
    ''' </summary>
    Sub accountbalace()
        ' The Integer totals take Val's Double through VB's implicit conversion, which rounds to
        ' the nearest whole number with ties going to even (1250.5 becomes 1250, 1251.5 becomes
        ' 1252), so paise are lost before the totals are added.
        Dim i, purreurnrec, crnoterec, crnotepayment, saleamtpayment1, saleamtpayment As Integer

        Dim incomerec, payment1, saleordderamt, saleestamt, saleamtrec, balancesign, purchaseamt, purchaseestamt, purchaseestamtrec, purchaseamtrec, difference, dibitnoteamt, purchasereceamt, saleestamtrec, expamtpayment As Integer
        Try
            ' The loop count comes from the grid, but every pass runs the same queries for the
            ' same name and stores the same figure. With an empty grid the stored balance is never
            ' touched, so callers must run this before clearing the grid.
            For i = 0 To DataGridView1itemsale.Rows.Count - 1
                cmd = New OleDbCommand("select oppdr,oppdr from accountnameentry where accname=?", cnt)
                cmd.Parameters.AddWithValue("?", txtname.Text)
                reader = cmd.ExecuteReader
                ' If no accountnameentry row matches, Read returns False and reader(0) throws. The
                ' Catch below shows the message and the balance is not updated.
                reader.Read()
                ' When the first column is NULL, opdr and opcr are not cleared, so they keep the
                ' values from any earlier call because they are form-level fields.
                If IsDBNull(reader(0)) Then

                Else
                    opdr = Val(reader(0))
                    opcr = Val(reader(1))
                End If
                reader.Close()
                ' Each total is zeroed before its query because SUM over no matching rows returns
                ' NULL. The empty branch then leaves 0 rather than a figure from the previous
                ' pass.
                saleamtpayment1 = 0
                cmd = New OleDbCommand("select sum(netamt) from saleentry where accountname=?", cnt)
                cmd.Parameters.AddWithValue("?", txtname.Text)
                reader = cmd.ExecuteReader
                reader.Read()
                If IsDBNull(reader(0)) Then

                Else
                    saleamtpayment1 = Val(reader(0))
                End If
                reader.Close()
                saleordderamt = 0
                cmd = New OleDbCommand("select sum(netamt) from saleentrywho where accountname=?", cnt)
                cmd.Parameters.AddWithValue("?", txtname.Text)
                reader = cmd.ExecuteReader
                reader.Read()
                If IsDBNull(reader(0)) Then

                Else
                    saleordderamt = Val(reader(0))
                End If
                reader.Close()
                saleestamt = 0
                cmd = New OleDbCommand("select sum(netamt) from saleentrywhoest where accountname=?", cnt)
                cmd.Parameters.AddWithValue("?", txtname.Text)
                reader = cmd.ExecuteReader
                reader.Read()
                If IsDBNull(reader(0)) Then

                Else
                    saleestamt = Val(reader(0))
                End If
                reader.Close()
                saleamtpayment = 0
                cmd = New OleDbCommand("select sum(netamt) from saleentryest where  accountname=?", cnt)
                cmd.Parameters.AddWithValue("?", txtname.Text)
                reader = cmd.ExecuteReader
                reader.Read()
                If IsDBNull(reader(0)) Then

                Else
                    saleamtpayment = Val(reader(0))
                End If
                reader.Close()
                saleamtrec = 0
                payment1 = 0
                ' saleposdetails is matched on partyname rather than accountname; salebillamt goes
                ' to the debit side and recamt (read next) to the credit side.
                cmd = New OleDbCommand("select sum(salebillamt) from saleposdetails where partyname=?", cnt)
                cmd.Parameters.AddWithValue("?", txtname.Text)
                reader = cmd.ExecuteReader
                reader.Read()
                If IsDBNull(reader(0)) Then

                Else
                    saleamtrec = Val(reader(0))
                End If
                reader.Close()
                cmd = New OleDbCommand("select sum(recamt) from saleposdetails where partyname=?", cnt)
                cmd.Parameters.AddWithValue("?", txtname.Text)
                reader = cmd.ExecuteReader
                reader.Read()
                If IsDBNull(reader(0)) Then

                Else
                    payment1 = Val(reader(0))
                End If
                reader.Close()
                crnoterec = 0
                cmd = New OleDbCommand("select sum(netamt) from creditnoteentry where  accountname=?", cnt)
                cmd.Parameters.AddWithValue("?", txtname.Text)
                reader = cmd.ExecuteReader
                reader.Read()
                If IsDBNull(reader(0)) Then

                Else
                    crnoterec = Val(reader(0))
                End If
                reader.Close()
                incomerec = 0
                cmd = New OleDbCommand("select sum(incomeamt) from incomeexp where accountname=?", cnt)
                cmd.Parameters.AddWithValue("?", txtname.Text)
                reader = cmd.ExecuteReader
                reader.Read()
                If IsDBNull(reader(0)) Then

                Else
                    incomerec = Val(reader(0))
                End If
                reader.Close()
                purreurnrec = 0
                cmd = New OleDbCommand("select sum(receiveamt) from saleentry where accountname=?", cnt)
                cmd.Parameters.AddWithValue("?", txtname.Text)
                reader = cmd.ExecuteReader
                reader.Read()
                If IsDBNull(reader(0)) Then

                Else
                    purreurnrec = Val(reader(0))
                End If
                reader.Close()
                crnotepayment = 0
                cmd = New OleDbCommand("select sum(receiveamt) from saleentrywho where accountname=?", cnt)
                cmd.Parameters.AddWithValue("?", txtname.Text)
                reader = cmd.ExecuteReader
                reader.Read()
                If IsDBNull(reader(0)) Then

                Else
                    crnotepayment = Val(reader(0))
                End If
                reader.Close()
                saleestamtrec = 0
                cmd = New OleDbCommand("select sum(receiveamt) from saleentrywhoest where accountname=?", cnt)
                cmd.Parameters.AddWithValue("?", txtname.Text)
                reader = cmd.ExecuteReader
                reader.Read()
                If IsDBNull(reader(0)) Then

                Else
                    saleestamtrec = Val(reader(0))
                End If
                reader.Close()
                purchaseestamtrec = 0
                cmd = New OleDbCommand("select sum(receiveamt) from saleentryest where accountname=?", cnt)
                cmd.Parameters.AddWithValue("?", txtname.Text)
                reader = cmd.ExecuteReader
                reader.Read()
                If IsDBNull(reader(0)) Then

                Else
                    purchaseestamtrec = Val(reader(0))
                End If
                reader.Close()
                difference = 0
                ' Journal credit and debit totals go into variables named difference and
                ' balancesign. Their names do not reflect their use: difference is added to cramt
                ' and balancesign to dramt.
                cmd = New OleDbCommand("select sum(cramt) from journalentry where accountname=?", cnt)
                cmd.Parameters.AddWithValue("?", txtname.Text)
                reader = cmd.ExecuteReader
                reader.Read()
                If IsDBNull(reader(0)) Then

                Else
                    difference = Val(reader(0))
                End If
                reader.Close()
                balancesign = 0
                cmd = New OleDbCommand("select sum(dramt) from journalentry where accountname=?", cnt)
                cmd.Parameters.AddWithValue("?", txtname.Text)
                reader = cmd.ExecuteReader
                reader.Read()
                If IsDBNull(reader(0)) Then

                Else
                    balancesign = Val(reader(0))
                End If
                reader.Close()
                purchaseamt = 0
                cmd = New OleDbCommand("select sum(netamt) from purchaseentry where accountname=?", cnt)
                cmd.Parameters.AddWithValue("?", txtname.Text)
                reader = cmd.ExecuteReader
                reader.Read()
                If IsDBNull(reader(0)) Then

                Else
                    purchaseamt = Val(reader(0))
                End If
                reader.Close()
                dibitnoteamt = 0
                cmd = New OleDbCommand("select sum(netamt) from debitnoteentry where accountname=?", cnt)
                cmd.Parameters.AddWithValue("?", txtname.Text)
                reader = cmd.ExecuteReader
                reader.Read()
                If IsDBNull(reader(0)) Then

                Else
                    dibitnoteamt = Val(reader(0))
                End If
                reader.Close()
                purchaseestamt = 0
                cmd = New OleDbCommand("select sum(netamt) from purchaseentryestimate where accountname=?", cnt)
                cmd.Parameters.AddWithValue("?", txtname.Text)
                reader = cmd.ExecuteReader
                reader.Read()
                If IsDBNull(reader(0)) Then

                Else
                    purchaseestamt = Val(reader(0))
                End If
                reader.Close()
                expamtpayment = 0
                cmd = New OleDbCommand("select sum(expamt) from incomeexp where accountname=?", cnt)
                cmd.Parameters.AddWithValue("?", txtname.Text)
                reader = cmd.ExecuteReader
                reader.Read()
                If IsDBNull(reader(0)) Then

                Else
                    expamtpayment = Val(reader(0))
                End If
                reader.Close()
                purchaseamtrec = 0
                cmd = New OleDbCommand("select sum(receiveamt) from purchaseentry where accountname=?", cnt)
                cmd.Parameters.AddWithValue("?", txtname.Text)
                reader = cmd.ExecuteReader
                reader.Read()
                If IsDBNull(reader(0)) Then

                Else
                    purchaseamtrec = Val(reader(0))
                End If
                reader.Close()
                purchasereceamt = 0
                cmd = New OleDbCommand("select sum(receiveamt) from purchaseentryestimate where accountname=?", cnt)
                cmd.Parameters.AddWithValue("?", txtname.Text)
                reader = cmd.ExecuteReader
                reader.Read()
                If IsDBNull(reader(0)) Then

                Else
                    purchasereceamt = Val(reader(0))
                End If
                reader.Close()

                ' Credit side: credit notes, income, journal credits, purchase and
                ' purchase-estimate net amounts, receipts on saleentry, saleentryest and
                ' saleentrywhoest, plus POS receipts.
                cramt = Val(Val(crnoterec) + Val(incomerec) + Val(difference) + Val(purchaseamt) + Val(purchaseestamt) + Val(purreurnrec) + Val(purchaseestamtrec) + payment1 + saleestamtrec)
                ' Debit side: net amounts of all four sale tables, POS bill amounts, journal
                ' debits, expenses, debit notes and the amounts received on both purchase tables.
                dramt = Val(Val(saleamtpayment1) + saleordderamt + saleestamt + Val(saleamtrec) + Val(saleamtpayment) + Val(balancesign) + Val(expamtpayment) + Val(dibitnoteamt) + purchasereceamt + purchaseamtrec)
                ' Balance = (opening debit + debits) − (opening credit + credits). Example: opdr
                ' 1000, dramt 5000, opcr 0, cramt 3500 gives 2500; a negative result means credits
                ' outweigh debits.
                balance = Val(Val(opdr) + Val(dramt)) - Val(Val(opcr) + Val(cramt))
                ' The numeric balance is written straight into the SQL text, and the account name
                ' is bound as the single positional OleDb parameter.
                cmd = New OleDbCommand("update accountnameentry set balanceamt=" & Val(balance) & " where accname=?", cnt)
                cmd.Parameters.AddWithValue("?", txtname.Text)
                cmd.ExecuteNonQuery()
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub LinkLabel1_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        Me.AddOwnedForm(accountsetup)
        ' Shows the window
        accountsetup.Show()
    End Sub

    ''' <summary>
    ''' Enter normally moves to cmbrefby. When stopdirectadd1 equals 2, the second Select moves
    ''' focus on to txtmobno instead, skipping the reference field.
    ''' </summary>
    Private Sub txtaddress2_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txtaddress2.KeyDown
        If e.KeyCode = Keys.Enter Then
            cmbrefby.Select()
            If stopdirectadd1 = 2 Then
                txtmobno.Select()
            Else
            End If

        Else
        End If
    End Sub

    Private Sub txtaddress2_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtaddress2.TextChanged

    End Sub

    ''' <summary>
    ''' Removes the bill numbered in txtentryno from both the bill table and its detail table after
    ''' a Yes/No confirmation. Val turns a blank or non-numeric entry number into 0.
    ''' </summary>
    Private Sub btndel_Click(sender As System.Object, e As System.EventArgs) Handles btndel.Click
        Try
            If MsgBox("DO YOU WANT TO BIILL DELETE : " & txtentryno.Text & " ", MsgBoxStyle.YesNo + MsgBoxStyle.Information) = MsgBoxResult.Yes Then


                cmd = New OleDbCommand("delete from saleentrywho where entryno=?", cnt)
                cmd.Parameters.AddWithValue("?", Val(txtentryno.Text))
                cmd.ExecuteNonQuery()
                cmd = New OleDbCommand("delete from salewhosaledetail where entryno=?", cnt)
                cmd.Parameters.AddWithValue("?", Val(txtentryno.Text))
                cmd.ExecuteNonQuery()
                ' Runs after both deletes, so it works on the tables as they stand without this
                ' bill.
                salestockupdatewho()

                ' Must run before DataGridView1itemsale.Rows.Clear, because accountbalace loops
                ' over the grid's row count and would do nothing once the grid is empty. Its
                ' saleentrywho sums now exclude the deleted bill.
                accountbalace()
                DataGridView1itemsale.Rows.Clear()
                ' The totals are reset to 0 before the form closes, so nothing on screen still
                ' shows the deleted bill's amounts.
                txtreceiveamt.Text = 0
                txtnetamt.Text = 0
                txtamt.Text = 0
                txtdis.Text = 0
                txtadj.Text = 0
                txtrounded.Text = 0
                txtmrpvalue.Text = 0
                txttotalqty.Text = 0
                txtfrieghtamt.Text = 0
                txtcashdisper.Text = 0
                txtcashdisamt.Text = 0
                txttax.Text = 0

                Me.Close()


            End If

            ' Runs whether the user answered Yes or No, closing whatever reader the form last
            ' opened.
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
    End Sub

    ''' <summary>
    ''' Enter on the box count moves straight to the quantity field.
    ''' </summary>
    Private Sub txtboxenter_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txtboxenter.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtqty.Select()
        Else
        End If
    End Sub

    ''' <summary>
    ''' Quantity is boxes times pack size, for example 3 boxes of 12 gives 36; blank or non-numeric
    ''' text counts as 0 through Val. It carries no Handles clause.
    ''' </summary>
    Private Sub TextBox3_TextChanged(sender As System.Object, e As System.EventArgs)
        txtqty.Text = Val(txtboxenter.Text) * Val(txtboxpack.Text)
    End Sub

    ''' <summary>
    ''' Escape jumps back to the date picker. Enter closes the notes panel and moves to quantity
    ''' when it is still empty, otherwise to the free quantity, highlighting whichever field
    ''' receives focus.
    ''' </summary>
    Private Sub txtitemnotes2_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txtitemnotes2.KeyDown
        If e.KeyCode = Keys.Escape Then
            DateTimePicker1.Select()
        End If
        If e.KeyCode = Keys.Enter Then
            GroupBox5.Hide()
            txtitemnotes1.BackColor = Color.White
            If txtqty.Text = "" Then
                txtqty.BackColor = Color.GreenYellow
                txtqty.Select()
            Else
                txtfree.BackColor = Color.GreenYellow
                txtfree.Select()

            End If


        Else
        End If
    End Sub

    Private Sub txtitemnotes2_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtitemnotes2.TextChanged

    End Sub

    ''' <summary>
    ''' The checkbox state alone decides whether GroupBox1 is visible.
    ''' </summary>
    Private Sub CheckBox4_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBox4.CheckedChanged
        If CheckBox4.Checked = True Then
            GroupBox1.Show()
        Else
            GroupBox1.Hide()
        End If
    End Sub

    ''' <summary>
    ''' GroupBox6 and GroupBox3 are always shown or hidden together.
    ''' </summary>
    Private Sub CheckBox6_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBox6.CheckedChanged
        If CheckBox6.Checked = True Then
            GroupBox6.Show()
            GroupBox3.Show()
        Else

            GroupBox6.Hide()
            GroupBox3.Hide()

        End If

    End Sub

    ''' <summary>
    ''' Opens another instance of this form owned by the current one, numbered one past this
    ''' invoice.
    ''' </summary>
    Private Sub Button5_Click(sender As System.Object, e As System.EventArgs)
        Dim xy As New saleentrywhopos
        Me.AddOwnedForm(xy)
        ' Shows the window
        xy.Show()
        ' With late binding the text is converted to a number before adding, so "15" becomes 16,
        ' and non-numeric text throws. The value is set after Show, so it replaces anything the
        ' new form's load wrote into txtinvno.
        xy.txtinvno.Text = txtinvno.Text + 1
    End Sub

    ''' <summary>
    ''' Enter moves focus to the payment-mode combo box. It carries no Handles clause.
    ''' </summary>
    Private Sub TextBox1_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then

            ComboBox1.Select()
        Else

        End If
    End Sub

    Private Sub TextBox1_TextChanged(sender As System.Object, e As System.EventArgs)
        ' Balance still owed = net amount − (amount received + other receipt). Example: 1000 −
        ' (600 + 150) = 250.
        txtrecbalance.Text = Val(txtnetamt.Text) - Val(Val(txtreceiveamt.Text) + Val(txtotherrec.Text))
    End Sub

    Private Sub ComboBox1_GotFocus(sender As Object, e As System.EventArgs) Handles ComboBox1.GotFocus

        ' Opening the list as soon as the combo gets focus lets the user choose with the arrow
        ' keys and Enter.
        ComboBox1.DroppedDown = True
    End Sub


    ''' <summary>
    ''' Enter ticks CheckBox4, which shows GroupBox1 through its CheckedChanged handler if it was
    ''' not already ticked. The button that finally keeps focus is set by the Label17 branch below.
    ''' </summary>
    Private Sub ComboBox1_KeyDown1(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles ComboBox1.KeyDown
        If e.KeyCode = Keys.Enter Then
            CheckBox4.Checked = True
            If CheckBox4.Checked = True Then
                Button1.Select()
            End If

            ' When Label17 reads "New", Button1 is shown and enabled and Button2 hidden; otherwise
            ' the reverse. Only one of the two buttons is ever usable at a time.
            If Label17.Text = "New" Then
                Button2.Hide()
                Button2.Enabled = False
                Button1.Show()
                Button1.Enabled = True
                Button1.Select()
            Else
                Button2.Show()
                Button2.Enabled = True
                Button1.Hide()
                Button1.Enabled = False

                Button2.Select()
            End If
        Else

        End If
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged_1(sender As System.Object, e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged

    End Sub
End Class
