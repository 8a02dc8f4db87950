' Drives a keyboard-first purchase entry screen: the user picks a product from a lookup grid that
' filters as they type, keys in rate, quantity and weight, and adds each line to DataGridView1
' while running totals are kept in the amount, discount, tax and net boxes. Enter moves focus
' along a fixed chain of fields, and the lookup grids are shown or hidden as focus moves. A line
' amount is weight times rate, and an optional freight panel spreads freight and expenses over a
' weight to give a net purchase rate stored with each line. Database reads share the cmd, reader
' and cnt members, and midcal rebuilds every line and total after a grid cell is edited.
Imports System.Data.OleDb
Partial Public Class purchasevegetable
    Inherits System.Windows.Forms.Form

    Friend WithEvents txtvanno As System.Windows.Forms.TextBox
    Friend WithEvents txtmobno As System.Windows.Forms.TextBox
    Friend WithEvents txtaddress1 As System.Windows.Forms.TextBox
    Friend WithEvents txtname As System.Windows.Forms.TextBox
    Friend WithEvents DATETIMEPIKERreg As System.Windows.Forms.DateTimePicker
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents txtamountmid As System.Windows.Forms.TextBox
    Friend WithEvents txtweight As System.Windows.Forms.TextBox
    Friend WithEvents txtqty As System.Windows.Forms.TextBox
    Friend WithEvents txtpurrate As System.Windows.Forms.TextBox
    Friend WithEvents txtcode As System.Windows.Forms.TextBox
    Friend WithEvents txtproductname As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents txtnetamt As System.Windows.Forms.TextBox
    Friend WithEvents txttax As System.Windows.Forms.TextBox
    Friend WithEvents txtdis As System.Windows.Forms.TextBox
    Friend WithEvents txtamt As System.Windows.Forms.TextBox
    Friend WithEvents DataGridView3productname As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridView2accountname As System.Windows.Forms.DataGridView
    Friend WithEvents Button2 As System.Windows.Forms.Button

    ''' <summary>
    ''' Attached to txttransportname despite the method name; Enter is turned into a Tab keystroke
    ''' so focus moves to the next control in tab order.
    ''' </summary>
    Private Sub txtpartybalance_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txttransportname.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtpartybalance_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txttransportname.TextChanged

    End Sub

    Private Sub txtmobno_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtmobno.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtmobno_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtmobno.TextChanged

    End Sub

    Private Sub cmbrefby_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbrefby.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub cmbrefby_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbrefby.SelectedIndexChanged

    End Sub

    Private Sub ComboBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ComboBox1.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Enter here loads the whole product list, unfiltered, and moves focus to the product box; the
    ''' list stays complete until the user types, which triggers the filtered query.
    ''' </summary>
    Private Sub txtnotes_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtnotes.KeyDown
        If e.KeyCode = Keys.Enter Then
            DataGridView3productname.Show()
            Try
                DataGridView3productname.Rows.Clear()
                ' The third selected column is the constant 0, so cell 2 of every lookup row holds
                ' 0 rather than a stored quantity.
                cmd = New OleDbCommand("select productname,mfgname,0,unitname from productname", cnt)

                reader = cmd.ExecuteReader
                While reader.Read

                    DataGridView3productname.Rows.Add(reader(0), reader(1), reader(2), reader(3))

                End While
                reader.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
            txtproductname.Select()

        Else

        End If
    End Sub

    ''' <summary>
    ''' Any edit to the notes box brings the product lookup grid back into view.
    ''' </summary>
    Private Sub txtnotes_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtnotes.TextChanged
        DataGridView3productname.Show()
    End Sub

    ''' <summary>
    ''' Enter accepts the lookup grid's current row, Down hands focus to the grid for arrow-key
    ''' picking, and Escape hides it.
    ''' </summary>
    Private Sub TextBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtproductname.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' An empty name or an empty lookup grid is refused, so there is always a current row
            ' to read from in the final branch.
            If txtproductname.Text = "" Then
                MsgBox("<-- Please Ennter Item Name -->")
                txtproductname.Select()
            ElseIf DataGridView3productname.Rows.Count = 0 Then
                MsgBox("<-- Please Ennter Item Name -->")
                txtproductname.Select()
            Else
                ' Assigning the text fires the product box's TextChanged handler, which clears and
                ' refills the grid and shows it again; the grid is hidden only after the fields
                ' are copied.
                txtproductname.Text = DataGridView3productname.CurrentRow.Cells(0).Value
                txtcureentqty.Text = DataGridView3productname.CurrentRow.Cells(2).Value
                ' The line code is the running entry number, seeded at load and raised by one each
                ' time a line is added.
                txtcode.Text = txtmaxentryno.Text
                DataGridView3productname.Hide()
                txtcode.Select()

            End If


        ElseIf e.KeyCode = Keys.Down Then
            DataGridView3productname.Select()
        ElseIf e.KeyCode = Keys.Escape Then
            DataGridView3productname.Hide()

        Else
        End If
    End Sub

    ''' <summary>
    ''' Re-queries on every change, including the reset to an empty string after a line is added;
    ''' the pattern then becomes "%%", which matches every non-null product name.
    ''' </summary>
    Private Sub TextBox1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtproductname.TextChanged
        DataGridView3productname.Show()
        Try
            DataGridView3productname.Rows.Clear()
            cmd = New OleDbCommand("select productname,mfgname,0,unitname from productname where productname like ?", cnt)
            ' OleDb binds parameters by position to the ? placeholder, so the parameter name is
            ' not used for matching.
            cmd.Parameters.AddWithValue("@productname", "%" & txtproductname.Text & "%")

            reader = cmd.ExecuteReader
            While reader.Read

                DataGridView3productname.Rows.Add(reader(0), reader(1), reader(2), reader(3))

            End While
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Enter on the code box closes the lookup and moves on to the purchase rate.
    ''' </summary>
    Private Sub TextBox2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtcode.KeyDown
        If e.KeyCode = Keys.Enter Then
            DataGridView3productname.Hide()
            txtpurrate.Select()


        Else

        End If

    End Sub

    Private Sub TextBox2_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtcode.TextChanged

    End Sub

    Private Sub TextBox3_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtpurrate.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtqty.Select()
        Else

        End If

    End Sub

    ''' <summary>
    ''' Digits (character codes 48 to 57), backspace (8) and the decimal point (46) pass; every
    ''' other key is swallowed by setting Handled.
    ''' </summary>
    Private Sub txtpurrate_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtpurrate.KeyPress
        If Asc(e.KeyChar) > 47 And Asc(e.KeyChar) < 58 Then
            'only allow numeric to be written 
        Else
            If Asc(e.KeyChar) <> 8 And Asc(e.KeyChar) <> 46 Then
                e.Handled = True
            End If
        End If
        ' A second decimal point is rejected when the box already holds one, so "12.5" can be
        ' typed but "12.5." cannot.
        If Asc(e.KeyChar) = 46 And txtpurrate.Text.Contains(".") Then
            e.Handled = True
        End If

    End Sub

    Private Sub TextBox3_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtpurrate.TextChanged
        ' Amount is weight times rate, not quantity times rate, e.g. weight 8 at rate 25 gives
        ' 200; the amount and weight are mirrored into the freight panel, whose own handler then
        ' recomputes the net purchase rate.
        txtamountmid.Text = Val(txtweight.Text) * Val(txtpurrate.Text)
        txtnetamtformula.Text = txtamountmid.Text
        txtweightfrieght.Text = txtweight.Text

    End Sub

    Private Sub TextBox4_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtqty.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtweight.Select()
        Else

        End If

    End Sub

    Private Sub txtqty_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtqty.KeyPress
        If Asc(e.KeyChar) > 47 And Asc(e.KeyChar) < 58 Then
            'only allow numeric to be written 
        Else
            If Asc(e.KeyChar) <> 8 And Asc(e.KeyChar) <> 46 Then
                e.Handled = True
            End If
        End If
        If Asc(e.KeyChar) = 46 And txtqty.Text.Contains(".") Then
            e.Handled = True
        End If

    End Sub

    ''' <summary>
    ''' Quantity does not enter the amount, so this only refreshes the same weight-times-rate value
    ''' and its mirrors.
    ''' </summary>
    Private Sub TextBox4_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtqty.TextChanged
        txtamountmid.Text = Val(txtweight.Text) * Val(txtpurrate.Text)
        txtnetamtformula.Text = txtamountmid.Text
        txtweightfrieght.Text = txtweight.Text

    End Sub

    ''' <summary>
    ''' With CheckBox4 ticked, Enter opens the freight panel for freight and expense entry;
    ''' otherwise focus goes straight to the Add button.
    ''' </summary>
    Private Sub TextBox5_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtweight.KeyDown
        If e.KeyCode = Keys.Enter Then
            If CheckBox4.Checked = True Then
                GroupBox3.Show()
                txtnetamtformula.Select()
            Else
                Button1.Select()
            End If
        End If

    End Sub

    Private Sub txtweight_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtweight.KeyPress
        If Asc(e.KeyChar) > 47 And Asc(e.KeyChar) < 58 Then
            'only allow numeric to be written 
        Else
            If Asc(e.KeyChar) <> 8 And Asc(e.KeyChar) <> 46 Then
                e.Handled = True
            End If
        End If
        If Asc(e.KeyChar) = 46 And txtweight.Text.Contains(".") Then
            e.Handled = True
        End If

    End Sub

    Private Sub TextBox5_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtweight.TextChanged
        txtamountmid.Text = Val(txtweight.Text) * Val(txtpurrate.Text)
        txtnetamtformula.Text = txtamountmid.Text
        txtweightfrieght.Text = txtweight.Text


    End Sub

    Private Sub TextBox6_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtamountmid.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub TextBox6_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtamountmid.TextChanged

    End Sub

    ''' <summary>
    ''' Validates the entry, appends it as a grid line, adds its amount to the running totals,
    ''' advances the entry number and clears the fields for the next product.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If txtproductname.Text = "" Then
            MsgBox("<-- Please Ennter Item Name -->")
            txtproductname.Select()
        ElseIf txtqty.Text = "" Or txtpurrate.Text = "" Then
            MsgBox("<-- PLEASE CHECK QTY OR PUR RATE -->")
            txtqty.Select()
        Else
            If txtpurrate.Text = "" Then
                txtpurrate.Text = 0
            End If
            If txtqty.Text = "" Then
                txtqty.Text = 0
            End If
            If txtweight.Text = "" Then
                txtweight.Text = 0
            End If

            ' Column layout: 0 name, 1 code, 2 rate, 3 qty, 4 weight, 5 amount, 6 to 11 zeros, 12
            ' net purchase rate from the freight panel, 13 amount again.
            DataGridView1.Rows.Add(txtproductname.Text, txtcode.Text, txtpurrate.Text, txtqty.Text, txtweight.Text, txtamountmid.Text, 0, 0, 0, 0, 0, 0, Val(txtnetpurratemid.Text), txtamountmid.Text)

            ' Totals are added to incrementally here; midcal recomputes them from scratch only
            ' when a grid cell is edited.
            txtamt.Text = Val(txtamt.Text) + Val(txtamountmid.Text)
            txtnetamt.Text = Val(txtnetamt.Text) + Val(txtamountmid.Text)
            txtmaxentryno.Text = Val(txtmaxentryno.Text) + 1

            ' These resets fire the TextChanged handlers, so the amount drops to 0 and the product
            ' lookup refills with every product.
            txtproductname.Text = ""
            txtcode.Text = "0"
            txtpurrate.Text = "0"
            txtqty.Text = "0"
            txtweight.Text = "0"
            txtamountmid.Text = 0
            txtweightfrieght.Text = 0

            txtnetamtformula.Text = 0
            DataGridView3productname.Show()
            txtproductname.Select()
        End If

    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    ''' <summary>
    ''' CellValidated runs after the edited value is committed, so this call sees the new cell
    ''' value.
    ''' </summary>
    Private Sub DataGridView1_CellValidated(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellValidated
        midcal()


    End Sub
    ''' <summary>
    ''' Two passes: each line's derived cells are rebuilt first, then the header totals are summed
    ''' from those rebuilt cells.
    ''' </summary>
    Sub midcal()
        Dim c As Integer = 0
        For c = 0 To DataGridView1.Rows.Count - 1
            ' Column 5 is rebuilt from weight (cell 4) times rate (cell 2), e.g. 12.5 x 40 = 500.
            ' It replaces whatever amount was stored when the row was added.
            DataGridView1.Rows(c).Cells(5).Value = Val(DataGridView1.Rows(c).Cells(4).Value) * Val(DataGridView1.Rows(c).Cells(2).Value)


            ' Cell 12 becomes amount per unit of quantity, e.g. an amount of 600 over quantity 15
            ' gives 40, replacing the freight-based rate stored when the line was added.
            DataGridView1.Rows(c).Cells(12).Value = Val(DataGridView1.Rows(c).Cells(5).Value) / Val(DataGridView1.Rows(c).Cells(3).Value)


            ' Cell 13 mirrors the rebuilt amount.
            DataGridView1.Rows(c).Cells(13).Value = DataGridView1.Rows(c).Cells(5).Value
        Next
        ' Totals are zeroed first so that repeated calls do not add the same lines twice.
        txtamt.Text = 0
        txtnetamt.Text = 0
        txtdis.Text = 0
        txttax.Text = 0

        For d = 0 To DataGridView1.Rows.Count - 1

            txtamt.Text = Val(txtamt.Text) + Val(DataGridView1.Rows(d).Cells(5).Value)
            ' Discount and tax come from cells 9 and 11, which start as 0 on each added line and
            ' change only if edited in the grid.
            txtdis.Text = Val(txtdis.Text) + Val(DataGridView1.Rows(d).Cells(9).Value)
            txttax.Text = Val(txttax.Text) + Val(DataGridView1.Rows(d).Cells(11).Value)
            ' Net amount is set to the running amount on every pass, so after the loop it equals
            ' the total amount, with discount and tax not subtracted.
            txtnetamt.Text = Val(txtamt.Text)
        Next
    End Sub

    ''' <summary>
    ''' Rate, quantity and weight cells must be numeric when edited; a non-numeric value cancels the
    ''' edit and keeps focus in the cell.
    ''' </summary>
    Private Sub DataGridView1_CellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles DataGridView1.CellValidating
        If e.ColumnIndex = 2 Then
            If DataGridView1.IsCurrentCellDirty Then
                If Not IsNumeric(e.FormattedValue) Then
                    e.Cancel = True
                    MsgBox("SORRY PUR RATE ALLOW NUMBER ONLY")
                End If
            End If
        End If

        If e.ColumnIndex = 3 Then
            If DataGridView1.IsCurrentCellDirty Then
                If Not IsNumeric(e.FormattedValue) Then
                    e.Cancel = True
                    MsgBox("SORRY QTY ALLOW NUMBER ONLY")
                End If
            End If
        End If

        If e.ColumnIndex = 4 Then
            If DataGridView1.IsCurrentCellDirty Then
                If Not IsNumeric(e.FormattedValue) Then
                    e.Cancel = True
                    MsgBox("SORRY WEIGHT NUMBER ONLY")
                End If
            End If
        End If
        ' This runs before the edited value is committed, so it recalculates from the previous
        ' cell values; the CellValidated call then picks up the new value.
        midcal()

    End Sub

    ''' <summary>
    ''' Hides the freight panel and both lookup grids, then seeds the entry number from the purchase
    ''' table.
    ''' </summary>
    Private Sub purchasevegetable_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        GroupBox3.Hide()
        Button2.Show()


        DataGridView2accountname.Hide()
        DataGridView3productname.Hide()
        ' max(entryno)+1 is NULL when the table has no rows, which the loop maps to 1.
        cmd = New OleDbCommand("select max(entryno)+1 from purchasegreenveg", cnt)
        reader = cmd.ExecuteReader
        While reader.Read
            If IsDBNull(reader(0)) Then
                txtmaxentryno.Text = 1
            Else
                txtmaxentryno.Text = reader(0)
            End If
        End While
        reader.Close()


        DATETIMEPIKERreg.Select()

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Opens ladzerentery as an owned form with its Button2 and Button3 hidden and its group
        ' preset to "COMPANY-SUNDRY CRE".
        Me.AddOwnedForm(ladzerentery)
        ladzerentery.Show()
        ladzerentery.Button2.Hide()
        ladzerentery.Button3.Hide()
        ladzerentery.cmbgroup.Text = "COMPANY-SUNDRY CRE"
    End Sub

    Private Sub DataGridView2accountname_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView2accountname.CellContentClick

    End Sub

    ''' <summary>
    ''' Enter copies name, address and mobile from cells 0, 1 and 3 of the selected account row
    ''' (cell 2 is skipped), then moves on to the van number.
    ''' </summary>
    Private Sub DataGridView2accountname_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView2accountname.KeyDown
        If e.KeyCode = Keys.Enter Then

            txtname.Text = DataGridView2accountname.CurrentRow.Cells(0).Value
            txtaddress1.Text = DataGridView2accountname.CurrentRow.Cells(1).Value
            txtmobno.Text = DataGridView2accountname.CurrentRow.Cells(3).Value
            txtvanno.Select()
            DataGridView2accountname.Hide()
        Else

        End If
    End Sub

    Private Sub DataGridView3productname_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView3productname.CellContentClick

    End Sub

    ''' <summary>
    ''' Same pick as Enter in the product box: copies the current row, sets the line code from the
    ''' entry number and hides the grid; Escape just hides it.
    ''' </summary>
    Private Sub DataGridView3productname_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView3productname.KeyDown
        If e.KeyCode = Keys.Enter Then

            txtproductname.Text = DataGridView3productname.CurrentRow.Cells(0).Value
            txtcureentqty.Text = DataGridView3productname.CurrentRow.Cells(2).Value
            txtcode.Text = txtmaxentryno.Text
            DataGridView3productname.Hide()
            txtcode.Select()

        ElseIf e.KeyCode = Keys.Escape Then
            DataGridView3productname.Hide()

        Else
        End If
    End Sub

    Private Sub Button3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Close()
    End Sub


    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ' Starts the Windows calculator minimized, with focus.
        Shell("c:\windows\system32\calc.exe", AppWinStyle.MinimizedFocus)
    End Sub

    ''' <summary>
    ''' Enter walks the freight panel in a fixed order: formula amount, supplier freight, self
    ''' freight, other expenses, freight weight, then back to the Add button.
    ''' </summary>
    Private Sub txtnetamtformula_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtnetamtformula.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtsupplierfrieght.Select()
        End If
    End Sub

    Private Sub txtsupplierfrieght_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtsupplierfrieght.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtselffrieght.Select()
        End If
    End Sub

    Private Sub txtselffrieght_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtselffrieght.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtotherexp.Select()
        End If
    End Sub

    Private Sub txtotherexp_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtotherexp.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtweightfrieght.Select()
        End If
    End Sub

    ''' <summary>
    ''' The last freight field closes the panel, so the next Enter can add the line.
    ''' </summary>
    Private Sub txtweightfrieght_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtweightfrieght.KeyDown
        If e.KeyCode = Keys.Enter Then
            GroupBox3.Hide()
            Button1.Select()
        End If
    End Sub

    ''' <summary>
    ''' Shared by all five freight-panel boxes, so any change recomputes the net purchase rate.
    ''' </summary>
    Private Sub txtnetamtformula_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtnetamtformula.TextChanged, txtsupplierfrieght.TextChanged, txtselffrieght.TextChanged, txtotherexp.TextChanged, txtweightfrieght.TextChanged
        ' Net purchase rate is (amount + supplier freight + self freight + other expenses) divided
        ' by freight weight, e.g. (500 + 20 + 10 + 5) / 10 = 53.5.
        txtnetpurratemid.Text = Val(Val(txtnetamtformula.Text) + Val(txtsupplierfrieght.Text) + Val(txtselffrieght.Text) + Val(txtotherexp.Text)) / Val(txtweightfrieght.Text)
    End Sub

End Class
