' Saves edits to a wholesale estimate bill. The update button checks the current user's row in
' userlock and asks for confirmation. It then adds the quantities stored for this entry back into
' stockentry and rewrites the bill through salebillupdateset. After that it runs the further stock
' and account routines, offers printing, logs the action in userwork and closes the form. All
' queries share the form-level cmd, reader and cnt objects. The stock add-back must run before
' salebillupdateset, because it reads the old saleqty and salefree values that salebillupdateset
' then overwrites.
Imports System.Data.OleDb
Partial Public Class estimateoutwhosalepos
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs the whole update sequence. It returns early with nothing written if the user has no
    ''' userlock row, if updates are locked, or if the user declines the confirmation. Any exception
    ''' inside the Try is shown as a message box.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnupdate.Click
        Label12.Hide()
        ' The match is case-sensitive and covers only "Credit" and "CREDIT". A credit bill is
        ' saved with zero cash and zero online receipts.
        If cmbbilltype.Text = "Credit" Or cmbbilltype.Text = "CREDIT" Then
            txtcash.Text = 0
            txtonline.Text = 0
        End If
        ' Only the exact text "OTHER" enables both receipt boxes, so the user can enter a split
        ' payment.
        If cmbbilltype.Text = "OTHER" Then
            txtcash.Enabled = True
            txtonline.Enabled = True
        End If
        ' Runs before the CASH branch below, so the cash amount copied there is whatever txtnetamt
        ' holds after this call.
        Call middlecalsettle()
        ckhroundedoff.Checked = True
        ' A cash bill records the full net amount as the cash received.
        If cmbbilltype.Text = "CASH" Or cmbbilltype.Text = "Cash" Then
            txtcash.Text = txtnetamt.Text
        End If
        Try
            ' This is an existence check only. The update is refused outright when the logged-in
            ' user has no userlock row.
            cmd = New OleDbCommand("select * from userlock where username=?", cnt)
            cmd.Parameters.AddWithValue("@username", accountwork.txtusername.Text)
            reader = cmd.ExecuteReader
            If reader.HasRows = True Then
            Else
                MsgBox("<-- Please Created User In User Control -->")
                reader.Close()
                Exit Sub
            End If
            reader.Close()

            ' saledelmed acts as the update lock. A value of 0 allows the update, and any other
            ' value shows the lock message and exits.
            cmd = New OleDbCommand("select saledelmed from userlock where username=?", cnt)
            cmd.Parameters.AddWithValue("@username", accountwork.txtusername.Text)
            reader = cmd.ExecuteReader
            ' Every branch inside leaves the loop or the method, so only the first matching
            ' userlock row is ever acted on.
            While reader.Read
                If reader(0) = 0 Then
                    If MsgBox("DO YOU WANT TO UPDATE", MsgBoxStyle.Information Or MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                        If casebox = 1 Then
                            Call casesprint()
                        End If
                        reader.Close()
                        ' Reads the stored quantities for this entry before they are rewritten, so
                        ' the old amounts can be returned to stock.
                        cmd = New OleDbCommand("select saleqty,salefree,productname,batchno from salewholsaleestmatedetail where entryno=?", cnt)
                        cmd.Parameters.AddWithValue("@entryno", txtentryno.Text)
                        reader = cmd.ExecuteReader
                        While reader.Read
                            ' The + binds tighter than &, so the two values are summed before
                            ' being concatenated into the SQL. For example, saleqty 5 and salefree
                            ' 1 give "totalstock=totalstock + 6" for that product and batch.
                            cmd = New OleDbCommand("update stockentry set totalstock=totalstock + " & Val(reader(0)) + Val(reader(1)) & " where productname=? and batchno=?", cnt)
                            cmd.Parameters.AddWithValue("@productname", Convert.ToString(reader(2)))
                            cmd.Parameters.AddWithValue("@batchno", Convert.ToString(reader(3)))
                            cmd.ExecuteNonQuery()
                        End While
                        reader.Close()
                        ' The header and item rows are saved first, then stock and account
                        ' balances are updated from the edited bill.
                        Call salebillupdateset()
                        Call salestockupdatewho()
                        Call accountbalace()
                        ' The item count shown is the number of grid rows, including any row the
                        ' grid itself adds.
                        Me.lblnoofitem.Text = CStr(Me.DataGridView1sale.Rows.Count)

                    Else
                        reader.Close()
                        Exit Sub
                    End If
                    ' Printing is offered after the data is already saved, so declining does not
                    ' undo anything.
                    If MsgBox("SAVE SUCCESS [ DO YOU WANT TO PRINT ]... ", MsgBoxStyle.Information Or MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                        Call winprint()
                    End If
                    ckhroundedoff.Checked = False
                    ' Two fixed values tag this entry as an estimate update, and the eight
                    ' placeholders follow in order. The entry number fills both the entry and
                    ' bill-number positions.
                    cmd = New OleDbCommand("insert into userwork values('POS-SALE EST','UPDATE',?,?,?,?,?,?,?,? )", cnt)
                    cmd.Parameters.AddWithValue("@entryno", Me.txtentryno.Text)
                    cmd.Parameters.AddWithValue("@entrydate", Me.DateTimePicker3entry.Text)
                    cmd.Parameters.AddWithValue("@billno", Me.txtentryno.Text)
                    cmd.Parameters.AddWithValue("@accountname", Me.txtname.Text)
                    cmd.Parameters.AddWithValue("@netamt", Me.txtnetamt.Text)
                    cmd.Parameters.AddWithValue("@username", accountwork.lblusername.Text)
                    cmd.Parameters.AddWithValue("@worktime", accountwork.lbltime.Text)
                    cmd.Parameters.AddWithValue("@workdate", accountwork.DATETIMEPIKER1today.Value.ToShortDateString)
                    cmd.ExecuteNonQuery()
                    Exit While
                Else
                    MsgBox("< Sorry Bill Update Lock,Please Open Admin -->")
                    reader.Close()
                    Exit Sub
                End If
            End While
            reader.Close()
            ' Reached after the update path completes or when the lock query returned no rows.
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Writes the form's header fields to saleentrywhoest and each grid row to
    ''' salewholsaleestmatedetail, both matched on the entry number. An existing item row is found
    ''' by entry number, product name and the value in cell 21 and is updated. A row that is not
    ''' found is inserted. Detail rows already stored that no longer appear in the grid are not
    ''' touched here.
    ''' </summary>
    Sub salebillupdateset()
        Dim i As Integer
        ' OleDb binds ? placeholders by position, not by name. The AddWithValue calls must
        ' therefore follow this exact column order, ending with the WHERE entry number.
        cmd = New OleDbCommand("update saleentrywhoest set entryno=?,invno=?,invseries=?,invdate=?,invtime=?,accountname=?,address1=?,address2=?,mobileno=?,drname=?,invnotes=?,totalamt=?,totaldis=?,totaltax=?,adjamt=?,roundedamt=?,netamt=?,receiveamt=?,otherreceiveamt=?,otherrectype=?,invmode=?,cashreceiveamt=?,shiptodetails=? where entryno=?", cnt)
        cmd.Parameters.AddWithValue("@entryno", Me.txtentryno.Text)
        cmd.Parameters.AddWithValue("@invno", Me.txtinvno.Text)
        cmd.Parameters.AddWithValue("@invseries", Me.txtseries.Text)
        cmd.Parameters.AddWithValue("@invdate", Me.DateTimePicker3entry.Text)
        cmd.Parameters.AddWithValue("@invtime", Me.txttime.Text)
        cmd.Parameters.AddWithValue("@accountname", Me.txtname.Text)
        cmd.Parameters.AddWithValue("@address1", Me.txtaddress1.Text)
        cmd.Parameters.AddWithValue("@address2", Me.txtaddress2.Text)
        cmd.Parameters.AddWithValue("@mobileno", Me.txtmobileno.Text)
        cmd.Parameters.AddWithValue("@drname", Me.cmbsalesman.Text)
        cmd.Parameters.AddWithValue("@invnotes", Me.txtnotesbill.Text)
        cmd.Parameters.AddWithValue("@totalamt", Me.txtamountfooter.Text)
        cmd.Parameters.AddWithValue("@totaldis", Me.txtdisfooter.Text)
        cmd.Parameters.AddWithValue("@totaltax", Me.txttaxamtfooter.Text)
        cmd.Parameters.AddWithValue("@adjamt", Me.txtaddless.Text)
        cmd.Parameters.AddWithValue("@roundedamt", Me.txtrounded.Text)
        cmd.Parameters.AddWithValue("@netamt", Me.txtnetamt.Text)
        ' The total received is the numeric sum of cash and online. For example, 300 cash plus 200
        ' online gives 500, and a blank box counts as 0.
        cmd.Parameters.AddWithValue("@receiveamt", Val(Me.txtcash.Text) + Val(txtonline.Text))
        cmd.Parameters.AddWithValue("@otherreceiveamt", Me.txtonline.Text)
        cmd.Parameters.AddWithValue("@otherrectype", Me.cmbonlinetype.Text)
        cmd.Parameters.AddWithValue("@invmode", Me.cmbbilltype.Text)
        cmd.Parameters.AddWithValue("@cashreceiveamt", Me.txtcash.Text)
        cmd.Parameters.AddWithValue("@shiptodetails", Me.RichTextBox2shipto.Text)
        cmd.Parameters.AddWithValue("@wentryno", Me.txtentryno.Text)
        cmd.ExecuteNonQuery()

        ' The loop also runs for the grid's new-row placeholder if one is present.
        For i = 0 To DataGridView1sale.Rows.Count - 1
            ' A zero actual rate falls back to the purchase rate in cell 3. The second check
            ' catches the value when it is stored as the text "0".
            If DataGridView1sale.Rows(i).Cells(19).Value = 0 Then
                DataGridView1sale.Rows(i).Cells(19).Value = DataGridView1sale.Rows(i).Cells(3).Value
            End If
            If DataGridView1sale.Rows(i).Cells(19).Value = "0" Then
                DataGridView1sale.Rows(i).Cells(19).Value = DataGridView1sale.Rows(i).Cells(3).Value
            End If

            ' Product name plus cell 21 identifies the line within the entry, so the same product
            ' can appear on several lines.
            cmd = New OleDbCommand("select * from salewholsaleestmatedetail where entryno=? and productname=? and ascno=?", cnt)
            cmd.Parameters.AddWithValue("@entryno", Me.txtentryno.Text)
            cmd.Parameters.AddWithValue("@productname", Convert.ToString(DataGridView1sale.Rows(i).Cells(0).Value))
            cmd.Parameters.AddWithValue("@ascno", DataGridView1sale.Rows(i).Cells(21).Value)
            reader = cmd.ExecuteReader

            If reader.HasRows = True Then
                reader.Close()
                cmd = New OleDbCommand("update salewholsaleestmatedetail set productname=?,batchno=?,mrprate=?,purrate=?,saleqty=?,salefree=?,disper1=?,disamt1=?,amount=?,totaldis=?,onamt=?,gstper=?,gstamt=?,netrate=?,netamt=?,itemnotes=?,invdate=?,accountname=?,seriesname=?,actualrate=?,godownbranch=? where entryno=? and productname=? and ascno=?", cnt)
                cmd.Parameters.AddWithValue("@productname", Convert.ToString(DataGridView1sale.Rows(i).Cells(0).Value))
                cmd.Parameters.AddWithValue("@batchno", Convert.ToString(DataGridView1sale.Rows(i).Cells(1).Value))
                cmd.Parameters.AddWithValue("@mrprate", DataGridView1sale.Rows(i).Cells(2).Value)
                cmd.Parameters.AddWithValue("@purrate", DataGridView1sale.Rows(i).Cells(3).Value)
                cmd.Parameters.AddWithValue("@saleqty", DataGridView1sale.Rows(i).Cells(4).Value)
                cmd.Parameters.AddWithValue("@salefree", DataGridView1sale.Rows(i).Cells(14).Value)
                cmd.Parameters.AddWithValue("@disper1", DataGridView1sale.Rows(i).Cells(5).Value)
                cmd.Parameters.AddWithValue("@disamt1", DataGridView1sale.Rows(i).Cells(6).Value)
                cmd.Parameters.AddWithValue("@amount", DataGridView1sale.Rows(i).Cells(18).Value)
                cmd.Parameters.AddWithValue("@totaldis", DataGridView1sale.Rows(i).Cells(9).Value)
                cmd.Parameters.AddWithValue("@onamt", DataGridView1sale.Rows(i).Cells(10).Value)
                cmd.Parameters.AddWithValue("@gstper", DataGridView1sale.Rows(i).Cells(7).Value)
                cmd.Parameters.AddWithValue("@gstamt", DataGridView1sale.Rows(i).Cells(11).Value)
                ' The net rate is the line's net amount divided by its quantity. For example, 250
                ' over 5 gives 50. A zero quantity yields Infinity, or NaN when the amount is also
                ' zero.
                cmd.Parameters.AddWithValue("@netrate", Val(DataGridView1sale.Rows(i).Cells(12).Value) / Val(DataGridView1sale.Rows(i).Cells(4).Value))
                cmd.Parameters.AddWithValue("@netamt", DataGridView1sale.Rows(i).Cells(12).Value)
                cmd.Parameters.AddWithValue("@itemnotes", Convert.ToString(DataGridView1sale.Rows(i).Cells(13).Value))
                cmd.Parameters.AddWithValue("@invdate", Me.DateTimePicker3entry.Text)
                cmd.Parameters.AddWithValue("@accountname", Me.txtname.Text)
                cmd.Parameters.AddWithValue("@seriesname", Convert.ToString(DataGridView1sale.Rows(i).Cells(17).Value))
                cmd.Parameters.AddWithValue("@actualrate", DataGridView1sale.Rows(i).Cells(19).Value)
                cmd.Parameters.AddWithValue("@godownbranch", Convert.ToString(DataGridView1sale.Rows(i).Cells(20).Value))
                cmd.Parameters.AddWithValue("@wentryno", Me.txtentryno.Text)
                cmd.Parameters.AddWithValue("@wproductname", Convert.ToString(DataGridView1sale.Rows(i).Cells(0).Value))
                cmd.Parameters.AddWithValue("@wascno", DataGridView1sale.Rows(i).Cells(21).Value)
                cmd.ExecuteNonQuery()
            Else
                reader.Close()
                ' Values are positional across all table columns. The literal 0s, 1 and '0' fill
                ' columns this form does not supply, so any change to the table's columns must be
                ' matched here.
                cmd = New OleDbCommand("insert into salewholsaleestmatedetail values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,0,0,0,0,?,?,?,?,1,?,0,0,'0',?,?,?,0,?)", cnt)
                ' The serial number is the row's 1-based position in the grid. For example, grid
                ' row 0 gets 1.
                cmd.Parameters.AddWithValue("@sno", i + 1)
                cmd.Parameters.AddWithValue("@productname", Convert.ToString(DataGridView1sale.Rows(i).Cells(0).Value))
                cmd.Parameters.AddWithValue("@batchno", Convert.ToString(DataGridView1sale.Rows(i).Cells(1).Value))
                cmd.Parameters.AddWithValue("@mrprate", DataGridView1sale.Rows(i).Cells(2).Value)
                cmd.Parameters.AddWithValue("@purrate", DataGridView1sale.Rows(i).Cells(3).Value)
                cmd.Parameters.AddWithValue("@saleqty", DataGridView1sale.Rows(i).Cells(4).Value)
                cmd.Parameters.AddWithValue("@salefree", DataGridView1sale.Rows(i).Cells(14).Value)
                cmd.Parameters.AddWithValue("@disper1", DataGridView1sale.Rows(i).Cells(5).Value)
                cmd.Parameters.AddWithValue("@disamt1", DataGridView1sale.Rows(i).Cells(6).Value)
                cmd.Parameters.AddWithValue("@amount", DataGridView1sale.Rows(i).Cells(18).Value)
                cmd.Parameters.AddWithValue("@totaldis", DataGridView1sale.Rows(i).Cells(9).Value)
                cmd.Parameters.AddWithValue("@onamt", DataGridView1sale.Rows(i).Cells(10).Value)
                cmd.Parameters.AddWithValue("@gstper", DataGridView1sale.Rows(i).Cells(7).Value)
                cmd.Parameters.AddWithValue("@gstamt", DataGridView1sale.Rows(i).Cells(11).Value)
                cmd.Parameters.AddWithValue("@invdate", Me.DateTimePicker3entry.Text)
                cmd.Parameters.AddWithValue("@netrate", Val(DataGridView1sale.Rows(i).Cells(12).Value) / Val(DataGridView1sale.Rows(i).Cells(4).Value))
                cmd.Parameters.AddWithValue("@netamt", DataGridView1sale.Rows(i).Cells(12).Value)
                cmd.Parameters.AddWithValue("@entryno", Me.txtentryno.Text)
                cmd.Parameters.AddWithValue("@entrydate", Me.DateTimePicker3entry.Text)
                cmd.Parameters.AddWithValue("@accountname", Me.txtname.Text)
                cmd.Parameters.AddWithValue("@seriesname", Convert.ToString(DataGridView1sale.Rows(i).Cells(17).Value))
                cmd.Parameters.AddWithValue("@qty", DataGridView1sale.Rows(i).Cells(4).Value)
                cmd.Parameters.AddWithValue("@actualrate", DataGridView1sale.Rows(i).Cells(19).Value)
                cmd.Parameters.AddWithValue("@itemnotes", Convert.ToString(DataGridView1sale.Rows(i).Cells(13).Value))
                cmd.Parameters.AddWithValue("@free", DataGridView1sale.Rows(i).Cells(14).Value)
                cmd.Parameters.AddWithValue("@godownbranch", Convert.ToString(DataGridView1sale.Rows(i).Cells(20).Value))
                cmd.ExecuteNonQuery()

            End If
            reader.Close()
        Next
    End Sub
End Class
