' Handles keyboard-driven item entry on a sale-return form. The user types a product name, picks
' from a lookup grid, presses Enter through the code, trademark/company, carry, quantity, weight
' and rate boxes, and adds the line to DataGridView1. Edited rows are checked as numbers, and
' midcal recomputes each row and the form totals. Product suggestions are filtered by the account
' already shown in txtname, so choosing the account in DataGridView2accountname comes first. All
' queries share the form-level cmd and reader fields over connection.cnt.
Imports System.Data.OleDb

Partial Public Class salegrennvegreturn
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Enter moves on to txtcode only when a name has been typed and the product grid has rows;
    ''' otherwise it warns and keeps focus here. Down moves focus into the suggestion grid
    ''' DataGridView2. Escape hides both lookup grids.
    ''' </summary>
    Private Sub TextBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtproductname.KeyDown
        If e.KeyCode = Keys.Enter Then
            If txtproductname.Text = "" Then
                MsgBox("<-- Please Ennter Item Name -->")
                txtproductname.Select()
            ElseIf DataGridView3productname.Rows.Count = 0 Then
                MsgBox("<-- Please Ennter Item Name -->")
                txtproductname.Select()
            Else
                DataGridView3productname.Hide()
                txtcode.Select()
            End If
        ElseIf e.KeyCode = Keys.Down Then
            DataGridView2.Select()
        ElseIf e.KeyCode = Keys.Escape Then
            DataGridView3productname.Hide()
            DataGridView2.Hide()
        End If
    End Sub

    ''' <summary>
    ''' Each keystroke clears DataGridView2 and refills it with distinct matching product names for
    ''' the current account. The constant 0 fills the grid's second column.
    ''' </summary>
    Private Sub TextBox1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtproductname.TextChanged
        Me.DataGridView2.Show()
        Me.DataGridView3productname.Hide()
        Try
            Me.DataGridView2.Rows.Clear()
            cmd = New OleDbCommand("select distinct productname,0 from salegreenvegdetails where productname like ? and accountname=? ", connection.cnt)
            ' OleDb binds ? placeholders by position, so these parameters must stay in the same
            ' order as the ? marks; their names are not used for matching. Typing "tom" sends the
            ' pattern "%tom%", which is a contains-match.
            cmd.Parameters.AddWithValue("@productname", "%" & Me.txtproductname.Text & "%")
            cmd.Parameters.AddWithValue("@accountname", txtname.Text)
            reader = connection.cmd.ExecuteReader
            Do While reader.Read = True
                With DataGridView2.Rows
                    .Add(New Object() {reader(0), reader(1)})
                End With
            Loop
            ' Closing the reader frees the shared connection for the next command.
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Enter moves from code to trademark/company and makes sure the product grid is hidden.
    ''' </summary>
    Private Sub TextBox2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtcode.KeyDown
        If e.KeyCode = Keys.Enter Then
            DataGridView3productname.Hide()
            txttrademarkcompany.Select()
        Else

        End If

    End Sub

    Private Sub TextBox2_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtcode.TextChanged

    End Sub

    ''' <summary>
    ''' Enter moves from trademark/company to the carry box.
    ''' </summary>
    Private Sub TextBox3_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txttrademarkcompany.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtcarry.Select()
        Else

        End If
    End Sub
    Private Sub TextBox3_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txttrademarkcompany.TextChanged

    End Sub

    Private Sub TextBox4_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            txtqty.Select()
        Else

        End If
    End Sub
    Private Sub TextBox4_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Enter moves from quantity to weight.
    ''' </summary>
    Private Sub TextBox5_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtqty.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtweight.Select()
        Else

        End If

    End Sub
    ''' <summary>
    ''' Lets through only digits (codes 48–57), backspace (8) and the period (46). The second check
    ''' drops a period if the text already has one, so "12.5" cannot become "12.5.".
    ''' </summary>
    Private Sub txtqty_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtqty.KeyPress
        If (Asc(e.KeyChar) > 47 And Asc(e.KeyChar) < 58) Then
        ElseIf Asc(e.KeyChar) = 8 Or Asc(e.KeyChar) = 46 Then
        Else
            e.Handled = True
        End If
        If Asc(e.KeyChar) = 46 And Me.txtqty.Text.Contains(".") = True Then
            e.Handled = True
        End If
    End Sub
    Private Sub TextBox5_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtqty.TextChanged

    End Sub

    ''' <summary>
    ''' Enter moves from weight to sale rate.
    ''' </summary>
    Private Sub TextBox6_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtweight.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtsalerate.Select()
        Else

        End If
    End Sub
    ''' <summary>
    ''' Uses the same digit, backspace and single-period filter as txtqty.
    ''' </summary>
    Private Sub txtweight_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtweight.KeyPress
        If (Asc(e.KeyChar) > 47 And Asc(e.KeyChar) < 58) Then
        ElseIf Asc(e.KeyChar) = 8 Or Asc(e.KeyChar) = 46 Then
        Else
            e.Handled = True
        End If
        If Asc(e.KeyChar) = 46 And Me.txtweight.Text.Contains(".") = True Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Recomputes the pending line only when the weight changes; editing rate, quantity or charges
    ''' alone does not refresh it. Val reads blank or non-numeric text as 0. Example with carry
    ''' other than "HUNDA": weight 10, rate 25, gexp 5, less 3 gives 252; labour 8 then gives a
    ''' total of 260.
    ''' </summary>
    Private Sub TextBox6_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtweight.TextChanged
        If txtcarry.Text = "HUNDA" Then
            txtamountmid.Text = Val(txtqty.Text) * Val(txtsalerate.Text) + Val(txtgexp.Text) - Val(txtlessamt.Text)
        Else
            txtamountmid.Text = Val(txtweight.Text) * Val(txtsalerate.Text) + Val(txtgexp.Text) - Val(txtlessamt.Text)
        End If

        txtamounttotalmid.Text = Val(txtamountmid.Text) + Val(txtlabour.Text)

    End Sub

    ''' <summary>
    ''' Adds the pending line to DataGridView1, adds its total to the running amounts, and resets
    ''' the entry boxes for the next item.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If txtproductname.Text = "" Then
            MsgBox("<-- Please Ennter Item Name -->")
            txtproductname.Select()
        ElseIf txtcarry.Text = "" Or txtcarry.Text = "" Then
            MsgBox("<-- PLEASE CHECK QTY OR PUR RATE -->")
            txtcarry.Select()
        Else
            ' Blank boxes are set to 0 so the new row stores numbers rather than empty text.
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

            ' This column order defines the indices midcal reads: 3 carry, 4 qty, 5 weight, 6
            ' rate, 7 gexp, 8 amount, 9 labour, 10 total, 11 less. Columns 12 and 13 start at 0,
            ' and 15 repeats the amount.
            Me.DataGridView1.Rows.Add(txtproductname.Text, txtcode.Text, txttrademarkcompany.Text, txtcarry.Text, txtqty.Text, txtweight.Text, txtsalerate.Text, txtgexp.Text, txtamountmid.Text, txtlabour.Text, txtamounttotalmid.Text, txtlessamt.Text, 0, 0, TextBox1.Text, txtamountmid.Text, txtvannoitem.Text)

            ' Totals grow by this row only here; the next midcal call rebuilds them from every
            ' row.
            txtamt.Text = Val(txtamt.Text) + Val(txtamounttotalmid.Text)
            txtnetamt.Text = Val(txtnetamt.Text) + Val(txtamounttotalmid.Text)
            ' Clearing the name raises txtproductname.TextChanged. That reruns the product query
            ' with "%%", which fills DataGridView2 with every product for the account.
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

            Me.DataGridView3productname.Hide()
            Me.DataGridView2.Show()
            txtproductname.Select()

        End If
    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    ''' <summary>
    ''' Rebuilds every row and the totals after each committed cell edit.
    ''' </summary>
    Private Sub DataGridView1_CellValidated(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellValidated
        midcal()

    End Sub
    ''' <summary>
    ''' Works in two passes. The first rewrites each row's amount and total; the second sums the
    ''' rows into the form boxes. Unlike the entry formula, the less amount (col 11) comes off the
    ''' total rather than the amount. Example: weight 10, rate 25, col 7 5, labour 8, less 3 gives
    ''' col 8 = 255 and col 10 = 260. This is the same total as at entry, but col 8 differs by the
    ''' less amount.
    ''' </summary>
    Public Sub midcal()
        For i As Integer = 0 To DataGridView1.Rows.Count - 1
            '.............amount Calculation............................
            If DataGridView1.Rows(i).Cells(3).Value = "HUNDA" Then
                DataGridView1.Rows(i).Cells(8).Value = (Val(DataGridView1.Rows(i).Cells(4).Value) * Val(DataGridView1.Rows(i).Cells(6).Value)) + Val(DataGridView1.Rows(i).Cells(7).Value)
            Else
                DataGridView1.Rows(i).Cells(8).Value = (Val(DataGridView1.Rows(i).Cells(5).Value) * Val(DataGridView1.Rows(i).Cells(6).Value)) + Val(DataGridView1.Rows(i).Cells(7).Value)
            End If

            '.............Total Calculation............................

            DataGridView1.Rows(i).Cells(10).Value = Val(DataGridView1.Rows(i).Cells(8).Value) + Val(DataGridView1.Rows(i).Cells(9).Value) - Val(DataGridView1.Rows(i).Cells(11).Value)

            '.............Net Calculation............................
            DataGridView1.Rows(i).Cells(12).Value = Val(DataGridView1.Rows(i).Cells(10).Value)
            ' Columns 12 and 15 both end up equal to the row total.
            DataGridView1.Rows(i).Cells(15).Value = DataGridView1.Rows(i).Cells(12).Value

        Next i
        ' The summary boxes are zeroed before summing, so each call reflects the current rows
        ' only. txtdis sums column 7 and txttax sums column 9.
        txtamt.Text = 0
        txtnetamt.Text = 0
        txtdis.Text = 0
        txttax.Text = 0

        For i As Integer = 0 To DataGridView1.Rows.Count - 1

            txtamt.Text = Val(txtamt.Text) + Val(DataGridView1.Rows(i).Cells(10).Value)
            txtdis.Text = Val(txtdis.Text) + Val(DataGridView1.Rows(i).Cells(7).Value)
            txttax.Text = Val(txttax.Text) + Val(DataGridView1.Rows(i).Cells(9).Value)

            ' Net is recomputed on each pass, so after the loop it equals the full amount plus the
            ' three charge boxes. With no rows it stays 0, and those charges are not added.
            txtnetamt.Text = Val(txtamt.Text) + Val(txttotalcharge.Text) + Val(txtfareamt.Text) + Val(txtcarringcharge.Text)


        Next

    End Sub

    ''' <summary>
    ''' Checks only cells the user has edited in columns 4–7. Setting e.Cancel keeps the editor open
    ''' until a number is typed.
    ''' </summary>
    Private Sub DataGridView1_CellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles DataGridView1.CellValidating
        If e.ColumnIndex = 4 Then
            If DataGridView1.IsCurrentCellDirty = True Then
                If Not IsNumeric(e.FormattedValue) Then
                    e.Cancel = True
                    MsgBox("SORRY QTY ALLOW NUMBER ONLY")
                End If
            End If
        End If
        If e.ColumnIndex = 5 Then
            If DataGridView1.IsCurrentCellDirty = True Then
                If Not IsNumeric(e.FormattedValue) Then
                    e.Cancel = True
                    MsgBox("SORRY WEIGHT ALLOW NUMBER ONLY")
                End If
            End If
        End If
        If e.ColumnIndex = 6 Then
            If DataGridView1.IsCurrentCellDirty = True Then
                If Not IsNumeric(e.FormattedValue) Then
                    e.Cancel = True
                    MsgBox("SORRY RATE NUMBER ONLY")
                End If
            End If
        End If
        If e.ColumnIndex = 7 Then
            If DataGridView1.IsCurrentCellDirty = True Then
                If Not IsNumeric(e.FormattedValue) Then
                    e.Cancel = True
                    MsgBox("SORRY CHARGE NUMBER ONLY")
                End If
            End If
        End If
        ' During validation the cell still holds its old value, so this pass uses the previous
        ' figures. CellValidated runs midcal again once the new value is committed.
        midcal()

    End Sub

    ''' <summary>
    ''' Hides the lookup grids and the grouped panels, then fills the carry list from unitnameveg.
    ''' The fare and carring heading loop keeps only the last row it reads.
    ''' </summary>
    Private Sub purchasevegetable_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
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
            cmd = New OleDbCommand("select carryname from unitnameveg", connection.cnt)
            reader = connection.cmd.ExecuteReader
            Do While reader.Read = True
                txtcarry.Items.Add(reader(0))
            Loop
            reader.Close()
            cmd = New OleDbCommand("select fareheadingname,carringheadingname from salegreenvegreturn", connection.cnt)
            reader = connection.cmd.ExecuteReader
            Do While reader.Read = True
                cmbfare.Text = reader(0)
                cmbcarring.Text = reader(1)
            Loop
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' Closes the reader if an exception left it open, so later commands on the shared
            ' connection can run.
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Opens ladzerentery as an owned form, so it stays above this one. Its two buttons are hidden
    ''' and the group is preset for a new party.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.AddOwnedForm(ladzerentery)
        ladzerentery.Show()
        ladzerentery.Button2.Hide()
        ladzerentery.Button3.Hide()
        ladzerentery.cmbgroup.Text = "PARTY-SUNDRY DEB"
    End Sub

    Private Sub DataGridView2accountname_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView2accountname.CellContentClick

    End Sub

    ''' <summary>
    ''' Enter copies the chosen account into the address, mobile and name boxes, then moves to the
    ''' van number. Convert.ToString turns empty cells into "". The new name also changes which
    ''' products the product search returns.
    ''' </summary>
    Private Sub DataGridView2accountname_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView2accountname.KeyDown
        If e.KeyCode = Keys.Enter Then

            txtaddress1.Text = Convert.ToString(DataGridView2accountname.CurrentRow.Cells(1).Value)
            txtmobno.Text = Convert.ToString(DataGridView2accountname.CurrentRow.Cells(3).Value)
            txtname.Text = DataGridView2accountname.CurrentRow.Cells(0).Value
            txtvanno.Select()
            DataGridView2accountname.Hide()
        Else

        End If
    End Sub

    Private Sub DataGridView3productname_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView3productname.CellContentClick

    End Sub

    ''' <summary>
    ''' Enter fills the stock, trademark, carry, code, van and rate boxes from the selected product
    ''' row (cells 0–3, 5 and 7). Setting the rate here does not recompute the amount; only a weight
    ''' change does.
    ''' </summary>
    Private Sub DataGridView3productname_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView3productname.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtcureentqty.Text = DataGridView3productname.CurrentRow.Cells(0).Value
            txttrademarkcompany.Text = DataGridView3productname.CurrentRow.Cells(1).Value
            txtcarry.Text = DataGridView3productname.CurrentRow.Cells(2).Value
            txtcode.Text = DataGridView3productname.CurrentRow.Cells(3).Value
            txtvannoitem.Text = DataGridView3productname.CurrentRow.Cells(5).Value
            txtsalerate.Text = DataGridView3productname.CurrentRow.Cells(7).Value


            DataGridView2.Hide()
            DataGridView3productname.Hide()
            txtcode.Select()

        ElseIf e.KeyCode = Keys.Escape Then
            DataGridView3productname.Hide()
        End If
    End Sub

    ''' <summary>
    ''' Closes the form without saving anything.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Close()
    End Sub

End Class
