' Rebuilds a wholesale POS bill from its grid rows and saves it, and can also pass the customer
' details to a separate sale-entry form. middlecalsettle is the only place here that computes row
' amounts and bill totals. The save handler calls it before it reads txtnetamt, so the cash field
' and the due display reflect the current grid. Saving runs in a fixed order: header checks,
' account lookup, recalculation, confirmation, bill write, stock update, printing, party dues,
' audit row and form reset. All of it goes through the shared cnt connection and the shared cmd
' and reader fields, and each reader is closed before the next command runs on cnt.
Imports System.Data.OleDb
Imports CrystalDecisions.Shared
Imports System.Data
Imports CrystalDecisions.CrystalReports.Engine
Partial Public Class salewhosalepos
    Inherits System.Windows.Forms.Form

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' max(entryno)+1 gives NULL on an empty table, so the IsDBNull branch starts at 1. If the
        ' highest entry is 41, the new form gets 42.
        cmd = New OleDbCommand("select max(entryno)+1 from saleentrywho", cnt)
        reader = cmd.ExecuteReader
        While reader.Read
            If IsDBNull(reader(0)) Then
                saleentrywho.txtentryno.Text = 1
            Else
                saleentrywho.txtentryno.Text = reader(0)
            End If
        End While
        reader.Close()
        ' Every row of invno is read and the last one wins. With no rows, billformatname and
        ' txtseries keep their previous values.
        cmd = New OleDbCommand("select invname from invno", cnt)
        reader = cmd.ExecuteReader
        While reader.Read
            billformatname = reader(0)
            saleentrywho.txtseries.Text = billformatname
        End While
        reader.Close()
        ' The invoice number follows the same empty-table rule as the entry number.
        cmd = New OleDbCommand("select max(invno)+1 from saleentrywho", cnt)
        reader = cmd.ExecuteReader
        While reader.Read
            If IsDBNull(reader(0)) Then
                saleentrywho.txtinvno.Text = 1
            Else
                saleentrywho.txtinvno.Text = reader(0)
            End If
        End While
        reader.Close()
        ' The sale-entry form is owned by this form and is shown before its fields are filled. Its
        ' name is fixed to CASH SALE, and this form's name, address and mobile become its two
        ' address lines and mobile.
        Me.AddOwnedForm(saleentrywho)
        saleentrywho.Show()
        saleentrywho.txtname.Text = "CASH SALE"
        saleentrywho.txtaddress1.Text = txtname.Text
        saleentrywho.txtaddress2.Text = txtaddress1.Text
        saleentrywho.txtmobno.Text = txtmobileno.Text


        ' This form's customer fields are then reset to the same blank values that the save
        ' handler uses after a save.
        saleentrywho.Button2.Hide()
        txtname.Text = " "
        txtaddress1.Text = " "
        txtmobileno.Text = 0
    End Sub
    ''' <summary>
    ''' Non-return rows feed the footers, while rows with RETURN in cell 17 feed only the return
    ''' totals. The net amount is the bill amount minus the return amount.
    ''' </summary>
    Sub middlecalsettle()
        ' Its cell writes raise CellValueChanged; the flag keeps middleedit from summing the
        ' footers again in between.
        middleeditrunning = True
        ' Footers and return totals restart at zero, so running the method on every edit or save
        ' never counts a row twice.
        txtamountfooter.Text = 0
        txtdisfooter.Text = 0
        txttaxamtfooter.Text = 0
        lblbillamt.Text = 0
        lblreturn.Text = 0
        totalamtreturn = 0
        totaldisreturn = 0
        totaltaxreturn = 0
        netamtreturn = 0
        For i = 0 To DataGridView1sale.Rows.Count - 1
            If DataGridView1sale.Rows(i).Cells(17).Value <> "RETURN" Then
                ' Inclusive branch: cell 18 is cell 3 times cell 4, and cell 9 is cell 5 percent
                ' of that plus cell 6. Cell 11 extracts the tax already inside cell 8 at rate cell
                ' 7. Example: 2 × 59 with no deduction and cell 7 = 18 gives 18 = 118, 8 = 118, 11
                ' = 118×18/118 = 18, 10 = 100, 12 = 118. Each step rounds to 2 places.
                If incusiverate = 1 Then

                    DataGridView1sale.Rows(i).Cells(18).Value = Math.Round(Val(DataGridView1sale.Rows(i).Cells(3).Value) * Val(DataGridView1sale.Rows(i).Cells(4).Value), 2)
                    DataGridView1sale.Rows(i).Cells(9).Value = Math.Round(((Val(DataGridView1sale.Rows(i).Cells(18).Value) * Val(DataGridView1sale.Rows(i).Cells(5).Value) / 100) + Val(DataGridView1sale.Rows(i).Cells(6).Value)), 2)
                    DataGridView1sale.Rows(i).Cells(8).Value = Math.Round((Val(DataGridView1sale.Rows(i).Cells(18).Value) - Val(DataGridView1sale.Rows(i).Cells(9).Value)), 2)
                    DataGridView1sale.Rows(i).Cells(11).Value = Math.Round((Val(DataGridView1sale.Rows(i).Cells(8).Value) * Val(DataGridView1sale.Rows(i).Cells(7).Value) / Val((100 + Val(DataGridView1sale.Rows(i).Cells(7).Value)))), 2)
                    DataGridView1sale.Rows(i).Cells(10).Value = Math.Round((Val(DataGridView1sale.Rows(i).Cells(8).Value) - Val(DataGridView1sale.Rows(i).Cells(11).Value)), 2)
                    DataGridView1sale.Rows(i).Cells(12).Value = Math.Round((Val(DataGridView1sale.Rows(i).Cells(10).Value) + Val(DataGridView1sale.Rows(i).Cells(11).Value)), 2)
                    txtamountfooter.Text = Math.Round((Val(txtamountfooter.Text) + Val(DataGridView1sale.Rows(i).Cells(18).Value)), 2)
                    txtdisfooter.Text = Math.Round((Val(txtdisfooter.Text) + Val(DataGridView1sale.Rows(i).Cells(9).Value)), 2)
                    txttaxamtfooter.Text = Math.Round((Val(txttaxamtfooter.Text) + Val(DataGridView1sale.Rows(i).Cells(11).Value)), 2)
                    txtinclusiveamt.Text = Math.Round((Val(txtamountfooter.Text) - Val(Val(txttaxamtfooter.Text))), 2)
                Else
                    DataGridView1sale.Rows(i).Cells(18).Value = CDbl(Val(DataGridView1sale.Rows(i).Cells(3).Value) * Val(DataGridView1sale.Rows(i).Cells(4).Value))
                    DataGridView1sale.Rows(i).Cells(9).Value = CDbl(((Val(DataGridView1sale.Rows(i).Cells(18).Value) * Val(DataGridView1sale.Rows(i).Cells(5).Value) / 100) + Val(DataGridView1sale.Rows(i).Cells(6).Value)))
                    DataGridView1sale.Rows(i).Cells(10).Value = CDbl((Val(DataGridView1sale.Rows(i).Cells(18).Value) - Val(DataGridView1sale.Rows(i).Cells(9).Value)))
                    DataGridView1sale.Rows(i).Cells(11).Value = CDbl((Val(DataGridView1sale.Rows(i).Cells(10).Value) * Val(DataGridView1sale.Rows(i).Cells(7).Value) / 100))
                    DataGridView1sale.Rows(i).Cells(12).Value = CDbl((Val(DataGridView1sale.Rows(i).Cells(10).Value) + Val(DataGridView1sale.Rows(i).Cells(11).Value)))

                    txtamountfooter.Text = CDbl((Val(txtamountfooter.Text) + Val(DataGridView1sale.Rows(i).Cells(18).Value)))
                    txtdisfooter.Text = CDbl((Val(txtdisfooter.Text) + Val(DataGridView1sale.Rows(i).Cells(9).Value)))
                    txttaxamtfooter.Text = CDbl((Val(txttaxamtfooter.Text) + Val(DataGridView1sale.Rows(i).Cells(11).Value)))
                    txtinclusiveamt.Text = Math.Round((Val(txtamountfooter.Text)), 2)
                End If
            End If


            ' Return rows always use the exclusive formula, even when incusiverate is 1. Their
            ' amounts go to the return totals instead of the footers.
            If DataGridView1sale.Rows(i).Cells(17).Value = "RETURN" Then
                DataGridView1sale.Rows(i).Cells(18).Value = CDbl(Val(DataGridView1sale.Rows(i).Cells(3).Value) * Val(DataGridView1sale.Rows(i).Cells(4).Value))
                DataGridView1sale.Rows(i).Cells(9).Value = CDbl(((Val(DataGridView1sale.Rows(i).Cells(18).Value) * Val(DataGridView1sale.Rows(i).Cells(5).Value) / 100) + Val(DataGridView1sale.Rows(i).Cells(6).Value)))
                DataGridView1sale.Rows(i).Cells(10).Value = CDbl((Val(DataGridView1sale.Rows(i).Cells(18).Value) - Val(DataGridView1sale.Rows(i).Cells(9).Value)))
                DataGridView1sale.Rows(i).Cells(11).Value = CDbl((Val(DataGridView1sale.Rows(i).Cells(10).Value) * Val(DataGridView1sale.Rows(i).Cells(7).Value) / 100))
                DataGridView1sale.Rows(i).Cells(12).Value = CDbl((Val(DataGridView1sale.Rows(i).Cells(10).Value) + Val(DataGridView1sale.Rows(i).Cells(11).Value)))

                totalamtreturn = CDbl(Val(totalamtreturn) + Val(DataGridView1sale.Rows(i).Cells(18).Value))
                totaldisreturn = CDbl(Val(totaldisreturn) + Val(DataGridView1sale.Rows(i).Cells(9).Value))
                totaltaxreturn = CDbl(Val(totaltaxreturn) + Val(DataGridView1sale.Rows(i).Cells(11).Value))
            End If

            ' lblcalculation picks what cell 8 shows: A shows the gross in cell 18, T the amount
            ' after deduction, and N the amount including tax. In inclusive mode, T leaves cell 8
            ' unchanged. The choice applies to return rows as well.
            If lblcalculation.Text = "A" Then
                DataGridView1sale.Rows(i).Cells(8).Value = CDbl(Val(DataGridView1sale.Rows(i).Cells(18).Value))
            End If
            If lblcalculation.Text = "T" Then
                If incusiverate = 1 Then
                Else
                    DataGridView1sale.Rows(i).Cells(8).Value = CDbl(Val(DataGridView1sale.Rows(i).Cells(10).Value))
                End If

            End If

            If lblcalculation.Text = "N" Then
                DataGridView1sale.Rows(i).Cells(8).Value = CDbl(Val(DataGridView1sale.Rows(i).Cells(12).Value))
            End If
        Next

        ' In inclusive mode txtinclusiveamt is the amount minus tax, so adding the tax back makes
        ' the bill equal to amount minus discount plus txtaddless. Outside inclusive mode the tax
        ' is added on top. Example: a bill of 106.2 (100 + 16.2 − 10, no add-less) with a return
        ' of 50 gives txtnetamt 56.2.
        If incusiverate = 1 Then
            netamtreturn = Math.Round(CDbl(Val(totalamtreturn) + Val(totaltaxreturn) - Val(totaldisreturn)), 3)
            netamtfinal = Math.Round(CDbl(Val(txtinclusiveamt.Text) + Val(txttaxamtfooter.Text) - Val(txtdisfooter.Text) + Val(txtaddless.Text)), 3)

            lblreturn.Text = netamtreturn
            lblbillamt.Text = netamtfinal
            txtnetamt.Text = netamtfinal - netamtreturn
        Else
            netamtreturn = Math.Round(CDbl(Val(totalamtreturn) + Val(totaltaxreturn) - Val(totaldisreturn)), 3)
            netamtfinal = Math.Round(CDbl(Val(txtamountfooter.Text) + Val(txttaxamtfooter.Text) - Val(txtdisfooter.Text) + Val(txtaddless.Text)), 3)

            lblreturn.Text = netamtreturn
            lblbillamt.Text = netamtfinal
            txtnetamt.Text = netamtfinal - netamtreturn
        End If
        middleeditrunning = False
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles btnsave.Click
        Label12.Hide()
        ' A date other than today's date on accountwork needs confirmation. Answering No returns
        ' focus to the entry date without saving.
        If accountwork.DATETIMEPIKER1today.Text = DateTimePicker3entry.Text Then
        Else
            If MsgBox("Do You Want To Change Date", vbYesNo + vbInformation) = vbNo Then
                DateTimePicker3entry.Select()
                Exit Sub
            End If
        End If
        ' Both a single space and an empty box count as no name, because the form is reset to a
        ' single space after a save.
        If txtname.Text = " " Or txtname.Text = "" Then
            Me.AddOwnedForm(massagealert)
            massagealert.Show()
            massagealert.lblalertname.Text = "Please Enter Account Name"
            txtname.Select()
            Exit Sub
        End If
        ' Only the exact spellings Credit and CREDIT zero the cash and online fields. The CASH
        ' check below likewise matches only CASH and Cash.
        If cmbbilltype.Text = "Credit" Or cmbbilltype.Text = "CREDIT" Then
            txtcash.Text = 0
            txtonline.Text = 0
        End If
        If cmbbilltype.Text = "OTHER" Then
            txtcash.Enabled = True
            txtonline.Enabled = True
        End If

        ' The name must exactly match an accname row. The reader only tests for rows, and it is
        ' closed on both paths before cnt is used again.
        cmd = New OleDbCommand("select * from accountnameentry where accname=?", cnt)
        cmd.Parameters.AddWithValue("?", txtname.Text)
        reader = cmd.ExecuteReader
        If reader.HasRows Then
            reader.Close()
        Else
            reader.Close()
            Me.AddOwnedForm(massagealert)
            massagealert.Show()
            massagealert.lblalertname.Text = "Please Select Correct Account Name"
            txtname.Select()
            Exit Sub
        End If
        ' Recalculation must run before txtnetamt is copied into txtcash and before dueamatshow,
        ' so both see the current grid.
        middlecalsettle()
        ckhroundedoff.Checked = True
        If cmbbilltype.Text = "CASH" Or cmbbilltype.Text = "Cash" Then
            txtcash.Text = txtnetamt.Text
        End If
        dueamatshow()
        If MsgBox("DO YOU WANT TO SAVE", vbYesNo + vbInformation) = vbYes Then
            If casebox = 1 Then
                casesprint()
            End If
            ' erroshow is read right after saleetrywhosetup, and any value other than 0 skips the
            ' stock update, printing, dues, audit row and reset. It is set back to 0 after the
            ' confirmed branch, so the next attempt starts from 0.
            saleetrywhosetup()
            If erroshow = 0 Then
                salestockupdatewho()
                ' printdoswin selects one print path. A value other than WIN, DOS or CUI prints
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
                ' OleDb binds ? markers by position, not by name. The five AddWithValue calls must
                ' therefore stay in this order: entry no, entry no, name, net amount, user. The
                ' fixed action labels, dates and time are placed in the SQL text directly.
                cmd = New OleDbCommand("insert into userwork values('" & "POS-SALE" & "','" & "NEW" & "',?,'" & DateTimePicker3entry.Text & "',?,?,?,?,'" & accountwork.lbltime.Text & "','" & accountwork.DATETIMEPIKER1today.Text & "' )", cnt)
                cmd.Parameters.AddWithValue("?", txtentryno.Text)
                cmd.Parameters.AddWithValue("?", txtentryno.Text)
                cmd.Parameters.AddWithValue("?", txtname.Text)
                cmd.Parameters.AddWithValue("?", Val(txtnetamt.Text))
                cmd.Parameters.AddWithValue("?", accountwork.lblusername.Text)
                cmd.ExecuteNonQuery()
                MsgBox("<---- Success ---->")
                ' Walk-in account names survive the reset, so consecutive counter bills keep the
                ' same account. Any other name is blanked.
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
                txtnotesbill.Text = " "
                txtfrieghtamt.Text = 0
                txtdisperfoot.Text = 0
                txtdisperamtfoot.Text = 0
                RichTextBox2shipto.Hide()
                RichTextBox2shipto.Text = "Ship To"


                ' After the grid is cleared, the footers keep the zeros set above until the next
                ' recalculation.
                DataGridView1sale.Rows.Clear()
                DataGridView1.Rows.Clear()
                DataGridView1.Hide()
                ckhroundedoff.Checked = False
                ' The next entry number is the saved number plus 1, worked out locally rather than
                ' read again from the table.
                txtentryno.Text = Val(txtentryno.Text) + 1
                DateTimePicker3entry.Select()
            End If
            erroshow = 0
        End If
    End Sub
End Class
