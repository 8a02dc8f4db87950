' Item entry and form load for a vegetable sale screen. Typing a product name searches the
' productname table by substring into DataGridView2, and Enter moves focus field by field until
' Button1 appends a line to DataGridView1 and adds to the running totals. calculationmid prices
' the line being typed, while midcal reprices every grid row and rebuilds the totals after a cell
' edit. All queries reuse the shared cmd, reader and cnt, so the connection must be open and each
' reader closed before the next query on it.
Imports System.Data.OleDb
Partial Public Class salevegetable
    Inherits System.Windows.Forms.Form

    'ENTER PRODUCT TO ADD IN GRIDVIEW
    Private Sub TextBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtproductname.KeyDown
        ' Enter only moves on to the code box once a name is typed and the product grid holds
        ' rows; otherwise focus stays on the name box.
        If e.KeyCode = Keys.Enter Then
            If txtproductname.Text = "" Then
                MsgBox("<-- Please Ennter Item Name -->")
                txtproductname.Select()
                Exit Sub
            End If
            If DataGridView3productname.Rows.Count = 0 Then
                MsgBox("<-- Please Ennter Item Name -->")
                txtproductname.Select()
                Exit Sub
            End If
            DataGridView3productname.Hide()
            txtcode.Select()
        Else
            ' Down arrow hands focus to the suggestion grid so a match can be picked with the
            ' keyboard.
            If e.KeyCode = Keys.Down Then
                DataGridView2.Select()
            End If

            If e.KeyCode = Keys.Escape Then
                DataGridView3productname.Hide()
                DataGridView2.Hide()
                Exit Sub
            End If
        End If
    End Sub

    'ENTER LETTER TO SEARCH THE PRODUCT NAME
    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtproductname.TextChanged
        ' Every keystroke shows the suggestion grid again and hides the product detail grid.
        DataGridView2.Show()
        DataGridView3productname.Hide()

        Try

            ' Rows are cleared first so each search replaces the earlier suggestions instead of
            ' adding to them.
            DataGridView2.Rows.Clear()
            cmd = New OleDbCommand("select productname,mfgname from productname where productname like ?", cnt)
            ' OleDb binds "?" by position, so the parameter name is not used; wrapping the text in
            ' % gives a substring match, e.g. "mat" matches "tomato".
            cmd.Parameters.AddWithValue("@productname", "%" & txtproductname.Text & "%")
            reader = cmd.ExecuteReader
            While reader.Read
                DataGridView2.Rows.Add(New Object() {reader(0), reader(1)})
            End While
            reader.Close()
        Catch cd As Exception
            MsgBox(cd.Message)
        End Try
    End Sub

    'CODE
    Private Sub TextBox2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtcode.KeyDown

        ' Enter skips past the brand box logic and goes straight to the trademark box, closing the
        ' product detail grid if it is open.
        If e.KeyCode = Keys.Enter Then
            DataGridView3productname.Hide()
            txttrademarkcompany.Select()
        Else

        End If
    End Sub

    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtcode.TextChanged

    End Sub

    'brand name
    Private Sub TextBox3_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txttrademarkcompany.KeyDown

        If e.KeyCode = Keys.Enter Then
            txtcarry.Select()
        Else

        End If
    End Sub

    Private Sub TextBox3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txttrademarkcompany.TextChanged

    End Sub

    Private Sub TextBox4_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            txtqty.Select()
        Else

        End If
    End Sub
    Private Sub TextBox4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub TextBox5_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtqty.KeyDown
        ' Enter on quantity looks up per-unit charges for the chosen carry name and scales them by
        ' quantity.
        If e.KeyCode = Keys.Enter Then
            Try
                ' Both boxes start at 0 so an unmatched carry name leaves zero charges rather than
                ' stale ones.
                txtgexp.Text = 0
                txtlabour.Text = 0
                cmd = New OleDbCommand("select gexpamt,labouramt from unitnameveg where carryname=?", cnt)
                cmd.Parameters.AddWithValue("@carryname", txtcarry.Text)

                reader = cmd.ExecuteReader
                While reader.Read
                    ' With gexpamt 2 and quantity 5 this gives 10; if several rows match, the last
                    ' one read wins.
                    txtgexp.Text = reader(0) * Val(txtqty.Text)
                    txtlabour.Text = reader(1) * Val(txtqty.Text)
                End While
                reader.Close()

            Catch f As Exception
                MsgBox(f.Message)
            End Try

            txtweight.Select()
        Else

        End If
    End Sub

    Private Sub txtqty_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtqty.KeyPress
        ' Only digits (ASCII 48–57), backspace (8) and the decimal point (46) get through; every
        ' other key is swallowed.
        If (Asc(e.KeyChar) > 47 And Asc(e.KeyChar) < 58) Then
            'do nothing character is allowed
        ElseIf (Asc(e.KeyChar)) <> 8 And (Asc(e.KeyChar)) <> 46 Then
            e.Handled = True
        End If
        ' A second decimal point is rejected, so "2.5" can be typed but "2.5." cannot.
        If Asc(e.KeyChar) = 46 And txtqty.Text.Contains(".") Then
            e.Handled = True
        End If
    End Sub
    Private Sub TextBox5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtqty.TextChanged
        calculationmid()
    End Sub
    Private Sub TextBox6_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtweight.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtsalerate.Select()
        Else

        End If
    End Sub
    Private Sub txtweight_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtweight.KeyPress
        If (Asc(e.KeyChar) > 47 And Asc(e.KeyChar) < 58) Then
            'do nothing character is allowed
        ElseIf (Asc(e.KeyChar)) <> 8 And (Asc(e.KeyChar)) <> 46 Then
            e.Handled = True
        End If
        If Asc(e.KeyChar) = 46 And txtweight.Text.Contains(".") Then
            e.Handled = True
        End If
    End Sub
    Private Sub TextBox6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtweight.TextChanged
        calculationmid()
    End Sub

    'calculation
    Sub calculationmid()
        If txtcarry.Text = "HUNDA" Then
            txtamountmid.Text = Val(txtqty.Text) * Val(txtsalerate.Text) + Val(txtgexp.Text) - Val(txtlessamt.Text)
        Else
            txtamountmid.Text = Val(txtweight.Text) * Val(txtsalerate.Text) + Val(txtgexp.Text) - Val(txtlessamt.Text)
        End If
        txtamounttotalmid.Text = Val(txtamountmid.Text) + Val(txtlabour.Text)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' Adding a line needs a product name and a carry choice; blank numeric boxes are then
        ' filled with 0.
        If txtproductname.Text = "" Then
            MsgBox("<-- Please Ennter Item Name -->")
            txtproductname.Select()
            Exit Sub
        End If

        If txtcarry.Text = "" Or txtcarry.Text = "" Then
            MsgBox("<-- PLEASE CHECK QTY OR PUR RATE -->")
            txtcarry.Select()
            Exit Sub
        End If
        If txtqty.Text = "" Then
            txtqty.Text = 0
        End If
        If txtweight.Text = "" Then
            txtweight.Text = 0
        End If
        If txtsalerate.Text = "" Then
            txtsalerate.Text = 0
        End If

        If txtgexp.Text = "" Then
            txtgexp.Text = 0
        End If

        If txtlessamt.Text = "" Or txtlessamt.Text = " " Then
            txtlessamt.Text = 0
        End If

        ' With an empty grid the running totals restart at 0, so a new bill does not build on old
        ' totals.
        If DataGridView1.Rows.Count = 0 Then
            txtamt.Text = 0
            txtnetamt.Text = 0
        End If
        ' Column positions matter: 3 carry, 4 qty, 5 weight, 6 rate, 7 gexp, 8 amount, 9 labour,
        ' 10 total, 11 less, 12 and 15 amount copies. midcal reads and writes by these indexes, so
        ' reordering this array or the grid columns breaks the repricing.
        DataGridView1.Rows.Add(New Object() {txtproductname.Text, txtcode.Text, txttrademarkcompany.Text, txtcarry.Text, txtqty.Text, txtweight.Text, txtsalerate.Text, txtgexp.Text, txtamountmid.Text, txtlabour.Text, txtamounttotalmid.Text, txtlessamt.Text, 0, 0, TextBox1.Text, txtamountmid.Text, txtvannoitem.Text})
        ' Totals grow by this line's total only; midcal later rebuilds them from every row.
        txtamt.Text = Val(txtamt.Text) + Val(txtamounttotalmid.Text)
        txtnetamt.Text = Val(txtnetamt.Text) + Val(txtamounttotalmid.Text)
        ' Entry boxes are reset ready for the next item, and focus goes back to the product name.
        txtproductname.Text = ""
        txtcode.Text = "0"
        txttrademarkcompany.Text = "0"
        txtcarry.Text = "0"
        txtqty.Text = "0"
        txtweight.Text = 0
        txtsalerate.Text = 0
        txtgexp.Text = 0
        txtamountmid.Text = 0
        txtlabour.Text = 0
        txtweightfrieght.Text = 0
        txtnetamtformula.Text = 0
        txtamounttotalmid.Text = 0
        txtvannoitem.Text = "Vanno"
        DataGridView3productname.Hide()
        DataGridView2.Show()
        txtproductname.Select()
    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
    End Sub

    Private Sub DataGridView1_CellValidated(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellValidated

        ' After any cell edit is accepted, all rows and the totals are recomputed.
        midcal()
    End Sub
    'calculation inside the grid lead
    Sub midcal()

        Dim i As Integer

        For i = 0 To DataGridView1.Rows.Count - 1

            If DataGridView1.Rows(i).Cells(3).Value = "HUNDA" Then


                ' HUNDA rows use quantity, others weight: qty 5, rate 20, gexp 10 gives 110 in
                ' column 8.
                DataGridView1.Rows(i).Cells(8).Value = Val(DataGridView1.Rows(i).Cells(4).Value) * Val(DataGridView1.Rows(i).Cells(6).Value) + Val(DataGridView1.Rows(i).Cells(7).Value)
            Else
                DataGridView1.Rows(i).Cells(8).Value = Val(DataGridView1.Rows(i).Cells(5).Value) * Val(DataGridView1.Rows(i).Cells(6).Value) + Val(DataGridView1.Rows(i).Cells(7).Value)
            End If

            ' Column 10 adds labour and subtracts the less amount: 110 + 15 - 0 gives 125.
            DataGridView1.Rows(i).Cells(10).Value = Val(DataGridView1.Rows(i).Cells(8).Value) + Val(DataGridView1.Rows(i).Cells(9).Value) - Val(DataGridView1.Rows(i).Cells(11).Value)

            DataGridView1.Rows(i).Cells(12).Value = Val(DataGridView1.Rows(i).Cells(10).Value)
            DataGridView1.Rows(i).Cells(15).Value = DataGridView1.Rows(i).Cells(12).Value
        Next

        Dim j As Integer
        ' Totals are zeroed first so repeated calls do not double count.
        txtamt.Text = 0
        txtnetamt.Text = 0
        txtdis.Text = 0
        txttax.Text = 0
        For j = 0 To DataGridView1.Rows.Count - 1
            ' txtamt sums row totals, txtdis sums column 7 and txttax sums column 9.
            txtamt.Text = Val(txtamt.Text) + Val(DataGridView1.Rows(j).Cells(10).Value)
            txtdis.Text = Val(txtdis.Text) + Val(DataGridView1.Rows(j).Cells(7).Value)
            txttax.Text = Val(txttax.Text) + Val(DataGridView1.Rows(j).Cells(9).Value)

            ' Net amount is the summed total plus the three charge boxes; the value set on the
            ' last row holds the full sum.
            txtnetamt.Text = Val(txtamt.Text) + Val(txttotalcharge.Text) + Val(txtfareamt.Text) + Val(txtcarringcharge.Text)
        Next

    End Sub

    Private Sub DataGridView1_CellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles DataGridView1.CellValidating
        ' Only quantity, weight, rate and charge columns (4–7) are checked, and only when the user
        ' changed the cell; cancelling keeps focus in the cell until a number is entered.
        If e.ColumnIndex = 4 Then
            If DataGridView1.IsCurrentCellDirty Then
                If Not IsNumeric(e.FormattedValue) Then
                    e.Cancel = True
                    MsgBox("SORRY QTY ALLOW NUMBER ONLY")
                End If
            End If
        End If
        If e.ColumnIndex = 5 Then
            If DataGridView1.IsCurrentCellDirty Then
                If Not IsNumeric(e.FormattedValue) Then
                    e.Cancel = True
                    MsgBox("SORRY WEIGHT ALLOW NUMBER ONLY")
                End If
            End If
        End If
        If e.ColumnIndex = 6 Then
            If DataGridView1.IsCurrentCellDirty Then
                If Not IsNumeric(e.FormattedValue) Then
                    e.Cancel = True
                    MsgBox("SORRY RATE NUMBER ONLY")
                End If
            End If
        End If
        If e.ColumnIndex = 7 Then
            If DataGridView1.IsCurrentCellDirty Then
                If Not IsNumeric(e.FormattedValue) Then
                    e.Cancel = True
                    MsgBox("SORRY CHARGE NUMBER ONLY")
                End If
            End If
        End If
        ' midcal runs here whether or not the edit was rejected.
        midcal()
    End Sub

    Private Sub purchasevegetable_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Startup hides the lookup grids and extra panels, and the fare and carrying combos are
        ' shown but cannot be edited.
        cmbcarring.Enabled = False
        cmbfare.Enabled = False
        GroupBox4.Hide()
        DataGridView2accountname.Hide()
        DataGridView3productname.Hide()
        DataGridView2.Hide()
        GroupBox3.Enabled = False
        GroupBox3.Hide()

        DATETIMEPIKERreg.Select()
        Try
            'SHOW UNIT OR CARRING NAME COMBOBOX
            cmd = New OleDbCommand("select carryname from unitnameveg", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                ' The carry list is filled from unitnameveg; these names are the keys the quantity
                ' handler looks up.
                txtcarry.Items.Add(reader(0))
            End While
            reader.Close()
            '////////////////////////show the fare amount,carring charge////

            cmd = New OleDbCommand("select fareheadingname,carringheadingname from salegreenveg", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                ' If several rows exist, the headings from the last row read are kept.
                cmbfare.Text = reader(0)
                cmbcarring.Text = reader(1)
            End While
            reader.Close()



            ' to maketextbox invnoauto matches invnoparty
            cmd = New OleDbCommand("select max(entryno)+1 from salegreenveg", cnt)

            reader = cmd.ExecuteReader
            While reader.Read
                ' MAX over an empty table yields NULL, so numbering starts at 1 prefixed by the
                ' party invoice text, e.g. "A" gives "A1"; otherwise it is the highest entry
                ' number plus 1.
                If IsDBNull(reader(0)) Then
                    txtinvnoauoto.Text = 1
                    txtinvnoauoto.Text = txtinvnoparty.Text & 1
                Else
                    txtinvnoauoto.Text = reader(0)
                End If

            End While

            reader.Close()
        Catch er As Exception
            MsgBox(er.Message)

        End Try



    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        ' Opens the ledger entry form as owned by this form, hides two of its buttons and presets
        ' the group text.
        AddOwnedForm(ladzerentery)
        ladzerentery.Show()
        ladzerentery.Button2.Hide()
        ladzerentery.Button3.Hide()
        ladzerentery.cmbgroup.Text = ("PARTY-SUNDRY DEB")


    End Sub


    Private Sub DataGridView2accountname_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView2accountname.CellContentClick

    End Sub

    Private Sub DataGridView2accountname_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView2accountname.KeyDown
        ' Enter copies the picked account into the party boxes; Convert.ToString turns DBNull
        ' cells into empty text for address and mobile.
        If e.KeyCode = Keys.Enter Then
            txtaddress1.Text = Convert.ToString(DataGridView2accountname.CurrentRow.Cells(1).Value)
            txtmobno.Text = Convert.ToString(DataGridView2accountname.CurrentRow.Cells(3).Value)
            txtname.Text = DataGridView2accountname.CurrentRow.Cells(0).Value


            ' Focus moves on to notes and the account grid closes.
            txtnotes.Select()
            DataGridView2accountname.Hide()
            Exit Sub
        Else

        End If
    End Sub

    Private Sub DataGridView3productname_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView3productname.CellContentClick

    End Sub

    Private Sub DataGridView3productname_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView3productname.KeyDown
        ' Enter copies the chosen product row into the entry boxes; column 4 is not used.
        If e.KeyCode = Keys.Enter Then

            txtcureentqty.Text = DataGridView3productname.CurrentRow.Cells(0).Value
            txttrademarkcompany.Text = DataGridView3productname.CurrentRow.Cells(1).Value
            txtcarry.Text = DataGridView3productname.CurrentRow.Cells(2).Value
            txtcode.Text = DataGridView3productname.CurrentRow.Cells(3).Value
            txtvannoitem.Text = DataGridView3productname.CurrentRow.Cells(5).Value
            DataGridView2.Hide()
            DataGridView3productname.Hide()
            ' Both grids close and focus returns to the code box to continue the Enter sequence.
            txtcode.Select()

        Else
            ' Escape closes only the product detail grid, leaving the suggestion grid as it is.
            If e.KeyCode = Keys.Escape Then
                DataGridView3productname.Hide()
            End If

        End If
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Close()
    End Sub


End Class
