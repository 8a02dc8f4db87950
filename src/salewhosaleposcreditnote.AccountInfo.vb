' Keyboard handling for the party, date, payment and item-pick parts of a credit note entry form,
' with lookups against the accountnameentry and stockentry tables. The party name box is the hub:
' function keys open lookup, ledger and account-editor forms, Enter checks the name exists and
' fills the address fields, and accountinfo fills the read-only info labels and colours sale-grid
' cells. All direct queries share the module-level connection.cmd and connection.reader, so each
' reader is closed before the next command reuses those fields. Focus moves date → name → address
' 1 → address 2 → mobile, with yellow marking the active box and white the one just left.
Imports System.Data.OleDb
Partial Public Class salewhosaleposcreditnote
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each key test below is an independent If, so one key press runs only the branch matching its
    ''' KeyCode.
    ''' </summary>
    Private Sub txtpatientname_KeyDown1(ByVal sender As Object, ByVal e As KeyEventArgs) Handles txtname.KeyDown
        If e.KeyCode = Keys.F2 Then
            ' With an empty name, F2 opens the party search form; with a name already typed it
            ' hides the two text panels and shows that party's dues instead.
            If txtname.Text = "" Then
                Dim customerfindd As New retailpartyfind
                Me.AddOwnedForm(customerfindd)
                customerfindd.Show()
                customerfindd.Label30.Text = "SALEPOS"
                ' Widths index columns 0 to 3, so the bound retailpartyfind table must supply at
                ' least four columns or this line throws.
                customerfindd.DataGridView1registrationrpt.DataSource = suggest.ds.Tables("retailpartyfind")

                customerfindd.DataGridView1registrationrpt.Columns(0).Width = 150
                customerfindd.DataGridView1registrationrpt.Columns(1).Width = 200
                customerfindd.DataGridView1registrationrpt.Columns(2).Width = 200
                customerfindd.DataGridView1registrationrpt.Columns(3).Width = 151
                customerfindd.txtaccountname.Select()
                suggest.sign = 0

            Else
                RichTextBox2shipto.Hide()
                RichTextBox2itemdesc.Hide()
                duespartywise()

            End If

        End If
        If e.KeyCode = Keys.Escape Then
            DateTimePicker3entry.Select()
        End If
        If e.KeyCode = Keys.F8 Then
            ' F8 swaps the lower panel to the ship-to box, hiding the dues grid and item
            ' description that share that space.
            DataGridView4mobbilldues.Hide()
            RichTextBox2itemdesc.Hide()
            RichTextBox2shipto.Show()
            RichTextBox2shipto.Select()
        End If

        ' Pressing Shift alone refreshes the info labels for whatever is typed so far, which is
        ' the case the comment inside accountinfo covers.
        If e.KeyCode = Keys.ShiftKey Then
            accountinfo()
        End If
        If e.KeyCode = Keys.F6 Then
            My.Forms.ladgeraccountsingle.txtname.Text = txtname.Text
            Me.AddOwnedForm(My.Forms.ladgeraccountsingle)
            My.Forms.ladgeraccountsingle.Show()

        End If
        If e.KeyCode = Keys.F3 Then
            Me.AddOwnedForm(My.Forms.ladzerentery)
            My.Forms.ladzerentery.Show()
            ' F3 opens the account editor with the group preset for a new sundry-debtor party.
            My.Forms.ladzerentery.cmbgroup.Text = "PARTY-SUNDRY DEB"
        End If


        If e.KeyCode = Keys.F5 Then

            Try
                ' F5 rebuilds the drop-down from every distinct account name, so parties added in
                ' the editor become selectable without reopening this form.
                txtname.Items.Clear()
                connection.cmd = New OleDbCommand("select distinct accname from accountnameentry ", connection.cnt)
                connection.reader = connection.cmd.ExecuteReader
                While connection.reader.Read
                    txtname.Items.Add(connection.reader(0))
                End While
                connection.reader.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If

        If e.KeyCode = Keys.Enter Then
            ' Only the empty string and a single space are rejected as blank.
            If txtname.Text = " " Or txtname.Text = "" Then
                MsgBox("<-- Please Enter Account Name -->")
                txtname.Select()
            Else


                ' OleDb binds "?" placeholders by position, so the "@accname" name is only a
                ' label; the match is on the exact text typed.
                connection.cmd = New OleDbCommand("select * from accountnameentry where accname=?", connection.cnt)
                connection.cmd.Parameters.AddWithValue("@accname", txtname.Text)
                connection.reader = connection.cmd.ExecuteReader
                If connection.reader.HasRows Then

                Else
                    ' The reader is closed before the message box and early exit so the shared
                    ' reader is not left open on the no-match path.
                    connection.reader.Close()
                    MsgBox("<-- Please Select Correct Account Name -->")
                    txtname.Select()
                    Exit Sub
                End If
                connection.reader.Close()

                ' Stored details are copied in only when address 1 looks unfilled ("", " ", "0" or
                ' "-"), so an address the user already typed is kept.
                If txtaddress1.Text = "" Or txtaddress1.Text = " " Or txtaddress1.Text = "0" Or txtaddress1.Text = "-" Then

                    connection.cmd = New OleDbCommand("select add1,add2,mob1,statename,gstin,balanceamt,billingon from accountnameentry where accname=?", connection.cnt)
                    connection.cmd.Parameters.AddWithValue("@accname", txtname.Text)
                    connection.reader = connection.cmd.ExecuteReader
                    While connection.reader.Read
                        txtaddress1.Text = connection.reader(0)
                        txtaddress2.Text = connection.reader(1)
                        txtmobileno.Text = connection.reader(2)
                        lblstatename.Text = connection.reader(3)
                        txtgstno.Text = connection.reader(4)
                        lblbackdues.Text = connection.reader(5)
                        ' The sale grid's fourth column header takes the party's billingon value,
                        ' so the column label changes per party.
                        DataGridView1sale.Columns(3).HeaderText = connection.reader(6)
                        ' Stored "0" placeholders for address and mobile are shown as blank boxes
                        ' rather than a literal zero.
                        If txtaddress1.Text = "0" Then
                            txtaddress1.Text = ""
                        End If
                        If txtaddress2.Text = "0" Then
                            txtaddress2.Text = ""
                        End If
                        If txtmobileno.Text = "0" Then
                            txtmobileno.Text = ""
                        End If

                    End While
                    connection.reader.Close()

                End If

                txtname.BackColor = Color.White
                txtaddress1.BackColor = Color.Yellow
                txtaddress1.Select()
                GroupBox4.Show()
                GroupBox7item.Hide()
                accountinfo()
                ' The comparisons are case-sensitive: "Cash Sale" or "CASH SALE" relabels for a
                ' walk-in party, but "Cash sale" falls to the Else branch.
                If txtname.Text = "Cash Sale" Or txtname.Text = "Counter Sale" Or txtname.Text = "counter sale" Or txtname.Text = "CASH SALE" Or txtname.Text = "COUNTER SALE" Then
                    Label11.Text = "Party Name"
                    Label62.Show()
                    Label62.Text = "Address"
                Else
                    Label62.Hide()
                    Label11.Text = "Address"

                End If
            End If
        End If
        ' F4 opens the account editor in edit mode, showing Button2 and Button3 and hiding
        ' Button1.
        If e.KeyCode = Keys.F4 Then
            If txtname.Text = " " Or txtname.Text = "" Then
                MsgBox("<-- Please Enter Account Name -->")
                txtname.Select()
                Exit Sub
            End If
            Me.AddOwnedForm(My.Forms.ladzerentery)
            My.Forms.ladzerentery.Show()
            My.Forms.ladzerentery.Button2.Show()
            My.Forms.ladzerentery.Button3.Show()
            My.Forms.ladzerentery.Button1.Hide()
            Try
                Dim myds_ As DataSet
                Dim mysql_ As String

                myds_ = New DataSet
                mysql_ = "select * from accountnameentry where accname=?"
                Dim DataAdapter_ As OleDbDataAdapter
                Dim CmdBuilder_ As OleDbCommandBuilder

                DataAdapter_ = New OleDbDataAdapter(mysql_, connection.cnt)
                DataAdapter_.SelectCommand.Parameters.AddWithValue("@accname", txtname.Text)
                CmdBuilder_ = New OleDbCommandBuilder(DataAdapter_)

                ' Fields are copied by column position, so items 0 to 18 and 21 to 24 must stay in
                ' this order in accountnameentry; items 19 and 20 are not copied.
                DataAdapter_.Fill(myds_, "accountnameentry")
                ' If no row matches, Rows(0) throws and the Catch shows the message, leaving the
                ' editor open with whatever it held.
                My.Forms.ladzerentery.txtaccountnameedit.Text = myds_.Tables(0).Rows(0).Item(2)
                My.Forms.ladzerentery.TextBox5.Text = myds_.Tables(0).Rows(0).Item(0)
                My.Forms.ladzerentery.cmbgroup.Text = myds_.Tables(0).Rows(0).Item(1)
                My.Forms.ladzerentery.txtname.Text = myds_.Tables(0).Rows(0).Item(2)
                My.Forms.ladzerentery.txtaddress1.Text = myds_.Tables(0).Rows(0).Item(3)
                My.Forms.ladzerentery.txtaddress2.Text = myds_.Tables(0).Rows(0).Item(4)
                My.Forms.ladzerentery.cmbcity.Text = myds_.Tables(0).Rows(0).Item(5)
                My.Forms.ladzerentery.txtpicode.Text = myds_.Tables(0).Rows(0).Item(6)
                My.Forms.ladzerentery.txtmob1.Text = myds_.Tables(0).Rows(0).Item(7)
                My.Forms.ladzerentery.txtmoB2.Text = myds_.Tables(0).Rows(0).Item(8)
                My.Forms.ladzerentery.txtemail.Text = myds_.Tables(0).Rows(0).Item(9)
                My.Forms.ladzerentery.txtpanno.Text = myds_.Tables(0).Rows(0).Item(10)
                My.Forms.ladzerentery.txtaadharno.Text = myds_.Tables(0).Rows(0).Item(11)
                My.Forms.ladzerentery.txtregno.Text = myds_.Tables(0).Rows(0).Item(12)
                My.Forms.ladzerentery.txtdropp.Text = myds_.Tables(0).Rows(0).Item(13)
                My.Forms.ladzerentery.txtcropp.Text = myds_.Tables(0).Rows(0).Item(14)
                My.Forms.ladzerentery.txtcreditlimit.Text = myds_.Tables(0).Rows(0).Item(15)
                My.Forms.ladzerentery.cmbstate.Text = myds_.Tables(0).Rows(0).Item(16)
                My.Forms.ladzerentery.cmbperson.Text = myds_.Tables(0).Rows(0).Item(17)
                My.Forms.ladzerentery.txtdlno.Text = myds_.Tables(0).Rows(0).Item(18)
                My.Forms.ladzerentery.cmbhqtname.Text = myds_.Tables(0).Rows(0).Item(21)
                My.Forms.ladzerentery.cmbbillingon.Text = myds_.Tables(0).Rows(0).Item(22)
                My.Forms.ladzerentery.DateTimePicker1oppdate.Text = myds_.Tables(0).Rows(0).Item(23)
                My.Forms.ladzerentery.txtprintingname.Text = myds_.Tables(0).Rows(0).Item(24)
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try


            ' An account whose address 1 reads "Defult" gets its name, group and address locked in
            ' the editor.
            If My.Forms.ladzerentery.txtaddress1.Text = "Defult" Then
                My.Forms.ladzerentery.txtname.Enabled = False
                My.Forms.ladzerentery.cmbgroup.Enabled = False
                My.Forms.ladzerentery.txtaddress1.Enabled = False
            End If

        End If

    End Sub

    Private Sub txtpatientname_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtname.SelectedIndexChanged

    End Sub

    Private Sub TextBox5_KeyDown1(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtaddress2.KeyDown


        If e.KeyCode = Keys.Escape Then
            txtaddress1.Select()
        End If

        If e.KeyCode = Keys.Enter Then
            txtaddress2.BackColor = Color.White
            txtmobileno.BackColor = Color.Yellow
            txtmobileno.Select()

        Else

        End If
    End Sub

    Private Sub TextBox5_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtaddress2.TextChanged

    End Sub


    Private Sub DateTimePicker3entry_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles DateTimePicker3entry.KeyDown
        If e.KeyCode = Keys.Escape Then
            Dim msg9 As Integer
            ' MsgBox returns the button pressed, compared here with vbYes; No leaves the form
            ' open.
            msg9 = MsgBox("Do You Want To Close Or Back", MsgBoxStyle.Information + MsgBoxStyle.YesNo)
            If msg9 = vbYes Then
                Me.Close()


            End If

        End If
        If e.KeyCode = Keys.Enter Then
            ' The round-off box is cleared on every Enter, before the date prompt, so it is
            ' cleared even when the user then declines the date change.
            ckhroundedoff.Checked = False
            ' The two pickers are compared by their displayed text; a differing entry date needs
            ' confirmation, and No keeps focus on the date.
            If DateTimePicker1.Text = DateTimePicker3entry.Text Then

            Else

                Dim msg9 As Integer
                msg9 = MsgBox("Do You Want To Change Date", MsgBoxStyle.Information + MsgBoxStyle.YesNo)
                If msg9 = vbNo Then
                    DateTimePicker3entry.Select()
                    Exit Sub
                End If

            End If

            DateTimePicker3entry.BackColor = Color.White
            txtname.BackColor = Color.Yellow
            txtname.Select()
        Else

        End If
    End Sub

    Private Sub DateTimePicker3entry_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker3entry.ValueChanged

    End Sub

    ''' <summary>
    ''' Ticking CheckBox4 shows the account group box together with the item description box, and
    ''' unticking hides both.
    ''' </summary>
    Private Sub CheckBox4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox4.CheckedChanged
        If CheckBox4.Checked Then
            GroupBox4.Show()
            RichTextBox2itemdesc.Show()
        Else
            GroupBox4.Hide()
            RichTextBox2itemdesc.Hide()
        End If
    End Sub

    ''' <summary>
    ''' Fills the info labels for the party in txtname, then colours the sale grid's cell 4 by
    ''' comparing it with cell 5.
    ''' </summary>
    Sub accountinfo()
        Try
            ' All labels are reset to "-" first so a failed or empty lookup never leaves the
            ' previous party's details showing.
            lbldlno.Text = "-"
            lblgstin.Text = "-"
            lblstate.Text = "-"
            lbladd1.Text = "-"
            lbladd2.Text = "-"
            lblhqtarea.Text = "-"
            lblmobno.Text = "-"
            lblcityname.Text = "-"
            lblpincode.Text = "-"
            lblemaiid.Text = "-"
            lblpanno.Text = "-"
            lblbillingon.Text = "-"
            lblpostname.Text = "-"


            Dim myds As DataSet
            Dim mysql As String

            myds = New DataSet
            mysql = "select dlno,gstin,statename,add1,add2,hqtname,mob1,city,pincode,emailno,panno,billingon,oppamtdate,perdaypey,balanceamt from accountnameentry where accname=?"
            Dim DataAdapter As OleDbDataAdapter
            Dim CmdBuilder As OleDbCommandBuilder

            DataAdapter = New OleDbDataAdapter(mysql, connection.cnt)
            DataAdapter.SelectCommand.Parameters.AddWithValue("@accname", txtname.Text)
            CmdBuilder = New OleDbCommandBuilder(DataAdapter)

            DataAdapter.Fill(myds, "accountnameentry")
            ' A name that is no account yet, such as a part typed before a capital letter's Shift,
            ' leaves the dashes without an error box.
            If myds.Tables(0).Rows.Count = 0 Then Exit Try
            lbldlno.Text = myds.Tables(0).Rows(0).Item(0)
            lblgstin.Text = myds.Tables(0).Rows(0).Item(1)
            lblstate.Text = myds.Tables(0).Rows(0).Item(2)
            lbladd1.Text = myds.Tables(0).Rows(0).Item(3)
            lbladd2.Text = myds.Tables(0).Rows(0).Item(4)
            lblhqtarea.Text = myds.Tables(0).Rows(0).Item(5)
            lblmobno.Text = myds.Tables(0).Rows(0).Item(6)
            lblcityname.Text = myds.Tables(0).Rows(0).Item(7)
            lblpincode.Text = myds.Tables(0).Rows(0).Item(8)
            lblemaiid.Text = myds.Tables(0).Rows(0).Item(9)
            lblpanno.Text = myds.Tables(0).Rows(0).Item(10)
            lblbillingon.Text = myds.Tables(0).Rows(0).Item(11)
            ' Item 12 (oppamtdate) is skipped; the credit-limit label takes item 13, perdaypey,
            ' and back dues take balanceamt.
            lblcreditlimit.Text = myds.Tables(0).Rows(0).Item(13)
            lblbackdues.Text = myds.Tables(0).Rows(0).Item(14)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        ' Rows whose cell 5 is zero or not numeric keep their colour; otherwise cell 4 below cell
        ' 5 is PaleGreen and equal or above is Red, e.g. 8 vs 10 gives PaleGreen, 10 vs 10 gives
        ' Red.
        For a As Integer = 0 To DataGridView1sale.Rows.Count - 1
            If DataGridView1sale.Rows.Count > 0 Then

                If Val(DataGridView1sale.Rows(a).Cells(5).Value) > 0 Then
                    If Val(DataGridView1sale.Rows(a).Cells(4).Value) < Val(DataGridView1sale.Rows(a).Cells(5).Value) Then

                        DataGridView1sale.Rows(a).Cells(4).Style.BackColor = Color.PaleGreen
                    Else
                        DataGridView1sale.Rows(a).Cells(4).Style.BackColor = Color.Red

                    End If
                End If
            End If
        Next

    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' The button and the End key in RichTextBox1 share one path: clear the serial-number tick,
    ''' hide GroupBox2, then run middlecal.
    ''' </summary>
    Private Sub Button5_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        chkitemserialno.Checked = False
        GroupBox2.Hide()
        middlecal()
    End Sub


    Private Sub RichTextBox1_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles RichTextBox1.KeyDown
        If e.KeyCode = Keys.End Then
            chkitemserialno.Checked = False
            GroupBox2.Hide()
            middlecal()
        End If

    End Sub


    Private Sub RichTextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RichTextBox1.TextChanged

    End Sub

    Private Sub cmbbilltype_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbbilltype.SelectedIndexChanged
        ' Only the exact text "Cash" disables the cash and online inputs; any other bill type
        ' enables them and moves focus to cash.
        If cmbbilltype.Text = "Cash" Then
            txtcash.Enabled = False
            txtonline.Enabled = False

        Else
            txtcash.Enabled = True
            txtonline.Enabled = True
            txtcash.Select()
        End If
    End Sub

    Private Sub txtcash_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles txtcash.KeyDown
        If e.KeyCode = Keys.Enter Then
            cmbonlinetype.Select()
        Else

        End If
    End Sub

    Private Sub txtcash_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtcash.TextChanged
        dueamatshow()
    End Sub

    Private Sub cmbonlinetype_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles cmbonlinetype.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtonline.Select()
        Else

        End If

    End Sub

    Sub dueamatshow()
        ' Dues are net amount minus cash plus online, rounded to two places; Val turns blank or
        ' non-numeric text into 0. For example, net 1000, cash 250.5 and online 300 give 449.5.
        txtdusesamt.Text = Math.Round(Val(txtnetamt.Text) - Val(Val(txtcash.Text) + Val(txtonline.Text)), 2)
    End Sub


    Private Sub cmbonlinetype_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbonlinetype.SelectedIndexChanged

    End Sub


    Private Sub DataGridView3_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DataGridView3.KeyPress
        GroupBox7item.Show()
    End Sub

    ''' <summary>
    ''' On key release in the item grid, loads stock and rates for the current row's product into
    ''' its cells, then refreshes the item details.
    ''' </summary>
    Private Sub DataGridView3_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView3.KeyUp
        CheckBox1.Checked = False
        If CheckBox4.Checked = True Then
            GroupBox7item.Show()

        End If
        Label57.Text = "Item Stock : "
        ' With no current row there is nothing to look up, so only the stock label reset is kept.
        If DataGridView3.CurrentRow Is Nothing Then
            Exit Sub
        End If
        If IsDBNull(DataGridView3.CurrentRow.Cells(1).Value) Then
            DataGridView3.CurrentRow.Cells(1).Value = 0
        End If
        If DataGridView3.Rows.Count > 0 Then
            connection.cmd = New OleDbCommand("select sum(totalstock) from stockentry  where productname=?", connection.cnt)
            ' Appending "" turns a Nothing or DBNull product cell into an empty string, so the
            ' query runs and simply matches no rows.
            connection.cmd.Parameters.AddWithValue("@productname", DataGridView3.CurrentRow.Cells(0).Value & "")
            connection.reader = connection.cmd.ExecuteReader
            While connection.reader.Read
                ' SUM over no matching rows returns DBNull, so the label shows 0 and cell 1 keeps
                ' its value, which is 0 if it was DBNull before.
                If IsDBNull(connection.reader(0)) Then
                    Label57.Text = "Item Stock : " & 0
                Else
                    Label57.Text = "Item Stock : " & connection.reader(0)
                    DataGridView3.CurrentRow.Cells(1).Value = connection.reader(0)
                End If

            End While
            connection.reader.Close()

            connection.cmd = New OleDbCommand("select salerate,purrate,mrprate from stockentry  where productname=?", connection.cnt)
            connection.cmd.Parameters.AddWithValue("@productname", DataGridView3.CurrentRow.Cells(0).Value & "")
            connection.reader = connection.cmd.ExecuteReader

            ' When several stockentry rows share the product name, each pass overwrites the cells,
            ' so the last row read sets the rates.
            While connection.reader.Read
                ' Only salerate is tested for DBNull; when it is null, sale, purchase and MRP
                ' cells (3, 4, 8) are all set to 0.
                If IsDBNull(connection.reader(0)) Then
                    DataGridView3.CurrentRow.Cells(3).Value = 0
                    DataGridView3.CurrentRow.Cells(4).Value = 0
                    DataGridView3.CurrentRow.Cells(8).Value = 0
                Else
                    DataGridView3.CurrentRow.Cells(3).Value = connection.reader(0)
                    DataGridView3.CurrentRow.Cells(4).Value = connection.reader(1)
                    DataGridView3.CurrentRow.Cells(8).Value = connection.reader(2)
                End If
            End While
            connection.reader.Close()
            iteminfodetals()
        End If

    End Sub

End Class
