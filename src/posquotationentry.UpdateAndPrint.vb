' When the update-and-print button is pressed, the quotation's grid totals are summed into the
' footer boxes and the database file is copied to a timestamped backup. The reporta table is then
' rebuilt with one row per grid line, mixing company header labels, party details, product and
' stock lookups and footer totals. Next the quotation header row in saleposdetailsqtn is updated,
' and each line in saleposqnt is updated or inserted, keyed by invoice and line number. The cmd,
' reader and cnt objects are not declared here, and cnt must already be open. The print preview
' opens only if no exception was raised.
Imports System.IO
Imports System.Data.OleDb
Imports tortanix.connection
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared

Imports Excel = Microsoft.Office.Interop.Excel

Partial Public Class posquotationentry
    Inherits System.Windows.Forms.Form

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' An empty grid stops the handler before any backup or database write.
        If DataGridView1saleentry.Rows.Count = 0 Then
            MsgBox("< --- Please Add Item Name ---- >")
            Exit Sub
        End If

        ' The totals are zeroed before summing so that repeated clicks do not add onto old totals;
        ' Val turns blank or non-numeric cells into 0, so line amounts of 100, blank and 250 give
        ' 350.
        txtbillamt.Text = 0
        txtproductdis.Text = 0
        txttaxamtfooter.Text = 0

        ' Cells(3), Cells(11) and Cells(14) are the columns later saved as amountsale, totaldisamt
        ' and taxamt.
        For I = 0 To DataGridView1saleentry.Rows.Count - 1

            txtbillamt.Text = Val(txtbillamt.Text) + Val(DataGridView1saleentry.Rows(I).Cells(3).Value)
            txtproductdis.Text = Val(txtproductdis.Text) + Val(DataGridView1saleentry.Rows(I).Cells(11).Value)
            txttaxamtfooter.Text = Val(txttaxamtfooter.Text) + Val(DataGridView1saleentry.Rows(I).Cells(14).Value)

        Next

        Try
            Dim saveFileDialog1 As String = Application.StartupPath & "\BACKUP\" & Now.Day & "\" & Now.Month & "\" & Now.Year & " " & Now.Hour & ":" & Now.Minute & ":" & Now.Second & "POS_UPDATE_PRINT.mdb"

            Dim filename As String = Application.StartupPath & "\tortanix1.mdb"
            ' The backup name joins day, month, year, hour, minute and second with dashes and ends
            ' in POS_UPDATE_PRINT.mdb.
            Dim saveFileDialog11 As String = Application.StartupPath & "\BACKUP\" & Now.Day & "-" & Now.Month & "-" & Now.Year & "-" & Now.Hour & "-" & Now.Minute & "-" & Now.Second & "POS_UPDATE_PRINT.mdb"

            ' File.Copy fails if the BACKUP folder is absent or a file with that name already
            ' exists, for example after two clicks in the same second; the error is shown and
            ' saving continues anyway.
            File.Copy(filename, saveFileDialog11)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try


        ' reporta holds only the job being printed, so it is emptied first; this step is outside
        ' the Try, so its errors skip the message boxes below.
        cmd = New OleDbCommand("delete from reporta", cnt)
        cmd.ExecuteNonQuery()


        Try
            cmd = New OleDbCommand("select dlno,gstin from accountnameentry where accname=?", cnt)
            cmd.Parameters.AddWithValue("?", cmbpartyname.Text)
            reader = cmd.ExecuteReader
            ' gstno is cleared so another party's GSTIN is not printed, but dlno is not reset.
            gstno = Nothing

            ' When several accounts match, the last row wins; with none, gstno stays empty.
            While reader.Read
                dlno = reader(0)
                gstno = reader(1)
            End While
            reader.Close()


            For k = 0 To DataGridView1saleentry.Rows.Count - 1
                ' pack2 is selected twice, so noofcase gets the same value as pack2; pack reads as
                ' "pack1*pack2", for example 10 and 15 give "10*15".
                cmd = New OleDbCommand("select mfgname,pack1,pack2,hsncode,pack2 from productname where productname=?", cnt)
                cmd.Parameters.AddWithValue("?", "" & DataGridView1saleentry.Rows(k).Cells(0).Value)
                reader = cmd.ExecuteReader
                hsncode = 0


                ' With no matching product row these four keep the previous line's values, but
                ' hsncode, the one printed, is 0; a null mfgname sets all four to 0.
                While reader.Read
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

                ' The stock row is matched by batch number in Cells(13) and product name; with no
                ' match, expdate and mrprate keep the previous line's values, and a null expiry
                ' sets both to 0.
                cmd = New OleDbCommand("select expirydate,mrprate from stockentry where batchno=? and productname=?", cnt)
                cmd.Parameters.AddWithValue("?", "" & DataGridView1saleentry.Rows(k).Cells(13).Value)
                cmd.Parameters.AddWithValue("?", "" & DataGridView1saleentry.Rows(k).Cells(0).Value)
                reader = cmd.ExecuteReader


                While reader.Read
                    If IsDBNull(reader(0)) Then
                        expdate = 0
                        mrprate = 0
                    Else
                        expdate = reader(0)
                        mrprate = reader(1)
                    End If
                End While
                reader.Close()

                ' The rounded-off box is ticked on every pass of the loop.
                CheckBox1rounded.Checked = True

                Dim dateval As Date
                ' A blank or non-date Cells(8) raises an exception here, which jumps to the Catch
                ' and leaves reporta partly filled; a July date prints as 07/ followed by the
                ' four-digit year.
                dateval = DataGridView1saleentry.Rows(k).Cells(8).Value

                ' OleDb placeholders are matched by position, so the array below must keep the
                ' order of the 38 question marks; six of the 44 listed columns get fixed literals,
                ' and r15 is never set.
                cmd = New OleDbCommand("insert into reporta(r1,r2,r3,r4,r5,r6,r7,r8,r9,r10,r11,r12,r13,r14,r16,r17,r18,r19,r20,r21,r22,r23,r24,r25,r26,r27,r28,r29,r30,r31,r32,r33,r34,r35,r36,r37,r38,r39,r40,r41,r42,r43,r44,r45) values(?,?,?,'DL NO',?,?,?,?,?,'patient reg no',?,?,'',?,?,?,?,?,?,?,?,'0',?,?,?,?,?,'0',?,'0',?,?,?,?,?,?,?,?,?,?,?,?,?,?)", cnt)
                ' k + 1 is the 1-based line serial; Cells(12) / Val(Cells(2)) gives net per unit,
                ' e.g. 250 / 5 = 50, and a blank or zero qty yields 0; the last value is net minus
                ' received, e.g. 1000 - 600 = 400.
                For Each paramValue As Object In New Object() {homepage.Labelcompany.Text, homepage.Labeladd1.Text, homepage.Labeladd2.Text, gstno, cmbpartyname.Text, txtpartydetals.Text, txtaddress1.Text, txtmob1.Text, DateTimePicker1.Text, txtinvno.Text, txtremarks.Text, k + 1, DataGridView1saleentry.Rows(k).Cells(0).Value, hsncode, DataGridView1saleentry.Rows(k).Cells(13).Value, dateval.ToString("MM/yyyy"), DataGridView1saleentry.Rows(k).Cells(18).Value, DataGridView1saleentry.Rows(k).Cells(1).Value, DataGridView1saleentry.Rows(k).Cells(4).Value, DataGridView1saleentry.Rows(k).Cells(3).Value, DataGridView1saleentry.Rows(k).Cells(6).Value, DataGridView1saleentry.Rows(k).Cells(5).Value, DataGridView1saleentry.Rows(k).Cells(2).Value, DataGridView1saleentry.Rows(k).Cells(11).Value, DataGridView1saleentry.Rows(k).Cells(14).Value, DataGridView1saleentry.Rows(k).Cells(12).Value, If(Val(DataGridView1saleentry.Rows(k).Cells(2).Value) = 0, 0, DataGridView1saleentry.Rows(k).Cells(12).Value / Val(DataGridView1saleentry.Rows(k).Cells(2).Value)), txtbillamt.Text, txtproductdis.Text, txttaxamtfooter.Text, txtfrieght.Text, txtroundedoffsale.Text, txtnetamt.Text, txtper.Text, txtcashdisamt.Text, txtreceiveamt.Text, Val(txtnetamt.Text) - Val(txtreceiveamt.Text), DataGridView1saleentry.Rows(k).Cells(7).Value}
                    ' Every value is sent as text through "" &, so a null cell becomes an empty
                    ' string.
                    cmd.Parameters.AddWithValue("?", "" & paramValue)
                Next

                cmd.ExecuteNonQuery()
            Next

            ' The header row is found by the numeric invoice number; if none matches, the update
            ' changes nothing and raises no error.
            cmd = New OleDbCommand("update saleposdetailsqtn set saledate=?,invno=?,partyname=?,partyid=?,salebillamt=?,mode=?,paymentdetails=?,recamt=?,person=?,transport=?,lrno=?,remarks=?,onamt=?,per=?,cashdis=?,frieght=?,add1=?,mob1=?,roundedoff=?,challanno=?,roadpermitno=?,totalbillfrieght=? where invno=?", cnt)
            ' The number columns take numbers through Val, so a blank box (the party id is left
            ' empty when a quotation is loaded) is stored as 0.
            For Each paramValue As Object In New Object() {DateTimePicker1.Text, Val(txtinvno.Text), cmbpartyname.Text, Val(txtpno.Text), Val(txtnetamt.Text), cmbpaydetail.Text, txtpartydetals.Text, Val(txtreceiveamt.Text), cmbperson.Text, cmbtransport.Text, cmbvehıcla.Text, txtremarks.Text, Val(txtonamt.Text), Val(txtper.Text), Val(txtcashdisamt.Text), Val(txtfrieght.Text), txtaddress1.Text, txtmob1.Text, Val(txtroundedoffsale.Text), txtchallanno.Text, txtroadpermitno.Text, Val(txtbillfrieght.Text)}
                cmd.Parameters.AddWithValue("?", paramValue)
            Next
            ' This is the 23rd parameter, the key in the WHERE clause, added after the 22 SET
            ' values.
            cmd.Parameters.AddWithValue("?", Val(txtinvno.Text))
            cmd.ExecuteNonQuery()


            '******************************** insert data in sale pos qnt*****************************

            For i = 0 To DataGridView1saleentry.Rows.Count - 1
                ' Each line is found by its invoice number in Cells(9) and its line number in
                ' Cells(17).
                cmd = New OleDbCommand("select * from saleposqnt where invno=? and maxno=?", cnt)
                cmd.Parameters.AddWithValue("?", Val(DataGridView1saleentry.Rows(i).Cells(9).Value))
                cmd.Parameters.AddWithValue("?", Val(DataGridView1saleentry.Rows(i).Cells(17).Value))
                reader = cmd.ExecuteReader

                If reader.HasRows Then
                    reader.Close()

                    ' The invno column is set from the form's invoice box, while the row is found
                    ' by Cells(9), so a line can be moved to the invoice number shown on the form.
                    cmd = New OleDbCommand("update saleposqnt set productname=?,salerate=?,qty=?,amountsale=?,saledate=?,invno=?,procode=?,disper=?,disamt=?,totaldisamt=?,netamt=?,details=?,bcode=?,taxper=?,taxamt=?,hsncode=?,ascno=?,maxno=? where invno=? and maxno=?", cnt)
                    For Each paramValue As Object In New Object() {DataGridView1saleentry.Rows(i).Cells(0).Value, DataGridView1saleentry.Rows(i).Cells(1).Value, Val(DataGridView1saleentry.Rows(i).Cells(2).Value), Val(DataGridView1saleentry.Rows(i).Cells(3).Value), DateTimePicker1.Text, txtinvno.Text, Val(DataGridView1saleentry.Rows(i).Cells(10).Value), Val(DataGridView1saleentry.Rows(i).Cells(4).Value), Val(DataGridView1saleentry.Rows(i).Cells(5).Value), Val(DataGridView1saleentry.Rows(i).Cells(11).Value), Val(DataGridView1saleentry.Rows(i).Cells(12).Value), DataGridView1saleentry.Rows(i).Cells(7).Value, DataGridView1saleentry.Rows(i).Cells(13).Value, DataGridView1saleentry.Rows(i).Cells(6).Value, DataGridView1saleentry.Rows(i).Cells(14).Value, DataGridView1saleentry.Rows(i).Cells(15).Value, DataGridView1saleentry.Rows(i).Cells(16).Value, DataGridView1saleentry.Rows(i).Cells(17).Value}
                        cmd.Parameters.AddWithValue("?", "" & paramValue)
                    Next
                    ' These two key parameters must come after the 18 SET values, matching the
                    ' order of the placeholders.
                    cmd.Parameters.AddWithValue("?", Val(DataGridView1saleentry.Rows(i).Cells(9).Value))
                    cmd.Parameters.AddWithValue("?", Val(DataGridView1saleentry.Rows(i).Cells(17).Value))
                    cmd.ExecuteNonQuery()

                Else
                    reader.Close()
                    ' With no column list, the 19 values must follow the table's own column order;
                    ' Cells(18) is written only on insert, never on update.
                    cmd = New OleDbCommand("insert into saleposqnt values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)", cnt)
                    For Each paramValue As Object In New Object() {DataGridView1saleentry.Rows(i).Cells(0).Value, DataGridView1saleentry.Rows(i).Cells(1).Value, Val(DataGridView1saleentry.Rows(i).Cells(2).Value), Val(DataGridView1saleentry.Rows(i).Cells(3).Value), DateTimePicker1.Text, txtinvno.Text, Val(DataGridView1saleentry.Rows(i).Cells(10).Value), Val(DataGridView1saleentry.Rows(i).Cells(4).Value), Val(DataGridView1saleentry.Rows(i).Cells(5).Value), Val(DataGridView1saleentry.Rows(i).Cells(11).Value), Val(DataGridView1saleentry.Rows(i).Cells(12).Value), DataGridView1saleentry.Rows(i).Cells(7).Value, DataGridView1saleentry.Rows(i).Cells(13).Value, DataGridView1saleentry.Rows(i).Cells(6).Value, DataGridView1saleentry.Rows(i).Cells(14).Value, DataGridView1saleentry.Rows(i).Cells(15).Value, DataGridView1saleentry.Rows(i).Cells(16).Value, DataGridView1saleentry.Rows(i).Cells(17).Value, DataGridView1saleentry.Rows(i).Cells(18).Value}
                        cmd.Parameters.AddWithValue("?", "" & paramValue)
                    Next
                    cmd.ExecuteNonQuery()
                End If

                reader.Close()
            Next


            ' Once the quotation is saved, the edit button is hidden and disabled.
            Button12edit.Hide() 'edit button click enabale false
            Button12edit.Enabled = False
            ' The preview opens last, once the line items are saved.
            printshow.Label1printshow.Text = cmbinvformat.Text
            ' printshow becomes owned by this form, and its label carries the selected invoice
            ' format.
            AddOwnedForm(printshow)
            printshow.Show()

        Catch ex As Exception
            ' Any failing lookup, insert or update ends here; rows already written stay in place,
            ' because no transaction wraps the steps.
            MsgBox(ex.Message)
        End Try

    End Sub


End Class
