' Updates an existing wholesale point-of-sale bill and then closes the form. Button2_Click first
' adjusts the cash and online fields for the bill type and recalculates the totals. It then checks
' that the user has a userlock row whose saledelmed flag is 0 and asks for confirmation. On
' confirmation it adds the quantities of the saved detail rows back to stock, rewrites the header
' and lines through salebillupdateset, offers a print, and logs the update in userwork. Every
' query shares connection.cmd, connection.reader and connection.cnt, so each reader is closed
' before the next command runs on that connection.
Imports System.Data.OleDb
Partial Public Class salewhosaleposjms
    Inherits System.Windows.Forms.Form

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Label12.Hide()

        ' A credit bill takes no payment at the counter, so both payment fields are zeroed before
        ' the totals are recalculated. Only the exact spellings "Credit" and "CREDIT" match.
        If cmbbilltype.Text = "Credit" Or cmbbilltype.Text = "CREDIT" Then
            txtcash.Text = 0
            txtonline.Text = 0
        End If
        ' An "OTHER" bill type unlocks both payment fields so the amount can be split between cash
        ' and online.
        If cmbbilltype.Text = "OTHER" Then
            txtcash.Enabled = True
            txtonline.Enabled = True
        End If
        Call middlecalsettle()
        ckhroundedoff.Checked = True
        ' This runs after middlecalsettle, so a cash bill is marked as paid in full with the
        ' recalculated net amount, not the amount shown before the recalculation.
        If cmbbilltype.Text = "CASH" Or cmbbilltype.Text = "Cash" Then
            txtcash.Text = txtnetamt.Text

        End If

        Try
            ' If the logged-in user has no userlock row, the method stops here, before any stock
            ' or bill row is touched.
            connection.cmd = New OleDbCommand("select * from userlock where username=?", connection.cnt)
            connection.cmd.Parameters.AddWithValue("@username", accountwork.txtusername.Text)
            connection.reader = connection.cmd.ExecuteReader
            If connection.reader.HasRows Then

            Else
                MsgBox("<-- Please Created User In User Control -->")
                connection.reader.Close()
                Exit Sub
            End If
            connection.reader.Close()
            ' saledelmed is the per-user switch for editing bills: 0 allows the update and any
            ' other value shows the lock message.
            connection.cmd = New OleDbCommand("select saledelmed from userlock where username=?", connection.cnt)
            connection.cmd.Parameters.AddWithValue("@username", accountwork.txtusername.Text)

            Dim lockreader As OleDbDataReader = connection.cmd.ExecuteReader
            ' lockreader and connection.reader point to the same reader. Closing either one ends
            ' the loop's source.
            connection.reader = lockreader
            While lockreader.Read()

                ' The update is allowed only when the flag is 0. Answering No at the confirmation
                ' closes the reader and leaves the bill, the stock and the log unchanged.
                If lockreader(0) = 0 Then
                    If MsgBox("DO YOU WANT TO UPDATE", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then

                        If casebox = 1 Then
                            casesprint()
                        End If

                        ' The saved lines are read back before salebillupdateset overwrites them.
                        ' For example, a saved row with saleqty 10 and salefree 2 adds 12 to
                        ' totalstock for that product and batch. Running this after the rewrite
                        ' would return the new quantities instead of the old ones.
                        connection.cmd = New OleDbCommand("select saleqty,salefree,productname,batchno from salewhosaledetail where entryno=?", connection.cnt)
                        connection.cmd.Parameters.AddWithValue("@entryno", txtentryno.Text)
                        connection.reader = connection.cmd.ExecuteReader

                        While connection.reader.Read
                            connection.cmd = New OleDbCommand("update stockentry set totalstock=totalstock + ? where productname=? and batchno=?", connection.cnt)
                            connection.cmd.Parameters.AddWithValue("@qty", Val(connection.reader(0)) + Val(connection.reader(1)))
                            connection.cmd.Parameters.AddWithValue("@productname", Convert.ToString(connection.reader(2)))
                            connection.cmd.Parameters.AddWithValue("@batchno", Convert.ToString(connection.reader(3)))
                            connection.cmd.ExecuteNonQuery()
                        End While
                        connection.reader.Close()
                        ' The order matters: the stock has been given back, then the header and
                        ' lines are rewritten, then the stock and party-dues routines run on the
                        ' rewritten bill.
                        salebillupdateset()
                        salestockupdatewho()
                        realtimepartydues()
                        lblnoofitem.Text = DataGridView1sale.Rows.Count
                    Else
                        lockreader.Close()
                        Exit Sub
                    End If
                    ' The print prompts and the userwork log below run only once the update is
                    ' confirmed at the prompt above.
                    If printdoswin = "WIN" Then
                        ' The print route follows printdoswin, and the comparison is
                        ' case-sensitive. Whichever print is chosen, the userwork log below is
                        ' still written.
                        If MsgBox("SAVE SUCCESS [ DO YOU WANT TO PRINT ]... ", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then winprint()
                    End If

                    If printdoswin = "DOS" Then
                        If MsgBox("SAVE SUCCESS [ DO YOU WANT TO PRINT ]... ", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then dosprint()
                    End If
                    If printdoswin = "CUI" Then
                        If MsgBox("SAVE SUCCESS [ DO YOU WANT TO PRINT ]... ", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                            cuiprint()
                        End If
                    End If
                    ' The values are positional: two literal columns come first, then eight
                    ' parameters in table column order. The entry number fills both the entry and
                    ' bill-number slots.
                    connection.cmd = New OleDbCommand("insert into userwork values('POS-SALE','UPDATE',?,?,?,?,?,?,?,?)", connection.cnt)
                    With connection.cmd.Parameters
                        .AddWithValue("@entryno", txtentryno.Text)
                        .AddWithValue("@invdate", DateTimePicker3entry.Text)
                        .AddWithValue("@billno", txtentryno.Text)
                        .AddWithValue("@accountname", txtname.Text)
                        .AddWithValue("@netamt", txtnetamt.Text)
                        .AddWithValue("@username", accountwork.lblusername.Text)
                        .AddWithValue("@worktime", accountwork.lbltime.Text)
                        .AddWithValue("@workdate", accountwork.DATETIMEPIKER1today.Text)
                    End With
                    connection.cmd.ExecuteNonQuery()
                    ckhroundedoff.Checked = False
                Else
                    MsgBox("< Sorry Bill Update Lock,Please Open Admin -->")
                    lockreader.Close()
                    Exit Sub
                End If
            End While
            ' The form closes only if the loop ends normally. The lock and decline branches exit
            ' earlier and leave it open.
            lockreader.Close()
            ' The form closes once the loop ends after a confirmed update.
            Me.Close()
        Catch ex As Exception
            ' Any exception is shown as a message. No transaction is used, so statements that
            ' already ran before the failure stay in the database.
            MsgBox(ex.Message)
        End Try

    End Sub


    ''' <summary>
    ''' Rewrites the bill header, keyed by entryno, from the form fields. It then saves each grid
    ''' row, updating a detail row that matches on entry, product and ascno, or inserting a new one.
    ''' </summary>
    Public Sub salebillupdateset()

        connection.cmd = New OleDbCommand("update saleentrywho set entryno=?,invno=?,invseries=?,invdate=?,invtime=?,accountname=?,address1=?,address2=?,mobileno=?,drname=?,totalamt=?,totaldis=?,totaltax=?,adjamt=?,roundedamt=?,netamt=?,receiveamt=?,otherreceiveamt=?,otherrectype=?,invmode=?,cashreceiveamt=?,shiptodetails=?,gstinself=? where entryno=?", connection.cnt)
        With connection.cmd.Parameters
            .AddWithValue("@entryno", txtentryno.Text)
            .AddWithValue("@invno", txtinvno.Text)
            .AddWithValue("@invseries", txtseries.Text)
            .AddWithValue("@invdate", DateTimePicker3entry.Text)
            .AddWithValue("@invtime", txttime.Text)
            .AddWithValue("@accountname", txtname.Text)
            .AddWithValue("@address1", txtaddress1.Text)
            .AddWithValue("@address2", txtaddress2.Text)
            .AddWithValue("@mobileno", txtmobileno.Text)
            .AddWithValue("@drname", cmbsalesman.Text)
            .AddWithValue("@totalamt", txtamountfooter.Text)
            .AddWithValue("@totaldis", txtdisfooter.Text)
            .AddWithValue("@totaltax", txttaxamtfooter.Text)
            .AddWithValue("@adjamt", txtaddless.Text)
            .AddWithValue("@roundedamt", txtrounded.Text)
            .AddWithValue("@netamt", txtnetamt.Text)
            ' The received amount is the sum of the two payment fields. For example, cash "500"
            ' and online "200" give 700. Val reads non-numeric text as 0.
            .AddWithValue("@receiveamt", Val(txtcash.Text) + Val(txtonline.Text))
            .AddWithValue("@otherreceiveamt", txtonline.Text)
            .AddWithValue("@otherrectype", cmbonlinetype.Text)
            .AddWithValue("@invmode", cmbbilltype.Text)
            .AddWithValue("@cashreceiveamt", txtcash.Text)
            .AddWithValue("@shiptodetails", RichTextBox2shipto.Text)
            .AddWithValue("@gstinself", txtgstno.Text)
            .AddWithValue("@whereentryno", txtentryno.Text)
        End With
        connection.cmd.ExecuteNonQuery()
        Dim i As Integer
        For i = 0 To DataGridView1sale.Rows.Count - 1
            ' A grid row whose actual-rate cell holds "0" takes the purchase rate from cell 3. For
            ' example, a purchase rate of 45 then becomes the actual rate saved for that row.
            If DataGridView1sale.Rows(i).Cells(20).Value = "0" Then
                DataGridView1sale.Rows(i).Cells(20).Value = DataGridView1sale.Rows(i).Cells(3).Value
            End If
            ' Cell 21 carries the line's ascno. Rows loaded from the saved bill match here, and
            ' rows without a match fall through to the insert.
            connection.cmd = New OleDbCommand("select * from salewhosaledetail where entryno=? and productname=? and ascno=?", connection.cnt)
            With connection.cmd.Parameters
                .AddWithValue("@entryno", txtentryno.Text)
                .AddWithValue("@productname", Convert.ToString(DataGridView1sale.Rows(i).Cells(0).Value))
                .AddWithValue("@ascno", DataGridView1sale.Rows(i).Cells(21).Value)
            End With
            connection.reader = connection.cmd.ExecuteReader
            If connection.reader.HasRows Then
                ' The reader is closed before the update because the command and reader are shared
                ' on one connection.
                connection.reader.Close()
                connection.cmd = New OleDbCommand("update salewhosaledetail set productname=?,batchno=?,mrprate=?,purrate=?,saleqty=?,salefree=?,disper1=?,disamt1=?,amount=?,totaldis=?,onamt=?,gstper=?,gstamt=?,netrate=?,netamt=?,itemnotes=?,invdate=?,accountname=?,seriesname=?,godownbranch=?,actualrate=? where entryno=? and productname=? and ascno=?", connection.cnt)
                With connection.cmd.Parameters
                    .AddWithValue("@productname", Convert.ToString(DataGridView1sale.Rows(i).Cells(0).Value))
                    .AddWithValue("@batchno", Convert.ToString(DataGridView1sale.Rows(i).Cells(1).Value))
                    .AddWithValue("@mrprate", DataGridView1sale.Rows(i).Cells(2).Value)
                    .AddWithValue("@purrate", DataGridView1sale.Rows(i).Cells(3).Value)
                    .AddWithValue("@saleqty", DataGridView1sale.Rows(i).Cells(4).Value)
                    .AddWithValue("@salefree", DataGridView1sale.Rows(i).Cells(14).Value)
                    .AddWithValue("@disper1", DataGridView1sale.Rows(i).Cells(5).Value)
                    .AddWithValue("@disamt1", DataGridView1sale.Rows(i).Cells(6).Value)
                    .AddWithValue("@amount", DataGridView1sale.Rows(i).Cells(8).Value)
                    .AddWithValue("@totaldis", DataGridView1sale.Rows(i).Cells(9).Value)
                    .AddWithValue("@onamt", DataGridView1sale.Rows(i).Cells(10).Value)
                    .AddWithValue("@gstper", DataGridView1sale.Rows(i).Cells(7).Value)
                    .AddWithValue("@gstamt", DataGridView1sale.Rows(i).Cells(11).Value)
                    ' The net rate is the line net amount divided by the sale quantity. For
                    ' example, 1180 / 10 gives 118. Val returns Double, so a zero quantity gives
                    ' Infinity, or NaN when the amount is also 0, instead of an error.
                    .AddWithValue("@netrate", Val(DataGridView1sale.Rows(i).Cells(12).Value) / Val(DataGridView1sale.Rows(i).Cells(4).Value))
                    .AddWithValue("@netamt", DataGridView1sale.Rows(i).Cells(12).Value)
                    .AddWithValue("@itemnotes", Convert.ToString(DataGridView1sale.Rows(i).Cells(13).Value))
                    .AddWithValue("@invdate", DateTimePicker3entry.Text)
                    .AddWithValue("@accountname", txtname.Text)
                    .AddWithValue("@seriesname", Convert.ToString(DataGridView1sale.Rows(i).Cells(17).Value))
                    .AddWithValue("@godownbranch", Convert.ToString(DataGridView1sale.Rows(i).Cells(19).Value))
                    .AddWithValue("@actualrate", DataGridView1sale.Rows(i).Cells(20).Value)
                    .AddWithValue("@entryno", txtentryno.Text)
                    .AddWithValue("@whereproductname", Convert.ToString(DataGridView1sale.Rows(i).Cells(0).Value))
                    .AddWithValue("@ascno", DataGridView1sale.Rows(i).Cells(21).Value)
                End With
                connection.cmd.ExecuteNonQuery()
            Else
                connection.reader.Close()
                ' The values are positional and must follow the table's column order. The literal
                ' 0s, the 1 and '0' fill columns that the grid does not supply.
                connection.cmd = New OleDbCommand("insert into salewhosaledetail values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,0,0,0,0,?,?,?,?,1,?,0,0,'0',?,?,?,0,?)", connection.cnt)
                With connection.cmd.Parameters
                    ' A new line takes its ascno from its grid position, so row index 0 gets ascno
                    ' 1.
                    .AddWithValue("@ascno", i + 1)
                    .AddWithValue("@productname", Convert.ToString(DataGridView1sale.Rows(i).Cells(0).Value))
                    .AddWithValue("@batchno", Convert.ToString(DataGridView1sale.Rows(i).Cells(1).Value))
                    .AddWithValue("@mrprate", DataGridView1sale.Rows(i).Cells(2).Value)
                    .AddWithValue("@purrate", DataGridView1sale.Rows(i).Cells(3).Value)
                    .AddWithValue("@saleqty", DataGridView1sale.Rows(i).Cells(4).Value)
                    .AddWithValue("@salefree", DataGridView1sale.Rows(i).Cells(14).Value)
                    .AddWithValue("@disper1", DataGridView1sale.Rows(i).Cells(5).Value)
                    .AddWithValue("@disamt1", DataGridView1sale.Rows(i).Cells(6).Value)
                    .AddWithValue("@amount", DataGridView1sale.Rows(i).Cells(8).Value)
                    .AddWithValue("@totaldis", DataGridView1sale.Rows(i).Cells(9).Value)
                    .AddWithValue("@onamt", DataGridView1sale.Rows(i).Cells(10).Value)
                    .AddWithValue("@gstper", DataGridView1sale.Rows(i).Cells(7).Value)
                    .AddWithValue("@gstamt", DataGridView1sale.Rows(i).Cells(11).Value)
                    .AddWithValue("@invdate", DateTimePicker3entry.Text)
                    .AddWithValue("@netrate", Val(DataGridView1sale.Rows(i).Cells(12).Value) / Val(DataGridView1sale.Rows(i).Cells(4).Value))
                    .AddWithValue("@netamt", DataGridView1sale.Rows(i).Cells(12).Value)
                    .AddWithValue("@entryno", txtentryno.Text)
                    .AddWithValue("@entrydate", DateTimePicker3entry.Text)
                    .AddWithValue("@accountname", txtname.Text)
                    .AddWithValue("@seriesname", Convert.ToString(DataGridView1sale.Rows(i).Cells(17).Value))
                    .AddWithValue("@totalqty", DataGridView1sale.Rows(i).Cells(4).Value)
                    .AddWithValue("@actualrate", DataGridView1sale.Rows(i).Cells(20).Value)
                    .AddWithValue("@itemnotes", Convert.ToString(DataGridView1sale.Rows(i).Cells(13).Value))
                    .AddWithValue("@freeqty", DataGridView1sale.Rows(i).Cells(14).Value)
                    .AddWithValue("@godownbranch", Convert.ToString(DataGridView1sale.Rows(i).Cells(19).Value))
                End With

                connection.cmd.ExecuteNonQuery()
            End If
            connection.reader.Close()

        Next
    End Sub


    Public Sub cuiprint()
        ' Sends PrintDocument1 to its printer. The page content comes from that document's
        ' PrintPage handling.
        PrintDocument1.Print()

    End Sub

End Class
