' Builds a vegetable quotation by turning a carry choice, quantity, weight and rate into line
' amounts, listing per-batch stock for a picked product, and keeping the charge and net totals up
' to date. Picking a carry loads that carry's per-unit gexpamt and labouramt, multiplies them by
' quantity into txtgexp and txtlabour, and the txtlabour change then rebuilds txtamountmid and
' txtamounttotalmid. Every query shares the form-level cmd, reader and cnt, so each reader is
' closed before the next command runs. Net amount comes from two formulas: one with txttotalcharge
' while CheckBox2 is ticked, and one with txtfareamt on Enter and on CheckBox1 changes.
Imports System.Data.OleDb
Partial Public Class quatationvegetable
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Per-batch totals used only inside DataGridView2_KeyDown. Each batch's two sum queries set
    ''' both values again, so nothing carries over from the previous row.
    ''' </summary>
    Dim instock, outstock As Decimal

    Friend WithEvents txtweight As System.Windows.Forms.TextBox
    Friend WithEvents txtqty As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button

    ''' <summary>
    ''' Enter on the carry box reloads its charges, then sends focus back to quantity. Both fields
    ''' are set to 0 first, so a carry with no matching row leaves zeros. If several rows match, the
    ''' last one wins. Example: gexpamt 2.5 and qty 40 give txtgexp 100. A non-numeric qty reads as
    ''' 0 through Val.
    ''' </summary>
    Private Sub txtcarry_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtcarry.KeyDown
        If e.KeyCode = Keys.Enter Then
            Try

                txtgexp.Text = 0
                txtlabour.Text = 0
                cmd = New OleDbCommand("select gexpamt,labouramt from unitnameveg where carryname=?", cnt)
                cmd.Parameters.AddWithValue("@carryname", txtcarry.Text)
                reader = cmd.ExecuteReader
                While reader.Read
                    txtgexp.Text = reader(0) * Val(txtqty.Text)
                    ' Setting txtlabour raises txtlabour_TextChanged, which recomputes the mid and
                    ' total amounts from the new values.
                    txtlabour.Text = reader(1) * Val(txtqty.Text)
                End While
                reader.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
            txtqty.Select()

        Else

        End If

    End Sub

    ''' <summary>
    ''' Same lookup as the Enter handler, run when a different carry is picked. Focus does not move
    ''' here.
    ''' </summary>
    Private Sub txtcarry_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtcarry.SelectedIndexChanged
        Try
            txtgexp.Text = 0
            txtlabour.Text = 0
            cmd = New OleDbCommand("select gexpamt,labouramt from unitnameveg where carryname=?", cnt)
            cmd.Parameters.AddWithValue("@carryname", txtcarry.Text)
            reader = cmd.ExecuteReader
            While reader.Read


                txtgexp.Text = reader(0) * Val(txtqty.Text)
                txtlabour.Text = reader(1) * Val(txtqty.Text)
            End While
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub DataGridView2_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView2.CellContentClick

    End Sub

    ''' <summary>
    ''' Enter in the product list moves the chosen name from cell 0 into txtproductname and fills
    ''' DataGridView3productname with one row per matching stock batch. The first query matches by
    ''' substring through LIKE with % on both sides. The per-batch queries use the exact name
    ''' together with the batch in cell 3.
    ''' </summary>
    Private Sub DataGridView2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView2.KeyDown
        If e.KeyCode = Keys.Enter Then
            DataGridView2.Hide()
            txtproductname.Text = DataGridView2.CurrentRow.Cells(0).Value
            DataGridView3productname.Show()
            Try
                instock = 0
                outstock = 0
                DataGridView3productname.Rows.Clear()
                cmd = New OleDbCommand("select st.totalstock,p.unitname,st.batchno,0 from stockentry st,productname p where p.productname=st.productname and st.productname like ?", cnt)
                cmd.Parameters.AddWithValue("@productname", "%" & txtproductname.Text & "%")
                reader = cmd.ExecuteReader
                While reader.Read
                    ' The five values land in cells 0 to 4: total stock, a "-" placeholder for
                    ' account, unit, batch and 0. Cells 1 and 4 to 6 are filled next from the
                    ' purchase rows.
                    DataGridView3productname.Rows.Add(reader(0), "-", reader(1), reader(2), reader(3))
                End While
                reader.Close()
                For r As Integer = 0 To DataGridView3productname.Rows.Count - 1

                    ' When several purchase rows share this product and batch, the last one read
                    ' supplies account, entry date, van and qty.
                    cmd = New OleDbCommand("select accountname,entrydate,vanno,qty from purchasegreenveg where productname=? and batchno=?", cnt)
                    cmd.Parameters.AddWithValue("@productname", txtproductname.Text)
                    cmd.Parameters.AddWithValue("@batchno", Convert.ToString(DataGridView3productname.Rows(r).Cells(3).Value))
                    reader = cmd.ExecuteReader
                    While reader.Read
                        DataGridView3productname.Rows(r).Cells(1).Value = reader(0)
                        DataGridView3productname.Rows(r).Cells(4).Value = reader(1)
                        DataGridView3productname.Rows(r).Cells(5).Value = reader(2)
                        DataGridView3productname.Rows(r).Cells(6).Value = reader(3)
                    End While
                    reader.Close()
                    cmd = New OleDbCommand("select sum(qty) from purchasegreenveg where productname=? and batchno=?", cnt)
                    cmd.Parameters.AddWithValue("@productname", txtproductname.Text)
                    cmd.Parameters.AddWithValue("@batchno", Convert.ToString(DataGridView3productname.Rows(r).Cells(3).Value))
                    reader = cmd.ExecuteReader
                    While reader.Read
                        ' A SUM over no rows returns DBNull, so the code treats it as 0 instead of
                        ' failing the Decimal assignment.
                        If IsDBNull(reader(0)) Then
                            instock = 0
                        Else
                            instock = reader(0)
                        End If
                    End While
                    reader.Close()
                    cmd = New OleDbCommand("select sum(qty) from salegreenvegdetails where productname=? and batchno=?", cnt)
                    cmd.Parameters.AddWithValue("@productname", txtproductname.Text)
                    cmd.Parameters.AddWithValue("@batchno", Convert.ToString(DataGridView3productname.Rows(r).Cells(3).Value))
                    reader = cmd.ExecuteReader
                    While reader.Read
                        If IsDBNull(reader(0)) Then
                            outstock = 0
                        Else
                            outstock = reader(0)
                        End If
                    End While
                    reader.Close()
                    ' Cell 0 is overwritten with purchased minus sold. Example: purchases 50 and
                    ' 30 and sales 20 show 60.
                    DataGridView3productname.Rows(r).Cells(0).Value = instock - outstock
                Next

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
            DataGridView2.Hide()
            DataGridView3productname.Select()
        End If
    End Sub

    Private Sub Label20_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label20.Click

    End Sub

    ''' <summary>
    ''' Ticking CheckBox2 shows the extra-charges group and moves focus to its first field.
    ''' Unticking hides and disables it.
    ''' </summary>
    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        If CheckBox2.Checked = True Then
            GroupBox3.Enabled = True
            GroupBox3.Show()
            txttransportcharge.Select()
        Else
            GroupBox3.Enabled = False
            GroupBox3.Hide()
        End If
    End Sub

    ''' <summary>
    ''' While CheckBox2 is ticked, total charge is transport + gaddi + labour + other, and net is
    ''' amount + total charge + carrying. Example: 100+50+30+20 gives 200, and with amount 1000 and
    ''' carrying 40 net is 1240. Four other handlers repeat this formula, so a change must be made
    ''' in all five.
    ''' </summary>
    Private Sub txttransportcharge_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txttransportcharge.TextChanged
        If CheckBox2.Checked = True Then
            txttotalcharge.Text = Val(txttransportcharge.Text) + Val(txtgaddicharge.Text) + Val(txtlabourcharge.Text) + Val(txtothercharge.Text)
            txtnetamt.Text = Val(txtamt.Text) + Val(txttotalcharge.Text) + Val(txtcarringcharge.Text)
        End If
    End Sub

    ''' <summary>
    ''' Enter on carrying uses the fare formula (amount + fare + carrying) instead of the
    ''' total-charge one. It then moves focus to CheckBox1, ending the fare → carrying → CheckBox1
    ''' chain.
    ''' </summary>
    Private Sub txtcarringcharge_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtcarringcharge.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtnetamt.Text = Val(txtamt.Text) + Val(txtfareamt.Text) + Val(txtcarringcharge.Text)
            CheckBox1.Select()
        End If
    End Sub

    Private Sub txtcarringcharge_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtcarringcharge.TextChanged
        If CheckBox2.Checked = True Then
            txttotalcharge.Text = Val(txttransportcharge.Text) + Val(txtgaddicharge.Text) + Val(txtlabourcharge.Text) + Val(txtothercharge.Text)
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
    ''' Any toggle of CheckBox1, on or off, recomputes net with the fare formula. This replaces a
    ''' value set by the CheckBox2 formula.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        txtnetamt.Text = Val(txtamt.Text) + Val(txtfareamt.Text) + Val(txtcarringcharge.Text)
    End Sub

    Private Sub txtlabour_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtlabour.KeyDown
        If e.KeyCode = Keys.Enter Then
            Button1.Select()
        Else


        End If

    End Sub

    ''' <summary>
    ''' Always multiplies weight by rate here, even for the carry that txtsalerate_TextChanged
    ''' prices by quantity. So a later labour change switches that carry back to weight. Example:
    ''' weight 12.5, rate 40, gexp 100 gives 600, and labour 50 makes the total 650.
    ''' </summary>
    Private Sub txtlabour_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtlabour.TextChanged
        txtamountmid.Text = (Val(txtweight.Text) * Val(txtsalerate.Text)) + Val(txtgexp.Text)
        txtamounttotalmid.Text = Val(txtamountmid.Text) + Val(txtlabour.Text)
    End Sub

    ''' <summary>
    ''' Enter on the fare box updates net with the fare formula and moves on to carrying charge.
    ''' </summary>
    Private Sub txtadj_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtfareamt.KeyDown
        If e.KeyCode = Keys.Enter Then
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

    ''' <summary>
    ''' Delete asks for confirmation, then removes the current line from quagreenvegdetails by entry
    ''' number, product in cell 0 and batch in cell 1. The database delete runs first because
    ''' removing the grid row discards the cells the parameters are read from.
    ''' </summary>
    Private Sub DataGridView1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1.KeyDown
        If e.KeyCode = Keys.Delete Then
            If MsgBox("DO YOU WANT TO ITEM DELETE : " & txtinvnoauoto.Text & " ", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                cmd = New OleDbCommand("delete from quagreenvegdetails where entryno=? and productname=? and batchno=?", cnt)
                cmd.Parameters.AddWithValue("@entryno", Val(txtinvnoauoto.Text))
                cmd.Parameters.AddWithValue("@productname", Convert.ToString(DataGridView1.CurrentRow.Cells(0).Value))
                cmd.Parameters.AddWithValue("@batchno", Convert.ToString(DataGridView1.CurrentRow.Cells(1).Value))
                cmd.ExecuteNonQuery()
                DataGridView1.Rows.Remove(DataGridView1.CurrentRow)
            End If
        End If
    End Sub


    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ' Opens the Windows calculator minimized with focus, at a fixed system path.
        Shell("c:\windows\system32\calc.exe", AppWinStyle.MinimizedFocus)
    End Sub

    Private Sub txttime_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txttime.KeyDown

    End Sub

    Private Sub txttime_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txttime.TextChanged

    End Sub
    Private Sub txtcarry_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtcarry.GotFocus
        ' Opens the carry list as soon as it gets focus, so a choice can be made at once.
        txtcarry.DroppedDown = True
    End Sub

    Private Sub txtgexp_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtgexp.KeyPress
        ' Lets through digits (codes 48 to 57), backspace (8) and the period (46). Every other key
        ' is marked handled and dropped.
        If (Asc(e.KeyChar) > 47 And Asc(e.KeyChar) < 58) Then
        ElseIf (Asc(e.KeyChar) <> 8 And Asc(e.KeyChar) <> 46) Then
            e.Handled = True
        End If
        ' A second period is refused, so the text holds at most one decimal point. This checks
        ' keystrokes only.
        If Asc(e.KeyChar) = 46 And txtgexp.Text.Contains(".") Then
            e.Handled = True
        End If
    End Sub

    Private Sub txtsalerate_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtsalerate.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Enter on the rate moves focus to the gexp field.
            txtgexp.Select()
        Else
        End If
    End Sub

    Private Sub txtsalerate_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtsalerate.KeyPress
        ' Same digit, backspace and single-period filter as txtgexp.
        If (Asc(e.KeyChar) > 47 And Asc(e.KeyChar) < 58) Then
        ElseIf (Asc(e.KeyChar) <> 8 And Asc(e.KeyChar) <> 46) Then
            e.Handled = True
        End If
        If Asc(e.KeyChar) = 46 And txtsalerate.Text.Contains(".") Then
            e.Handled = True
        End If
    End Sub

    Private Sub txtsalerate_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtsalerate.TextChanged
        ' Only an exact match of this carry text prices by quantity; every other carry prices by
        ' weight. Example: qty 10, rate 40, gexp 100 gives 500.
        If txtcarry.Text = "HUNDA" Then
            txtamountmid.Text = Val(txtqty.Text) * Val(txtsalerate.Text) + Val(txtgexp.Text)
        Else
            txtamountmid.Text = Val(txtweight.Text) * Val(txtsalerate.Text) + Val(txtgexp.Text)
        End If
        ' The total adds labour to the mid amount, matching the total step in
        ' txtlabour_TextChanged.
        txtamounttotalmid.Text = Val(txtamountmid.Text) + Val(txtlabour.Text)
    End Sub

End Class
