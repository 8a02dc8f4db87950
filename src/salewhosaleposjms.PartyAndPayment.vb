' Drives the party and payment steps of a sale form from the keyboard. Focus moves in a fixed
' chain: the entry date, then the party name, then the two address lines, then the mobile number,
' with the box in focus turned yellow. The name box's key handler checks the party against
' accountnameentry, fills the address fields, and calls accountinfo, which fills the info labels
' and recolours the sale grid. Payment handlers keep txtdusesamt in step with the cash amount.
' Item-grid key presses look up stock and rates in stockentry. All handlers share the form-level
' cmd, reader and cnt, so each reader is closed before the next command runs.
Imports System.Data.OleDb
Imports System.Math

Partial Public Class salewhosaleposjms
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles each function key in its own If block, and most blocks end with Exit Sub. An F2
    ''' press with a name already typed falls through the later checks, but none of them match F2.
    ''' </summary>
    Private Sub txtpatientname_KeyDown1(sender As Object, e As KeyEventArgs) Handles txtname.KeyDown
        If e.KeyCode = Keys.F2 Then
            ' With no name, F2 opens the party finder. With a name, it hides both rich text boxes
            ' and shows that party's dues through duespartywise.
            If txtname.Text = "" Then
                Dim ff As New retailpartyfind
                AddOwnedForm(ff)
                ff.Show()
                ff.Label30.Text = "SALEPOS"
                ' ds must already hold a retailpartyfind table with at least four columns, because
                ' the width settings below index columns 0 to 3.
                ff.DataGridView1registrationrpt.DataSource = ds.Tables("retailpartyfind")
                ff.DataGridView1registrationrpt.Columns(0).Width = 150
                ff.DataGridView1registrationrpt.Columns(1).Width = 200
                ff.DataGridView1registrationrpt.Columns(2).Width = 200
                ff.DataGridView1registrationrpt.Columns(3).Width = 151
                ff.txtaccountname.Select()
                suggest.sign = 0
                Exit Sub
            Else
                RichTextBox2shipto.Hide()
                RichTextBox2itemdesc.Hide()
                duespartywise()
            End If
        End If

        If e.KeyCode = Keys.Escape Then
            DateTimePicker3entry.Select()
            Exit Sub
        End If
        If e.KeyCode = Keys.F8 Then

            ' F8 swaps the dues grid and the item description for the ship-to box, and puts focus
            ' in it.
            DataGridView4mobbilldues.Hide()
            RichTextBox2itemdesc.Hide()
            RichTextBox2shipto.Show()
            RichTextBox2shipto.Select()
            Exit Sub
        End If

        ' Shift alone triggers this, so typing capital letters in the name box reloads the account
        ' panel each time; a part name leaves it at dashes.
        If e.KeyCode = Keys.ShiftKey Then
            accountinfo()

            Exit Sub

        End If
        If e.KeyCode = Keys.F6 Then
            ' Copies the name into the single-account ledger form before showing it.
            ladgeraccountsingle.txtname.Text = txtname.Text
            AddOwnedForm(ladgeraccountsingle)
            ladgeraccountsingle.Show()
            Exit Sub

        End If
        If e.KeyCode = Keys.F3 Then
            AddOwnedForm(ladzerentery)
            ladzerentery.Show()
            ' F3 opens the account entry form for a new account, with the group preset to
            ' "PARTY-SUNDRY DEB". The preset is applied after Show.
            ladzerentery.cmbgroup.Text = "PARTY-SUNDRY DEB"
            Exit Sub

        End If
        If e.KeyCode = Keys.F5 Then
            Try

                ' F5 rebuilds the dropdown from the distinct account names. Clearing first stops
                ' names from repeating on each press.
                Me.txtname.Items.Clear()
                cmd = New OleDbCommand("select distinct accname from accountnameentry ", cnt)
                reader = cmd.ExecuteReader


                While reader.Read
                    Me.txtname.Items.Add(reader(0))

                End While
                reader.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
            Exit Sub

        End If
        If e.KeyCode = Keys.Enter Then

            ' Only "" and a single space count as blank here. A name of two spaces passes this
            ' check and is then rejected by the lookup with the "Select Correct" message.
            If txtname.Text = " " Or txtname.Text = "" Then
                MsgBox("<-- Please Enter Account Name -->")
                txtname.Select()


                Exit Sub
            End If
            ' Checks that the name exists. The reader is closed on both paths because the next
            ' command reuses the same connection.
            cmd = New OleDbCommand("select * from accountnameentry where accname=?", cnt)
            cmd.Parameters.AddWithValue("?", txtname.Text)
            reader = cmd.ExecuteReader


            If reader.HasRows Then
            Else

                MsgBox("<-- Please Select Correct Account Name -->")
                txtname.Select()
                reader.Close()
                Exit Sub
            End If
            reader.Close()


            ' An address of "", " ", "0" or "-" counts as empty and is refilled from the record.
            ' An address the user has typed is kept when Enter is pressed again.
            If txtaddress1.Text = "" Or txtaddress1.Text = " " Or txtaddress1.Text = "0" Or txtaddress1.Text = "-" Then
                cmd = New OleDbCommand("select add1,add2,mob1,statename,gstin,balanceamt,billingon,accgroup from accountnameentry where accname=?", cnt)
                cmd.Parameters.AddWithValue("?", txtname.Text)
                reader = cmd.ExecuteReader

                While reader.Read
                    txtaddress1.Text = reader.Item(0)
                    txtaddress2.Text = reader.Item(1)
                    txtmobileno.Text = reader.Item(2)
                    lblstatename.Text = reader.Item(3)
                    txtgstno.Text = reader.Item(4)

                    ' When realtimebalanceshow is "1", the dues label is zeroed and then
                    ' recalculated by realtimepartydues. Otherwise it shows the stored balanceamt.
                    If realtimebalanceshow = "1" Then
                        lblbackdues.Text = 0
                        realtimepartydues()
                    Else
                        lblbackdues.Text = reader.Item(5)
                    End If
                    ' The party's billingon value is kept in the billingon variable and also
                    ' becomes the header of sale-grid column 3.
                    billingon = reader.Item(6)
                    DataGridView1sale.Columns(3).HeaderText = billingon
                    ' Stored zeros show as blanks. Because address1 becomes "" again, a later
                    ' Enter refills it.
                    If txtaddress1.Text = "0" Then
                        txtaddress1.Text = ""
                    End If
                    If txtaddress2.Text = "0" Then
                        txtaddress2.Text = ""
                    End If
                    If txtmobileno.Text = "0" Then
                        txtmobileno.Text = ""
                    End If
                    lblaccgroup.Text = reader.Item(7)
                End While
                reader.Close()
            End If
            txtname.BackColor = Color.White
            txtaddress1.BackColor = Color.Yellow
            txtaddress1.Select()
            GroupBox4.Show()
            GroupBox7item.Hide()
            ' Runs after the fields are filled, so the info panel describes the same party.
            accountinfo()


            ' Only these five exact spellings count as a cash party. For them the labels change so
            ' that address1 holds the customer's name; "Cash sale", for example, takes the Else
            ' branch.
            If txtname.Text = "Cash Sale" Or txtname.Text = "Counter Sale" Or txtname.Text = "counter sale" Or txtname.Text = "CASH SALE" Or txtname.Text = "COUNTER SALE" Then
                Label11.Text = "Party Name"
                Label62.Show()
                Label62.Text = "Address"
            Else
                Label62.Hide()
                Label11.Text = "Address"
            End If
            Exit Sub
        End If
        ' F4 opens the account entry form in edit mode, showing Button2 and Button3 and hiding
        ' Button1.
        If e.KeyCode = Keys.F4 Then


            If txtname.Text = " " Or txtname.Text = "" Then
                MsgBox("<-- Please Enter Account Name -->")
                txtname.Select()


                Exit Sub
            End If

            AddOwnedForm(ladzerentery)
            ladzerentery.Show()
            ladzerentery.Button2.Show()
            ladzerentery.Button3.Show()
            ladzerentery.Button1.Hide()


            Try
                Dim conv As New DataSet
                Dim dpro As String = "select * from accountnameentry where accname=?"
                Dim da As New OleDbDataAdapter(dpro, cnt)
                da.SelectCommand.Parameters.AddWithValue("?", txtname.Text)
                Dim cb As New OleDbCommandBuilder(da)
                da.Fill(conv, "accountnameentry")


                ' Reads columns by position from select *, so it depends on the table's column
                ' order, and items 19 and 20 are skipped. If the name has no row, Rows(0) throws,
                ' and the message box appears over an unfilled form.
                ladzerentery.txtaccountnameedit.Text = conv.Tables(0).Rows(0).Item(2)
                ladzerentery.TextBox5.Text = conv.Tables(0).Rows(0).Item(0)
                ladzerentery.cmbgroup.Text = conv.Tables(0).Rows(0).Item(1)
                ladzerentery.txtname.Text = conv.Tables(0).Rows(0).Item(2)
                ladzerentery.txtaddress1.Text = conv.Tables(0).Rows(0).Item(3)
                ladzerentery.txtaddress2.Text = conv.Tables(0).Rows(0).Item(4)
                ladzerentery.cmbcity.Text = conv.Tables(0).Rows(0).Item(5)
                ladzerentery.txtpicode.Text = conv.Tables(0).Rows(0).Item(6)
                ladzerentery.txtmob1.Text = conv.Tables(0).Rows(0).Item(7)
                ladzerentery.txtmoB2.Text = conv.Tables(0).Rows(0).Item(8)
                ladzerentery.txtemail.Text = conv.Tables(0).Rows(0).Item(9)
                ladzerentery.txtpanno.Text = conv.Tables(0).Rows(0).Item(10)
                ladzerentery.txtaadharno.Text = conv.Tables(0).Rows(0).Item(11)
                ladzerentery.txtregno.Text = conv.Tables(0).Rows(0).Item(12)
                ladzerentery.txtdropp.Text = conv.Tables(0).Rows(0).Item(13)
                ladzerentery.txtcropp.Text = conv.Tables(0).Rows(0).Item(14)
                ladzerentery.txtcreditlimit.Text = conv.Tables(0).Rows(0).Item(15)
                ladzerentery.cmbstate.Text = conv.Tables(0).Rows(0).Item(16)
                ladzerentery.cmbperson.Text = conv.Tables(0).Rows(0).Item(17)
                ladzerentery.txtdlno.Text = conv.Tables(0).Rows(0).Item(18)
                ladzerentery.cmbhqtname.Text = conv.Tables(0).Rows(0).Item(21)
                ladzerentery.cmbbillingon.Text = conv.Tables(0).Rows(0).Item(22)
                ladzerentery.DateTimePicker1oppdate.Text = conv.Tables(0).Rows(0).Item(23)
                ladzerentery.txtprintingname.Text = conv.Tables(0).Rows(0).Item(24)
            Catch EX As Exception
                MsgBox(EX.Message)
            End Try
            ' This check runs after the Try, so it also runs when the load failed. A "Defult"
            ' address locks the name, group and first address line.
            If ladzerentery.txtaddress1.Text = "Defult" Then
                ladzerentery.txtname.Enabled = False
                ladzerentery.cmbgroup.Enabled = False
                ladzerentery.txtaddress1.Enabled = False
            End If
            Exit Sub

        End If




    End Sub



    Private Sub txtpatientname_SelectedIndexChanged(sender As Object, e As EventArgs) Handles txtname.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Escape steps back to address1, and Enter moves on to the mobile number.
    ''' </summary>
    Private Sub TextBox5_KeyDown1(sender As Object, e As KeyEventArgs) Handles txtaddress2.KeyDown
        If e.KeyCode = Keys.Escape Then
            txtaddress1.Select()
            Exit Sub
        End If

        If e.KeyCode = Keys.Enter Then


            txtaddress2.BackColor = Color.White
            txtmobileno.BackColor = Color.Yellow
            txtmobileno.Select()
            Exit Sub

        End If
    End Sub


    Private Sub TextBox5_TextChanged_1(sender As Object, e As EventArgs) Handles txtaddress2.TextChanged

    End Sub

    Private Sub DateTimePicker3entry_KeyDown(sender As Object, e As KeyEventArgs) Handles DateTimePicker3entry.KeyDown
        If e.KeyCode = Keys.Escape Then
            ' Escape on the date offers to close the form; answering No leaves focus where it is.
            If MsgBox("Do You Want To Close Or Back", MsgBoxStyle.YesNo + MsgBoxStyle.Information) = MsgBoxResult.Yes Then
                Me.Close()
                Exit Sub
            End If

        End If

        If e.KeyCode = Keys.Enter Then
            ' Clears the rounded-off box each time the date is confirmed.
            ckhroundedoff.Checked = False
            If DateTimePicker1.Text = DateTimePicker3entry.Text Then

            Else
                ' The label text is compared to 0 as a number. A value such as "-3" replaces the
                ' entry date with the end date of the financial year before the change prompt
                ' appears.
                If accountwork.lblfinancialdayas.Text < 0 Then
                    DateTimePicker3entry.Text = accountwork.DateTimePicker1endfinan.Text
                End If
                ' Answering No keeps focus on the date, so the name step is not reached.
                If MsgBox("Do You Want To Change Date", MsgBoxStyle.YesNo + MsgBoxStyle.Information) = MsgBoxResult.No Then
                    DateTimePicker3entry.Select()
                    Exit Sub
                End If

            End If

            DateTimePicker3entry.BackColor = Color.White
            txtname.BackColor = Color.Yellow
            txtname.Select()
            Exit Sub
        End If

    End Sub

    Private Sub DateTimePicker3entry_ValueChanged(sender As Object, e As EventArgs) Handles DateTimePicker3entry.ValueChanged

    End Sub

    Private Sub CheckBox4_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox4.CheckedChanged
        ' Shows or hides GroupBox4 and the item description together.
        If CheckBox4.Checked = True Then
            GroupBox4.Show()
            RichTextBox2itemdesc.Show()
        Else
            GroupBox4.Hide()
            RichTextBox2itemdesc.Hide()
        End If

    End Sub
    ''' <summary>
    ''' Fills the party info labels from accountnameentry, then recolours sale-grid column 4. The
    ''' colouring runs outside the Try, so it still runs when the lookup fails.
    ''' </summary>
    Public Sub accountinfo()
        Try

            ' Resets the labels so values from the previous party don't remain. lblcreditlimit and
            ' lblbackdues are not reset, so they keep their earlier values when no row is found.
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


            Dim conv As New DataSet

            ' Items are read by their position in this list. Item 12 (oppamtdate) is skipped, and
            ' item 13 (perdaypey) goes to lblcreditlimit.
            Dim dpro As String = "select dlno,gstin,statename,add1,add2,hqtname,mob1,city,pincode,emailno,panno,billingon,oppamtdate,perdaypey,balanceamt from accountnameentry where accname=?"
            Dim da As New OleDbDataAdapter(dpro, cnt)
            da.SelectCommand.Parameters.AddWithValue("?", txtname.Text)
            Dim cb As New OleDbCommandBuilder(da)
            da.Fill(conv, "accountnameentry")
            ' A name that is no account yet, such as a part typed before a capital letter's Shift,
            ' leaves the dashes without an error box.
            If conv.Tables(0).Rows.Count = 0 Then Exit Try
            lbldlno.Text = conv.Tables(0).Rows(0).Item(0)
            lblgstin.Text = conv.Tables(0).Rows(0).Item(1)
            lblstate.Text = conv.Tables(0).Rows(0).Item(2)
            lbladd1.Text = conv.Tables(0).Rows(0).Item(3)
            lbladd2.Text = conv.Tables(0).Rows(0).Item(4)
            lblhqtarea.Text = conv.Tables(0).Rows(0).Item(5)
            lblmobno.Text = conv.Tables(0).Rows(0).Item(6)
            lblcityname.Text = conv.Tables(0).Rows(0).Item(7)
            lblpincode.Text = conv.Tables(0).Rows(0).Item(8)
            lblemaiid.Text = conv.Tables(0).Rows(0).Item(9)
            lblpanno.Text = conv.Tables(0).Rows(0).Item(10)
            lblbillingon.Text = conv.Tables(0).Rows(0).Item(11)


            lblcreditlimit.Text = conv.Tables(0).Rows(0).Item(13)
            If realtimebalanceshow = "1" Then
                realtimepartydues()

            Else

                lblbackdues.Text = conv.Tables(0).Rows(0).Item(14)

            End If

        Catch EX As Exception
            MsgBox(EX.Message)
        End Try

        ' Colours a row only when column 5 is above 0. Column 4 turns green when it is below
        ' column 5 and red otherwise; for example, 90 against 100 gives green, and 100 against 100
        ' gives red. Val reads empty cells as 0.
        For t As Integer = 0 To DataGridView1sale.Rows.Count - 1

            If DataGridView1sale.Rows.Count > 0 Then
                If (Val(DataGridView1sale.Rows(t).Cells(5).Value)) > 0 Then
                    If Val(DataGridView1sale.Rows(t).Cells(4).Value) < Val(DataGridView1sale.Rows(t).Cells(5).Value) Then
                        DataGridView1sale.Rows(t).Cells(4).Style.BackColor = Color.PaleGreen

                    Else
                        DataGridView1sale.Rows(t).Cells(4).Style.BackColor = Color.Red

                    End If


                End If
            End If
        Next
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs)
    End Sub

    ''' <summary>
    ''' Button5 and the End key in RichTextBox1 close the serial-number panel the same way: they
    ''' uncheck the box, hide GroupBox2, and call middlecal.
    ''' </summary>
    Private Sub Button5_Click_1(sender As Object, e As EventArgs) Handles Button5.Click
        chkitemserialno.Checked = False
        GroupBox2.Hide()
        middlecal()
    End Sub

    Private Sub RichTextBox1_KeyDown(sender As Object, e As KeyEventArgs) Handles RichTextBox1.KeyDown
        If e.KeyCode = Keys.End Then
            chkitemserialno.Checked = False
            GroupBox2.Hide()
            middlecal()
        End If
    End Sub

    Private Sub RichTextBox1_TextChanged(sender As Object, e As EventArgs) Handles RichTextBox1.TextChanged

    End Sub

    Private Sub cmbbilltype_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbbilltype.SelectedIndexChanged
        ' Only the exact text "Cash" disables the cash and online amounts. Any other bill type
        ' enables them and moves focus to txtcash.
        If cmbbilltype.Text = "Cash" Then
            txtcash.Enabled = False
            txtonline.Enabled = False
        Else
            txtcash.Enabled = True
            txtonline.Enabled = True
            txtcash.Select()
        End If
    End Sub

    Private Sub txtcash_KeyDown(sender As Object, e As KeyEventArgs) Handles txtcash.KeyDown
        If e.KeyCode = Keys.Enter Then

            cmbonlinetype.Select()

        End If
    End Sub

    Private Sub txtcash_TextChanged(sender As Object, e As EventArgs) Handles txtcash.TextChanged
        ' Each edit to the cash amount recalculates the dues.
        dueamatshow()
    End Sub

    Private Sub cmbonlinetype_KeyDown(sender As Object, e As KeyEventArgs) Handles cmbonlinetype.KeyDown
        ' Continues the payment chain from the cash amount to the online type and then the online
        ' amount.
        If e.KeyCode = Keys.Enter Then
            txtonline.Select()

        End If
    End Sub
    ''' <summary>
    ''' Dues are the net amount minus cash and online, rounded to 2 places. Val reads text that is
    ''' not a number as 0, so net 1000, cash 600 and online 250.5 give 149.5, and an empty cash
    ''' field gives 1000 - 250.5 = 749.5.
    ''' </summary>
    Public Sub dueamatshow()
        txtdusesamt.Text = Round(Val(txtnetamt.Text) - Val((Val(txtcash.Text) + (Val(txtonline.Text)))), 2)
    End Sub

    Private Sub cmbonlinetype_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbonlinetype.SelectedIndexChanged


    End Sub

    Private Sub DataGridView3_KeyPress(sender As Object, e As KeyPressEventArgs) Handles DataGridView3.KeyPress
        ' KeyPress fires only for character keys, and it shows the item group whatever the state
        ' of CheckBox4.
        GroupBox7item.Show()
    End Sub

    Private Sub DataGridView3_KeyUp(sender As Object, e As KeyEventArgs) Handles DataGridView3.KeyUp
        ' On every key release, CheckBox1 is unchecked and the current row's stock and rates are
        ' refreshed.
        CheckBox1.Checked = False
        If CheckBox4.Checked = True Then
            GroupBox7item.Show()
        End If
        Label57.Text = "Item Stock : "

        ' A null stock cell is set to 0 before the lookup, so the row never keeps a DBNull stock.
        If DataGridView3.CurrentRow IsNot Nothing AndAlso IsDBNull(DataGridView3.CurrentRow.Cells(1).Value) Then
            DataGridView3.CurrentRow.Cells(1).Value = 0

        End If

        If DataGridView3.Rows.Count > 0 AndAlso DataGridView3.CurrentRow IsNot Nothing Then
            ' Sums totalstock over all stockentry rows for the product. The sum returns one row,
            ' which is DBNull when nothing matches; then the label shows 0 and the cell keeps its
            ' value.
            cmd = New OleDbCommand("select sum(totalstock) from stockentry  where productname=?", cnt)
            ' Joining with "" turns a null product cell into an empty string parameter.
            cmd.Parameters.AddWithValue("?", "" & DataGridView3.CurrentRow.Cells(0).Value)
            reader = cmd.ExecuteReader


            While reader.Read


                If IsDBNull(reader.Item(0)) Then
                    Label57.Text = "Item Stock : " & 0

                Else

                    Label57.Text = "Item Stock : " & reader.Item(0)
                    DataGridView3.CurrentRow.Cells(1).Value = reader.Item(0)
                End If


            End While
            reader.Close()

            ' Loops over every matching stock row, so when a product has several rows, the last
            ' one's rates stay in the grid.
            cmd = New OleDbCommand("select salerate,purrate,mrprate from stockentry  where productname=?", cnt)
            cmd.Parameters.AddWithValue("?", "" & DataGridView3.CurrentRow.Cells(0).Value)
            reader = cmd.ExecuteReader


            While reader.Read


                ' Only salerate is checked for null. When it is null, all three rate cells are set
                ' to 0.
                If IsDBNull(reader.Item(0)) Then
                    DataGridView3.CurrentRow.Cells(3).Value = 0
                    DataGridView3.CurrentRow.Cells(4).Value = 0
                    DataGridView3.CurrentRow.Cells(8).Value = 0
                Else
                    DataGridView3.CurrentRow.Cells(3).Value = reader.Item(0)
                    DataGridView3.CurrentRow.Cells(4).Value = reader.Item(1)
                    DataGridView3.CurrentRow.Cells(8).Value = reader.Item(2)

                End If


            End While
            reader.Close()

            ' Runs after the stock and rate cells are filled, so the details use the refreshed
            ' values.
            iteminfodetals()

        End If

    End Sub

End Class
