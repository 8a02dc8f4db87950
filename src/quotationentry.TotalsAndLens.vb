' Handles the quotation-entry form. On load it reads the sales settings, the account list and the
' next entry number. The totals code recomputes each sale-grid row's derived cells and the bill
' and return totals. The save button settles those totals, sets the payment fields from the bill
' type, saves, prints and logs the quotation, then clears the form for the next entry.
' Button1_Click copies the customer details into the saleentrywho form as a cash sale. Every query
' reuses the form-level cmd and reader over the connection cnt, so each reader is closed before
' the next query runs, because an OleDb connection holds only one open data reader at a time.
Imports System.Data.OleDb
Imports System.Drawing.Drawing2D
Imports QRCoder
Imports System.Drawing
Partial Public Class quotationentry

 
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' MAX over an empty table gives NULL, and NULL plus 1 stays NULL, so the IsDBNull branch
        ' starts numbering at 1. Otherwise the value is one past the highest number, so a top
        ' entry of 41 gives 42.
        cmd = New OleDbCommand("select max(entryno)+1 from saleentrywho", cnt)
        reader = cmd.ExecuteReader
        Do While reader.Read
            If IsDBNull(reader.Item(0)) Then
                saleentrywho.txtentryno.Text = 1
            Else
                saleentrywho.txtentryno.Text = reader.Item(0)
            End If
        Loop
        reader.Close()

        ' Each row overwrites billformatname and the series box, so when the table holds several
        ' rows the last one read wins.
        cmd = New OleDbCommand("select invname from invno", cnt)
        reader = cmd.ExecuteReader
        Do While reader.Read
            billformatname = reader.Item(0)
            saleentrywho.txtseries.Text = billformatname
        Loop
        reader.Close()

        ' The invoice number follows the same MAX+1 rule as the entry number, with 1 used for an
        ' empty table.
        cmd = New OleDbCommand("select max(invno)+1 from saleentrywho", cnt)
        reader = cmd.ExecuteReader
        Do While reader.Read
            If IsDBNull(reader.Item(0)) Then
                saleentrywho.txtinvno.Text = 1
            Else
                saleentrywho.txtinvno.Text = reader.Item(0)
            End If
        Loop
        reader.Close()
        ' Making saleentrywho an owned form keeps it above this form and closes or minimizes it
        ' together with this form.
        AddOwnedForm(saleentrywho)
        saleentrywho.Show()
        ' The name is fixed to "CASH SALE", so the customer's typed name moves to the first
        ' address line and this form's first address line moves to the second.
        saleentrywho.txtname.Text = "CASH SALE"
        saleentrywho.txtaddress1.Text = txtname.Text
        saleentrywho.txtaddress2.Text = txtaddress1.Text
        saleentrywho.txtmobno.Text = txtmobileno.Text
        saleentrywho.Button2.Hide()

        ' The fields are reset to a single space, not an empty string, which is why the save check
        ' accepts either value as a blank name.
        txtname.Text = " "
        txtaddress1.Text = " "

        txtmobileno.Text = 0

    End Sub
    Public Sub middlecalsettle()


        ' All totals are zeroed first, so calling this again recomputes from the grid instead of
        ' adding to the earlier result. middleeditrunning keeps the CellValueChanged raised by the
        ' cell writes below from running middleedit over the footers summed here.
        middleeditrunning = True
        txtamountfooter.Text = 0
        txtdisfooter.Text = 0
        txttaxamtfooter.Text = 0
        lblbillamt.Text = 0
        lblreturn.Text = 0
        totalamtreturn = 0
        totaldisreturn = 0
        totaltaxreturn = 0
        netamtreturn = 0


        ' Each row derives cells 8 to 12 from cells 3 to 7, and Val turns empty or non-numeric
        ' cells into 0. For example, 3=2 and 4=50 give 8=100; 5=10 and 6=5 give 9=10+5=15;
        ' 10=100-15=85; 7=18 gives 11=15.3; and 12=85+15.3=100.3.
        For index As Integer = 0 To DataGridView1sale.Rows.Count - 1
            ' A row whose column 17 is anything other than "RETURN", including empty, counts
            ' toward the bill footers. The row formulas are the same in both branches, and only
            ' the totals they feed differ.
            If DataGridView1sale.Rows(index).Cells(17).Value <> "RETURN" Then
                DataGridView1sale.Rows(index).Cells(8).Value = Val(DataGridView1sale.Rows(index).Cells(3).Value) * Val(DataGridView1sale.Rows(index).Cells(4).Value)
                DataGridView1sale.Rows(index).Cells(9).Value = (Val(DataGridView1sale.Rows(index).Cells(8).Value) * Val(DataGridView1sale.Rows(index).Cells(5).Value) / 100) + Val(DataGridView1sale.Rows(index).Cells(6).Value)
                DataGridView1sale.Rows(index).Cells(10).Value = Val(DataGridView1sale.Rows(index).Cells(8).Value) - Val(DataGridView1sale.Rows(index).Cells(9).Value)
                DataGridView1sale.Rows(index).Cells(11).Value = (Val(DataGridView1sale.Rows(index).Cells(10).Value) * Val(DataGridView1sale.Rows(index).Cells(7).Value) / 100)
                DataGridView1sale.Rows(index).Cells(12).Value = Val(DataGridView1sale.Rows(index).Cells(10).Value) + Val(DataGridView1sale.Rows(index).Cells(11).Value)

                txtamountfooter.Text = Val(txtamountfooter.Text) + Val(DataGridView1sale.Rows(index).Cells(8).Value)
                txtdisfooter.Text = Val(txtdisfooter.Text) + Val(DataGridView1sale.Rows(index).Cells(9).Value)
                txttaxamtfooter.Text = Val(txttaxamtfooter.Text) + Val(DataGridView1sale.Rows(index).Cells(11).Value)
            End If
            If DataGridView1sale.Rows(index).Cells(17).Value = "RETURN" Then
                DataGridView1sale.Rows(index).Cells(8).Value = Val(DataGridView1sale.Rows(index).Cells(3).Value) * Val(DataGridView1sale.Rows(index).Cells(4).Value)
                DataGridView1sale.Rows(index).Cells(9).Value = (Val(DataGridView1sale.Rows(index).Cells(8).Value) * Val(DataGridView1sale.Rows(index).Cells(5).Value) / 100) + Val(DataGridView1sale.Rows(index).Cells(6).Value)
                DataGridView1sale.Rows(index).Cells(10).Value = Val(DataGridView1sale.Rows(index).Cells(8).Value) - Val(DataGridView1sale.Rows(index).Cells(9).Value)
                DataGridView1sale.Rows(index).Cells(11).Value = (Val(DataGridView1sale.Rows(index).Cells(10).Value) * Val(DataGridView1sale.Rows(index).Cells(7).Value) / 100)
                DataGridView1sale.Rows(index).Cells(12).Value = Val(DataGridView1sale.Rows(index).Cells(10).Value) + Val(DataGridView1sale.Rows(index).Cells(11).Value)
                totalamtreturn = Val(totalamtreturn) + Val(DataGridView1sale.Rows(index).Cells(8).Value)
                totaldisreturn = Val(totaldisreturn) + Val(DataGridView1sale.Rows(index).Cells(9).Value)
                totaltaxreturn = Val(totaltaxreturn) + Val(DataGridView1sale.Rows(index).Cells(11).Value)

            End If
        Next

        ' Amount plus tax minus discount equals the sum of the rows' cell 12, so the return rows
        ' in the example above would give 100+15.3-15=100.3, rounded to three decimals.
        netamtreturn = Math.Round(Val(totalamtreturn) + Val(totaltaxreturn) - Val(totaldisreturn), 3)
        ' The bill total also adds txtaddless, so a negative value there lowers the bill. With
        ' footers of 200, 10 tax and 20 discount, and an add/less of 5, the result is 195.
        netamtfinal = Math.Round(Val(txtamountfooter.Text) + Val(txttaxamtfooter.Text) - Val(txtdisfooter.Text) + Val(txtaddless.Text), 3)
        lblreturn.Text = netamtreturn
        lblbillamt.Text = netamtfinal
        ' The payable net is the bill minus returns. A bill of 195 with returns of 100.3 gives
        ' 94.7.
        txtnetamt.Text = netamtfinal - netamtreturn
        middleeditrunning = False
    End Sub


    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Label12.Hide()

        ' Both sides are date text, so the confirmation is skipped only when the picker's text
        ' matches today's short-date format exactly.
        If accountwork.DATETIMEPIKER1today.Value.ToShortDateString = DateTimePicker3entry.Text Then
        Else

            If MsgBox("Do You Want To Change Date", MsgBoxStyle.YesNo + MsgBoxStyle.Information) = MsgBoxResult.No Then
                Me.DateTimePicker3entry.Select()
                Exit Sub
            End If
        End If


        ' A name of one space, the value the form resets to, is rejected the same as an empty one.
        If txtname.Text = " " Or txtname.Text = "" Then
            MsgBox("<-- Please Enter Account Name -->")
            Me.txtname.Select()
            Exit Sub
        End If

        ' Totals are recomputed first, so the cash taken below and the saved and logged net amount
        ' match the current grid.
        middlecalsettle()

        ckhroundedoff.Checked = True

        ' Only these exact spellings match. A cash bill takes the whole net amount as cash, a
        ' credit bill zeroes both payment fields, and OTHER unlocks them for manual entry after
        ' load disabled them.
        If cmbbilltype.Text = "CASH" Or cmbbilltype.Text = "Cash" Then
            txtcash.Text = txtnetamt.Text

        End If
        If cmbbilltype.Text = "Credit" Or cmbbilltype.Text = "CREDIT" Then
            txtcash.Text = 0
            txtonline.Text = 0

        End If
        If cmbbilltype.Text = "OTHER" Then
            txtcash.Enabled = True
            txtonline.Enabled = True

        End If

        If MsgBox("DO YOU WANT TO SAVE", MsgBoxStyle.YesNo + MsgBoxStyle.Information) = MsgBoxResult.Yes Then
            ' casebox is set to 1 on load when the pointofsalecase setting is on.
            If casebox = 1 Then
                casesprint()

            End If
            saleetrywhosetup()

            ' A nonzero erroshow after saleetrywhosetup skips printing, logging and clearing, so
            ' the entry stays on screen to be corrected.
            If erroshow = 0 Then
                winprint()
                ' OleDb binds ? markers by position, not by name, so the AddWithValue calls must
                ' stay in column order. The entry number fills two of the positions.
                cmd = New OleDbCommand("insert into userwork values('QUATATION','NEW',?,?,?,?,?,?,?,? )", cnt)
                cmd.Parameters.AddWithValue("?", txtentryno.Text)
                cmd.Parameters.AddWithValue("?", DateTimePicker3entry.Text)
                cmd.Parameters.AddWithValue("?", txtentryno.Text)
                cmd.Parameters.AddWithValue("?", txtname.Text)
                cmd.Parameters.AddWithValue("?", Val(txtnetamt.Text))
                cmd.Parameters.AddWithValue("?", accountwork.lblusername.Text)
                cmd.Parameters.AddWithValue("?", accountwork.lbltime.Text)
                cmd.Parameters.AddWithValue("?", accountwork.DATETIMEPIKER1today.Value.ToShortDateString)
                cmd.ExecuteNonQuery()

                MsgBox("<---- Success ---->")
                ' Walk-in names are kept for the next quotation, and any other customer name is
                ' cleared.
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

                DataGridView1sale.Rows.Clear()
                DataGridView1.Rows.Clear()

                DataGridView1.Hide()
                ' The next number is taken by adding one locally instead of re-running the MAX
                ' query used on load.
                txtentryno.Text = Val(txtentryno.Text) + 1

                DateTimePicker3entry.Select()

            End If
            ' Reset whether or not the save failed, so the next attempt starts without the earlier
            ' error flag.
            erroshow = 0
        End If
    End Sub

    ''' <summary>
    ''' Panels that are opened later by keystrokes start hidden, and the cash and online fields stay
    ''' disabled until a bill type of OTHER unlocks them.
    ''' </summary>
    Private Sub opticalbill_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Label112.Hide()

        txtseries.Hide()

        DateTimePicker1.Enabled = False
        txtbarcodeno.Hide()

        GroupBox7item.Hide()

        GroupBox7batchdetails.Hide()
        DataGridView4posgride.Hide()
        GroupBox7itemgride.Hide()
        DataGridView3.Hide()
        Label62.Hide()
        txtfreeqty.Hide()
        Label58.Hide()

        GroupBox6.Hide()
        DataGridView1.Hide()
        Label96.Hide()
        txtcash.Enabled = False
        txtonline.Enabled = False
        GroupBox2.Hide()
        GroupBox4.Hide()
        GroupBox5.Hide()
        DataGridView3.Hide()
        cmd = New OleDbCommand("select accname from accountnameentry order by accname asc", cnt)
        reader = cmd.ExecuteReader
        Do While reader.Read
            txtname.Items.Add(reader.Item(0))
        Loop
        reader.Close()

        ' The same MAX+1 rule as in Button1_Click numbers quotations from their own table, with 1
        ' used for an empty table.
        cmd = New OleDbCommand("select max(entryno)+1 from quatationentry", cnt)
        reader = cmd.ExecuteReader
        Do While reader.Read
            If IsDBNull(reader.Item(0)) Then
                txtentryno.Text = 1
            Else
                txtentryno.Text = reader.Item(0)
            End If
        Loop
        reader.Close()

        'seriesmanul-------------------------------------
        cmd = New OleDbCommand("select invname from inv_type", cnt)
        ' If several rows exist the last one read wins, and a NULL name falls back to the literal
        ' text shown.
        reader = cmd.ExecuteReader
        Do While reader.Read
            If IsDBNull(reader.Item(0)) Then
                txtseries.Text = "Seires"
                billformatname = "Seires"
            Else
                txtseries.Text = reader.Item(0)
                billformatname = reader.Item(0)
            End If
        Loop
        reader.Close()


        Try
            ' The eleven settings columns are read by position, so the Item indexes below must
            ' follow the order of the select list. A value of 1 turns an option on, and any other
            ' value turns it off.
            cmd = New OleDbCommand("select pointofsaleserialno,pointofsalemode,pointofsalestock,pointofsalefree,pointofsalecase,pointofsalebatch,negativeqtysale,pointofsaleautobarcode,pointofsaleinclusiverate,qrcodebillpayment,qrcodebilldetail from salessetup", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read
                ' The module-level flags set here, such as pointofsaleserial, realstock, freeqty,
                ' casebox and batchshow, keep the settings for the code that runs after load.
                If reader.Item(0) = 1 Then
                    chkitemserialno.Checked = True
                    pointofsaleserial = 1
                Else
                    chkitemserialno.Checked = False
                    pointofsaleserial = 0

                End If

                If reader.Item(1) = 1 Then
                    GroupBox3.Show()
                Else
                    GroupBox3.Hide()
                End If


                If reader.Item(2) = 1 Then
                    realstock = 1
                    DataGridView3.Columns(1).HeaderText = "Qty"
                Else
                    realstock = 0
                    DataGridView3.Columns(1).HeaderText = "-"
                End If

                If reader.Item(3) = 1 Then
                    freeqty = 1
                    txtfreeqty.Show()
                    Label58.Show()
                Else
                    freeqty = 0
                    txtfreeqty.Hide()
                    Label58.Hide()
                End If

                If reader.Item(4) = 1 Then
                    casebox = 1
                    GroupBox6.Show()
                Else
                    casebox = 0
                    GroupBox6.Hide()
                End If

                ' DataGridView3 is hidden in both branches, so only the checkbox state and
                ' batchshow depend on this setting.
                If reader.Item(5) = 1 Then
                    batchshow = 1
                    CheckBox3.Checked = False
                    DataGridView3.Hide()
                Else
                    batchshow = 0
                    CheckBox3.Checked = True
                    DataGridView3.Hide()
                End If
                ' This value and incusiverate below are stored as read, without the 1/0 mapping
                ' used for the other settings.
                negativeqtysetup = reader.Item(6)

                If reader.Item(7) = 1 Then

                    chkbarcodebill.Checked = True
                    txtbarcodeno.Show()
                Else
                    chkbarcodebill.Checked = False
                    txtbarcodeno.Hide()
                End If
                incusiverate = reader.Item(8)
                If reader.Item(9) = 1 Then
                    ckhqrcode.Checked = True
                Else
                    ckhqrcode.Checked = False
                End If
                If reader.Item(10) = 1 Then
                    ckhqrcodebilldetails.Checked = True
                Else
                    ckhqrcodebilldetails.Checked = False
                End If

            Loop


        Catch ex As Exception
            ' A failed read is reported and loading continues, so any setting not yet reached
            ' keeps its designer default.
            MsgBox(ex.Message)

        Finally
            ' Closed whether the settings were read in full or the read failed midway.
            reader.Close()
        End Try

        Button2.Hide()
        btndel.Hide()
        DateTimePicker3entry.Select()

    End Sub


    Private Sub txtreceiptno_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            ' Sending a Tab keystroke moves focus to the next control in tab order.
            SendKeys.Send("{tab}")
        Else
        End If
    End Sub


    Private Sub txtreceiptno_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub txttokentno_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        Else
        End If
    End Sub

    Private Sub txttokentno_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub txtregno_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)

    End Sub

    Private Sub txtregno_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub txtpatientname_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            ' Enter jumps straight to the first address line instead of following tab order.
            txtaddress1.Select()
        Else
        End If
    End Sub

    Private Sub txtpatientname_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub txtaddress_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtaddress1.KeyDown
        If e.KeyCode = Keys.Enter Then

            ' A yellow background marks the field that expects input next, and the field being
            ' left goes back to white.
            txtaddress1.BackColor = Color.White
            txtaddress2.BackColor = Color.Yellow
            txtaddress2.Select()
        Else
        End If

    End Sub

    Private Sub txtaddress_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtaddress1.TextChanged

    End Sub

    Private Sub txtmobileno_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtmobileno.KeyDown


        ' Space lists this mobile number's past sales by joining detail rows to their entry
        ' headers on entryno. KeyDown fires before the space reaches the box, so the query uses
        ' the number as it stood. Each row shows the date, entry number, "product : qty+free",
        ' rate and discount percent.
        If e.KeyCode = Keys.Space Then
            DataGridView1.Rows.Clear()
            DataGridView1.Show()

            cmd = New OleDbCommand("select s.invdate,s.entryno,s.saleqty,s.salefree,s.purrate,s.disper1,s.productname from salewhosaledetail s,saleentrywho ss  where s.entryno=ss.entryno and ss.mobileno=?", cnt)
            cmd.Parameters.AddWithValue("?", txtmobileno.Text)
            reader = cmd.ExecuteReader
            Do While reader.Read

                ' The item columns are picked by their select-list position: 6 is the product, and
                ' 2 and 3 are joined with "+".
                DataGridView1.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(6) & " : " & reader.Item(2) & "+" & reader.Item(3), reader.Item(4), reader.Item(5))


            Loop
            reader.Close()
        End If
        If e.KeyCode = Keys.Enter Then
            GroupBox7item.Show()
            ' A GST number of exactly "0" sends focus to ComboBox1, preset to "N", before the
            ' product field. Any other value goes straight to the product name.
            If txtgstno.Text = "0" Then

                txtmobileno.BackColor = Color.White
                ComboBox1.BackColor = Color.Yellow
                ComboBox1.Text = "N"
                ComboBox1.Select()
            Else
                txtmobileno.BackColor = Color.White
                txtproductname.BackColor = Color.Yellow
                txtproductname.Select()
            End If
        End If


    End Sub

    Private Sub txtmobileno_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtmobileno.TextChanged

    End Sub

    Private Sub DateTimePicker1order_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)

    End Sub

    Private Sub DateTimePicker1order_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub DateTimePicker2delivery_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)

    End Sub

    Private Sub DateTimePicker2delivery_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub txtsphright_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)

    End Sub

    Private Sub txtsphright_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub txtsphleft_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)

    End Sub

    Private Sub txtsphleft_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub txtsphadd_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)

    End Sub

    Private Sub txtsphadd_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub txtcylright_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)

    End Sub

    Private Sub txtcylright_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub txtcylleft_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)

    End Sub

    Private Sub txtcylleft_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub txtcyladd_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)

    End Sub

    Private Sub txtcyladd_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub txtaxisright_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)

    End Sub

    Private Sub txtaxisright_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub txtaxisleft_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)

    End Sub

    Private Sub txtaxisleft_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub txtaxisadd_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)

    End Sub

    Private Sub txtaxisadd_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub txtframe_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)

    End Sub

    Private Sub txtlens_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub txtadv_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)

    End Sub

    Private Sub txtadv_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub GroupBox2_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

 
End Class
