' Prices one line of a green-vegetable sale return and works out its charges, net amount and net
' rate per weight, all inside control event handlers that read text boxes through Val and write
' the results back as text. The item amount is quantity or weight times the sale rate, plus
' expense, less a deduction. The total then adds labour. Picking a carry name fills expense and
' labour from the unitnameveg table, which in turn fires those same amount handlers. A separate
' charges group builds the net amount, and an optional group divides the costs by weight to get a
' net rate. Database work goes through the shared cmd, reader and cnt objects, so each reader is
' closed before the next command runs, and Enter keys move focus from field to field in a fixed
' order.
Partial Public Class salegrennvegreturn
    Inherits System.Windows.Forms.Form

    Private Sub txtamountmid_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtamountmid.TextChanged

    End Sub

    ''' <summary>
    ''' Enter moves on to the expense box. KeyDown fires before KeyPress, so this jump still happens
    ''' even though the KeyPress filter below swallows the Enter character.
    ''' </summary>
    Private Sub txtsalerate_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtsalerate.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtgexp.Select()
        Else

        End If
    End Sub

    ''' <summary>
    ''' Only digits (codes 48 to 57), backspace (8) and a period (46) get through. Every other
    ''' character is marked Handled and never reaches the box.
    ''' </summary>
    Private Sub txtsalerate_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtsalerate.KeyPress
        If (Asc(e.KeyChar) > 47 And Asc(e.KeyChar) < 58) Then

        ElseIf (Asc(e.KeyChar) <> 8 And Asc(e.KeyChar) <> 46) Then
            e.Handled = True
        End If
        ' The check runs against the text before the key is applied. With "12.5" already typed, a
        ' second "." is dropped, but a first "." typed into an empty box is accepted.
        If Asc(e.KeyChar) = 46 And txtsalerate.Text.Contains(".") Then
            e.Handled = True
        End If

    End Sub

    ''' <summary>
    ''' Same pricing as the other amount handlers, less the deduction in txtlessamt. For example
    ''' 10 x 25 + 30 - 0 = 280.
    ''' </summary>
    Private Sub txtsalerate_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtsalerate.TextChanged
        ' HUNDA prices by quantity, and any other carry prices by weight. For example, weight 40
        ' at rate 12.5 with expense 20 and deduction 10 gives 510, and labour 15 makes the total
        ' 525. Val reads an empty box as 0.
        If txtcarry.Text = "HUNDA" Then
            txtamountmid.Text = Val(txtqty.Text) * Val(txtsalerate.Text) + Val(txtgexp.Text) - Val(txtlessamt.Text)
        Else
            txtamountmid.Text = Val(txtweight.Text) * Val(txtsalerate.Text) + Val(txtgexp.Text) - Val(txtlessamt.Text)
        End If
        txtamounttotalmid.Text = Val(txtamountmid.Text) + Val(txtlabour.Text)

    End Sub

    ''' <summary>
    ''' Enter continues the entry chain: expense, then deduction, then labour.
    ''' </summary>
    Private Sub txtcharge_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtgexp.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtlessamt.Select()
        Else

        End If
    End Sub

    Private Sub txtcharge_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtgexp.KeyPress
        If (Asc(e.KeyChar) > 47 And Asc(e.KeyChar) < 58) Then

        ElseIf (Asc(e.KeyChar) <> 8 And Asc(e.KeyChar) <> 46) Then
            e.Handled = True
        End If
        If Asc(e.KeyChar) = 46 And txtgexp.Text.Contains(".") Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' The carry lookup also writes txtgexp, so this recalculation runs after every lookup as well
    ''' as after typing.
    ''' </summary>
    Private Sub txtcharge_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtgexp.TextChanged
        If txtcarry.Text = "HUNDA" Then
            txtamountmid.Text = Val(txtqty.Text) * Val(txtsalerate.Text) + Val(txtgexp.Text) - Val(txtlessamt.Text)
        Else
            txtamountmid.Text = Val(txtweight.Text) * Val(txtsalerate.Text) + Val(txtgexp.Text) - Val(txtlessamt.Text)
        End If
        txtamounttotalmid.Text = Val(txtamountmid.Text) + Val(txtlabour.Text)

    End Sub

    Private Sub txtcarry_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtcarry.DropDown


    End Sub

    ''' <summary>
    ''' The list opens as soon as the box gets focus, so a carry can be chosen straight away.
    ''' </summary>
    Private Sub txtcarry_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtcarry.GotFocus
        txtcarry.DroppedDown = True
    End Sub

    ''' <summary>
    ''' Enter runs the carry lookup for a name typed into the box rather than picked from the list.
    ''' </summary>
    Private Sub txtcarry_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtcarry.KeyDown
        If e.KeyCode = Keys.Enter Then


            Try
                ' Both boxes start at 0, so a carry name with no row in unitnameveg leaves expense
                ' and labour at zero.
                txtgexp.Text = 0
                txtlabour.Text = 0
                ' OleDb binds "?" placeholders by position, so the parameter name given below has
                ' no effect on matching.
                cmd = New OleDb.OleDbCommand("select gexpamt,labouramt from unitnameveg where carryname=?", cnt)
                cmd.Parameters.AddWithValue("@carryname", txtcarry.Text)
                reader = cmd.ExecuteReader
                ' Each stored amount is per unit and is scaled by the current quantity. For
                ' example, gexpamt 2 and labouramt 1.5 with quantity 10 give 20 and 15. If several
                ' rows match, the last one read wins.
                Do While reader.Read = True
                    txtgexp.Text = reader(0) * Val(txtqty.Text)
                    txtlabour.Text = reader(1) * Val(txtqty.Text)
                Loop
                reader.Close()

            Catch ex As Exception
                ' The reader is closed here because cmd and reader are shared with the other
                ' lookups on the same connection.
                If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
                MsgBox(ex.Message)

            End Try
            ' Focus goes to quantity next, but the amounts above used whatever quantity was in the
            ' box at lookup time.
            txtqty.Select()
        Else

        End If
    End Sub

    ''' <summary>
    ''' Runs the same lookup when a carry is picked from the list, without moving focus.
    ''' </summary>
    Private Sub txtcarry_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtcarry.SelectedIndexChanged

        Try
            txtgexp.Text = 0
            txtlabour.Text = 0
            cmd = New OleDb.OleDbCommand("select gexpamt,labouramt from unitnameveg where carryname=?", cnt)
            cmd.Parameters.AddWithValue("@carryname", txtcarry.Text)
            reader = cmd.ExecuteReader
            Do While reader.Read = True
                txtgexp.Text = reader(0) * Val(txtqty.Text)
                txtlabour.Text = reader(1) * Val(txtqty.Text)
            Loop
            reader.Close()

        Catch ex As Exception
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
            MsgBox(ex.Message)

        End Try


    End Sub

    Private Sub DataGridView2_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView2.CellContentClick

    End Sub

    ''' <summary>
    ''' Enter on a product row copies its first cell into the product name and loads that product's
    ''' past sale lines for the account in txtname.
    ''' </summary>
    Private Sub DataGridView2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView2.KeyDown
        If e.KeyCode = Keys.Enter AndAlso DataGridView2.CurrentRow IsNot Nothing Then
            DataGridView2.Hide()
            txtproductname.Text = DataGridView2.CurrentRow.Cells(0).Value
            DataGridView3productname.Show()
            Try
                ' With CheckBox5 checked, rows from every date are loaded. Otherwise only rows on
                ' the picker's date are loaded.
                If CheckBox5.Checked = True Then
                    instock = 0
                    outstock = 0
                    ' The detail grid is cleared first so rows from an earlier product don't
                    ' remain.
                    DataGridView3productname.Rows.Clear()

                    ' The eight selected columns are added in this order, so they must match the
                    ' column order of DataGridView3productname.
                    cmd = New OleDb.OleDbCommand("select st.qty,st.trademark,p.unitname,st.batchno,st.entrydate,st.vanno,st.weight,st.salerate from salegreenvegdetails st,productname p where p.productname=st.productname and st.productname=? and accountname=?", cnt)
                    cmd.Parameters.AddWithValue("@productname", txtproductname.Text)
                    cmd.Parameters.AddWithValue("@accountname", txtname.Text)
                    reader = cmd.ExecuteReader
                    Do While reader.Read = True
                        DataGridView3productname.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7))
                    Loop
                    reader.Close()
                Else
                    instock = 0
                    outstock = 0
                    DataGridView3productname.Rows.Clear()

                    ' The date goes into an Access # literal as MM-dd-yyyy and is used as both
                    ' ends of BETWEEN, which limits the rows to that single day.
                    cmd = New OleDb.OleDbCommand("select st.qty,st.trademark,p.unitname,st.batchno,st.entrydate,st.vanno,st.weight,st.salerate from salegreenvegdetails st,productname p where p.productname=st.productname and st.productname=? and accountname=? and entrydate between #" & DATETIMEPIKERreg.Value.ToString("MM-dd-yyyy") & "# and #" & DATETIMEPIKERreg.Value.ToString("MM-dd-yyyy") & "#", cnt)
                    cmd.Parameters.AddWithValue("@productname", txtproductname.Text)
                    cmd.Parameters.AddWithValue("@accountname", txtname.Text)
                    reader = cmd.ExecuteReader
                    Do While reader.Read = True
                        DataGridView3productname.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7))
                    Loop
                    reader.Close()
                End If

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
            ' The list grid is hidden and focus goes to the loaded details.
            DataGridView2.Hide()
            DataGridView3productname.Select()
        End If
    End Sub

    Private Sub Label20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label20.Click

    End Sub

    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged

        ' The charges group is only usable while CheckBox2 is checked, and the charge handlers
        ' below only recalculate in that state.
        If CheckBox2.Checked = True Then
            GroupBox3.Enabled = True
            GroupBox3.Show()
            txttransportcharge.Select()
        Else
            GroupBox3.Enabled = False
            GroupBox3.Hide()
        End If

    End Sub

    Private Sub txttransportcharge_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txttransportcharge.TextChanged
        If CheckBox2.Checked = True Then
            ' For example, transport 100, gaddi 20, labour 10 and other 5 give a total charge of
            ' 135. With amount 1000 and carrying 15, the net is 1150.
            txttotalcharge.Text = Val(txttransportcharge.Text) + Val(txtgaddicharge.Text) + Val(txtlabourcharge.Text) + Val(txtothercharge.Text)
            txtnetamt.Text = Val(txtamt.Text) + Val(txttotalcharge.Text) + Val(txtcarringcharge.Text)
        End If
    End Sub

    Private Sub txtcarringcharge_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtcarringcharge.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Enter works out net from the fare amount instead of the charge total and overwrites
            ' whatever the TextChanged handler last wrote. Focus then moves to CheckBox1.
            txtnetamt.Text = Val(txtamt.Text) + Val(txtfareamt.Text) + Val(txtcarringcharge.Text)

            CheckBox1.Select()
        End If
    End Sub

    Private Sub txtcarringcharge_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtcarringcharge.TextChanged
        If CheckBox2.Checked = True Then
            ' Carrying charge feeds both this formula and the Enter formula above, so the one that
            ' runs last decides the shown net.
            txttotalcharge.Text = Val(txttransportcharge.Text) + Val(txtgaddicharge.Text) + Val(txtlabourcharge.Text) + Val(txtothercharge.Text)
            ' Net here is amount + total charge + carrying charge.
            txtnetamt.Text = Val(txtamt.Text) + Val(txttotalcharge.Text) + Val(txtcarringcharge.Text)
        End If
    End Sub

    Private Sub txtgaddicharge_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtgaddicharge.TextChanged
        If CheckBox2.Checked = True Then
            txttotalcharge.Text = Val(txttransportcharge.Text) + Val(txtgaddicharge.Text) + Val(txtlabourcharge.Text) + Val(txtothercharge.Text)
            txtnetamt.Text = Val(txtamt.Text) + Val(txttotalcharge.Text) + Val(txtcarringcharge.Text)
        End If
    End Sub

    Private Sub txtlabourcharge_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtlabourcharge.TextChanged
        If CheckBox2.Checked = True Then
            txttotalcharge.Text = Val(txttransportcharge.Text) + Val(txtgaddicharge.Text) + Val(txtlabourcharge.Text) + Val(txtothercharge.Text)
            txtnetamt.Text = Val(txtamt.Text) + Val(txttotalcharge.Text) + Val(txtcarringcharge.Text)
        End If
    End Sub

    Private Sub txtothercharge_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtothercharge.TextChanged
        If CheckBox2.Checked = True Then
            txttotalcharge.Text = Val(txttransportcharge.Text) + Val(txtgaddicharge.Text) + Val(txtlabourcharge.Text) + Val(txtothercharge.Text)
            txtnetamt.Text = Val(txtamt.Text) + Val(txttotalcharge.Text) + Val(txtcarringcharge.Text)
        End If
    End Sub

    ''' <summary>
    ''' Fires on both checking and unchecking and uses neither state. It adds the other charge to
    ''' the fare-based net, for example 1000 + 50 + 15 + 5 = 1070.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        txtnetamt.Text = Val(txtamt.Text) + Val(txtfareamt.Text) + Val(txtcarringcharge.Text) + Val(txtothercharge.Text)
    End Sub

    Private Sub txtlabour_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtlabour.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' With CheckBox4 checked, Enter opens the net-rate group instead of going straight to
            ' Button1.
            If CheckBox4.Checked = True Then
                GroupBox4.Show()
                ' Seeding these boxes fires netratecalculate for each one. The weight is set
                ' second, so the last calculation uses the new weight.
                txtnetamtformula.Text = txtamounttotalmid.Text
                txtweightfrieght.Text = txtweight.Text
                txtnetamtformula.Select()
            Else

                Button1.Select()
            End If

        Else

        End If
    End Sub

    ''' <summary>
    ''' Labour only changes the total, but the amount is recalculated too so both boxes stay in step
    ''' after a carry lookup writes labour.
    ''' </summary>
    Private Sub txtlabour_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtlabour.TextChanged
        If txtcarry.Text = "HUNDA" Then
            txtamountmid.Text = Val(txtqty.Text) * Val(txtsalerate.Text) + Val(txtgexp.Text) - Val(txtlessamt.Text)
        Else
            txtamountmid.Text = Val(txtweight.Text) * Val(txtsalerate.Text) + Val(txtgexp.Text) - Val(txtlessamt.Text)
        End If
        txtamounttotalmid.Text = Val(txtamountmid.Text) + Val(txtlabour.Text)

    End Sub

    Private Sub txtadj_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtfareamt.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Enter computes net as amount plus fare plus carrying charge, then moves on to the
            ' carrying charge box.
            txtnetamt.Text = Val(txtamt.Text) + Val(txtfareamt.Text) + Val(txtcarringcharge.Text)
            txtcarringcharge.Select()
        End If
    End Sub

    Private Sub txtadj_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtfareamt.TextChanged

    End Sub

    Private Sub txtamounttotalmid_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtamounttotalmid.KeyDown

    End Sub

    Private Sub txtamounttotalmid_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtamounttotalmid.TextChanged

    End Sub

    Private Sub txttotalcharge_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txttotalcharge.TextChanged

    End Sub

    Private Sub DataGridView1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1.KeyDown
        ' Delete asks for confirmation, then removes the matching return line from
        ' salegreenvegdetailsreturn and from the grid.
        If e.KeyCode = Keys.Delete Then
            If MsgBox("DO YOU WANT TO ITEM DELETE : " & txtinvnoauoto.Text & " ", MsgBoxStyle.YesNo + MsgBoxStyle.Information) = MsgBoxResult.Yes Then

                cmd = New OleDb.OleDbCommand("delete from salegreenvegdetailsreturn where entryno=? and productname=? and batchno=?", cnt)
                ' The entry number is the invoice box read through Val. The product name and batch
                ' come from the first two cells of the current row.
                cmd.Parameters.AddWithValue("@entryno", Val(txtinvnoauoto.Text))
                cmd.Parameters.AddWithValue("@productname", Convert.ToString(DataGridView1.CurrentRow.Cells(0).Value))
                cmd.Parameters.AddWithValue("@batchno", Convert.ToString(DataGridView1.CurrentRow.Cells(1).Value))
                ' The database delete runs first. If it throws, the exception leaves the handler
                ' before the grid row is removed.
                cmd.ExecuteNonQuery()

                DataGridView1.Rows.Remove(DataGridView1.CurrentRow)
            End If

        End If
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ' Launches the Windows calculator minimized with focus, as a separate process.
        Shell("c:\windows\system32\calc.exe", AppWinStyle.MinimizedFocus)
    End Sub


    Private Sub txttime_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txttime.KeyDown

    End Sub

    Private Sub txttime_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txttime.TextChanged

    End Sub


    Private Sub txtweightfrieght_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtweightfrieght.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Enter copies the computed net rate into TextBox1, hides the net-rate group and hands
            ' focus to Button1.
            TextBox1.Text = txtnetpurrate.Text

            Button1.Select()
            GroupBox4.Hide()
        Else

        End If
    End Sub

    Private Sub txtweightfrieght_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtweightfrieght.TextChanged
        ' Every input in the net-rate group recalculates on each change, so the rate follows each
        ' keystroke.
        netratecalculate()
    End Sub

    Private Sub txtnetamtformula_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtnetamtformula.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Enter chain in this group: net amount, supplier freight, self freight, other
            ' expense, weight.
            txtsupplierfrieght.Select()
        Else

        End If
    End Sub

    Private Sub txtnetamtformula_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtnetamtformula.TextChanged
        netratecalculate()
    End Sub
    Public Sub netratecalculate()
        ' Costs are summed and divided by weight. For example, 1000 + 50 + 30 + 20 = 1100, and
        ' over weight 100 that gives 11. An empty or zero weight makes Val return 0, and the
        ' Double division then writes Infinity or NaN into the box.
        txtnetpurrate.Text = Val(Val(txtnetamtformula.Text) + Val(txtsupplierfrieght.Text) + Val(txtselffrieght.Text) + Val(txtotherexp.Text)) / Val(txtweightfrieght.Text)
    End Sub

    Private Sub txtsupplierfrieght_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtsupplierfrieght.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtselffrieght.Select()
        Else

        End If
    End Sub

    Private Sub txtsupplierfrieght_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtsupplierfrieght.TextChanged
        netratecalculate()
    End Sub

    Private Sub txtselffrieght_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtselffrieght.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtotherexp.Select()
        Else

        End If
    End Sub

    Private Sub txtselffrieght_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtselffrieght.TextChanged
        netratecalculate()
    End Sub

    Private Sub txtotherexp_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtotherexp.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtweightfrieght.Select()
        Else

        End If
    End Sub

    Private Sub txtotherexp_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtotherexp.TextChanged
        netratecalculate()
    End Sub

    Private Sub chkfare_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkfare.CheckedChanged
        ' Checking loads account names into the fare list. Unchecking only disables the list and
        ' keeps its items.
        If chkfare.Checked = True Then
            cmbfare.Enabled = True


            Try

                ' The list is cleared before loading, so checking the box several times doesn't
                ' add the names again.
                cmbfare.Items.Clear()
                cmd = New OleDb.OleDbCommand("select accname from accountnameentry", cnt)
                reader = cmd.ExecuteReader
                Do While reader.Read = True
                    cmbfare.Items.Add(reader(0))
                Loop
                reader.Close()

            Catch ex As Exception
                MsgBox(ex.Message)

            End Try

            cmbfare.Select()
        Else
            cmbfare.Enabled = False
        End If
    End Sub

    Private Sub chkcarring_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkcarring.CheckedChanged
        ' Works the same way as the fare list, but for the carrying account.
        If chkcarring.Checked = True Then
            cmbcarring.Enabled = True


            Try

                ' The list is cleared first so repeated checks don't duplicate account names.
                cmbcarring.Items.Clear()
                cmd = New OleDb.OleDbCommand("select accname from accountnameentry", cnt)
                reader = cmd.ExecuteReader
                Do While reader.Read = True
                    cmbcarring.Items.Add(reader(0))
                Loop
                reader.Close()

            Catch ex As Exception
                MsgBox(ex.Message)

            End Try

            cmbcarring.Select()
        Else
            cmbcarring.Enabled = False
        End If
    End Sub

    Private Sub txtlessamt_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtlessamt.KeyDown
        ' Enter moves from the deduction to labour, the last step before the charges or net-rate
        ' stage.
        If e.KeyCode = Keys.Enter Then
            txtlabour.Select()
        Else

        End If
    End Sub

    Private Sub txtlessamt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtlessamt.TextChanged
        ' The deduction is subtracted before labour is added. For example, qty 10 at rate 25 with
        ' expense 30 and deduction 40 gives 240, and labour 20 makes the total 260.
        If txtcarry.Text = "HUNDA" Then
            txtamountmid.Text = Val(txtqty.Text) * Val(txtsalerate.Text) + Val(txtgexp.Text) - Val(txtlessamt.Text)
        Else
            txtamountmid.Text = Val(txtweight.Text) * Val(txtsalerate.Text) + Val(txtgexp.Text) - Val(txtlessamt.Text)
        End If
        txtamounttotalmid.Text = Val(txtamountmid.Text) + Val(txtlabour.Text)

    End Sub

End Class
