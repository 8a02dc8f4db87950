' Recomputes the money figures of a sale entry form and steers its keyboard flow. Grid edits run
' salemiddlecal, which prices the current row, sums every row into the bill, product-discount and
' tax footers, and derives the net amount, optionally rounded to a whole unit. Each write to the
' net box in turn refreshes the change label. A separate panel counts cash: each count box sets
' its denomination total, and each total box reruns the grand total. The save button rounds the
' net, calls salebpos and then stockeffect, clears the form and advances the invoice number;
' handlers share form fields such as roundoff, netrnd, cmd, reader and cnt.
Partial Public Class posquotationentry
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs whenever the rounding box is ticked or cleared, recomputing the net from the footer
    ''' boxes so that unticking leaves the plain, unrounded figure.
    ''' </summary>
    Private Sub CheckBox1rounded_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1rounded.CheckedChanged
        ' Setting roundoff to 2 here selects the whole-unit branch below.
        roundoff = 2
        Dim cdis, cdiss As Decimal
        ' Cash discount is a percentage of the amount in txtonamt; for example 1000 at 2 percent
        ' gives 20.
        cdis = (Val(txtonamt.Text) * Val(txtper.Text) / 100)
        txtcashdisamt.Text = Math.Round(Val(cdis), 2)
        ' Net is bill plus txttaxamt, less product discount, plus footer tax and freight, less
        ' cash discount: 1000 + 0 - 50 + 47.3 + 0 - 20 = 977.3. Freight and cash discount count
        ' even while their inputs are disabled. Writing this box fires txtnetamt_TextChanged.
        txtnetamt.Text = Val(Val(txtbillamt.Text) + Val(txttaxamt.Text)) - Val(txtproductdis.Text) + Val(txttaxamtfooter.Text) + Val(txtfrieght.Text) - (Val(Val(txtcashdisamt.Text)))
        ' netrnd keeps the unrounded net.
        netrnd = txtnetamt.Text
        ' Cleared first so an unticked box leaves no stale adjustment showing.
        txtroundedoffsale.Text = 0
        If CheckBox1rounded.Checked = True Then
            cdis = (Val(txtonamt.Text) * Val(txtper.Text) / 100)
            txtcashdisamt.Text = Math.Round(Val(cdis), 2)
            netrnd = txtnetamt.Text
            If CheckBox1rounded.Checked = True Then
                ' Assigning the Double from Val to an Integer rounds to the nearest whole number,
                ' with halves going to the even one, so 977.8 becomes 978.
                Dim intNetAmt As Integer = Val(txtnetamt.Text)
                If roundoff = 1 Then
                    Dim intdecpart As Integer = Math.Truncate(Val(txtnetamt.Text))
                    txtroundedoffsale.Text = Val(txtnetamt.Text) - intdecpart
                    If Convert.ToDouble(netamount) < Val(txtnetamt.Text) Then
                        txtroundedoffsale.Text = Val(intNetAmt) - Val(txtnetamt.Text)
                    End If
                    txtnetamt.Text = Math.Round(Val(txtnetamt.Text), 2)
                    txtroundedoffsale.Text = Math.Round(Val(txtroundedoffsale.Text), 2)
                ElseIf roundoff = 2 Then
                    ' The truncated whole part, 977 for 977.8, leaves the fraction 0.8 as the
                    ' first adjustment.
                    Dim intdecpart As Integer = Math.Truncate(Val(txtnetamt.Text))
                    txtroundedoffsale.Text = Val(txtnetamt.Text) - intdecpart
                    ' A fraction of one half or more means the net is rounded up, so the
                    ' adjustment becomes the amount added: 978 - 977.8 = 0.2. Below one half, as
                    ' with 977.3, the 0.3 dropped stays as shown.
                    If Val(txtroundedoffsale.Text) >= 0.5 Then
                        txtroundedoffsale.Text = Val(intNetAmt) - Val(txtnetamt.Text)
                    End If
                    ' Math.Round with no mode argument rounds exact halves to the even whole
                    ' number.
                    txtnetamt.Text = Math.Round(Val(txtnetamt.Text), 0)
                    ' Rounded to two places to remove floating-point residue such as 0.19999999.
                    txtroundedoffsale.Text = Math.Round(Val(txtroundedoffsale.Text), 2)
                End If
            Else
                txtnetamt.Text = netrnd
                txtroundedoffsale.Text = 0
            End If
        End If
    End Sub
    ''' <summary>
    ''' Turning the cash-discount option on unlocks the base amount and percentage boxes and puts
    ''' the cursor in the first; turning it off only locks them, leaving their values in place.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        If RadioButton1.Checked = True Then
            txtonamt.Enabled = True
            txtper.Enabled = True
            txtonamt.Select()

        Else
            txtonamt.Enabled = False
            txtper.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Same pattern for freight: only the freight box is unlocked and focused, and clearing the
    ''' option keeps whatever freight was typed.
    ''' </summary>
    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        If RadioButton2.Checked = True Then
            txtfrieght.Enabled = True
            txtfrieght.Select()

        Else
            txtfrieght.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Reprices every grid row. Example: cells 1 and 2 of 2 and 50 give 100 in cell 3; cell 7 of 10
    ''' and cell 8 of 5 give 15 in cell 9; cell 13 of 18 gives 100 - 2.7 = 97.3 in cell 14; cell 10
    ''' then holds 100 - 15 + 97.3 = 182.3.
    ''' </summary>
    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        Dim j, m As Integer
        j = 0
        m = DataGridView1saleentry.Rows.Count - 1
        Dim i As Integer = j
        While i <= m
            ' Each cell write raises CellValueChanged, whose handler reruns salemiddlecal to
            ' refresh the footers.
            DataGridView1saleentry.Rows(i).Cells(3).Value = (Val(DataGridView1saleentry.Rows(i).Cells(1).Value) * (Val(DataGridView1saleentry.Rows(i).Cells(2).Value)))
            ' Cell 9 reads cell 3, so cell 3 must be written first in each pass; cells 14 and 10
            ' likewise read the values set just above them.
            DataGridView1saleentry.Rows(i).Cells(9).Value = (Val(DataGridView1saleentry.Rows(i).Cells(3).Value) * Val(DataGridView1saleentry.Rows(i).Cells(7).Value) / 100 + Val(DataGridView1saleentry.Rows(i).Cells(8).Value))
            DataGridView1saleentry.Rows(i).Cells(14).Value = (Val(DataGridView1saleentry.Rows(i).Cells(3).Value) - ((Val(DataGridView1saleentry.Rows(i).Cells(9).Value) * Val(DataGridView1saleentry.Rows(i).Cells(13).Value)) / 100))
            DataGridView1saleentry.Rows(i).Cells(10).Value = Val(DataGridView1saleentry.Rows(i).Cells(3).Value) - Val(DataGridView1saleentry.Rows(i).Cells(9).Value) + Val(DataGridView1saleentry.Rows(i).Cells(14).Value)
            i = i + 1
        End While
    End Sub

    Private Sub DataGridView1saleentry_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DataGridView1saleentry.KeyPress

    End Sub

    Private Sub DataGridView1saleentry_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1saleentry.KeyUp

    End Sub
    ''' <summary>
    ''' Reprices only the current grid row, then rebuilds the footers from all rows and recomputes
    ''' the net. Nothing happens while Button12edit is disabled or the grid has no rows. The grid's
    ''' validating, validated and value-changed handlers all call it.
    ''' </summary>
    Public Sub salemiddlecal()
        If Button12edit.Enabled = True Then
            If DataGridView1saleentry.Rows.Count > 0 Then
                ' These working values are reset so the row price starts from zero.
                disamtgride = 0
                taxamtgride = 0
                onamtgride = 0
                txtbillamt.Text = 0
                txtproductdis.Text = 0
                txttaxamtfooter.Text = 0

                ' Row price is quantity times rate: 2 × 50 = 100.
                DataGridView1saleentry.CurrentRow.Cells(3).Value = (Val(DataGridView1saleentry.CurrentRow.Cells(1).Value) * (Val(DataGridView1saleentry.CurrentRow.Cells(2).Value)))
                ' Percentage discount from cell 4: 10 percent of 100 gives 10.
                disamtgride = (Val(DataGridView1saleentry.CurrentRow.Cells(3).Value) * Val(DataGridView1saleentry.CurrentRow.Cells(4).Value) / 100)
                ' Cell 11 holds the row's whole discount, the flat amount in cell 5 plus the
                ' percentage part: 5 + 10 = 15.
                DataGridView1saleentry.CurrentRow.Cells(11).Value = (Val(DataGridView1saleentry.CurrentRow.Cells(5).Value) + (disamtgride))
                ' The taxable base subtracts only the percentage part: 100 - 10 = 90.
                onamtgride = Val(DataGridView1saleentry.CurrentRow.Cells(3).Value) - (disamtgride)
                ' Tax at the cell 6 rate on that base: 18 percent of 90 is 16.2, stored in cell
                ' 14.
                DataGridView1saleentry.CurrentRow.Cells(14).Value = (Val(onamtgride) * Val(DataGridView1saleentry.CurrentRow.Cells(6).Value) / 100)
                ' Cell 12 is base plus tax: 90 + 16.2 = 106.2.
                DataGridView1saleentry.CurrentRow.Cells(12).Value = ((onamtgride) + Val(DataGridView1saleentry.CurrentRow.Cells(14).Value))


                ' The footers are zeroed again because the loop below adds onto their current
                ' text.
                txtbillamt.Text = 0
                txtproductdis.Text = 0
                txttaxamtfooter.Text = 0
                Dim n, pp As Integer
                n = 0
                pp = DataGridView1saleentry.Rows.Count - 1
                Dim i As Integer = n
                ' Sums columns 3, 11 and 14 over every row into the bill, product-discount and
                ' footer-tax boxes, so the footers also reflect rows edited earlier.
                While i <= pp
                    txtbillamt.Text = Val(txtbillamt.Text) + Val(DataGridView1saleentry.Rows(i).Cells(3).Value)
                    txtproductdis.Text = Val(txtproductdis.Text) + Val(DataGridView1saleentry.Rows(i).Cells(11).Value)
                    txttaxamtfooter.Text = Val(txttaxamtfooter.Text) + Val(DataGridView1saleentry.Rows(i).Cells(14).Value)
                    i = i + 1
                End While
                ' From here the net logic mirrors CheckBox1rounded_CheckedChanged, so a change to
                ' one belongs in the other as well.
                roundoff = 2
                Dim cdis, cdiss As Decimal
                cdis = (Val(txtonamt.Text) * Val(txtper.Text) / 100)
                txtcashdisamt.Text = Math.Round(Val(cdis), 2)
                ' Same net formula: bill plus txttaxamt minus product discount plus footer tax
                ' plus freight minus cash discount.
                txtnetamt.Text = Val(Val(txtbillamt.Text) + Val(txttaxamt.Text)) - Val(txtproductdis.Text) + Val(txttaxamtfooter.Text) + Val(txtfrieght.Text) - (Val(Val(txtcashdisamt.Text)))
                netrnd = txtnetamt.Text
                txtroundedoffsale.Text = 0
                If CheckBox1rounded.Checked = True Then
                    cdis = (Val(txtonamt.Text) * Val(txtper.Text) / 100)
                    txtcashdisamt.Text = Math.Round(Val(cdis), 2)
                    netrnd = txtnetamt.Text
                    If CheckBox1rounded.Checked = True Then
                        ' Implicit Integer conversion rounds to the nearest whole number, for
                        ' example 977.8 to 978.
                        Dim intNetAmt As Integer = Val(txtnetamt.Text)
                        If roundoff = 1 Then
                            Dim intdecpart As Integer = Math.Truncate(Val(txtnetamt.Text))
                            txtroundedoffsale.Text = Val(txtnetamt.Text) - intdecpart
                            If Convert.ToDouble(netamount) < Val(txtnetamt.Text) Then
                                txtroundedoffsale.Text = Val(intNetAmt) - Val(txtnetamt.Text)
                            End If
                            txtnetamt.Text = Math.Round(Val(txtnetamt.Text), 2)
                            txtroundedoffsale.Text = Math.Round(Val(txtroundedoffsale.Text), 2)
                        ElseIf roundoff = 2 Then
                            Dim intdecpart As Integer = Math.Truncate(Val(txtnetamt.Text))
                            txtroundedoffsale.Text = Val(txtnetamt.Text) - intdecpart
                            ' With a fraction of 0.5 or more the adjustment becomes whole number
                            ' minus net, for example 978 - 977.8 = 0.2; smaller fractions stay as
                            ' the amount dropped.
                            If Val(txtroundedoffsale.Text) >= 0.5 Then
                                txtroundedoffsale.Text = Val(intNetAmt) - Val(txtnetamt.Text)
                            End If
                            ' Here the net is rounded to a whole unit, and txtroundedoffsale carries
                            ' the whole-unit adjustment.
                            txtnetamt.Text = Math.Round(Val(txtnetamt.Text), 0)
                            ' Trimmed to two places to remove floating-point residue.
                            txtroundedoffsale.Text = Math.Round(Val(txtroundedoffsale.Text), 2)
                        End If
                    Else
                        txtnetamt.Text = netrnd
                        txtroundedoffsale.Text = 0
                    End If
                End If
            End If
        End If

    End Sub

    Private Sub Button1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.TextChanged

    End Sub

    ''' <summary>
    ''' This handler and the other txttot and txttotal1 handlers all feed totalamtcal, so the grand
    ''' total follows any denomination total.
    ''' </summary>
    Private Sub TextBox11_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txttot2000.TextChanged
        totalamtcal()

    End Sub

    ''' <summary>
    ''' Enter moves focus onward by sending a Tab keystroke.
    ''' </summary>
    Private Sub txt1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txt1.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    ''' <summary>
    ''' Count of one-unit pieces; its total is the count times 1.
    ''' </summary>
    Private Sub txt1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt1.TextChanged
        countingreppies()
        txttotal1.Text = Val(txt1.Text) * 1
    End Sub
    ''' <summary>
    ''' Total number of pieces across all ten count boxes; a blank or non-numeric box counts as zero
    ''' because Val reads it that way.
    ''' </summary>
    Public Sub countingreppies()
        txtnoofreppies.Text = Val(txt1.Text) + Val(txt2.Text) + Val(txt5.Text) + Val(txt10.Text) + Val(txt20.Text) + Val(txt50.Text) + Val(txt100.Text) + Val(txt500.Text) + Val(txt1000.Text) + Val(txt2000.Text)
    End Sub
    Private Sub TextBox13_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txttotalamt.TextChanged

    End Sub

    ''' <summary>
    ''' Shows GroupBox4 only while the box is ticked.
    ''' </summary>
    Private Sub CheckBox5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox5.CheckedChanged
        If CheckBox5.Checked = True Then
            GroupBox4.Show()
        Else
            GroupBox4.Hide()
        End If
    End Sub

    ''' <summary>
    ''' Enter tabs onward; the Up arrow returns to the previous denomination box, here txt100.
    ''' </summary>
    Private Sub txt500_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txt500.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
        If e.KeyCode = Keys.Up Then
            txt100.Select()
        End If
    End Sub

    ''' <summary>
    ''' Each count box follows this pattern: recount the pieces, then write count times face value
    ''' into its total, for example 3 × 500 = 1500. That write fires the total's TextChanged and
    ''' reruns totalamtcal.
    ''' </summary>
    Private Sub txt500_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt500.TextChanged
        countingreppies()
        txttot500.Text = Val(txt500.Text) * 500
    End Sub

    Private Sub txtnoofreppies_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtnoofreppies.TextChanged

    End Sub

    Private Sub Label64_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label64.Click

    End Sub

    Private Sub TextBox5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txttot10.TextChanged
        totalamtcal()
    End Sub

    Private Sub TextBox8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txttot20.TextChanged
        totalamtcal()
    End Sub

    Private Sub txttot100_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txttot100.TextChanged
        totalamtcal()
    End Sub

    Private Sub TextBox12_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txttot1000.TextChanged
        totalamtcal()
    End Sub

    ''' <summary>
    ''' The Up arrow returns to txt1, the box before this one.
    ''' </summary>
    Private Sub txt2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txt2.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
        If e.KeyCode = Keys.Up Then
            txt1.Select()
        End If
    End Sub
    Private Sub txt2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt2.TextChanged
        countingreppies()
        txttot2.Text = Val(txt2.Text) * 2

    End Sub

    Private Sub txt5_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txt5.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
        If e.KeyCode = Keys.Up Then
            txt2.Select()
        End If
    End Sub

    Private Sub txt5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt5.TextChanged
        countingreppies()
        txttot5.Text = Val(txt5.Text) * 5

    End Sub

    Private Sub txt10_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txt10.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
        If e.KeyCode = Keys.Up Then
            txt5.Select()
        End If
    End Sub

    Private Sub txt10_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt10.TextChanged
        countingreppies()
        txttot10.Text = Val(txt10.Text) * 10

    End Sub

    Private Sub txt20_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txt20.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
        If e.KeyCode = Keys.Up Then
            txt10.Select()
        End If
    End Sub

    Private Sub txt20_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt20.TextChanged
        countingreppies()
        txttot20.Text = Val(txt20.Text) * 20

    End Sub

    Private Sub txt50_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txt50.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
        If e.KeyCode = Keys.Up Then
            txt20.Select()
        End If
    End Sub

    Private Sub txt50_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt50.TextChanged
        countingreppies()
        txttot50.Text = Val(txt50.Text) * 50

    End Sub

    Private Sub txt100_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txt100.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
        If e.KeyCode = Keys.Up Then
            txt50.Select()
        End If
    End Sub

    Private Sub txt100_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt100.TextChanged
        countingreppies()
        txttot100.Text = Val(txt100.Text) * 100

    End Sub

    Private Sub txt1000_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txt1000.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
        If e.KeyCode = Keys.Up Then
            txt500.Select()
        End If
    End Sub

    Private Sub txt1000_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt1000.TextChanged
        countingreppies()
        txttot1000.Text = Val(txt1000.Text) * 1000

    End Sub

    Private Sub txt2000_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txt2000.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
        If e.KeyCode = Keys.Up Then
            txt1000.Select()
        End If
    End Sub

    ''' <summary>
    ''' For example 2 notes give 4000.
    ''' </summary>
    Private Sub txt2000_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt2000.TextChanged
        countingreppies()
        txttot2000.Text = Val(txt2000.Text) * 2000

    End Sub

    Private Sub txttot2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txttot2.TextChanged
        totalamtcal()
    End Sub

    Private Sub txttotal1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txttotal1.TextChanged
        totalamtcal()
    End Sub
    ''' <summary>
    ''' The grand cash total is the sum of all ten denomination totals, each read with Val so a
    ''' blank total counts as zero.
    ''' </summary>
    Public Sub totalamtcal()
        txttotalamt.Text = Val(txttotal1.Text) + Val(txttot2.Text) + Val(txttot5.Text) + Val(txttot10.Text) + Val(txttot20.Text) + Val(txttot50.Text) + Val(txttot100.Text) + Val(txttot500.Text) + Val(txttot1000.Text) + Val(txttot2000.Text)
    End Sub
    Private Sub txttot5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txttot5.TextChanged
        totalamtcal()
    End Sub

    Private Sub txttot50_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txttot50.TextChanged
        totalamtcal()
    End Sub

    Private Sub txttot500_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txttot500.TextChanged
        totalamtcal()
    End Sub

    Private Sub GroupBox4_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox4.Enter

    End Sub
    ''' <summary>
    ''' On Tab, focus is sent to the save button Button6.
    ''' </summary>
    Private Sub Button3_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Button3.KeyDown
        If e.KeyCode = Keys.Tab Then
            Button6.Select()
        Else
        End If
    End Sub

    ''' <summary>
    ''' Opens productnameentry as a form owned by this one, so it stays in front of this form and
    ''' closes with it.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Me.AddOwnedForm(productnameentry)
        productnameentry.Show()
    End Sub

    ''' <summary>
    ''' Saves the current sale and prepares the form for the next one.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ' Ticking rounding fires its handler, so the net is already rounded when salebpos and
        ' stockeffect run.
        CheckBox1rounded.Checked = True
        salebpos()
        stockeffect()
        ' The finished invoice number is kept in the dropdown list before the box is advanced.
        txtinvno.Items.Add(txtinvno.Text)
        DataGridView1saleentry.Rows.Clear()
        ' The party resets to the counter-sale default.
        cmbpartyname.Text = "COUNTER SALE"
        txtpartydetals.Text = 0
        txtbillamt.Text = 0
        txtproductdis.Text = 0
        txtnetamt.Text = 0
        txttaxamtfooter.Text = 0
        txtrecamt.Text = 0
        lblreturnamt.Text = 0
        txtfrieght.Text = 0
        txtchallanno.Text = 0
        txtroadpermitno.Text = 0
        txtbillfrieght.Text = 0
        txtreceiveamt.Text = 0
        ' Next invoice number: 41 becomes 42.
        txtinvno.Text = Val(txtinvno.Text) + 1
        ' Unticking fires the rounding handler again, which recomputes the net from the cleared
        ' boxes.
        CheckBox1rounded.Checked = False
        MsgBox("< -  - - Succes Entry - - - >")
        cmbproductname.Select()
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Me.AddOwnedForm(postradingdetails)
        postradingdetails.Show()
    End Sub

    ''' <summary>
    ''' Opens a second copy of this form, owned by this one and numbered one past the current
    ''' invoice; the current form keeps its data.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Dim objparty As New posquotationentry
        Me.AddOwnedForm(objparty)
        objparty.Show()
        objparty.txtinvno.Text = CDbl(txtinvno.Text) + 1
    End Sub

    ''' <summary>
    ''' Shows the product-code dropdown and its label only while the box is ticked.
    ''' </summary>
    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        If CheckBox2.Checked = True Then
            ComboBox2.Show()
            Label33.Show()
        Else
            Label33.Hide()
            ComboBox2.Hide()
        End If
    End Sub

    ''' <summary>
    ''' Shows the tax group and the tax-rate dropdown only while the box is ticked.
    ''' </summary>
    Private Sub CheckBox3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox3.CheckedChanged
        If CheckBox3.Checked = True Then
            GroupBox1.Show()
            cmbtaxper.Show()
        Else
            GroupBox1.Hide()
            cmbtaxper.Hide()
        End If
    End Sub

    ''' <summary>
    ''' On Enter, fills the product name from the code typed here, then the sale rate, and moves to
    ''' the rate box. Each loop keeps the value from the last row returned, and any error is
    ''' reported in a message box.
    ''' </summary>
    Private Sub ComboBox2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ComboBox2.KeyDown
        If e.KeyCode = Keys.Enter Then
            Try
                cmd = New OleDb.OleDbCommand("select p.product_name from product p where p.codeno=?", cnt)
                cmd.Parameters.AddWithValue("?", ComboBox2.Text)
                reader = cmd.ExecuteReader
                While reader.Read
                    cmbproductname.Text = reader(0)
                End While
                ' The reader is closed before the next query opens another one on the same
                ' connection.
                reader.Close()
                ' The rate query is keyed on txtpno.Text.
                cmd = New OleDb.OleDbCommand("select ps.salerate from productstock ps where ps.procode=?", cnt)
                cmd.Parameters.AddWithValue("?", txtpno.Text)
                reader = cmd.ExecuteReader
                While reader.Read
                    txtrate.Text = reader(0)
                End While
                reader.Close()
                txtrate.Select()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        Else
        End If
    End Sub

    ''' <summary>
    ''' Re-totals after a cell has passed validation.
    ''' </summary>
    Private Sub DataGridView1saleentry_CellValidated(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1saleentry.CellValidated
        salemiddlecal()
    End Sub

    ''' <summary>
    ''' Re-totals first, then rejects non-numeric entries in columns 1 and 2, the two values
    ''' multiplied into the row price. Setting Cancel keeps focus in the cell until a number is
    ''' entered.
    ''' </summary>
    Private Sub DataGridView1saleentry_CellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles DataGridView1saleentry.CellValidating
        salemiddlecal()
        If (e.ColumnIndex = 1) Then
            ' The check runs only for a changed cell, so leaving an untouched cell never shows the
            ' message.
            If (Me.DataGridView1saleentry.IsCurrentCellDirty) Then
                If Not IsNumeric(e.FormattedValue) Then
                    e.Cancel = True
                    MsgBox("SORRY ALLOW NUMBER ONLY")
                End If
            End If
        End If
        If (e.ColumnIndex = 2) Then
            If (Me.DataGridView1saleentry.IsCurrentCellDirty) Then
                If Not IsNumeric(e.FormattedValue) Then
                    e.Cancel = True
                    MsgBox("SORRY ALLOW NUMBER ONLY")
                End If
            End If
        End If
    End Sub

    Private Sub DataGridView1saleentry_CellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1saleentry.CellValueChanged
        salemiddlecal()
    End Sub

    ''' <summary>
    ''' Commits the edit as soon as a cell becomes dirty, so CellValueChanged, and with it
    ''' salemiddlecal, fires without waiting for the user to leave the cell.
    ''' </summary>
    Private Sub DataGridView1saleentry_CurrentCellDirtyStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1saleentry.CurrentCellDirtyStateChanged
        If DataGridView1saleentry.IsCurrentCellDirty Then
            DataGridView1saleentry.CommitEdit(DataGridViewDataErrorContexts.Commit)
        End If
    End Sub

    ''' <summary>
    ''' On Enter, the typed text is added to ComboBox1, and a GST label in cmbtaxper is replaced by
    ''' its bare rate, so "GST18%" becomes "18"; any other text is left as is. Focus then goes to
    ''' the rate box, and GroupBox2 and TextBox3 are hidden.
    ''' </summary>
    Private Sub TextBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox1.KeyDown
        If e.KeyCode = Keys.Enter Then
            ComboBox1.Items.Add(TextBox1.Text)
            If cmbtaxper.Text = "GST0%" Then
                cmbtaxper.Text = 0
            End If
            If cmbtaxper.Text = "GST5%" Then
                cmbtaxper.Text = 5
            End If
            If cmbtaxper.Text = "GST12%" Then
                cmbtaxper.Text = 12
            End If
            If cmbtaxper.Text = "GST18%" Then
                cmbtaxper.Text = 18
            End If
            If cmbtaxper.Text = "GST28%" Then
                cmbtaxper.Text = 28
            End If
            txtrate.Select()
            GroupBox2.Hide()
            TextBox3.Hide()
        End If
    End Sub

    ''' <summary>
    ''' Enter moves through the transport fields in order: person, transport, vehicle, then challan
    ''' number.
    ''' </summary>
    Private Sub cmbperson_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbperson.KeyDown
        If e.KeyCode = Keys.Enter Then
            cmbtransport.Select()
        End If
    End Sub

    ''' <summary>
    ''' Enter runs middilecal, hides the batch grid, resets txtkeypresson to 0 and returns to the
    ''' product name for the next item.
    ''' </summary>
    Private Sub cmbtaxper_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbtaxper.KeyDown
        If e.KeyCode = Keys.Enter Then
            middilecal()
            DataGridView1batchdetails.Hide()
            txtkeypresson.Text = 0
            cmbproductname.Select()
        Else
        End If
    End Sub

    ''' <summary>
    ''' Looks up the chosen tax name and copies column index 6 of the first matching row into
    ''' txttaxper; with no match the box keeps its previous value.
    ''' </summary>
    Private Sub cmbtaxper_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbtaxper.SelectedIndexChanged
        Try
            cmd = New OleDb.OleDbCommand("select * from tax where taxname=?", cnt)
            cmd.Parameters.AddWithValue("?", cmbtaxper.Text)
            reader = cmd.ExecuteReader
            reader.Read()
            If reader.HasRows Then
                txttaxper.Text = reader.Item(6)
            End If
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub cmbtransport_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbtransport.KeyDown
        If e.KeyCode = Keys.Enter Then
            cmbvehıcla.Select()
        Else
        End If
    End Sub

    Private Sub cmbvehıcla_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbvehıcla.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtchallanno.Select()
        Else
        End If
    End Sub

    ''' <summary>
    ''' Enter moves on from the address to the mobile box.
    ''' </summary>
    Private Sub txtaddress1_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtaddress1.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtmob1.Select()
        Else
        End If
    End Sub

    ''' <summary>
    ''' Enter goes from the discount amount to the tax-rate dropdown.
    ''' </summary>
    Private Sub txtdisamt_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtdisamt.KeyDown
        If e.KeyCode = Keys.Enter Then
            cmbtaxper.Select()
        Else
        End If
    End Sub

    ''' <summary>
    ''' Accepts only digits (codes 48 to 57), backspace (8) and a decimal point (46). A second point
    ''' is swallowed once the text already contains one, so "12.5" cannot become "12.5.".
    ''' </summary>
    Private Sub txtdisamt_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtdisamt.KeyPress
        If Asc(e.KeyChar) > 47 And Asc(e.KeyChar) < 58 Then
        ElseIf Asc(e.KeyChar) <> 8 And Asc(e.KeyChar) <> 46 Then
            e.Handled = True
        End If
        If Asc(e.KeyChar) = 46 And txtdisamt.Text.Contains(".") = True Then
            e.Handled = True
        End If
    End Sub

    Private Sub txtdisper_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtdisper.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    ''' <summary>
    ''' Same numeric filter as txtdisamt.
    ''' </summary>
    Private Sub txtdisper_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtdisper.KeyPress
        If Asc(e.KeyChar) > 47 And Asc(e.KeyChar) < 58 Then
        ElseIf Asc(e.KeyChar) <> 8 And Asc(e.KeyChar) <> 46 Then
            e.Handled = True
        End If
        If Asc(e.KeyChar) = 46 And txtdisper.Text.Contains(".") = True Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' With freight on, net is bill plus footer tax plus freight minus product and cash discount:
    ''' 1000 + 47.3 + 30 - (50 + 20) = 1007.3. This formula leaves out txttaxamt and rounding.
    ''' </summary>
    Private Sub txtfrieght_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtfrieght.TextChanged
        If RadioButton2.Checked = True Then
            txtnetamt.Text = Val(Val(txtbillamt.Text) + Val(txttaxamtfooter.Text) + Val(txtfrieght.Text)) - Val(Val(txtproductdis.Text) + Val(txtcashdisamt.Text))
        End If
    End Sub

    ''' <summary>
    ''' Change to return is net minus amount received, rounded to two places: 978 - 1000 gives -22.
    ''' While nothing has been received, the label shows 0.
    ''' </summary>
    Private Sub txtnetamt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtnetamt.TextChanged
        lblreturnamt.Text = Math.Round(Val(txtnetamt.Text) - Val(txtrecamt.Text), 2)
        If Val(txtrecamt.Text) = 0 Then
            lblreturnamt.Text = 0
        End If
    End Sub

    ''' <summary>
    ''' Enter moves from the base amount to the percentage.
    ''' </summary>
    Private Sub txtonamt_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtonamt.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtper.Select()
        Else
        End If
    End Sub

    ''' <summary>
    ''' Enter moves from party details to the address.
    ''' </summary>
    Private Sub txtpartydetals_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtpartydetals.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtaddress1.Select()
        Else
        End If
    End Sub

    ''' <summary>
    ''' With cash discount on, each change to the percentage recomputes the discount and the net.
    ''' For example, 1000 at 2 percent is 20, and net is 1000 + 47.3 - (50 + 20) = 977.3. As with
    ''' freight, txttaxamt and rounding are left out.
    ''' </summary>
    Private Sub txtper_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtper.TextChanged
        If RadioButton1.Checked = True Then
            txtcashdisamt.Text = Val(txtonamt.Text) * Val(txtper.Text) / 100
            txtnetamt.Text = Val(Val(txtbillamt.Text) + Val(txttaxamtfooter.Text)) - Val(Val(txtproductdis.Text) + Val(txtcashdisamt.Text))
        End If
        Dim taxtot As Decimal
    End Sub

End Class
