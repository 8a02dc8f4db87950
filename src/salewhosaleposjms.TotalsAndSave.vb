' Recalculates every line of the sale grid and the bill totals, keeping lines marked RETURN in
' their own totals, and saves a POS sale when Button4 is clicked. Button4_Click checks the date
' and account name, then sets the cash and online fields from the bill type. It calls
' middlecalsettle so that txtnetamt is current before cash is copied from it and the save is
' offered. After the user confirms, saleetrywhosetup runs first. Stock update, printing, dues, the
' userwork log and the form reset follow only if erroshow is still 0.
Imports System.Data.OleDb
Partial Public Class salewhosaleposjms
    Inherits System.Windows.Forms.Form

    Public Sub middlecalsettle()
        ' Its cell writes raise CellValueChanged; the flag keeps middleedit from summing the
        ' footers again in between.
        middleeditrunning = True
        ' The footers and return totals are zeroed first because the loop adds each row onto their
        ' current values; without this a second call would double them.
        txtamountfooter.Text = 0
        txtdisfooter.Text = 0
        txttaxamtfooter.Text = 0
        lblbillamt.Text = 0
        lblreturn.Text = 0
        totalamtreturn = 0
        totaldisreturn = 0
        totaltaxreturn = 0
        netamtreturn = 0
        For i As Integer = 0 To DataGridView1sale.Rows.Count - 1

            ' Column 17 splits the rows. Both branches compute the row the same way, but
            ' non-return rows add to the footer text boxes and RETURN rows add to the return
            ' totals.
            If DataGridView1sale.Rows(i).Cells(17).Value <> "RETURN" Then

                ' Worked example: cells 3 and 4 of 2 and 50 give 100 in cell 18. Cell 5 of 10 and
                ' cell 6 of 5 give 10 + 5 = 15 in cell 9, and cell 10 is 85. Cell 7 of 18 gives
                ' 15.3 in cell 11, so cell 12 is 100.3.
                DataGridView1sale.Rows(i).Cells(18).Value = (Val(DataGridView1sale.Rows(i).Cells(3).Value) * Val(DataGridView1sale.Rows(i).Cells(4).Value))
                ' Cell 5 works as a percentage of cell 18, and cell 6 is added to it as a flat
                ' amount.
                DataGridView1sale.Rows(i).Cells(9).Value = (Val(DataGridView1sale.Rows(i).Cells(18).Value) * Val(DataGridView1sale.Rows(i).Cells(5).Value) / 100 + Val(DataGridView1sale.Rows(i).Cells(6).Value))
                DataGridView1sale.Rows(i).Cells(10).Value = (Val(DataGridView1sale.Rows(i).Cells(18).Value) - Val(DataGridView1sale.Rows(i).Cells(9).Value))
                DataGridView1sale.Rows(i).Cells(11).Value = (Val(DataGridView1sale.Rows(i).Cells(10).Value) * Val(DataGridView1sale.Rows(i).Cells(7).Value) / 100)
                DataGridView1sale.Rows(i).Cells(12).Value = (Val(DataGridView1sale.Rows(i).Cells(10).Value)) + (Val(DataGridView1sale.Rows(i).Cells(11).Value))

                txtamountfooter.Text = Val(txtamountfooter.Text) + Val(DataGridView1sale.Rows(i).Cells(18).Value)
                txtdisfooter.Text = Val(txtdisfooter.Text) + Val(DataGridView1sale.Rows(i).Cells(9).Value)
                txttaxamtfooter.Text = Val(txttaxamtfooter.Text) + Val(DataGridView1sale.Rows(i).Cells(11).Value)
            End If


            If DataGridView1sale.Rows(i).Cells(17).Value = "RETURN" Then

                DataGridView1sale.Rows(i).Cells(18).Value = (Val(DataGridView1sale.Rows(i).Cells(3).Value) * Val(DataGridView1sale.Rows(i).Cells(4).Value))
                DataGridView1sale.Rows(i).Cells(9).Value = (Val(DataGridView1sale.Rows(i).Cells(18).Value) * Val(DataGridView1sale.Rows(i).Cells(5).Value) / 100 + Val(DataGridView1sale.Rows(i).Cells(6).Value))
                DataGridView1sale.Rows(i).Cells(10).Value = (Val(DataGridView1sale.Rows(i).Cells(18).Value) - Val(DataGridView1sale.Rows(i).Cells(9).Value))
                DataGridView1sale.Rows(i).Cells(11).Value = (Val(DataGridView1sale.Rows(i).Cells(10).Value) * Val(DataGridView1sale.Rows(i).Cells(7).Value) / 100)
                DataGridView1sale.Rows(i).Cells(12).Value = (Val(DataGridView1sale.Rows(i).Cells(10).Value)) + (Val(DataGridView1sale.Rows(i).Cells(11).Value))

                ' Each total is passed through Val, so it is treated as numeric whatever type it
                ' holds.
                totalamtreturn = Val(totalamtreturn) + Val(DataGridView1sale.Rows(i).Cells(18).Value)
                totaldisreturn = Val(totaldisreturn) + Val(DataGridView1sale.Rows(i).Cells(9).Value)
                totaltaxreturn = Val(totaltaxreturn) + Val(DataGridView1sale.Rows(i).Cells(11).Value)
            End If

            'lblcalculation.Text = "A" Means -- All Amount
            'lblcalculation.Text = "T" Means -- Total Amount
            'lblcalculation.Text = "N" Means -- Net Amount

            If lblcalculation.Text = "A" Then
                ' Cell 8 is set for return and non-return rows alike. If lblcalculation holds none
                ' of the three letters, cell 8 keeps its old value.
                DataGridView1sale.Rows(i).Cells(8).Value = Val(DataGridView1sale.Rows(i).Cells(18).Value)
            End If

            If lblcalculation.Text = "T" Then
                DataGridView1sale.Rows(i).Cells(8).Value = Val(DataGridView1sale.Rows(i).Cells(10).Value)
            End If

            If lblcalculation.Text = "N" Then
                DataGridView1sale.Rows(i).Cells(8).Value = Val(DataGridView1sale.Rows(i).Cells(12).Value)
            End If

        Next
        ' For the example row marked RETURN this gives 100 + 15.3 - 15 = 100.3, rounded to 3
        ' decimals.
        netamtreturn = Math.Round(Val(totalamtreturn) + Val(totaltaxreturn) - Val(totaldisreturn), 3)
        ' txtaddless is added only to the sale side, never to the return side.
        netamtfinal = Math.Round(Val(txtamountfooter.Text) + Val(txttaxamtfooter.Text) + Val(txtaddless.Text) - Val(txtdisfooter.Text), 3)

        lblreturn.Text = netamtreturn
        lblbillamt.Text = netamtfinal
        ' The payable amount is the sale total minus returns. For example, 500.3 - 100.3 leaves
        ' 400 in txtnetamt.
        txtnetamt.Text = netamtfinal - netamtreturn
        middleeditrunning = False

    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Label12.Hide()
        ' The empty branch means the prompt only appears when the entry date differs from today's
        ' date on accountwork. Answering No puts focus back on the date and cancels the save.
        If My.Forms.accountwork.DATETIMEPIKER1today.Text = DateTimePicker3entry.Text Then
        Else
            If MsgBox("Do You Want To Change Date", MsgBoxStyle.YesNo Or MsgBoxStyle.Information) = MsgBoxResult.No Then
                DateTimePicker3entry.Select()
                Exit Sub
            End If
        End If

        If txtname.Text = " " Or txtname.Text = "" Then
            MsgBox("<-- Please Enter Account Name -->")
            txtname.Select()
        Else
            ' A credit bill takes no cash or online payment, so both are forced to 0 before the
            ' totals are rebuilt.
            If cmbbilltype.Text = "Credit" Or cmbbilltype.Text = "CREDIT" Then
                txtcash.Text = 0
                txtonline.Text = 0
            End If

            If cmbbilltype.Text = "OTHER" Then
                txtcash.Enabled = True
                txtonline.Enabled = True
            End If

            ' Totals are rebuilt here so that the cash copy below and dueamatshow both use the
            ' current net amount.
            middlecalsettle()
            ckhroundedoff.Checked = True

            If cmbbilltype.Text = "CASH" Or cmbbilltype.Text = "Cash" Then
                txtcash.Text = txtnetamt.Text
            End If

            dueamatshow()

            If MsgBox("DO YOU WANT TO SAVE", MsgBoxStyle.YesNo Or MsgBoxStyle.Information) = MsgBoxResult.Yes Then
                ' casesprint runs before the sale is written whenever casebox is 1.
                If casebox = 1 Then
                    casesprint()
                End If

                saleetrywhosetup()

                ' erroshow is read right after saleetrywhosetup. Any nonzero value skips the stock
                ' update, printing, dues, the log row and the form reset.
                If erroshow = 0 Then
                    salestockupdatewho()

                    ' Only WIN, DOS and CUI select a printer routine; any other value prints
                    ' nothing.
                    If printdoswin = "WIN" Then
                        winprint()
                    End If
                    If printdoswin = "DOS" Then
                        dosprint()
                    End If
                    If printdoswin = "CUI" Then
                        cuiprint()
                    End If

                    realtimepartydues()

                    ' OleDb binds the ? markers by position, so the AddWithValue calls must stay
                    ' in column order. The entry number fills two of them.
                    connection.cmd = New OleDbCommand("insert into userwork values('POS-SALE','NEW',?,?,?,?,?,?,?,? )", connection.cnt)
                    connection.cmd.Parameters.AddWithValue("?", txtentryno.Text)
                    connection.cmd.Parameters.AddWithValue("?", DateTimePicker3entry.Text)
                    connection.cmd.Parameters.AddWithValue("?", txtentryno.Text)
                    connection.cmd.Parameters.AddWithValue("?", txtname.Text)
                    connection.cmd.Parameters.AddWithValue("?", Val(txtnetamt.Text))
                    connection.cmd.Parameters.AddWithValue("?", My.Forms.accountwork.lblusername.Text)
                    connection.cmd.Parameters.AddWithValue("?", My.Forms.accountwork.lbltime.Text)
                    connection.cmd.Parameters.AddWithValue("?", My.Forms.accountwork.DATETIMEPIKER1today.Text)
                    connection.cmd.ExecuteNonQuery()

                    MsgBox("<---- Success ---->")

                    ' Walk-in account names are kept for the next bill, and any other name is
                    ' cleared to a single space. The name check above treats that space as empty.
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
                    ckhroundedoff.Checked = False
                    ' The next entry number comes from Val, so a non-numeric entry number restarts
                    ' at 1.
                    txtentryno.Text = Val(txtentryno.Text) + 1
                    DateTimePicker3entry.Select()
                End If

                ' erroshow is reset after every confirmed save attempt, whether it failed or not,
                ' so the next click starts from 0.
                erroshow = 0
            End If
        End If
    End Sub

End Class
