' Saves edits to an existing quotation back to an OleDb database. The Button2 handler settles
' totals, fills the payment boxes from the bill type and checks the current user's userlock row.
' Only when that row's saledelmed value is 0 and the user confirms does it call salebillupdateset,
' then offer printing, log the action in userwork and close the form. salebillupdateset rewrites
' the quatationentry header, then updates or inserts one quatationdetails line per grid row, keyed
' by entry number and product name. Both methods share one connection, command and reader, which
' is why each reader is closed before the next command is built.
Imports System.Data.OleDb
Partial Public Class quotationentry
    Inherits System.Windows.Forms.Form

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Label12.Hide()
        ' Totals are recomputed first, so a cash bill takes the net amount of the current grid.
        middlecalsettle()
        ckhroundedoff.Checked = True
        ' Bill-type matching only accepts the listed spellings: CASH or Cash, and Credit or
        ' CREDIT, but OTHER only in capitals. A type such as cash matches none of the branches and
        ' leaves the payment boxes as they were.
        If cmbbilltype.Text = "CASH" Or cmbbilltype.Text = "Cash" Then
            txtcash.Text = txtnetamt.Text
        End If
        If (cmbbilltype.Text = "Credit" Or cmbbilltype.Text = "CREDIT") Then
            ' A credit bill records no payment: cash and online both become 0, so the saved
            ' receiveamt is 0.
            txtcash.Text = 0
            txtonline.Text = 0
        End If
        If (cmbbilltype.Text = "OTHER") Then
            ' OTHER only unlocks both boxes for a manual split; whatever is typed there is saved
            ' as is.
            txtcash.Enabled = True
            txtonline.Enabled = True
        End If
        Try
            ' The user named on the accountwork form must have a userlock row; without one the
            ' handler stops before anything is written.
            cmd = New OleDbCommand("select * from userlock where username=?", cnt)
            cmd.Parameters.AddWithValue("@username", accountwork.txtusername.Text)
            reader = cmd.ExecuteReader
            If reader.HasRows = True Then

            Else
                MsgBox("<-- Please Created User In User Control -->")
                Exit Sub
            End If
            reader.Close()
            cmd = New OleDbCommand("select saledelmed from userlock where username=?", cnt)
            cmd.Parameters.AddWithValue("@username", accountwork.txtusername.Text)
            reader = cmd.ExecuteReader
            ' The user's one userlock row is read once and closed before the save:
            ' salebillupdateset reuses the reader, so a loop would read it again closed.
            If reader.Read Then
                ' A saledelmed value of 0 allows the update; any other value shows the lock
                ' message and stops.
                If reader.Item(0) = 0 Then
                    If MsgBox("DO YOU WANT TO UPDATE", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                        ' Closed before any further command runs, because salebillupdateset
                        ' reassigns the shared cmd and reader.
                        reader.Close()
                        If casebox = 1 Then
                            casesprint()
                        End If
                        salebillupdateset()
                        ' The row count shown here is also the number of grid rows
                        ' salebillupdateset just wrote.
                        lblnoofitem.Text = DataGridView1sale.Rows.Count
                    Else
                        Exit Sub
                    End If
                    ' The print prompt and the log insert below run only once the update is
                    ' confirmed.
                    If MsgBox("SAVE SUCCESS [ DO YOU WANT TO PRINT ]... ", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                        winprint()
                    End If
                    ' Logs the update in userwork. The entry number fills both the entry and bill
                    ' columns, and the values bind by position after the two fixed literals.
                    cmd = New OleDbCommand("insert into userwork values('QUATATION','UPDATE',?,?,?,?,?,?,?,? )", cnt)
                    cmd.Parameters.AddWithValue("@entryno", txtentryno.Text)
                    cmd.Parameters.AddWithValue("@entrydate", DateTimePicker3entry.Text)
                    cmd.Parameters.AddWithValue("@billno", txtentryno.Text)
                    cmd.Parameters.AddWithValue("@accountname", txtname.Text)
                    cmd.Parameters.AddWithValue("@netamt", Val(txtnetamt.Text))
                    cmd.Parameters.AddWithValue("@username", accountwork.lblusername.Text)
                    cmd.Parameters.AddWithValue("@worktime", accountwork.lbltime.Text)
                    cmd.Parameters.AddWithValue("@workdate", accountwork.DATETIMEPIKER1today.Value.ToShortDateString)
                    cmd.ExecuteNonQuery()
                Else
                    MsgBox("< Sorry Bill Update Lock,Please Open Admin -->")
                    Exit Sub
                End If
            End If
            reader.Close()
            ' The form closes only after a completed save; a cancel, the lock message or a caught
            ' error all leave it open.
            Me.Close()
        Catch ex As Exception
            ' Errors are shown and swallowed, so the form stays open.
            MsgBox(ex.Message)
        End Try
    End Sub
    Sub salebillupdateset()
        ' OleDb binds ? placeholders by position, not by name, so the order of the AddWithValue
        ' calls below must match the placeholders; the final @whereentryno value fills the where
        ' clause.
        cmd = New OleDbCommand("update quatationentry set entryno=?,invno=?,invseries=?,invdate=?,invtime=?,accountname=?,address1=?,address2=?,mobileno=?,drname='" & 0 & "',totalamt=?" & _
                           ",totaldis=?,totaltax=?,adjamt=?,roundedamt=?,netamt=?" & _
                           ",receiveamt=?,otherreceiveamt=?,otherrectype=?" & _
                           ",invmode=?,cashreceiveamt=?,gstinself=? where entryno=?", cnt)
        cmd.Parameters.AddWithValue("@entryno", Val(txtentryno.Text))
        cmd.Parameters.AddWithValue("@invno", Val(txtinvno.Text))
        cmd.Parameters.AddWithValue("@invseries", txtseries.Text)
        cmd.Parameters.AddWithValue("@invdate", DateTimePicker3entry.Text)
        cmd.Parameters.AddWithValue("@invtime", txttime.Text)
        cmd.Parameters.AddWithValue("@accountname", txtname.Text)
        cmd.Parameters.AddWithValue("@address1", txtaddress1.Text)
        cmd.Parameters.AddWithValue("@address2", txtaddress2.Text)
        cmd.Parameters.AddWithValue("@mobileno", txtmobileno.Text)
        cmd.Parameters.AddWithValue("@totalamt", Val(txtamountfooter.Text))
        cmd.Parameters.AddWithValue("@totaldis", Val(txtdisfooter.Text))
        cmd.Parameters.AddWithValue("@totaltax", Val(txttaxamtfooter.Text))
        cmd.Parameters.AddWithValue("@adjamt", Val(txtaddless.Text))
        cmd.Parameters.AddWithValue("@roundedamt", Val(txtrounded.Text))
        cmd.Parameters.AddWithValue("@netamt", Val(txtnetamt.Text))
        ' receiveamt is cash plus online; cash 300 with online 200 stores 500, while
        ' cashreceiveamt keeps 300 and otherreceiveamt keeps 200. Val turns a blank box into 0.
        cmd.Parameters.AddWithValue("@receiveamt", Val(txtcash.Text) + Val(txtonline.Text))
        cmd.Parameters.AddWithValue("@otherreceiveamt", Val(txtonline.Text))
        cmd.Parameters.AddWithValue("@otherrectype", cmbonlinetype.Text)
        cmd.Parameters.AddWithValue("@invmode", cmbbilltype.Text)
        cmd.Parameters.AddWithValue("@cashreceiveamt", Val(txtcash.Text))
        cmd.Parameters.AddWithValue("@gstinself", txtgstno.Text)
        cmd.Parameters.AddWithValue("@whereentryno", Val(txtentryno.Text))
        cmd.ExecuteNonQuery()
        Dim i As Integer
        ' Grid columns used: 0 product, 1 batch, 2 MRP, 3 purchase rate, 4 quantity, 5 discount
        ' percent, 6 discount amount, 7 GST percent, 8 amount, 9 total discount, 10 onamt, 11 GST
        ' amount, 12 net amount, 13 notes, 14 free quantity, 17 series.
        For i = 0 To DataGridView1sale.Rows.Count - 1
            ' Lines are matched by entry number and product name. If two grid rows share a
            ' product, the later one ends up on the same stored row: a new product is inserted by
            ' the first and then updated by the second. Stored lines whose product no longer
            ' appears in the grid are not touched.
            cmd = New OleDbCommand("select * from quatationdetails where entryno=? and productname=?", cnt)
            cmd.Parameters.AddWithValue("@entryno", Val(txtentryno.Text))
            cmd.Parameters.AddWithValue("@productname", Convert.ToString(DataGridView1sale.Rows(i).Cells(0).Value))
            reader = cmd.ExecuteReader
            If reader.HasRows = True Then
                reader.Close()
                cmd = New OleDbCommand("update quatationdetails set productname=?,batchno=?,mrprate=?,purrate=?,saleqty=?,salefree=?" & _
                           ",disper1=?,disamt1=?,amount=?,totaldis=?" & _
                           ",onamt=?,gstper=?,gstamt=?,netrate=?,netamt=?" & _
                           ",itemnotes=?,invdate=?" & _
                           ",accountname=?,seriesname=? where entryno=? and productname=?", cnt)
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
                ' The net rate is the net amount per unit: a net of 250 over a quantity of 5 gives
                ' 50. Val yields Doubles, so a zero or blank quantity gives an infinite or NaN
                ' rate rather than an exception.
                cmd.Parameters.AddWithValue("@netrate", Val(DataGridView1sale.Rows(i).Cells(12).Value) / Val(DataGridView1sale.Rows(i).Cells(4).Value))
                cmd.Parameters.AddWithValue("@netamt", Val(DataGridView1sale.Rows(i).Cells(12).Value))
                cmd.Parameters.AddWithValue("@itemnotes", Convert.ToString(DataGridView1sale.Rows(i).Cells(13).Value))
                cmd.Parameters.AddWithValue("@invdate", DateTimePicker3entry.Text)
                cmd.Parameters.AddWithValue("@accountname", txtname.Text)
                cmd.Parameters.AddWithValue("@seriesname", Convert.ToString(DataGridView1sale.Rows(i).Cells(17).Value))
                cmd.Parameters.AddWithValue("@whereentryno", Val(txtentryno.Text))
                cmd.Parameters.AddWithValue("@whereproductname", Convert.ToString(DataGridView1sale.Rows(i).Cells(0).Value))
                cmd.ExecuteNonQuery()
            Else
                reader.Close()
                ' The insert names no columns, so values land in the table's column order. The
                ' serial i+1 comes first (the third grid row gets 3), then the placeholders mixed
                ' with fixed 0 and 1 literals. That is why invdate comes before netrate here,
                ' unlike in the update.
                cmd = New OleDbCommand("insert into quatationdetails values(" & i + 1 & ",?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?," & 0 & "," & 0 & "," & 0 & "," & 0 & _
                                    ",?,?,?,?," & 1 & ",?," & 0 & "," & 0 & ",'" & 0 & "'," & 0 & ",?,?," & 0 & ")", cnt)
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
                cmd.Parameters.AddWithValue("@invdate", DateTimePicker3entry.Text)
                cmd.Parameters.AddWithValue("@netrate", Val(DataGridView1sale.Rows(i).Cells(12).Value) / Val(DataGridView1sale.Rows(i).Cells(4).Value))
                cmd.Parameters.AddWithValue("@netamt", Val(DataGridView1sale.Rows(i).Cells(12).Value))
                cmd.Parameters.AddWithValue("@entryno", Val(txtentryno.Text))
                cmd.Parameters.AddWithValue("@entrydate", DateTimePicker3entry.Text)
                cmd.Parameters.AddWithValue("@accountname", txtname.Text)
                cmd.Parameters.AddWithValue("@seriesname", Convert.ToString(DataGridView1sale.Rows(i).Cells(17).Value))
                ' balqty starts equal to the sold quantity, and freeqty repeats the free quantity
                ' already stored as salefree.
                cmd.Parameters.AddWithValue("@balqty", Val(DataGridView1sale.Rows(i).Cells(4).Value))
                cmd.Parameters.AddWithValue("@itemnotes", Convert.ToString(DataGridView1sale.Rows(i).Cells(13).Value))
                cmd.Parameters.AddWithValue("@freeqty", Val(DataGridView1sale.Rows(i).Cells(14).Value))
                cmd.ExecuteNonQuery()
            End If
            reader.Close()
        Next
    End Sub
End Class
