' Works out a sale bill's line amounts, footer totals and net amount, applies the rounding rule
' read from salessetup, and tallies a cash count by denomination. salemiddlecal recalculates the
' current grid row, sums every row into the bill, discount and footer-tax boxes, and then derives
' and rounds the net. The rounding checkbox handler repeats the net and rounding steps but does
' not touch the grid. Both read the rule through the form's shared cnt connection and its cmd and
' reader fields, so cnt must already be open. In the cash count, editing a count box updates the
' piece count and that denomination's total, and each total box's change event then refreshes the
' grand total.
Imports System.Data.OleDb

Partial Public Class salebillprint
    Inherits System.Windows.Forms.Form

    Private Sub CheckBox1rounded_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1rounded.CheckedChanged
        ' The last row read sets roundoff. With no rows, roundoff keeps whatever value it held
        ' before, because this handler sets no default the way salemiddlecal does.
        cmd = New OleDbCommand("select roundoffvalue from salessetup", cnt)
        reader = cmd.ExecuteReader
        While reader.Read
            roundoff = reader(0)
        End While
        reader.Close()

        Dim y, x, g As Decimal
        Dim doneden As Integer
        Dim doneven As Integer
        Dim donenod As Integer

        ' The cash discount is txtper percent of txtonamt, so 2000 at 2.5 gives 50. Math.Round
        ' with two places uses the default to-even midpoint rule, unlike the away-from-zero rule
        ' used on the net.
        y = Val(txtonamt.Text) * Val(txtper.Text) / 100
        txtcashdisamt.Text = Math.Round(Val(y), 2)

        ' Net = bill + tax + footer tax + freight - product discount - cash discount. For example,
        ' 1000 + 0 + 54.5 + 0 - 0 - 0 gives 1054.5. Every input is read through Val, so a blank or
        ' non-numeric box counts as 0.
        txtnetamt.Text = Val(Val(txtbillamt.Text) + Val(txttaxamt.Text)) - Val(txtproductdis.Text) + Val(txttaxamtfooter.Text) + Val(txtfrieght.Text) - Val(Val(txtcashdisamt.Text))
        netrnd = txtnetamt.Text
        ' The adjustment starts at 0. If the box is unticked, or roundoff is neither 1 nor 2, the
        ' net stays unrounded and no adjustment is shown.
        txtroundedoffsale.Text = 0
        If CheckBox1rounded.Checked = True Then
            y = Val(txtonamt.Text) * Val(txtper.Text) / 100
            txtcashdisamt.Text = Math.Round(Val(y), 2)
            netrnd = txtnetamt.Text
            If CheckBox1rounded.Checked = True Then
                ' Val returns a Double, and exact halves are rounded away from zero to a whole
                ' number: 1054.50 gives 1055 and 1055.50 gives 1056. doneden and donenod are
                ' Integer, so a net amount outside Integer range throws an overflow on assignment.
                doneden = Math.Round(Val(txtnetamt.Text), MidpointRounding.AwayFromZero)

                ' code for nearest rupee

                If roundoff = 1 Then
                    ' Rule 1 first sets the adjustment to the fractional part, which is the net
                    ' minus its truncation. When the netamount field is below the net, it replaces
                    ' that with doneden minus the net, so 1054.30 gives 1054 - 1054.30 = -0.30.
                    ' The net is then rounded to a whole number, with halves going away from zero.
                    donenod = Math.Truncate(Val(txtnetamt.Text))
                    txtroundedoffsale.Text = Val(txtnetamt.Text) - donenod
                    If netamount < Val(txtnetamt.Text) Then
                        txtroundedoffsale.Text = Val(doneden) - Val(txtnetamt.Text)
                    End If
                    txtnetamt.Text = Math.Round(Val(txtnetamt.Text), 0, MidpointRounding.AwayFromZero)
                    ' Rounding to two places removes the binary floating-point residue that the
                    ' Double subtraction leaves, for example 0.2999999 instead of 0.30.
                    txtroundedoffsale.Text = Math.Round(Val(txtroundedoffsale.Text), 2)

                  ' code for upto fifty paise or equal to fifty paise

                ElseIf roundoff = 2 Then
                    ' Rule 2 signs the adjustment by the fraction. For 1054.70 the fraction is
                    ' 0.70, so the adjustment is 1055 - 1054.70 = 0.30 and the net becomes 1055.
                    ' For 1054.30 the fraction is 0.30, so the adjustment is 1054 - 1054.30 =
                    ' -0.30 and the net becomes 1054. For a non-negative net, the old net plus the
                    ' adjustment equals the new net.
                    donenod = Math.Truncate(Val(txtnetamt.Text))
                    txtroundedoffsale.Text = Val(txtnetamt.Text) - donenod
                    If Val(txtroundedoffsale.Text) >= 0.5 Then
                        txtroundedoffsale.Text = Val(doneden) - Val(txtnetamt.Text)
                    Else
                        txtroundedoffsale.Text = donenod - Val(txtnetamt.Text)
                    End If
                    txtnetamt.Text = Math.Round(Val(txtnetamt.Text), 0, MidpointRounding.AwayFromZero)
                    txtroundedoffsale.Text = Math.Round(Val(txtroundedoffsale.Text), 2)

                End If

            Else
                txtnetamt.Text = netrnd
                txtroundedoffsale.Text = 0
            End If


        End If

    End Sub

    ''' <summary>
    ''' Disabling the boxes does not clear them, so whatever txtonamt and txtper hold still feeds
    ''' the cash discount the next time the net is computed.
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
    ''' A disabled freight box keeps its text, and that value is still added into the net.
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
    ''' Recomputes every grid row from that row's own cells. Nothing in the footer boxes or the net
    ''' is updated here.
    ''' </summary>
    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click

        Dim l As Integer = 0
        Dim q As Integer = DataGridView1saleentry.Rows.Count - 1
        For i As Integer = l To q

            ' The four assignments must stay in this order because each one reads cells written by
            ' the ones before it. For example, 2 × 50 makes cell 3 = 100, 10 percent plus 5 makes
            ' cell 9 = 15, 12 percent of 85 makes cell 14 = 10.2, and cell 10 = 100 - 15 + 10.2 =
            ' 95.2.
            DataGridView1saleentry.Rows(i).Cells(3).Value = Val(DataGridView1saleentry.Rows(i).Cells(1).Value) * Val(DataGridView1saleentry.Rows(i).Cells(2).Value)
            DataGridView1saleentry.Rows(i).Cells(9).Value = (Val(DataGridView1saleentry.Rows(i).Cells(3).Value) * Val(DataGridView1saleentry.Rows(i).Cells(7).Value) / 100) + Val(DataGridView1saleentry.Rows(i).Cells(8).Value)
            DataGridView1saleentry.Rows(i).Cells(14).Value = (Val(DataGridView1saleentry.Rows(i).Cells(3).Value) - Val(DataGridView1saleentry.Rows(i).Cells(9).Value)) * Val(DataGridView1saleentry.Rows(i).Cells(13).Value) / 100
            DataGridView1saleentry.Rows(i).Cells(10).Value = (Val(DataGridView1saleentry.Rows(i).Cells(3).Value) - Val(DataGridView1saleentry.Rows(i).Cells(9).Value)) + Val(DataGridView1saleentry.Rows(i).Cells(14).Value)
        Next

    End Sub

    Private Sub DataGridView1saleentry_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DataGridView1saleentry.KeyPress


    End Sub
    Private Sub DataGridView1saleentry_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1saleentry.KeyUp
    End Sub

    ''' <summary>
    ''' Does nothing unless Button12edit is enabled and the grid has rows. It recalculates only the
    ''' current row, using columns 4, 5, 6, 11 and 12, which is a different set from the one
    ''' Button11 writes. It then rebuilds the footer from every row.
    ''' </summary>
    Sub salemiddlecal()
        If Button12edit.Enabled = True Then

            If DataGridView1saleentry.Rows.Count > 0 Then

                Dim p1 As Integer
                Dim q As Integer
                Dim q1, netamtcal, btax As Integer
                ' These form fields are reset so that no amount from an earlier row carries into
                ' this row's calculation.
                disamtgride = 0
                taxamtgride = 0
                onamtgride = 0
                txtbillamt.Text = 0
                txtproductdis.Text = 0
                txttaxamtfooter.Text = 0
                ' Cell 3 = cell 1 × cell 2, and disamtgride is cell 4 percent of it. Cell 11 adds
                ' the flat amount in cell 5. Tax in cell 14 is cell 6 percent of cell 3 minus only
                ' the percent discount, and cell 12 adds that tax back. For example, 2 × 50 = 100;
                ' 10 percent gives 10; with cell 5 = 5, cell 11 = 15; 12 percent of 90 gives cell
                ' 14 = 10.8, so cell 12 = 100.8.
                DataGridView1saleentry.CurrentRow.Cells(3).Value = Val(DataGridView1saleentry.CurrentRow.Cells(1).Value) * Val(DataGridView1saleentry.CurrentRow.Cells(2).Value)
                disamtgride = Val(DataGridView1saleentry.CurrentRow.Cells(3).Value) * Val(DataGridView1saleentry.CurrentRow.Cells(4).Value) / 100
                DataGridView1saleentry.CurrentRow.Cells(11).Value = (Val(DataGridView1saleentry.CurrentRow.Cells(5).Value)) + disamtgride
                onamtgride = Val(DataGridView1saleentry.CurrentRow.Cells(3).Value) - (disamtgride)
                DataGridView1saleentry.CurrentRow.Cells(14).Value = (Val(onamtgride)) * Val(DataGridView1saleentry.CurrentRow.Cells(6).Value) / 100
                DataGridView1saleentry.CurrentRow.Cells(12).Value = (onamtgride) + Val(DataGridView1saleentry.CurrentRow.Cells(14).Value)

                txtbillamt.Text = 0
                txtproductdis.Text = 0
                txttaxamtfooter.Text = 0

                ' Footer totals are summed over every row, not just the current one: cell 3 into
                ' the bill amount, cell 11 into the product discount and cell 14 into the footer
                ' tax. Each sum starts from the 0 written just above.
                For i As Integer = 0 To DataGridView1saleentry.Rows.Count - 1
                    txtbillamt.Text = Val(txtbillamt.Text) + Val(DataGridView1saleentry.Rows(i).Cells(3).Value)
                    txtproductdis.Text = Val(txtproductdis.Text) + Val(DataGridView1saleentry.Rows(i).Cells(11).Value)
                    txttaxamtfooter.Text = Val(txttaxamtfooter.Text) + Val(DataGridView1saleentry.Rows(i).Cells(14).Value)
                Next

                Dim y, x, g As Decimal
                Dim doneden As Integer
                Dim doneven As Integer
                Dim donenod As Integer

                ' The fifty-paise rule is the default, and the salessetup value replaces it when a
                ' row is found.
                roundoff = 2
                ' The read and rounding steps below match the rounding checkbox handler, so a
                ' change to either rule must be made in both places to keep the two results equal.
                cmd = New OleDbCommand("select roundoffvalue from salessetup", cnt)
                reader = cmd.ExecuteReader
                While reader.Read
                    roundoff = reader(0)
                End While
                reader.Close()

                y = Val(txtonamt.Text) * Val(txtper.Text) / 100
                txtcashdisamt.Text = Math.Round(Val(y), 2)
                ' The net is built from the footer sums just recomputed, so it reflects every grid
                ' row, including the current row's new values.
                txtnetamt.Text = Val(Val(txtbillamt.Text) + Val(txttaxamt.Text)) - Val(txtproductdis.Text) + Val(txttaxamtfooter.Text) + Val(txtfrieght.Text) - Val(Val(txtcashdisamt.Text))
                netrnd = txtnetamt.Text
                txtroundedoffsale.Text = 0
                If CheckBox1rounded.Checked = True Then
                    y = Val(txtonamt.Text) * Val(txtper.Text) / 100
                    txtcashdisamt.Text = Math.Round(Val(y), 2)
                    netrnd = txtnetamt.Text
                    If CheckBox1rounded.Checked = True Then
                        doneden = Math.Round(Val(txtnetamt.Text), MidpointRounding.AwayFromZero)

                        ' code for nearest rupee

                        If roundoff = 1 Then
                            donenod = Math.Truncate(Val(txtnetamt.Text))
                            txtroundedoffsale.Text = Val(txtnetamt.Text) - donenod
                            If netamount < Val(txtnetamt.Text) Then
                                txtroundedoffsale.Text = Val(doneden) - Val(txtnetamt.Text)
                            End If
                            txtnetamt.Text = Math.Round(Val(txtnetamt.Text), 0, MidpointRounding.AwayFromZero)
                            txtroundedoffsale.Text = Math.Round(Val(txtroundedoffsale.Text), 2)

                        ElseIf roundoff = 2 Then
                            donenod = Math.Truncate(Val(txtnetamt.Text))
                            txtroundedoffsale.Text = Val(txtnetamt.Text) - donenod
                            If Val(txtroundedoffsale.Text) >= 0.5 Then
                                txtroundedoffsale.Text = Val(doneden) - Val(txtnetamt.Text)
                            Else
                                txtroundedoffsale.Text = donenod - Val(txtnetamt.Text)
                            End If
                            txtnetamt.Text = Math.Round(Val(txtnetamt.Text), 0, MidpointRounding.AwayFromZero)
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
    ''' Each per-denomination total box recalculates the grand total whenever its text changes,
    ''' whatever its handler is named.
    ''' </summary>
    Private Sub TextBox11_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txttot2000.TextChanged
        totalamtcal()
    End Sub

    ''' <summary>
    ''' Enter moves focus to the next control in tab order. This lowest-denomination box has no
    ''' Up-arrow step, unlike the other count boxes.
    ''' </summary>
    Private Sub txt1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txt1.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub
    ''' <summary>
    ''' The count times 1 goes into txttotal1, and that box's change event in turn recomputes the
    ''' grand total.
    ''' </summary>
    Private Sub txt1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt1.TextChanged

        countingreppies()
        txttotal1.Text = Val(txt1.Text) * 1
    End Sub

    ''' <summary>
    ''' Adds the counts, not the values, of all ten denomination boxes, so 3 in txt500 and 2 in
    ''' txt10 give 5. Val reads only a leading number and treats a blank box as 0.
    ''' </summary>
    Sub countingreppies()
        txtnoofreppies.Text = Val(txt1.Text) + Val(txt2.Text) + Val(txt5.Text) + Val(txt10.Text) + Val(txt20.Text) + Val(txt50.Text) + Val(txt100.Text) + Val(txt500.Text) + Val(txt1000.Text) + Val(txt2000.Text)

    End Sub

    Private Sub TextBox13_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txttotalamt.TextChanged

    End Sub

    ''' <summary>
    ''' GroupBox4 is visible only while CheckBox5 is ticked. Hiding it leaves the contents of its
    ''' controls unchanged.
    ''' </summary>
    Private Sub CheckBox5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox5.CheckedChanged
        If CheckBox5.Checked = True Then

            GroupBox4.Show()
        Else

            GroupBox4.Hide()
        End If
    End Sub

    ''' <summary>
    ''' Up moves focus to the next lower denomination, txt100. Every count box's Up key follows the
    ''' order 1, 2, 5, 10, 20, 50, 100, 500, 1000, 2000.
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
    ''' Three notes of 500 set txttot500 to 1500, and that box's change event then adds it into the
    ''' grand total.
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
    ''' Any count edit updates the piece count first and then this denomination's total; the grand
    ''' total follows through the total box's change event.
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
    ''' Sums the ten per-denomination totals into txttotalamt, so 1500 from 500s plus 20 from 10s
    ''' gives 1520. A count edit changes one total box and so causes at most one recompute.
    ''' </summary>
    Sub totalamtcal()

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
End Class
