' Adds and edits account records on a Windows form backed by an OleDb database, using the shared
' cmd, reader and cnt members that every handler reassigns. Typing in the name box fills
' DataGridView2 with matching accounts. Enter moves between fields and recolours them, and some
' amount boxes accept only digits and one decimal point. Button1 checks for a duplicate name,
' inserts a new accountnameentry row and advances the id in TextBox5. Button2 copies the database
' file to a backup, rewrites the row with that id, then renames the account in the transaction
' tables wherever the old name from txtaccountnameedit appears.
Imports System.Data.OleDb
Partial Public Class ladzerentery
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Supplies the regno value in both the insert and the update, as the 20th parameter in each.
    ''' </summary>
    Friend WithEvents txtpatientregno As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Key handling for the name box is passed to stopkey with the original event arguments, so any
    ''' Handled flag it sets applies here.
    ''' </summary>
    Private Sub txtname_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles txtname.KeyPress
        stopkey(sender, e)
    End Sub

    ''' <summary>
    ''' Each change in the text reruns a substring search. The grid is cleared and shown in place of
    ''' DataGridView1, then gets one row per account whose name contains the typed text. For
    ''' example, "ram" matches "Abram" and "Sriram". An empty box becomes the pattern "%%", which
    ''' lists every account.
    ''' </summary>
    Private Sub txtname_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txtname.TextChanged
        DataGridView2.Rows.Clear()
        DataGridView2.Show()
        DataGridView1.Hide()
        ' The ? placeholder is positional, and OleDb ignores the parameter name. The wildcards are
        ' put into the value rather than the SQL text, so the typed text is never spliced into the
        ' query.
        cmd = New OleDbCommand("select accname,accgroup,add1 from accountnameentry where accname like ?", cnt)
        cmd.Parameters.AddWithValue("@accname", "%" & txtname.Text & "%")

        reader = cmd.ExecuteReader

        While (reader.Read = True)

            With DataGridView2.Rows


                ' Cells go in query order (accname, accgroup, add1), so DataGridView2 needs at
                ' least three columns in that order.
                .Add(New Object() {reader(0), reader(1), reader(2)})
            End With
        End While
        ' The reader is closed so that the next command on cnt can run on the same connection.
        reader.Close()
    End Sub

    Private Sub txtaddress1_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles txtaddress1.KeyDown
        ' Enter hides the suggestion grid and sends a Tab, so the form's tab order decides which
        ' field gets focus next.
        If e.KeyCode = Keys.Enter Then
            DataGridView1.Hide()

            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtaddress1_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txtaddress1.TextChanged

    End Sub


    Private Sub txtaddress2_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles txtaddress2.KeyDown
        ' The field just left is painted AliceBlue and the next one LightGray. The focus itself
        ' moves by Tab, so the grey marks the right box only while the tab order follows this
        ' chain.
        If e.KeyCode = Keys.Enter Then
            txtaddress2.BackColor = Color.AliceBlue
            cmbcity.BackColor = Color.LightGray
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtaddress2_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txtaddress2.TextChanged

    End Sub


    Private Sub txtcity_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtcity_TextChanged(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub txtpicode_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles txtpicode.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' The chain continues: pincode to first mobile, first mobile to second mobile, second
            ' mobile to email, then email to PAN.
            txtpicode.BackColor = Color.AliceBlue
            txtmob1.BackColor = Color.LightGray
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtpicode_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txtpicode.TextChanged

    End Sub


    Private Sub txtmob1_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles txtmob1.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtmob1.BackColor = Color.AliceBlue
            txtmoB2.BackColor = Color.LightGray
            SendKeys.Send("{tab}")

        End If
    End Sub

    Private Sub txtmob1_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txtmob1.TextChanged

    End Sub


    Private Sub txtmo2_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles txtmoB2.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtmoB2.BackColor = Color.AliceBlue
            txtemail.BackColor = Color.LightGray
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtmo2_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txtmoB2.TextChanged

    End Sub

    Private Sub txtemail_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles txtemail.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtemail.BackColor = Color.AliceBlue
            txtpanno.BackColor = Color.LightGray
            SendKeys.Send("{tab}")
        End If

    End Sub


    Private Sub txtemail_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txtemail.TextChanged

    End Sub


    ''' <summary>
    ''' Despite its name, this handler serves txtpanno and marks txtdlno as the next field.
    ''' </summary>
    Private Sub txtvat_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles txtpanno.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtpanno.BackColor = Color.AliceBlue
            txtdlno.BackColor = Color.LightGray
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtvat_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txtpanno.TextChanged

    End Sub


    ''' <summary>
    ''' Despite its name, this handler serves txtaadharno and marks txtregno as the next field.
    ''' </summary>
    Private Sub txtcst_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles txtaadharno.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtaadharno.BackColor = Color.AliceBlue
            txtregno.BackColor = Color.LightGray
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtcst_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txtaadharno.TextChanged

    End Sub


    Private Sub txtregno_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles txtregno.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' The registration box hands over to the opening debit box, which then moves focus
            ' itself instead of sending Tab.
            txtregno.BackColor = Color.AliceBlue
            txtdropp.BackColor = Color.LightGray
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtregno_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txtregno.TextChanged

    End Sub

    Private Sub Button1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button1.Click
        ' Group and name are both required before any database work. An empty value in either one
        ' stops the save with a message.
        If cmbgroup.Text = "" Then
            MsgBox("PLEASE FILL GROUP NAME")
            Exit Sub
        End If
        If txtname.Text = "" Then
            MsgBox("PLEASE ENTER ITEM NAME")
            Exit Sub
        End If
        Try
            ' This is an exact-match check on accname. If any row is found, the reader is closed,
            ' the user is warned and focus returns to the name box without inserting. On the other
            ' path the reader is also closed before the insert uses cnt.
            cmd = New OleDbCommand("select * from accountnameentry where accname=?", cnt)
            cmd.Parameters.AddWithValue("@accname", txtname.Text)

            reader = cmd.ExecuteReader
            If (reader.Read = True) Then
                reader.Close()
                MsgBox("DUBLICATE ACCOUNT NAME ENTRY")
                txtname.Select()
                Exit Sub
            End If
            reader.Close()
            ' The insert names no columns, so the values must follow the table's column order: 20
            ' placeholders, a literal 0 as the 21st column, then 4 more placeholders, 25 columns
            ' in all. The 0 goes between regno and hqtname.
            cmd = New OleDbCommand("insert into accountnameentry values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?," & 0 & ",?,?,?,?)", cnt)
            ' OleDb binds these 24 parameters strictly by position. Their order must match the
            ' placeholders exactly, and the @names are only labels. The id is taken as typed in
            ' TextBox5.
            cmd.Parameters.AddWithValue("@idno", TextBox5.Text)
            cmd.Parameters.AddWithValue("@accgroup", cmbgroup.Text)
            cmd.Parameters.AddWithValue("@accname", txtname.Text)
            cmd.Parameters.AddWithValue("@add1", txtaddress1.Text)
            cmd.Parameters.AddWithValue("@add2", txtaddress2.Text)
            cmd.Parameters.AddWithValue("@city", cmbcity.Text)
            cmd.Parameters.AddWithValue("@pincode", txtpicode.Text)
            cmd.Parameters.AddWithValue("@mob1", txtmob1.Text)
            cmd.Parameters.AddWithValue("@mob2", txtmoB2.Text)
            cmd.Parameters.AddWithValue("@emailno", txtemail.Text)
            cmd.Parameters.AddWithValue("@panno", txtpanno.Text)
            cmd.Parameters.AddWithValue("@adharno", txtaadharno.Text)
            cmd.Parameters.AddWithValue("@gstin", txtregno.Text)
            cmd.Parameters.AddWithValue("@oppdr", txtdropp.Text)
            cmd.Parameters.AddWithValue("@oppcr", txtcropp.Text)
            cmd.Parameters.AddWithValue("@perdaypey", txtcreditlimit.Text)
            cmd.Parameters.AddWithValue("@statename", cmbstate.Text)
            cmd.Parameters.AddWithValue("@personname", cmbperson.Text)
            cmd.Parameters.AddWithValue("@dlno", txtdlno.Text)
            cmd.Parameters.AddWithValue("@regno", txtpatientregno.Text)
            cmd.Parameters.AddWithValue("@hqtname", cmbhqtname.Text)
            cmd.Parameters.AddWithValue("@billingon", cmbbillingon.Text)
            ' The date is passed as the picker's display text, so the stored value depends on the
            ' picker's format.
            cmd.Parameters.AddWithValue("@oppamtdate", DateTimePicker1oppdate.Text)
            cmd.Parameters.AddWithValue("@printingname", txtprintingname.Text)

            ' The steps below run only after the insert succeeds. They pass the new name on to
            ' other forms through their default instances.
            cmd.ExecuteNonQuery()
            ' The saved city is appended to the dropdown, so it can be offered for the next entry
            ' without reloading.
            cmbcity.Items.Add(cmbcity.Text)
            productnameentry.txtcompanyname.Text = txtname.Text
            purchaseentryproperties.cmbparty.Text = txtname.Text
            ' Only accounts in the PERSON group are added to the referral lists on the two
            ' purchase forms.
            If cmbgroup.Text = "PERSON" Then
                purchaseentry.cmbrefby.Text = txtname.Text
                purchaseentry.cmbrefby.Items.Add(txtname.Text)
                purchaseentryestimate.cmbrefby.Text = txtname.Text
                purchaseentryestimate.cmbrefby.Items.Add(txtname.Text)
            End If
            ' Name and printing name are emptied, while the boxes below are set to "0". The
            ' integer is converted to text. The combo boxes, txtdlno and txtpatientregno keep
            ' their values for the next entry.
            txtname.Text = ""
            txtprintingname.Text = ""

            txtaddress1.Text = 0
            txtaddress2.Text = 0
            txtpicode.Text = 0
            txtmob1.Text = 0
            txtmoB2.Text = 0
            txtemail.Text = 0
            txtpanno.Text = 0
            txtaadharno.Text = 0
            txtregno.Text = 0
            txtdropp.Text = 0
            txtcropp.Text = 0
            txtcreditlimit.Text = 0
            ' Val reads the leading number and the result is written back as text, so "17" becomes
            ' "18". Text that does not start with a number gives 0, so the box becomes "1".
            TextBox5.Text = Val(TextBox5.Text) + 1
            MsgBox("SUCCESS ITEM NAME ENTRY")
            txtname.Select()
        Catch ex As Exception
            ' An error at any step is shown as its message. If the insert had already succeeded,
            ' the row stays but the fields are not reset.
            MsgBox(ex.Message)

        End Try
    End Sub

    Private Sub Button1_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles Button1.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub TextBox2_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles txtdropp.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtdropp.BackColor = Color.AliceBlue
            txtcropp.BackColor = Color.LightGray
            ' Focus goes straight to the credit box with Select, so the tab order does not matter
            ' here.
            txtcropp.Select()
        Else

        End If
    End Sub

    Private Sub TextBox2_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles txtdropp.KeyPress
        ' Digits 0 to 9 (codes 48 to 57), backspace (8) and '.' (46) are allowed, and every other
        ' character is suppressed.
        If Asc(e.KeyChar) > 47 And Asc(e.KeyChar) < 58 Then
        Else
            If Not Asc(e.KeyChar) = 8 And Not Asc(e.KeyChar) = 46 Then
                e.Handled = True
            End If
        End If
        ' A second point is refused: with "12.5" already in the box, typing "." is dropped. And
        ' does not short-circuit, so both sides are evaluated, which has no side effects here.
        If Asc(e.KeyChar) = 46 And txtdropp.Text.Contains(".") Then
            e.Handled = True
        End If
    End Sub

    Private Sub TextBox2_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txtdropp.TextChanged

    End Sub

    Private Sub TextBox3_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles txtcropp.KeyDown
        ' Enter on the credit box moves focus straight to the state combo box.
        If e.KeyCode = Keys.Enter Then
            txtcropp.BackColor = Color.AliceBlue
            cmbstate.BackColor = Color.LightGray
            cmbstate.Select()
        Else

        End If
    End Sub

    Private Sub TextBox3_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles txtcropp.KeyPress
        ' This is the same digit, backspace and single-point filter used for the debit box,
        ' applied to the credit box.
        If Asc(e.KeyChar) > 47 And Asc(e.KeyChar) < 58 Then
        Else
            If Not Asc(e.KeyChar) = 8 And Not Asc(e.KeyChar) = 46 Then
                e.Handled = True
            End If
        End If
        If Asc(e.KeyChar) = 46 And txtcropp.Text.Contains(".") Then
            e.Handled = True
        End If
    End Sub

    Private Sub TextBox3_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txtcropp.TextChanged

    End Sub

    Private Sub TextBox4_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles txtcreditlimit.KeyDown

    End Sub

    Private Sub TextBox4_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles txtcreditlimit.KeyPress
        ' The credit limit box uses the same filter. Its KeyDown is empty, so Enter does not move
        ' focus from it.
        If Asc(e.KeyChar) > 47 And Asc(e.KeyChar) < 58 Then
        Else
            If Not Asc(e.KeyChar) = 8 And Not Asc(e.KeyChar) = 46 Then
                e.Handled = True
            End If
        End If
        If Asc(e.KeyChar) = 46 And txtcreditlimit.Text.Contains(".") Then
            e.Handled = True
        End If
    End Sub

    Private Sub TextBox4_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txtcreditlimit.TextChanged

    End Sub


    Private Sub cmbparty_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs)
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If


    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub Button2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button2.Click
        ' An account whose first address line reads "Defult" cannot be modified. This check runs
        ' before the other validation, so such an account is refused even when the rest of the
        ' form is filled.
        If txtaddress1.Text = "Defult" Then
            MsgBox("<-- Sorry No Delete/Modify Account, Please Contact Service Provider -->")
            Exit Sub
        End If
        If cmbgroup.Text = "" Then
            MsgBox("PLEASE FILL GROUP NAME")
            Exit Sub
        End If
        If txtname.Text = "" Then
            MsgBox("PLEASE ENTER ITEM NAME")
            Exit Sub
        End If
        Dim str As String
        Dim s As String
        Try
            str = Application.StartupPath() & "\BACKUP\" & Now.Day & "\" & Now.Month & "\" & Now.Year & " " & Now.Hour & ":" & Now.Minute & ":" & Now.Second & ".mdb"
            ' The database file is tortanix1.mdb in the startup folder. It is copied into BACKUP
            ' under a name of day-month-year-hour-minute-second followed by "Account name update"
            ' and the account name. The parts are not zero-padded, so 7 minutes appears as "7".
            ' File.Copy throws if the target exists or the folder is missing. That error is only
            ' shown, and the update still runs.
            s = Application.StartupPath() & "\tortanix1.mdb"
            IO.File.Copy(s, Application.StartupPath() & "\BACKUP\" & Now.Day & "-" & Now.Month & "-" & Now.Year & "-" & Now.Hour & "-" & Now.Minute & "-" & Now.Second & "Account name update" & txtname.Text & ".mdb")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        Try
            ' There are 24 SET values and then the WHERE id, 25 parameters in order. Both idno
            ' values come from TextBox5, so the row is found by id and the id itself cannot change
            ' here, while the name and every other field can.
            cmd = New OleDbCommand("update accountnameentry set idno=?,accgroup=?,accname=?,add1=?,add2=?,city=?,pincode=?,mob1=?,mob2=?,emailno=?,panno=?,adharno=?,gstin=?,oppdr=?,oppcr=?,perdaypey=?,statename=?,personname=?,dlno=?,regno=?,hqtname=?,billingon=?,oppamtdate=?,printingname=? where idno=?", cnt)
            cmd.Parameters.AddWithValue("@idno", TextBox5.Text)
            cmd.Parameters.AddWithValue("@accgroup", cmbgroup.Text)
            cmd.Parameters.AddWithValue("@accname", txtname.Text)
            cmd.Parameters.AddWithValue("@add1", txtaddress1.Text)
            cmd.Parameters.AddWithValue("@add2", txtaddress2.Text)
            cmd.Parameters.AddWithValue("@city", cmbcity.Text)
            cmd.Parameters.AddWithValue("@pincode", txtpicode.Text)
            cmd.Parameters.AddWithValue("@mob1", txtmob1.Text)
            cmd.Parameters.AddWithValue("@mob2", txtmoB2.Text)
            cmd.Parameters.AddWithValue("@emailno", txtemail.Text)
            cmd.Parameters.AddWithValue("@panno", txtpanno.Text)
            cmd.Parameters.AddWithValue("@adharno", txtaadharno.Text)
            cmd.Parameters.AddWithValue("@gstin", txtregno.Text)
            cmd.Parameters.AddWithValue("@oppdr", txtdropp.Text)
            cmd.Parameters.AddWithValue("@oppcr", txtcropp.Text)
            cmd.Parameters.AddWithValue("@perdaypey", txtcreditlimit.Text)
            cmd.Parameters.AddWithValue("@statename", cmbstate.Text)
            cmd.Parameters.AddWithValue("@personname", cmbperson.Text)
            cmd.Parameters.AddWithValue("@dlno", txtdlno.Text)
            cmd.Parameters.AddWithValue("@regno", txtpatientregno.Text)
            cmd.Parameters.AddWithValue("@hqtname", cmbhqtname.Text)
            cmd.Parameters.AddWithValue("@billingon", cmbbillingon.Text)
            cmd.Parameters.AddWithValue("@oppamtdate", DateTimePicker1oppdate.Text)
            cmd.Parameters.AddWithValue("@printingname", txtprintingname.Text)
            cmd.Parameters.AddWithValue("@whereidno", TextBox5.Text)
            cmd.ExecuteNonQuery()
            ' Each related table is renamed wherever its stored name equals txtaccountnameedit,
            ' which must hold the name from before the edit. If that box does not hold a matching
            ' name, these tables are left unchanged. The statements run one after another on cnt,
            ' and an exception stops the sequence, leaving the tables already updated as they are.
            cmd = New OleDbCommand("update saleentry set accountname=? where accountname=?", cnt)
            cmd.Parameters.AddWithValue("@newname", txtname.Text)
            cmd.Parameters.AddWithValue("@oldname", txtaccountnameedit.Text)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salegreenveg set accountname=? where accountname=?", cnt)
            cmd.Parameters.AddWithValue("@newname", txtname.Text)
            cmd.Parameters.AddWithValue("@oldname", txtaccountnameedit.Text)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salegreenvegdetails set accountname=? where accountname=?", cnt)
            cmd.Parameters.AddWithValue("@newname", txtname.Text)
            cmd.Parameters.AddWithValue("@oldname", txtaccountnameedit.Text)
            cmd.ExecuteNonQuery()
            ' Detail tables also get accountcode set to the id in TextBox5, so their code is
            ' rewritten along with the name.
            cmd = New OleDbCommand("update saleentrydetail set accountname=?,accountcode=? where accountname=?", cnt)
            cmd.Parameters.AddWithValue("@newname", txtname.Text)
            cmd.Parameters.AddWithValue("@accountcode", TextBox5.Text)
            cmd.Parameters.AddWithValue("@oldname", txtaccountnameedit.Text)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentrywho set accountname=? where accountname=?", cnt)
            cmd.Parameters.AddWithValue("@newname", txtname.Text)
            cmd.Parameters.AddWithValue("@oldname", txtaccountnameedit.Text)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salewhosaledetail set accountname=?,accountcode=? where accountname=?", cnt)
            cmd.Parameters.AddWithValue("@newname", txtname.Text)
            cmd.Parameters.AddWithValue("@accountcode", TextBox5.Text)
            cmd.Parameters.AddWithValue("@oldname", txtaccountnameedit.Text)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseentry set accountname=? where accountname=?", cnt)
            cmd.Parameters.AddWithValue("@newname", txtname.Text)
            cmd.Parameters.AddWithValue("@oldname", txtaccountnameedit.Text)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseentrydetail set accountname=?,accountcode=? where accountname=?", cnt)
            cmd.Parameters.AddWithValue("@newname", txtname.Text)
            cmd.Parameters.AddWithValue("@accountcode", TextBox5.Text)
            cmd.Parameters.AddWithValue("@oldname", txtaccountnameedit.Text)
            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("update purchasegreenveg set accountname=? where accountname=?", cnt)
            cmd.Parameters.AddWithValue("@newname", txtname.Text)
            cmd.Parameters.AddWithValue("@oldname", txtaccountnameedit.Text)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purgreenveg set accountname=? where accountname=?", cnt)
            cmd.Parameters.AddWithValue("@newname", txtname.Text)
            cmd.Parameters.AddWithValue("@oldname", txtaccountnameedit.Text)
            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("update purchaseentryestimate set accountname=? where accountname=?", cnt)
            cmd.Parameters.AddWithValue("@newname", txtname.Text)
            cmd.Parameters.AddWithValue("@oldname", txtaccountnameedit.Text)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseentrydetailest set accountname=?,accountcode=? where accountname=?", cnt)
            cmd.Parameters.AddWithValue("@newname", txtname.Text)
            cmd.Parameters.AddWithValue("@accountcode", TextBox5.Text)
            cmd.Parameters.AddWithValue("@oldname", txtaccountnameedit.Text)
            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("update creditnoteentry set accountname=? where accountname=?", cnt)
            cmd.Parameters.AddWithValue("@newname", txtname.Text)
            cmd.Parameters.AddWithValue("@oldname", txtaccountnameedit.Text)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update creditnotedetail set accountname=?,accountcode=? where accountname=?", cnt)
            cmd.Parameters.AddWithValue("@newname", txtname.Text)
            cmd.Parameters.AddWithValue("@accountcode", TextBox5.Text)
            cmd.Parameters.AddWithValue("@oldname", txtaccountnameedit.Text)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update debitnoteentry set accountname=? where accountname=?", cnt)
            cmd.Parameters.AddWithValue("@newname", txtname.Text)
            cmd.Parameters.AddWithValue("@oldname", txtaccountnameedit.Text)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update debitnoteentrydetail set accountname=?,accountcode=? where accountname=?", cnt)
            cmd.Parameters.AddWithValue("@newname", txtname.Text)
            cmd.Parameters.AddWithValue("@accountcode", TextBox5.Text)
            cmd.Parameters.AddWithValue("@oldname", txtaccountnameedit.Text)
            cmd.ExecuteNonQuery()

            ' This table stores the account as partyname and partyid instead of accountname and
            ' accountcode, but the matching still uses the old name.
            cmd = New OleDbCommand("update saleposdetails set partyname=?,partyid=? where partyname=?", cnt)
            cmd.Parameters.AddWithValue("@newname", txtname.Text)
            cmd.Parameters.AddWithValue("@partyid", TextBox5.Text)
            cmd.Parameters.AddWithValue("@oldname", txtaccountnameedit.Text)
            cmd.ExecuteNonQuery()

            ' This is the last of 19 statements, the account row plus 18 renames. The success
            ' message appears only when every one of them has run.
            cmd = New OleDbCommand("update incomeexp set accountname=? where accountname=?", cnt)
            cmd.Parameters.AddWithValue("@newname", txtname.Text)
            cmd.Parameters.AddWithValue("@oldname", txtaccountnameedit.Text)
            cmd.ExecuteNonQuery()
            MsgBox("SUCCESS UPDATE --> " & txtname.Text & "")

            ' After an update the fields are left filled, and focus returns to the id box.
            TextBox5.Select()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
End Class
