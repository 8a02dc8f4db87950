' Saves edits to an existing wholesale point-of-sale bill from this form back to the database
' through the shared OleDb connection cnt. The update button handler rejects cancelled bills,
' unknown account names and users missing from userlock, and goes on only when the user's
' saledelmed value is 0 and the user confirms. It then adds the bill's stored sold and free
' quantities back to stockentry and calls salebillupdateset to rewrite the saleentrywho header and
' update or insert each grid line in salewhosaledetail. After that it runs the stock and party-due
' routines, offers printing in the mode held in printdoswin, logs the action in userwork and
' closes the form. Every query reuses the form-level cmd and reader fields in turn.
Imports System.Data.OleDb
Imports CrystalDecisions.CrystalReports.Engine
Imports System.Drawing.Printing
Imports System.Data.SqlClient
Partial Public Class salewhosalepos
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs in a fixed order: guard checks, bill-type cash handling, the stock restore, the saves,
    ''' printing, then the audit log. Every failed check shows the massagealert form and leaves the
    ''' bill unchanged.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles btnupdate.Click
        ' Val turns the entry box into a number before it is pasted into the SQL. For example,
        ' "12" queries entry 12, and an empty box queries entry 0.
        cmd = New OleDbCommand("select entrytype from saleentrywho where entryno=" & Val(txtentryno.Text) & "", cnt)
        reader = cmd.ExecuteReader
        While reader.Read
            ' Only the exact text "Cancel" blocks the update, and one such row is enough to stop
            ' before anything is written.
            If reader(0) = "Cancel" Then
                AddOwnedForm(massagealert)
                massagealert.Show()
                massagealert.lblalertname.Text = "Sorry Bill Cancel So No Any Action "
                txtname.Select()
                reader.Close()
                Exit Sub
            End If
        End While
        reader.Close()
        Label12.Hide()
        ' The bill-type tests are case-sensitive and accept only the spellings written here. A
        ' credit bill records no cash or online receipt.
        If cmbbilltype.Text = "Credit" Or cmbbilltype.Text = "CREDIT" Then
            txtcash.Text = 0
            txtonline.Text = 0
        End If
        If cmbbilltype.Text = "OTHER" Then
            txtcash.Enabled = True
            txtonline.Enabled = True
        End If
        ' OleDb binds "?" placeholders by position, so the parameter name given is only a label.
        cmd = New OleDbCommand("select * from accountnameentry where accname=?", cnt)
        cmd.Parameters.AddWithValue("@accname", txtname.Text)
        reader = cmd.ExecuteReader
        If reader.HasRows Then
        Else
            AddOwnedForm(massagealert)
            massagealert.Show()
            massagealert.lblalertname.Text = "Please Select Correct Account Name"
            txtname.Select()
            reader.Close()
            Exit Sub
        End If
        reader.Close()
        ' txtcash is filled from txtnetamt for cash bills only after middlecalsettle has run and
        ' the rounding box is checked.
        middlecalsettle()
        ckhroundedoff.Checked = True
        If cmbbilltype.Text = "CASH" Or cmbbilltype.Text = "Cash" Then
            txtcash.Text = txtnetamt.Text
        End If
        ' Exceptions from here on are shown in a message box, and the form then stays open without
        ' logging the action.
        Try
            cmd = New OleDbCommand("select * from userlock where username=?", cnt)
            cmd.Parameters.AddWithValue("@username", accountwork.txtusername.Text)
            reader = cmd.ExecuteReader
            If reader.HasRows Then
            Else
                AddOwnedForm(massagealert)
                massagealert.Show()
                massagealert.lblalertname.Text = "Please Created User In User Control"
                reader.Close()
                Exit Sub
            End If
            reader.Close()

            ' A saledelmed value of 0 allows the update. Any other value shows the lock alert and
            ' exits.
            cmd = New OleDbCommand("select saledelmed from userlock where username=?", cnt)
            cmd.Parameters.AddWithValue("@username", accountwork.txtusername.Text)
            Dim lockreader As OleDbDataReader = cmd.ExecuteReader
            While lockreader.Read
                If lockreader(0) = 0 Then
                    Dim delk As Boolean
                    delk = MsgBox("DO YOU WANT TO UPDATE", MsgBoxStyle.Information + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton1) = MsgBoxResult.Yes
                    If delk = True Then
                        ' When casebox is 1, casesprint runs before any database write.
                        If casebox = 1 Then
                            casesprint()
                        End If
                        ' This restore must run before salebillupdateset, because it reads the
                        ' quantities still stored for this entry. If it ran after, it would add
                        ' back the new quantities instead of the old ones.
                        cmd = New OleDbCommand("select saleqty,salefree,productname,batchno from salewhosaledetail where entryno=?", cnt)
                        cmd.Parameters.AddWithValue("@entryno", Val(txtentryno.Text))
                        reader = cmd.ExecuteReader
                        While reader.Read()

                            ' In VB, + binds tighter than &, so the two quantities are summed
                            ' before being pasted into the SQL. For example, saleqty 5 and
                            ' salefree 1 give "totalstock=totalstock + 6" for that product and
                            ' batch.
                            cmd = New OleDbCommand("update stockentry set totalstock=totalstock + " & Val(reader(0)) + Val(reader(1)) & " where productname=? and batchno=?", cnt)
                            cmd.Parameters.AddWithValue("@productname", Convert.ToString(reader(2)))
                            cmd.Parameters.AddWithValue("@batchno", Convert.ToString(reader(3)))
                            cmd.ExecuteNonQuery()
                        End While
                        reader.Close()


                        ' The header and detail rows are written first, then salestockupdatewho
                        ' and realtimepartydues run against the saved bill.
                        salebillupdateset()

                        salestockupdatewho()

                        realtimepartydues()
                        lblnoofitem.Text = DataGridView1sale.Rows.Count
                    Else
                        lockreader.Close()
                        Exit Sub
                    End If
                    ' Only the exact values WIN, DOS and CUI offer a print prompt. Any other value
                    ' skips printing but still writes the log row.
                    If printdoswin = "WIN" Then
                        Dim prnwin As Boolean
                        prnwin = MsgBox("SAVE SUCCESS [ DO YOU WANT TO PRINT ]... ", MsgBoxStyle.Information + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton1) = MsgBoxResult.Yes
                        If prnwin = True Then
                            winprint()
                        End If
                    End If
                    If printdoswin = "DOS" Then
                        Dim prndos As Boolean
                        prndos = MsgBox("SAVE SUCCESS [ DO YOU WANT TO PRINT ]... ", MsgBoxStyle.Information + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton1) = MsgBoxResult.Yes
                        If prndos = True Then
                            dosprint()
                        End If
                    End If
                    If printdoswin = "CUI" Then
                        Dim prncui As Boolean
                        prncui = MsgBox("SAVE SUCCESS [ DO YOU WANT TO PRINT ]... ", MsgBoxStyle.Information + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton1) = MsgBoxResult.Yes
                        If prncui = True Then
                            cuiprint()
                        End If
                    End If
                    ' The audit row uses the literals POS-SALE and UPDATE, then fills eight
                    ' positional values. The entry number fills both the entry and the reference
                    ' slots.
                    cmd = New OleDbCommand("insert into userwork values('POS-SALE','UPDATE',?,?,?,?,?,?,?,? )", cnt)
                    cmd.Parameters.AddWithValue("@entryno", txtentryno.Text)
                    cmd.Parameters.AddWithValue("@invdate", DateTimePicker3entry.Text)
                    cmd.Parameters.AddWithValue("@refno", txtentryno.Text)
                    cmd.Parameters.AddWithValue("@accountname", txtname.Text)
                    cmd.Parameters.AddWithValue("@netamt", Val(txtnetamt.Text))
                    cmd.Parameters.AddWithValue("@username", accountwork.lblusername.Text)
                    cmd.Parameters.AddWithValue("@worktime", accountwork.lbltime.Text)
                    cmd.Parameters.AddWithValue("@workdate", accountwork.DATETIMEPIKER1today.Text)
                    cmd.ExecuteNonQuery()
                    ' Unchecks the rounding box that was checked earlier in this handler.
                    ckhroundedoff.Checked = False
                Else
                    AddOwnedForm(massagealert)
                    massagealert.Show()
                    massagealert.lblalertname.Text = "Sorry Bill Update Lock,Please Open Admin"
                    lockreader.Close()
                    Exit Sub
                End If
            End While
            lockreader.Close()
            ' The form closes only when the loop ends without an early exit, meaning after a
            ' confirmed update.
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Writes the form's current header values over the saleentrywho row, then saves each grid line
    ''' into salewhosaledetail, updating lines that already exist and inserting the rest.
    ''' </summary>
    Sub salebillupdateset()
        ' Freight, cash discount and receiveamt are pasted in as literals, and every other value
        ' is a positional "?". The 24 AddWithValue calls below must therefore follow the
        ' placeholder order exactly. For receiveamt, cash 300 and online 200 are added first and
        ' give "receiveamt=500".
        cmd = New OleDbCommand("update saleentrywho set entryno=?,invno=?,invseries=?,invdate=?,invtime=?,accountname=?,address1=?,address2=?,mobileno=?,drname=?,invnotes=?,totalamt=?,totaldis=?,totaltax=?,adjamt=?,frieghtamt=" & Val(txtfrieghtamt.Text) & ",cashdisper=" & Val(txtdisperfoot.Text) & ",cashdisamt=" & Val(txtdisperamtfoot.Text) & ",roundedamt=?,netamt=?,receiveamt=" & Val(txtcash.Text) + Val(txtonline.Text) & ",otherreceiveamt=?,otherrectype=?,invmode=?,cashreceiveamt=?,shiptodetails=?,gstinself=? where entryno=?", cnt)
        cmd.Parameters.AddWithValue("@entryno", Val(txtentryno.Text))
        cmd.Parameters.AddWithValue("@invno", Val(txtinvno.Text))
        cmd.Parameters.AddWithValue("@invseries", txtseries.Text)
        cmd.Parameters.AddWithValue("@invdate", DateTimePicker3entry.Text)
        cmd.Parameters.AddWithValue("@invtime", txttime.Text)
        cmd.Parameters.AddWithValue("@accountname", txtname.Text)
        cmd.Parameters.AddWithValue("@address1", txtaddress1.Text)
        cmd.Parameters.AddWithValue("@address2", txtaddress2.Text)
        cmd.Parameters.AddWithValue("@mobileno", txtmobileno.Text)
        cmd.Parameters.AddWithValue("@drname", cmbsalesman.Text)
        cmd.Parameters.AddWithValue("@invnotes", txtnotesbill.Text)
        cmd.Parameters.AddWithValue("@totalamt", Val(txtamountfooter.Text))
        cmd.Parameters.AddWithValue("@totaldis", Val(txtdisfooter.Text))
        cmd.Parameters.AddWithValue("@totaltax", Val(txttaxamtfooter.Text))
        cmd.Parameters.AddWithValue("@adjamt", Val(txtaddless.Text))
        cmd.Parameters.AddWithValue("@roundedamt", Val(txtrounded.Text))
        cmd.Parameters.AddWithValue("@netamt", Val(txtnetamt.Text))
        cmd.Parameters.AddWithValue("@otherreceiveamt", Val(txtonline.Text))
        cmd.Parameters.AddWithValue("@otherrectype", cmbonlinetype.Text)
        cmd.Parameters.AddWithValue("@invmode", cmbbilltype.Text)
        cmd.Parameters.AddWithValue("@cashreceiveamt", Val(txtcash.Text))
        cmd.Parameters.AddWithValue("@shiptodetails", RichTextBox2shipto.Text)
        cmd.Parameters.AddWithValue("@gstinself", txtgstno.Text)
        ' This last parameter fills the WHERE placeholder, so the header row is matched on the
        ' same entry number it is written with.
        cmd.Parameters.AddWithValue("@whereentryno", Val(txtentryno.Text))
        cmd.ExecuteNonQuery()

        ' Row index i also supplies the first inserted value as i + 1, so a new line's stored
        ' position is counted from 1 in grid order.
        For i As Integer = 0 To DataGridView1sale.Rows.Count - 1 Step +1
            ' A line whose cell 20 holds "0" takes cell 3 (the value saved as purrate) as its
            ' actualrate before it is saved.
            If DataGridView1sale.Rows(i).Cells(20).Value = "0" Then
                DataGridView1sale.Rows(i).Cells(20).Value = DataGridView1sale.Rows(i).Cells(3).Value
            End If
            ' A line counts as existing only when entry number, product name and ascno (cell 21)
            ' all match a stored row.
            cmd = New OleDbCommand("select * from salewhosaledetail where entryno=? and productname=? and ascno=?", cnt)
            cmd.Parameters.AddWithValue("@entryno", Val(txtentryno.Text))
            cmd.Parameters.AddWithValue("@productname", Convert.ToString(DataGridView1sale.Rows(i).Cells(0).Value))
            cmd.Parameters.AddWithValue("@ascno", Val(DataGridView1sale.Rows(i).Cells(21).Value))
            reader = cmd.ExecuteReader
            If reader.HasRows Then
                reader.Close()
                ' netrate is net amount divided by quantity. For example, cell 12 = 550 and cell 4
                ' = 5 give 110. IIf evaluates both branches, but Val returns Double, so dividing
                ' by a quantity of 0 yields Infinity or NaN rather than an exception, and IIf then
                ' picks 0.
                cmd = New OleDbCommand("update salewhosaledetail set productname=?,batchno=?,mrprate=?,purrate=?,saleqty=?,salefree=?,disper1=?,disamt1=?,amount=?,totaldis=?,onamt=?,gstper=?,gstamt=?,netrate=" & IIf(Val(DataGridView1sale.Rows(i).Cells(4).Value) = 0, Val(0), Val(DataGridView1sale.Rows(i).Cells(12).Value) / Val(DataGridView1sale.Rows(i).Cells(4).Value)) & ",netamt=?,itemnotes=?,invdate=?,accountname=?,seriesname=?,godownbranch=?,actualrate=? where entryno=? and productname=? and ascno=?", cnt)
                cmd.Parameters.AddWithValue("@productname", Convert.ToString(DataGridView1sale.Rows(i).Cells(0).Value))
                cmd.Parameters.AddWithValue("@batchno", Convert.ToString(DataGridView1sale.Rows(i).Cells(1).Value))
                cmd.Parameters.AddWithValue("@mrprate", Val(DataGridView1sale.Rows(i).Cells(2).Value))
                cmd.Parameters.AddWithValue("@purrate", Val(DataGridView1sale.Rows(i).Cells(3).Value))
                cmd.Parameters.AddWithValue("@saleqty", Val(DataGridView1sale.Rows(i).Cells(4).Value))
                cmd.Parameters.AddWithValue("@salefree", Val(DataGridView1sale.Rows(i).Cells(14).Value))
                cmd.Parameters.AddWithValue("@disper1", Val(DataGridView1sale.Rows(i).Cells(5).Value))
                cmd.Parameters.AddWithValue("@disamt1", Val(DataGridView1sale.Rows(i).Cells(6).Value))
                cmd.Parameters.AddWithValue("@amount", Val(DataGridView1sale.Rows(i).Cells(8).Value))
                cmd.Parameters.AddWithValue("@totaldis", Val(DataGridView1sale.Rows(i).Cells(9).Value))
                cmd.Parameters.AddWithValue("@onamt", Val(DataGridView1sale.Rows(i).Cells(10).Value))
                cmd.Parameters.AddWithValue("@gstper", Val(DataGridView1sale.Rows(i).Cells(7).Value))
                cmd.Parameters.AddWithValue("@gstamt", Val(DataGridView1sale.Rows(i).Cells(11).Value))
                cmd.Parameters.AddWithValue("@netamt", Val(DataGridView1sale.Rows(i).Cells(12).Value))
                cmd.Parameters.AddWithValue("@itemnotes", Convert.ToString(DataGridView1sale.Rows(i).Cells(13).Value))
                cmd.Parameters.AddWithValue("@invdate", DateTimePicker3entry.Text)
                cmd.Parameters.AddWithValue("@accountname", txtname.Text)
                cmd.Parameters.AddWithValue("@seriesname", Convert.ToString(DataGridView1sale.Rows(i).Cells(17).Value))
                cmd.Parameters.AddWithValue("@godownbranch", Convert.ToString(DataGridView1sale.Rows(i).Cells(19).Value))
                cmd.Parameters.AddWithValue("@actualrate", Val(DataGridView1sale.Rows(i).Cells(20).Value))
                cmd.Parameters.AddWithValue("@entryno", Val(txtentryno.Text))
                ' The WHERE product name is the same grid value written in the SET. A line whose
                ' product was changed in the grid therefore fails the lookup above and is inserted
                ' instead.
                cmd.Parameters.AddWithValue("@oldproductname", Convert.ToString(DataGridView1sale.Rows(i).Cells(0).Value))
                cmd.Parameters.AddWithValue("@ascno", Val(DataGridView1sale.Rows(i).Cells(21).Value))
                cmd.ExecuteNonQuery()
            Else
                reader.Close()
                ' The VALUES list fills the table's columns by position. Literals (i + 1, the
                ' netrate, the fixed 0s, 1 and '0') sit between the 24 placeholders, so the
                ' parameters below must stay in this exact sequence.
                cmd = New OleDbCommand("insert into salewhosaledetail values(" & i + 1 & ",?,?,?" _
                                      & ",?,?,?,?,?,?,?,?" _
                                       & ",?,?,?," & IIf(Val(DataGridView1sale.Rows(i).Cells(4).Value) = 0, Val(0), Val(DataGridView1sale.Rows(i).Cells(12).Value) / Val(DataGridView1sale.Rows(i).Cells(4).Value)) & ",?," & 0 & "," & 0 & "," & 0 & "," & 0 & ",?" & _
                               ",?,?,?," & 1 & ",?," & 0 & "," & 0 & ",'" & 0 & "',?,?,?," & 0 & ",?)", cnt)
                cmd.Parameters.AddWithValue("@productname", Convert.ToString(DataGridView1sale.Rows(i).Cells(0).Value))
                cmd.Parameters.AddWithValue("@batchno", Convert.ToString(DataGridView1sale.Rows(i).Cells(1).Value))
                cmd.Parameters.AddWithValue("@mrprate", Val(DataGridView1sale.Rows(i).Cells(2).Value))
                cmd.Parameters.AddWithValue("@purrate", Val(DataGridView1sale.Rows(i).Cells(3).Value))
                cmd.Parameters.AddWithValue("@saleqty", Val(DataGridView1sale.Rows(i).Cells(4).Value))
                cmd.Parameters.AddWithValue("@salefree", Val(DataGridView1sale.Rows(i).Cells(14).Value))
                cmd.Parameters.AddWithValue("@disper1", Val(DataGridView1sale.Rows(i).Cells(5).Value))
                cmd.Parameters.AddWithValue("@disamt1", Val(DataGridView1sale.Rows(i).Cells(6).Value))
                cmd.Parameters.AddWithValue("@amount", Val(DataGridView1sale.Rows(i).Cells(8).Value))
                cmd.Parameters.AddWithValue("@totaldis", Val(DataGridView1sale.Rows(i).Cells(9).Value))
                cmd.Parameters.AddWithValue("@onamt", Val(DataGridView1sale.Rows(i).Cells(10).Value))
                cmd.Parameters.AddWithValue("@gstper", Val(DataGridView1sale.Rows(i).Cells(7).Value))
                cmd.Parameters.AddWithValue("@gstamt", Val(DataGridView1sale.Rows(i).Cells(11).Value))
                cmd.Parameters.AddWithValue("@entrydate", DateTimePicker3entry.Text)
                cmd.Parameters.AddWithValue("@netamt", Val(DataGridView1sale.Rows(i).Cells(12).Value))
                cmd.Parameters.AddWithValue("@entryno", Val(txtentryno.Text))
                cmd.Parameters.AddWithValue("@invdate", DateTimePicker3entry.Text)
                cmd.Parameters.AddWithValue("@accountname", txtname.Text)
                cmd.Parameters.AddWithValue("@seriesname", Convert.ToString(DataGridView1sale.Rows(i).Cells(17).Value))
                cmd.Parameters.AddWithValue("@qty", Val(DataGridView1sale.Rows(i).Cells(4).Value))
                cmd.Parameters.AddWithValue("@actualrate", Val(DataGridView1sale.Rows(i).Cells(20).Value))
                cmd.Parameters.AddWithValue("@itemnotes", Convert.ToString(DataGridView1sale.Rows(i).Cells(13).Value))
                cmd.Parameters.AddWithValue("@free", Val(DataGridView1sale.Rows(i).Cells(14).Value))
                cmd.Parameters.AddWithValue("@godownbranch", Convert.ToString(DataGridView1sale.Rows(i).Cells(19).Value))
                cmd.ExecuteNonQuery()
                ' A stock-list row tagged SALE-POS is added only for newly inserted lines, never
                ' for updated ones. The entry number is passed here as text rather than through
                ' Val.
                cmd = New OleDbCommand("insert into productlistforstock values(?,?,?,'SALE-POS','" & 1 & "',?,?)", cnt)
                cmd.Parameters.AddWithValue("@invdate", DateTimePicker3entry.Text)
                cmd.Parameters.AddWithValue("@productname", Convert.ToString(DataGridView1sale.Rows(i).Cells(0).Value))
                cmd.Parameters.AddWithValue("@batchno", Convert.ToString(DataGridView1sale.Rows(i).Cells(1).Value))
                cmd.Parameters.AddWithValue("@seriesname", Convert.ToString(DataGridView1sale.Rows(i).Cells(17).Value))
                cmd.Parameters.AddWithValue("@entryno", txtentryno.Text)
                cmd.ExecuteNonQuery()
            End If
            reader.Close()

        Next
    End Sub


    ''' <summary>
    ''' Used when printdoswin is "CUI". It sends PrintDocument1 straight to its printer with no
    ''' dialog.
    ''' </summary>
    Sub cuiprint()
        PrintDocument1.Print()
    End Sub
End Class
