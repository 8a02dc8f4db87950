' Saves an edited sale bill and prepares it for printing, all from one button handler. The handler
' first re-totals the grid into the footer boxes and copies the database file to a timestamped
' backup. It then rebuilds the reporta table with one row per grid line and shows the print form.
' Next it rewrites the saleposdetails header and updates or inserts each salepos line. Every step
' runs through the shared connection cnt and the shared fields cmd and reader, one command at a
' time, each reader closed before the next command.
Imports CrystalDecisions.CrystalReports.Engine
Imports System.Drawing.Printing
Imports System.Data.OleDb
Imports System.IO
Imports CrystalDecisions.Shared
Imports CrystalDecisions.ReportSource

Partial Public Class salebillprint
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs only when the grid has at least one row. Each later step reads the footer totals that
    ''' are recomputed here, so the order of steps matters.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If DataGridView1saleentry.Rows.Count = 0 Then
            MsgBox("< --- Please Add Item Name ---- >")
            Exit Sub
        Else
            ' The totals are zeroed first so that a second click sums the grid again rather than
            ' adding onto the old totals.
            txtbillamt.Text = 0
            txtproductdis.Text = 0
            txttaxamtfooter.Text = 0
            For r As Integer = 0 To DataGridView1saleentry.Rows.Count - 1
                ' Val reads the leading number of each cell and gives 0 for empty or non-numeric
                ' text. Rows with 100 and 250 in cell 3 give a bill amount of 350.
                txtbillamt.Text = Val(txtbillamt.Text) + Val(DataGridView1saleentry.Rows(r).Cells(3).Value)
                txtproductdis.Text = Val(txtproductdis.Text) + Val(DataGridView1saleentry.Rows(r).Cells(11).Value)
                txttaxamtfooter.Text = Val(txttaxamtfooter.Text) + Val(DataGridView1saleentry.Rows(r).Cells(14).Value)
            Next

            Try
                ' The copy is made before anything is written. Its name joins unpadded date and
                ' time parts, so hour 9 and minute 7 appear as "-9-7-". If that name already
                ' exists, File.Copy throws. Only the message is shown and the save goes on.
                Dim x As String = Application.StartupPath & "\tortanix1.mdb"
                Dim y As String = Application.StartupPath & "\BACKUP\" & Now.Day & "-" & Now.Month & "-" & Now.Year & "-" & Now.Hour & "-" & Now.Minute & "-" & Now.Second & "POS_UPDATE_PRINT.mdb"
                File.Copy(x, y)
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

            ' reporta is emptied so the report holds only this bill's rows. This delete sits
            ' outside both Try blocks.
            cmd = New OleDbCommand("delete from reporta", cnt)
            cmd.ExecuteNonQuery()

            Try
                cmd = New OleDbCommand("select dlno,gstin from accountnameentry where accname=?", cnt)
                cmd.Parameters.AddWithValue("?", cmbpartyname.Text)
                reader = cmd.ExecuteReader()
                dlno = Nothing
                gstno = Nothing
                ' If several accounts match, the last row read wins. If none match, dlno and gstno
                ' stay empty.
                While reader.Read()
                    dlno = (reader(0))
                    gstno = (reader(1))
                End While
                reader.Close()

                For r As Integer = 0 To DataGridView1saleentry.Rows.Count - 1
                    ' Column 4 repeats pack2, so noofcase gets the second pack figure. With pack1
                    ' 10 and pack2 15, pack is "10*15" and noofcase is 15.
                    cmd = New OleDbCommand("select mfgname,pack1,pack2,hsncode,pack2 from productname where productname=?", cnt)
                    cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1saleentry.Rows(r).Cells(0).Value))
                    reader = cmd.ExecuteReader()
                    ' hsncode is reset on every row, so a product with no match prints 0 and not
                    ' the previous row's code.
                    hsncode = 0
                    While reader.Read()
                        ' Only a null mfgname resets all four fields to 0. A product with no row
                        ' keeps the previous grid row's values, but hsncode, the one printed, is 0.
                        If IsDBNull(reader(0)) Then
                            mfgname = 0
                            pack = 0
                            hsncode = 0
                            noofcase = 0
                        Else
                            mfgname = reader(0)
                            pack = reader(1) & "*" & reader(2)
                            hsncode = reader(3)
                            noofcase = reader(4)
                        End If
                    End While
                    reader.Close()

                    cmd = New OleDbCommand("select expirydate,mrprate from stockentry where batchno=? and productname=?", cnt)
                    cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1saleentry.Rows(r).Cells(13).Value))
                    cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1saleentry.Rows(r).Cells(0).Value))
                    reader = cmd.ExecuteReader()
                    While reader.Read()
                        If IsDBNull(reader(0)) Then
                            expdate = 0
                            mrprate = 0
                        Else
                            expdate = reader(0)
                            mrprate = reader(1)
                        End If
                    End While
                    reader.Close()
                    CheckBox1rounded.Checked = True
                    ' A cell 8 value that cannot convert to Date throws here. The Catch at the end
                    ' then stops the rest of the save, leaving reporta partly filled.
                    Dim dt As Date = (DataGridView1saleentry.Rows(r).Cells(8).Value)

                    ' OleDb binds "?" by position, so the 41 AddWithValue calls below must stay in
                    ' the column order given. r15 is not set. r10, r13, r23, r29 and r31 get
                    ' literal values. When adding a column, its parameter must be added at the
                    ' matching position.
                    cmd = New OleDbCommand("insert into reporta(r1,r2,r3,r4,r5,r6,r7,r8,r9,r10,r11,r12,r13,r14,r16,r17,r18,r19,r20,r21,r22,r23,r24,r25,r26,r27,r28,r29,r30,r31,r32,r33,r34,r35,r36,r37,r38,r39,r40,r41,r42,r43,r44,r45,r46,r47) values(?,?,?,?,?,?,?,?,?,'patient reg no',?,?,'',?,?,?,?,?,?,?,?,'0',?,?,?,?,?,'0',?,'0',?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)", cnt)
                    cmd.Parameters.AddWithValue("?", homepage.Labelcompany.Text)
                    cmd.Parameters.AddWithValue("?", homepage.Labeladd1.Text)
                    cmd.Parameters.AddWithValue("?", homepage.Labeladd2.Text)
                    ' Joining with "" makes a Nothing dlno or gstno, as left by an unmatched
                    ' party, an empty string.
                    cmd.Parameters.AddWithValue("?", dlno & "")
                    cmd.Parameters.AddWithValue("?", gstno & "")
                    cmd.Parameters.AddWithValue("?", cmbpartyname.Text)
                    cmd.Parameters.AddWithValue("?", txtpartydetals.Text)
                    cmd.Parameters.AddWithValue("?", txtaddress1.Text)
                    cmd.Parameters.AddWithValue("?", txtmob1.Text)
                    cmd.Parameters.AddWithValue("?", DateTimePicker1.Text)
                    cmd.Parameters.AddWithValue("?", txtinvno.Text)
                    cmd.Parameters.AddWithValue("?", txtremarks.Text)
                    ' The serial number is 1-based, so grid row 0 prints as "1".
                    cmd.Parameters.AddWithValue("?", CStr(r + 1))
                    cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1saleentry.Rows(r).Cells(0).Value))
                    cmd.Parameters.AddWithValue("?", Convert.ToString(hsncode))
                    cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1saleentry.Rows(r).Cells(13).Value))
                    ' Only month and year are printed, with a two-digit month, for example "03/"
                    ' followed by the year.
                    cmd.Parameters.AddWithValue("?", dt.ToString("MM/yyyy"))
                    cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1saleentry.Rows(r).Cells(18).Value))
                    cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1saleentry.Rows(r).Cells(1).Value))
                    cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1saleentry.Rows(r).Cells(4).Value))
                    cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1saleentry.Rows(r).Cells(3).Value))
                    cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1saleentry.Rows(r).Cells(6).Value))
                    cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1saleentry.Rows(r).Cells(5).Value))
                    cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1saleentry.Rows(r).Cells(2).Value))
                    cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1saleentry.Rows(r).Cells(11).Value))
                    cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1saleentry.Rows(r).Cells(14).Value))
                    cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1saleentry.Rows(r).Cells(12).Value))
                    ' Gives the per-unit net as net amount (cell 12) divided by quantity (cell 2).
                    ' A net of 236 over 2 gives 118. A zero or blank quantity gives 0 instead of
                    ' dividing by zero.
                    cmd.Parameters.AddWithValue("?", CStr(If(Val(DataGridView1saleentry.Rows(r).Cells(2).Value) = 0, 0, DataGridView1saleentry.Rows(r).Cells(12).Value / (Val(DataGridView1saleentry.Rows(r).Cells(2).Value)))))
                    cmd.Parameters.AddWithValue("?", txtbillamt.Text)
                    cmd.Parameters.AddWithValue("?", txtproductdis.Text)
                    cmd.Parameters.AddWithValue("?", txttaxamtfooter.Text)
                    cmd.Parameters.AddWithValue("?", txtfrieght.Text)
                    cmd.Parameters.AddWithValue("?", txtroundedoffsale.Text)
                    cmd.Parameters.AddWithValue("?", txtnetamt.Text)
                    cmd.Parameters.AddWithValue("?", txtper.Text)
                    cmd.Parameters.AddWithValue("?", txtcashdisamt.Text)
                    cmd.Parameters.AddWithValue("?", txtreceiveamt.Text)
                    ' The balance due is net minus received. A net of 1000 with 600 received
                    ' stores "400".
                    cmd.Parameters.AddWithValue("?", CStr(Val(txtnetamt.Text) - Val(txtreceiveamt.Text)))
                    cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1saleentry.Rows(r).Cells(7).Value))
                    cmd.Parameters.AddWithValue("?", txtremarks.Text)
                    cmd.Parameters.AddWithValue("?", DateTimePicker2.Text)
                    cmd.ExecuteNonQuery()

                Next

                ' Numeric fields are built into the SQL through Val, so text that is not a number
                ' is stored as 0. The 13 "?" placeholders bind in the order of the calls below. If
                ' no header has the original invno, nothing is updated or inserted.
                cmd = New OleDbCommand("update saleposdetails set saledate=?,invno=" & Val(txtinvno.Text) & ",partyname=?,partyid=" & Val(txtpno.Text) & ",salebillamt=" & Val(txtnetamt.Text) & ",mode=?,paymentdetails=?,recamt=" & Val(txtreceiveamt.Text) & ",person=?,transport=?,lrno=?,remarks=?,onamt=" & Val(txtonamt.Text) & ",per=" & Val(txtper.Text) & ",cashdis=" & Val(txtcashdisamt.Text) & ",frieght=" & Val(txtfrieght.Text) & ",add1=?,mob1=?,roundedoff=" & Val(txtroundedoffsale.Text) & ",challanno=?,roadpermitno=?,totalbillfrieght=" & Val(txtbillfrieght.Text) & ",deliverydate=? where invno=" & Val(DataGridView1saleentry.Rows(0).Cells(9).Value) & "", cnt)
                ' These bind in the order of the placeholders: saledate, partyname, mode (from
                ' cmbpaydetail), paymentdetails (from txtpartydetals), person, transport, lrno
                ' (from cmbvehıcla), remarks, add1, mob1, challanno, roadpermitno, deliverydate.
                cmd.Parameters.AddWithValue("?", DateTimePicker1.Text)
                cmd.Parameters.AddWithValue("?", cmbpartyname.Text)
                cmd.Parameters.AddWithValue("?", cmbpaydetail.Text)
                cmd.Parameters.AddWithValue("?", txtpartydetals.Text)
                cmd.Parameters.AddWithValue("?", cmbperson.Text)
                cmd.Parameters.AddWithValue("?", cmbtransport.Text)
                cmd.Parameters.AddWithValue("?", cmbvehıcla.Text)
                cmd.Parameters.AddWithValue("?", txtremarks.Text)
                cmd.Parameters.AddWithValue("?", txtaddress1.Text)
                cmd.Parameters.AddWithValue("?", txtmob1.Text)
                cmd.Parameters.AddWithValue("?", txtchallanno.Text)
                cmd.Parameters.AddWithValue("?", txtroadpermitno.Text)
                cmd.Parameters.AddWithValue("?", DateTimePicker2.Text)
                cmd.ExecuteNonQuery()
                ' The chosen invoice format is passed to the print form before it is shown.
                ' reporta is already complete at this point. AddOwnedForm keeps printshow above
                ' this form and lets it minimize and close along with it.
                printshow.Label1printshow.Text = cmbinvformat.Text
                AddOwnedForm(printshow)
                printshow.Show()

                For i As Integer = 0 To DataGridView1saleentry.Rows.Count - 1

                    ' Each line is found by its loaded invno (cell 9) and maxno (cell 17). A match
                    ' is updated and no match is inserted, so lines added while editing become new
                    ' rows.
                    cmd = New OleDbCommand("select * from salepos where invno=" & Val(DataGridView1saleentry.Rows(i).Cells(9).Value) & " and maxno=" & Val(DataGridView1saleentry.Rows(i).Cells(17).Value) & "", cnt)
                    reader = cmd.ExecuteReader()

                    If reader.HasRows Then
                        ' The reader is closed before the next command runs on the shared
                        ' connection cnt.
                        reader.Close()
                        ' invno is rewritten from txtinvno while maxno stays the same. A line
                        ' loaded as invno 12, maxno 3 becomes 15, 3 when the bill number is
                        ' changed to 15. Cell 18 is written only on insert.
                        cmd = New OleDbCommand("update salepos set productname=?,salerate=" & Val(DataGridView1saleentry.Rows(i).Cells(1).Value) & ",qty=" & Val(DataGridView1saleentry.Rows(i).Cells(2).Value) & ",amountsale=" & Val(DataGridView1saleentry.Rows(i).Cells(3).Value) & ",saledate=?,invno=" & Val(txtinvno.Text) & ",procode=" & Val(DataGridView1saleentry.Rows(i).Cells(10).Value) & ",disper=" & Val(DataGridView1saleentry.Rows(i).Cells(4).Value) & ",disamt=" & Val(DataGridView1saleentry.Rows(i).Cells(5).Value) & ",totaldisamt=" & Val(DataGridView1saleentry.Rows(i).Cells(11).Value) & ",netamt=" & Val(DataGridView1saleentry.Rows(i).Cells(12).Value) & ",details=?,bcode=?,taxper=" & Val(DataGridView1saleentry.Rows(i).Cells(6).Value) & ",taxamt=" & Val(DataGridView1saleentry.Rows(i).Cells(14).Value) & ",hsncode=?,ascno=" & Val(DataGridView1saleentry.Rows(i).Cells(16).Value) & ",maxno=" & Val(DataGridView1saleentry.Rows(i).Cells(17).Value) & " where invno=" & Val(DataGridView1saleentry.Rows(i).Cells(9).Value) & " and maxno=" & Val(DataGridView1saleentry.Rows(i).Cells(17).Value) & "", cnt)
                        cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1saleentry.Rows(i).Cells(0).Value))
                        cmd.Parameters.AddWithValue("?", DateTimePicker1.Text)
                        cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1saleentry.Rows(i).Cells(7).Value))
                        cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1saleentry.Rows(i).Cells(13).Value))
                        cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1saleentry.Rows(i).Cells(15).Value))
                        cmd.ExecuteNonQuery()

                    Else
                        reader.Close()
                        ' With no column list, the values must follow the table's column order:
                        ' product, salerate, qty, amount, saledate, invno, procode, disper,
                        ' disamt, totaldisamt, netamt, details, bcode, taxper, taxamt, hsncode,
                        ' ascno, maxno, then cell 18.
                        cmd = New OleDbCommand("insert into salepos values(?," & Val(DataGridView1saleentry.Rows(i).Cells(1).Value) & "," & Val(DataGridView1saleentry.Rows(i).Cells(2).Value) & "," & Val(DataGridView1saleentry.Rows(i).Cells(3).Value) & ",?," & Val(txtinvno.Text) & "," & Val(DataGridView1saleentry.Rows(i).Cells(10).Value) & "," & Val(DataGridView1saleentry.Rows(i).Cells(4).Value) & "," & Val(DataGridView1saleentry.Rows(i).Cells(5).Value) & "," & Val(DataGridView1saleentry.Rows(i).Cells(11).Value) & "," & Val(DataGridView1saleentry.Rows(i).Cells(12).Value) & ",?,?," & Val(DataGridView1saleentry.Rows(i).Cells(6).Value) & "," & Val(DataGridView1saleentry.Rows(i).Cells(14).Value) & ",?," & Val(DataGridView1saleentry.Rows(i).Cells(16).Value) & "," & Val(DataGridView1saleentry.Rows(i).Cells(17).Value) & "," & Val(DataGridView1saleentry.Rows(i).Cells(18).Value) & ")", cnt)
                        cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1saleentry.Rows(i).Cells(0).Value))
                        cmd.Parameters.AddWithValue("?", DateTimePicker1.Text)
                        cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1saleentry.Rows(i).Cells(7).Value))
                        cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1saleentry.Rows(i).Cells(13).Value))
                        cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1saleentry.Rows(i).Cells(15).Value))
                        cmd.ExecuteNonQuery()
                    End If
                    reader.Close()
                Next
                ' Runs only after every salepos line has been written.
                stockeffect()

                ' The edit button is hidden and disabled only when the whole save reaches this
                ' point. An exception goes to the Catch and leaves the button as it was.
                Button12edit.Hide()
                Button12edit.Enabled = False

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If

    End Sub

End Class
