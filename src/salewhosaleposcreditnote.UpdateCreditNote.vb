' Edits a stored credit note from the form's grid and text boxes. Button2_Click settles the
' payment boxes by bill type, checks the user's userlock row, and takes the stored lines' returned
' and free quantities out of stockentry. It then calls salebillupdateset to rewrite the
' creditnoteentry header and update or insert each grid row into creditnotedetail, followed by
' salestockupdatewho and addbalance. Printing is chosen from printdoswin, a userwork row records
' the update, and the form closes. Every step runs through the shared cmd, reader and cnt, so each
' query replaces the command and reader that came before it.
Imports System.Data.SqlClient
Imports System.Math
Imports tortanix.connection
Imports System.Drawing.Printing
Partial Public Class salewhosaleposcreditnote


    ''' <summary>
    ''' Saves edits to an existing credit note. The user must have a userlock row whose saledelmed
    ''' is 0. The old lines' quantities are taken back out of stock before the new lines are saved.
    ''' Printing and the userwork log entry follow, then the form closes.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Label12.Hide()
        ' Only the exact spellings "Credit" and "CREDIT" (and "CASH" and "Cash" below) match; for
        ' those credit spellings cash and online are set to 0 before the totals are settled.
        If cmbbilltype.Text = "Credit" Or cmbbilltype.Text = "CREDIT" Then
            txtcash.Text = 0
            txtonline.Text = 0
        End If
        If cmbbilltype.Text = "OTHER" Then
            txtcash.Enabled = True
            txtonline.Enabled = True
        End If

        ' txtcash is copied from txtnetamt only after this call, so a CASH bill records whatever
        ' net amount is shown once middlecalsettle has run.
        middlecalsettle()
        ckhroundedoff.Checked = True
        If cmbbilltype.Text = "CASH" Or cmbbilltype.Text = "Cash" Then
            txtcash.Text = txtnetamt.Text
        End If

        Try
            ' This check only tests whether a row exists; a user with no userlock row gets the
            ' message and nothing is saved.
            cmd = New OleDb.OleDbCommand("select * from userlock where username=?", cnt)
            cmd.Parameters.AddWithValue("@username", accountwork.txtusername.Text)
            reader = cmd.ExecuteReader
            If reader.HasRows = True Then

            Else
                MsgBox("<-- Please Created User In User Control -->")
                Exit Sub
            End If
            reader.Close()

            cmd = New OleDb.OleDbCommand("select saledelmed from userlock where username=?", cnt)
            cmd.Parameters.AddWithValue("@username", accountwork.txtusername.Text)
            reader = cmd.ExecuteReader
            ' The user's one userlock row is read once: the stock lines below reuse the reader, so a While read it again closed.
            If reader.Read Then
                ' A saledelmed value of 0 allows the update; any other value goes to the lock
                ' message and exits without saving.
                If reader(0) = 0 Then

                    ' Answering No skips the save, the print prompts and the log entry below.
                    If MsgBox("DO YOU WANT TO UPDATE", MsgBoxStyle.Information + vbYesNo) = vbYes Then

                        ' When casebox is 1, casesprint runs before any stock or note data is
                        ' changed.
                        If casebox = 1 Then
                            casesprint()

                        End If


                        ' The stored lines are read before salebillupdateset overwrites them, so
                        ' the stock taken back out is the old quantities, not the edited ones.
                        cmd = New OleDb.OleDbCommand("select saleqty,salefree,productname,batchno from creditnotedetail where entryno=?", cnt)
                        cmd.Parameters.AddWithValue("@entryno", txtentryno.Text)
                        reader = cmd.ExecuteReader
                        While reader.Read
                            cmd = New OleDb.OleDbCommand("update stockentry set totalstock=totalstock - ? where productname=? and batchno=?", cnt)
                            ' Free units were put into stock along with returned ones, so both are
                            ' taken out. For example, 10 returned plus 2 free take 12 off totalstock.
                            cmd.Parameters.AddWithValue("@qty", Val(reader(0)) + Val(reader(1)))
                            cmd.Parameters.AddWithValue("@productname", reader(2) & "")
                            cmd.Parameters.AddWithValue("@batchno", reader(3) & "")
                            cmd.ExecuteNonQuery()
                        End While
                        reader.Close()
                        ' The stored note's dues go back onto the party's balance and the updated
                        ' note's dues (net less received, as salebillupdateset saves them) come off.
                        Dim dues = storeddues()
                        salebillupdateset()
                        salestockupdatewho()
                        ' For example, a stored dues of 400 and an updated note with net 1000,
                        ' cash 500 and online 200 gives new dues of 300, so addbalance receives
                        ' 100.
                        addbalance(dues - (Val(txtnetamt.Text) - Val(txtcash.Text) - Val(txtonline.Text)))
                        lblnoofitem.Text = DataGridView1sale.Rows.Count
                    Else
                        Exit Sub
                    End If
                    ' Each of the three printdoswin values asks before printing; any other value
                    ' skips printing, and the log entry below is still written.
                    If printdoswin = "WIN" Then
                        If MsgBox("SAVE SUCCESS [ DO YOU WANT TO PRINT ]... ", MsgBoxStyle.Information + vbYesNo) = vbYes Then
                            Call winprint()
                        End If
                    End If
                    If printdoswin = "DOS" Then
                        If MsgBox("SAVE SUCCESS [ DO YOU WANT TO PRINT ]... ", MsgBoxStyle.Information + vbYesNo) = vbYes Then
                            dosprint()
                        End If
                    End If

                    If printdoswin = "CUI" Then
                        If MsgBox("SAVE SUCCESS [ DO YOU WANT TO PRINT ]... ", MsgBoxStyle.Information + vbYesNo) = vbYes Then
                            cuiprint()
                        End If
                    End If

                    ' The two literal strings fill the first two columns and the eight parameters
                    ' fill the rest by position, so txtentryno is stored twice, as the entry and
                    ' the reference number.
                    cmd = New OleDb.OleDbCommand("insert into userwork values('" & "POS-SALE" & "','" & "UPDATE" & "',?,?,?,?,?,?,?,? )", cnt)
                    cmd.Parameters.AddWithValue("@entryno", txtentryno.Text)
                    cmd.Parameters.AddWithValue("@invdate", DateTimePicker3entry.Text)
                    cmd.Parameters.AddWithValue("@refno", txtentryno.Text)
                    cmd.Parameters.AddWithValue("@accountname", txtname.Text)
                    cmd.Parameters.AddWithValue("@netamt", txtnetamt.Text)
                    cmd.Parameters.AddWithValue("@username", accountwork.lblusername.Text)
                    cmd.Parameters.AddWithValue("@worktime", accountwork.lbltime.Text)
                    cmd.Parameters.AddWithValue("@workdate", Today)
                    cmd.ExecuteNonQuery()


                Else
                    MsgBox("< Sorry Bill Update Lock,Please Open Admin -->")
                    Exit Sub
                End If
            End If
            reader.Close()

            ' The form closes only when every step succeeded; an exception shows its message and
            ' leaves the form open with its values.
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Rewrites the header row for txtentryno, then walks every grid row and either updates its
    ''' matching detail record or inserts a new one; stored lines that are not matched are left as
    ''' they are.
    ''' </summary>
    Sub salebillupdateset()

        ' OleDb fills ? markers by position, not by the @ names, so the AddWithValue calls must
        ' stay in the same order as the columns in this statement.
        cmd = New OleDb.OleDbCommand("update creditnoteentry set entryno=?,invno=?,invseries=?,invdate=?,invtime=?,accountname=?,address1=?,address2=?,mobileno=?,drname=?,totalamt=?,totaldis=?,totaltax=?,adjamt=?,roundedamt=?,netamt=?,receiveamt=?,otherreceiveamt=?,otherrectype=?,invmode=?,cashreceiveamt=?,shiptodetails=?,gstinself=? where entryno=?", cnt)
        cmd.Parameters.AddWithValue("@entryno", txtentryno.Text)
        cmd.Parameters.AddWithValue("@invno", txtinvno.Text)
        cmd.Parameters.AddWithValue("@invseries", txtseries.Text)
        cmd.Parameters.AddWithValue("@invdate", DateTimePicker3entry.Text)
        cmd.Parameters.AddWithValue("@invtime", txttime.Text)
        cmd.Parameters.AddWithValue("@accountname", txtname.Text)
        cmd.Parameters.AddWithValue("@address1", txtaddress1.Text)
        cmd.Parameters.AddWithValue("@address2", txtaddress2.Text)
        cmd.Parameters.AddWithValue("@mobileno", txtmobileno.Text)
        cmd.Parameters.AddWithValue("@drname", cmbsalesman.Text)
        cmd.Parameters.AddWithValue("@totalamt", txtamountfooter.Text)
        cmd.Parameters.AddWithValue("@totaldis", txtdisfooter.Text)
        cmd.Parameters.AddWithValue("@totaltax", txttaxamtfooter.Text)
        cmd.Parameters.AddWithValue("@adjamt", txtaddless.Text)
        cmd.Parameters.AddWithValue("@roundedamt", txtrounded.Text)
        cmd.Parameters.AddWithValue("@netamt", txtnetamt.Text)
        ' The stored received amount is cash plus online: for example, 500 cash and 200 online
        ' save 700, and Val turns an empty box into 0.
        cmd.Parameters.AddWithValue("@receiveamt", Val(txtcash.Text) + Val(txtonline.Text))
        cmd.Parameters.AddWithValue("@otherreceiveamt", txtonline.Text)
        cmd.Parameters.AddWithValue("@otherrectype", cmbonlinetype.Text)
        cmd.Parameters.AddWithValue("@invmode", cmbbilltype.Text)
        cmd.Parameters.AddWithValue("@cashreceiveamt", txtcash.Text)
        cmd.Parameters.AddWithValue("@shiptodetails", RichTextBox2shipto.Text)
        cmd.Parameters.AddWithValue("@gstinself", txtgstno.Text)
        cmd.Parameters.AddWithValue("@whereentryno", txtentryno.Text)
        cmd.ExecuteNonQuery()
        For i = 0 To Me.DataGridView1sale.Rows.Count - 1

            ' A row whose actual-rate cell holds "0" takes the value from cell 3, the value that
            ' is saved as purrate, so actualrate is never stored as that zero.
            If DataGridView1sale.Rows(i).Cells(20).Value = "0" Then
                DataGridView1sale.Rows(i).Cells(20).Value = DataGridView1sale.Rows(i).Cells(3).Value
            End If
            ' The match uses entry number and product name only, so a grid row for a product
            ' already on the note updates that record, batch included, instead of adding a second
            ' one.
            cmd = New OleDb.OleDbCommand("select * from creditnotedetail where entryno=? and productname=?", cnt)
            cmd.Parameters.AddWithValue("@entryno", txtentryno.Text)
            cmd.Parameters.AddWithValue("@productname", DataGridView1sale.Rows(i).Cells(0).Value & "")
            reader = cmd.ExecuteReader
            If reader.HasRows = True Then
                reader.Close()
                ' Cells map to columns by index and not in order, for example gstper comes from
                ' cell 7 and salefree from cell 14, so any change to the grid columns must be
                ' matched here and in the insert.
                cmd = New OleDb.OleDbCommand("update creditnotedetail set productname=?,batchno=?,mrprate=?,purrate=?,saleqty=?,salefree=?,disper1=?,disamt1=?,amount=?,totaldis=?,onamt=?,gstper=?,gstamt=?,netrate=?,netamt=?,itemnotes=?,invdate=?,accountname=?,seriesname=?,godownbranch=?,actualrate=? where entryno=? and productname=?", cnt)
                cmd.Parameters.AddWithValue("@productname", DataGridView1sale.Rows(i).Cells(0).Value & "")
                cmd.Parameters.AddWithValue("@batchno", DataGridView1sale.Rows(i).Cells(1).Value & "")
                cmd.Parameters.AddWithValue("@mrprate", DataGridView1sale.Rows(i).Cells(2).Value)
                cmd.Parameters.AddWithValue("@purrate", DataGridView1sale.Rows(i).Cells(3).Value)
                cmd.Parameters.AddWithValue("@saleqty", DataGridView1sale.Rows(i).Cells(4).Value)
                cmd.Parameters.AddWithValue("@salefree", DataGridView1sale.Rows(i).Cells(14).Value)
                cmd.Parameters.AddWithValue("@disper1", DataGridView1sale.Rows(i).Cells(5).Value)
                cmd.Parameters.AddWithValue("@disamt1", DataGridView1sale.Rows(i).Cells(6).Value)
                cmd.Parameters.AddWithValue("@amount", DataGridView1sale.Rows(i).Cells(8).Value)
                cmd.Parameters.AddWithValue("@totaldis", DataGridView1sale.Rows(i).Cells(9).Value)
                cmd.Parameters.AddWithValue("@onamt", DataGridView1sale.Rows(i).Cells(10).Value)
                cmd.Parameters.AddWithValue("@gstper", DataGridView1sale.Rows(i).Cells(7).Value)
                cmd.Parameters.AddWithValue("@gstamt", DataGridView1sale.Rows(i).Cells(11).Value)
                ' netrate is the per-unit net: for example, a net of 590 over a quantity of 5
                ' gives 118. A quantity that Val reads as 0 makes this Infinity, or NaN when the
                ' net is also 0.
                cmd.Parameters.AddWithValue("@netrate", Val(DataGridView1sale.Rows(i).Cells(12).Value) / Val(DataGridView1sale.Rows(i).Cells(4).Value))
                cmd.Parameters.AddWithValue("@netamt", DataGridView1sale.Rows(i).Cells(12).Value)
                cmd.Parameters.AddWithValue("@itemnotes", DataGridView1sale.Rows(i).Cells(13).Value & "")
                cmd.Parameters.AddWithValue("@invdate", DateTimePicker3entry.Text)
                cmd.Parameters.AddWithValue("@accountname", txtname.Text)
                cmd.Parameters.AddWithValue("@seriesname", DataGridView1sale.Rows(i).Cells(17).Value & "")
                cmd.Parameters.AddWithValue("@godownbranch", DataGridView1sale.Rows(i).Cells(19).Value & "")
                cmd.Parameters.AddWithValue("@actualrate", DataGridView1sale.Rows(i).Cells(20).Value)
                cmd.Parameters.AddWithValue("@entryno", txtentryno.Text)
                cmd.Parameters.AddWithValue("@whereproductname", DataGridView1sale.Rows(i).Cells(0).Value & "")
                cmd.ExecuteNonQuery()
            Else
                reader.Close()
                ' With no column list, the values follow the table's column order: 17 parameters,
                ' four literal zeros, four parameters, a literal 1, totalqty, three literal zeros,
                ' three parameters, a literal 0, and godownbranch last.
                cmd = New OleDb.OleDbCommand("insert into creditnotedetail values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?," & 0 & "," & 0 & "," & 0 & "," & 0 & ",?,?,?,?," & 1 & ",?," & 0 & "," & 0 & ",'" & 0 & "',?,?,?," & 0 & ",?)", cnt)
                ' New lines are numbered by their grid position, so an inserted third row gets
                ' srno 3 whatever numbers the stored lines already have.
                cmd.Parameters.AddWithValue("@srno", i + 1)
                cmd.Parameters.AddWithValue("@productname", DataGridView1sale.Rows(i).Cells(0).Value & "")
                cmd.Parameters.AddWithValue("@batchno", DataGridView1sale.Rows(i).Cells(1).Value & "")
                cmd.Parameters.AddWithValue("@mrprate", DataGridView1sale.Rows(i).Cells(2).Value)
                cmd.Parameters.AddWithValue("@purrate", DataGridView1sale.Rows(i).Cells(3).Value)
                cmd.Parameters.AddWithValue("@saleqty", DataGridView1sale.Rows(i).Cells(4).Value)
                cmd.Parameters.AddWithValue("@salefree", DataGridView1sale.Rows(i).Cells(14).Value)
                cmd.Parameters.AddWithValue("@disper1", DataGridView1sale.Rows(i).Cells(5).Value)
                cmd.Parameters.AddWithValue("@disamt1", DataGridView1sale.Rows(i).Cells(6).Value)
                cmd.Parameters.AddWithValue("@amount", DataGridView1sale.Rows(i).Cells(8).Value)
                cmd.Parameters.AddWithValue("@totaldis", DataGridView1sale.Rows(i).Cells(9).Value)
                cmd.Parameters.AddWithValue("@onamt", DataGridView1sale.Rows(i).Cells(10).Value)
                cmd.Parameters.AddWithValue("@gstper", DataGridView1sale.Rows(i).Cells(7).Value)
                cmd.Parameters.AddWithValue("@gstamt", DataGridView1sale.Rows(i).Cells(11).Value)
                cmd.Parameters.AddWithValue("@invdate", DateTimePicker3entry.Text)
                cmd.Parameters.AddWithValue("@netrate", Val(DataGridView1sale.Rows(i).Cells(12).Value) / Val(DataGridView1sale.Rows(i).Cells(4).Value))
                cmd.Parameters.AddWithValue("@netamt", DataGridView1sale.Rows(i).Cells(12).Value)
                cmd.Parameters.AddWithValue("@entryno", txtentryno.Text)
                cmd.Parameters.AddWithValue("@entrydate", DateTimePicker3entry.Text)
                cmd.Parameters.AddWithValue("@accountname", txtname.Text)
                cmd.Parameters.AddWithValue("@seriesname", DataGridView1sale.Rows(i).Cells(17).Value & "")
                cmd.Parameters.AddWithValue("@totalqty", DataGridView1sale.Rows(i).Cells(4).Value)
                cmd.Parameters.AddWithValue("@actualrate", DataGridView1sale.Rows(i).Cells(20).Value)
                cmd.Parameters.AddWithValue("@itemnotes", DataGridView1sale.Rows(i).Cells(13).Value & "")
                cmd.Parameters.AddWithValue("@freeqty", DataGridView1sale.Rows(i).Cells(14).Value)
                cmd.Parameters.AddWithValue("@godownbranch", DataGridView1sale.Rows(i).Cells(19).Value & "")
                cmd.ExecuteNonQuery()
            End If
            reader.Close()
        Next

    End Sub
    ''' <summary>
    ''' Prints PrintDocument1 straight away with no dialog; what appears on the page comes from that
    ''' document's PrintPage handling.
    ''' </summary>
    Sub cuiprint()
        PrintDocument1.Print()
    End Sub


End Class
