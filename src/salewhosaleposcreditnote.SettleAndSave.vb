' Recalculates a bill grid and then validates, saves and resets the bill. middlecalsettle
' recomputes each row's gross, discount, taxable, tax and net cells. It adds normal rows into the
' footer boxes and rows marked "RETURN" into separate return totals, then sets the bill, return
' and net labels. Button4_Click validates the date and account name and adjusts the cash and
' online boxes by bill type. It recalculates before dueamatshow and then saves. Only if erroshow
' stays 0 does it go on to update stock and balances, print, write a userwork log row and clear
' the form for the next entry number.
Imports System.Data.OleDb

Partial Public Class salewhosaleposcreditnote
    Inherits System.Windows.Forms.Form

    Sub middlecalsettle()
        ' Its cell writes raise CellValueChanged; the flag keeps middleedit from summing the
        ' footers again in between.
        middleeditrunning = True
        ' Everything below is built by adding row by row, so these totals must start at zero or a
        ' repeat call would count every row twice.
        txtamountfooter.Text = 0
        txtdisfooter.Text = 0
        txttaxamtfooter.Text = 0
        lblbillamt.Text = 0
        lblreturn.Text = 0
        totalamtreturn = 0
        totaldisreturn = 0
        totaltaxreturn = 0
        netamtreturn = 0
        Dim i As Integer = 0
        ' Both branches compute the row cells the same way. They differ only in which running
        ' totals they add to.
        For i = 0 To DataGridView1sale.Rows.Count - 1
            If DataGridView1sale.Rows(i).Cells(17).Value <> "RETURN" Then
                ' Worked example: cells 3 and 4 give 2 × 50 = 100 gross in cell 18. A 10% discount
                ' plus 5 flat gives 15 in cell 9 and 85 taxable in cell 10. An 18% tax gives 15.3
                ' in cell 11 and 100.3 net in cell 12. Val turns blank or non-numeric cells into
                ' 0.
                DataGridView1sale.Rows(i).Cells(18).Value = Val(DataGridView1sale.Rows(i).Cells(3).Value) * Val(DataGridView1sale.Rows(i).Cells(4).Value)
                DataGridView1sale.Rows(i).Cells(9).Value = Val(DataGridView1sale.Rows(i).Cells(18).Value) * Val(DataGridView1sale.Rows(i).Cells(5).Value) / 100 + Val(DataGridView1sale.Rows(i).Cells(6).Value)
                DataGridView1sale.Rows(i).Cells(10).Value = Val(DataGridView1sale.Rows(i).Cells(18).Value) - Val(DataGridView1sale.Rows(i).Cells(9).Value)
                DataGridView1sale.Rows(i).Cells(11).Value = Val(DataGridView1sale.Rows(i).Cells(10).Value) * Val(DataGridView1sale.Rows(i).Cells(7).Value) / 100
                DataGridView1sale.Rows(i).Cells(12).Value = Val(DataGridView1sale.Rows(i).Cells(10).Value) + Val(DataGridView1sale.Rows(i).Cells(11).Value)
                txtamountfooter.Text = Val(txtamountfooter.Text) + Val(DataGridView1sale.Rows(i).Cells(18).Value)
                txtdisfooter.Text = Val(txtdisfooter.Text) + Val(DataGridView1sale.Rows(i).Cells(9).Value)
                txttaxamtfooter.Text = Val(txttaxamtfooter.Text) + Val(DataGridView1sale.Rows(i).Cells(11).Value)
            End If
            If DataGridView1sale.Rows(i).Cells(17).Value = "RETURN" Then
                DataGridView1sale.Rows(i).Cells(18).Value = Val(DataGridView1sale.Rows(i).Cells(3).Value) * Val(DataGridView1sale.Rows(i).Cells(4).Value)
                DataGridView1sale.Rows(i).Cells(9).Value = Val(DataGridView1sale.Rows(i).Cells(18).Value) * Val(DataGridView1sale.Rows(i).Cells(5).Value) / 100 + Val(DataGridView1sale.Rows(i).Cells(6).Value)
                DataGridView1sale.Rows(i).Cells(10).Value = Val(DataGridView1sale.Rows(i).Cells(18).Value) - Val(DataGridView1sale.Rows(i).Cells(9).Value)
                DataGridView1sale.Rows(i).Cells(11).Value = Val(DataGridView1sale.Rows(i).Cells(10).Value) * Val(DataGridView1sale.Rows(i).Cells(7).Value) / 100
                DataGridView1sale.Rows(i).Cells(12).Value = Val(DataGridView1sale.Rows(i).Cells(10).Value) + Val(DataGridView1sale.Rows(i).Cells(11).Value)
                totalamtreturn = Val(totalamtreturn) + Val(DataGridView1sale.Rows(i).Cells(18).Value)
                totaldisreturn = Val(totaldisreturn) + Val(DataGridView1sale.Rows(i).Cells(9).Value)
                totaltaxreturn = Val(totaltaxreturn) + Val(DataGridView1sale.Rows(i).Cells(11).Value)
            End If
            ' Cell 8 shows gross (A), taxable (T) or net (N) depending on lblcalculation. Any
            ' other text leaves cell 8 as it was.
            If lblcalculation.Text = "A" Then
                DataGridView1sale.Rows(i).Cells(8).Value = Val(DataGridView1sale.Rows(i).Cells(18).Value)
            End If
            If lblcalculation.Text = "T" Then
                DataGridView1sale.Rows(i).Cells(8).Value = Val(DataGridView1sale.Rows(i).Cells(10).Value)
            End If
            If lblcalculation.Text = "N" Then
                DataGridView1sale.Rows(i).Cells(8).Value = Val(DataGridView1sale.Rows(i).Cells(12).Value)
            End If
        Next
        ' Net is amount plus tax minus discount, rounded to 3 places. Only the bill figure adds
        ' txtaddless, e.g. 100 + 15.3 − 15 + (−0.3) = 100.
        netamtreturn = Math.Round(Val(totalamtreturn) + Val(totaltaxreturn) - Val(totaldisreturn), 3)
        netamtfinal = Math.Round(Val(txtamountfooter.Text) + Val(txttaxamtfooter.Text) - Val(txtdisfooter.Text) + Val(txtaddless.Text), 3)
        lblreturn.Text = netamtreturn
        lblbillamt.Text = netamtfinal
        ' The payable net is the bill total less the returned total.
        txtnetamt.Text = netamtfinal - netamtreturn
        middleeditrunning = False
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Label12.Hide()
        ' The date is compared as short-date text with today. A different date needs a Yes, and No
        ' returns focus to the picker without saving.
        If (Today.ToShortDateString) = DateTimePicker3entry.Text Then
        Else
            If (MsgBox("Do You Want To Change Date", MsgBoxStyle.YesNo + MsgBoxStyle.Information)) = MsgBoxResult.No Then
                DateTimePicker3entry.Select()
                Exit Sub
            End If
        End If
        ' A single space counts as no name, because the reset below fills the field with " ".
        If txtname.Text = " " Or txtname.Text = "" Then
            MsgBox("<-- Please Enter Account Name -->")
            txtname.Select()
            Exit Sub
        End If
        ' Credit bills zero cash and online before recalculating. Cash bills copy the net into
        ' cash only after middlecalsettle has produced it, so this order matters.
        If cmbbilltype.Text = "Credit" Or cmbbilltype.Text = "CREDIT" Then
            txtcash.Text = 0
            txtonline.Text = 0
        End If
        If cmbbilltype.Text = "OTHER" Then
            txtcash.Enabled = True
            txtonline.Enabled = True
        End If
        middlecalsettle()
        ckhroundedoff.Checked = True
        If cmbbilltype.Text = "CASH" Or cmbbilltype.Text = "Cash" Then
            txtcash.Text = txtnetamt.Text
        End If
        ' Runs after cash is filled so it works on the current payment figures.
        dueamatshow()
        If (MsgBox("DO YOU WANT TO SAVE", MsgBoxStyle.YesNo + MsgBoxStyle.Information)) = MsgBoxResult.Yes Then
            ' With casebox set to 1, cases print before the entry is saved.
            If casebox = 1 Then
                casesprint()
            End If
            saleetrywhosetup()
            ' erroshow is set by the save step. Any nonzero value skips stock, accounts, printing,
            ' logging and the reset. It is cleared afterwards in both cases, so the next attempt
            ' starts fresh.
            If erroshow = 0 Then
                salestockupdatewho()
                accountbalace()
                ' Only one of the three print routes runs. Any other value prints nothing.
                If printdoswin = "WIN" Then
                    winprint()
                End If
                If printdoswin = "DOS" Then
                    dosprint()
                End If
                If printdoswin = "CUI" Then
                    cuiprint()
                End If
                ' OleDb binds ? markers by position, so the order of the parameters must match the
                ' table's columns. The entry number fills two of them.
                connection.cmd = New OleDbCommand("insert into userwork values('POS-SALE','NEW',?,?,?,?,?,?,?,? )", connection.cnt)
                connection.cmd.Parameters.AddWithValue("@p1", txtentryno.Text)
                connection.cmd.Parameters.AddWithValue("@p2", DateTimePicker3entry.Text)
                connection.cmd.Parameters.AddWithValue("@p3", txtentryno.Text)
                connection.cmd.Parameters.AddWithValue("@p4", txtname.Text)
                connection.cmd.Parameters.AddWithValue("@p5", Val(txtnetamt.Text))
                connection.cmd.Parameters.AddWithValue("@p6", accountwork.lblusername.Text)
                connection.cmd.Parameters.AddWithValue("@p7", accountwork.lbltime.Text)
                connection.cmd.Parameters.AddWithValue("@p8", Today)
                connection.cmd.ExecuteNonQuery()
                MsgBox("<---- Success ---->")
                ' Walk-in names stay for the next bill, and any other account name is blanked.
                If txtname.Text = "Cash Sale" Or txtname.Text = "Counter Sale" Or txtname.Text = "counter sale" Or txtname.Text = "CASH SALE" Or txtname.Text = "COUNTER SALE" Then
                Else
                    txtname.Text = " "
                End If
                txtaddress1.Text = " "
                txtmobileno.Text = 0
                txtamountfooter.Text = 0
                txtdisfooter.Text = 0
                txttaxamtfooter.Text = 0
                txtnetamt.Text = 0
                RichTextBox1.Text = "-"
                txtaddress2.Text = " "
                txtgstno.Text = " "
                RichTextBox2shipto.Hide()
                RichTextBox2shipto.Text = "Ship To"
                DataGridView1sale.Rows.Clear()
                DataGridView1.Rows.Clear()
                DataGridView1.Hide()
                ' The next entry number is the current one plus 1. Val makes a non-numeric entry
                ' number give 1.
                txtentryno.Text = Val(txtentryno.Text) + 1
                DateTimePicker3entry.Select()
            End If
            erroshow = 0
        End If
    End Sub
End Class
