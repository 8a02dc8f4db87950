' Saves the current sale bill and prepares it for printing. Button15_Click sums the grid's amount,
' discount and tax columns into footer text boxes, then empties the reporsale table and refills it
' with one row per grid line. Each row carries the party's licence and GST numbers from accmaster,
' plus product and batch details looked up for that line. Once every reporting row is in place it
' calls dosprintsetup, then inserts or updates each line in salepos and finally calls stockeffect.
' All queries run on the form-level connection cnt and reuse the shared cmd and reader fields, so
' each reader is closed before the next command executes.
Imports System.Data.OleDb
Partial Public Class salebillprint
    Inherits System.Windows.Forms.Form

    'for product master


    Private Sub addparams(ByVal command As OleDbCommand, ByVal ParamArray values() As Object)
        ' OleDb ignores parameter names and binds by position, so values must be passed in the
        ' same order as the ? marks in the SQL. Nothing and DBNull both become an empty string, so
        ' a blank grid cell is sent as "" rather than as a database null.
        For Each value As Object In values
            Dim v As Object = value
            If v Is Nothing OrElse IsDBNull(v) Then v = ""
            command.Parameters.AddWithValue("?", v)
        Next
    End Sub

    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click

        ' An empty grid stops the save with a message, and nothing is deleted or written.
        If DataGridView1saleentry.Rows.Count = 0 Then
            MsgBox("< --- Please Add Item Name ---- >")
        Else
            ' Totals are reset first so repeated clicks do not accumulate. Val parses the leading
            ' number of each cell and treats blank or non-numeric text as 0. For column 3 cells of
            ' 100 and 50.5, the bill amount becomes 150.5.
            txtbillamt.Text = 0
            txtproductdis.Text = 0
            Dim ii As Integer
            txttaxamtfooter.Text = 0
            For ii = 0 To DataGridView1saleentry.Rows.Count - 1
                txtbillamt.Text = Val(txtbillamt.Text) + Val(DataGridView1saleentry.Rows(ii).Cells(3).Value)
                txtproductdis.Text = Val(txtproductdis.Text) + Val(DataGridView1saleentry.Rows(ii).Cells(11).Value)
                txttaxamtfooter.Text = Val(txttaxamtfooter.Text) + Val(DataGridView1saleentry.Rows(ii).Cells(14).Value)
            Next

            Dim iscon As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\tortanix1.mdb;Persist Security Info=True;Jet OLEDB:Database Password=<password>")
            iscon.Open()
            iscon.Close()
            ' Clears the whole reporting table so it holds only the bill being saved. This runs
            ' before the Try, so an error here is not caught by the handler below.
            cmd = New OleDb.OleDbCommand("delete from reporsale", cnt)
            cmd.ExecuteNonQuery()

            Try
                cmd = New OleDbCommand("select dlno,GSTIN from accmaster where accname=?", cnt)
                addparams(cmd, cmbpartyname.Text)
                reader = cmd.ExecuteReader
                dlno = Nothing
                gstno = Nothing
                ' If several accounts share the name, the last row read wins. If none match, dlno
                ' and gstno stay empty.
                While reader.Read()
                    dlno = reader.Item(0)
                    gstno = reader.Item(1)
                End While
                reader.Close()

                ' One reporting row is written per grid row, in grid order, and i + 1 becomes its
                ' serial number.
                For i = 0 To DataGridView1saleentry.Rows.Count - 1


                    ' Product details are looked up by the name in cell 0. If several products
                    ' share the name, the last one read wins.
                    cmd = New OleDbCommand("select mfg,pack1,pack2,hsncode,cases from product where product_name=?", cnt)
                    addparams(cmd, DataGridView1saleentry.Rows(i).Cells(0).Value)
                    reader = cmd.ExecuteReader
                    mfgname = 0
                    pack = 0
                    hsncode = 0
                    noofcase = 0
                    While reader.Read()
                        ' Only the mfg column is tested for null. When it is null, pack, HSN code
                        ' and case count are also set to 0. If no product row matches, these
                        ' form-level fields stay at 0.
                        If IsDBNull(reader.Item(0)) Then
                            mfgname = 0
                            pack = 0
                            hsncode = 0
                            noofcase = 0

                        Else
                            mfgname = reader.Item(0)
                            ' Packing is built from the two pack columns joined with an asterisk,
                            ' so 10 and 15 give "10*15".
                            pack = reader.Item(1) & "*" & reader.Item(2)
                            hsncode = reader.Item(3)
                            noofcase = reader.Item(4)
                        End If

                    End While
                    reader.Close()
                    ' Expiry and MRP come from the stock row matching the batch in cell 13 and the
                    ' product code in cell 10. Without a match both stay 0, and a null expiry
                    ' zeroes MRP too.
                    cmd = New OleDbCommand("select exp,mrp from productstock where batch=? and procode=?", cnt)
                    addparams(cmd, DataGridView1saleentry.Rows(i).Cells(13).Value, DataGridView1saleentry.Rows(i).Cells(10).Value)
                    reader = cmd.ExecuteReader
                    expdate = 0
                    mrprate = 0
                    While reader.Read()
                        If IsDBNull(reader.Item(0)) Then
                            expdate = 0
                            mrprate = 0
                        Else
                            expdate = reader.Item(0)
                            mrprate = reader.Item(1)
                        End If

                    End While
                    reader.Close()
                    ' The rounding checkbox is forced on while the reporting rows are written.
                    CheckBox1rounded.Checked = True
                    cmd = New OleDb.OleDbCommand("insert into reporsale(saledate,invnosale,partyname,netamounttotal,productname,rateamt,qty,totalamountmiddle,remarks,disper1,disper2,codemanual,partyadd1,head2,serialno,netamt,netrate,msrname,noofitem,totalamount,totaldiscount,tottaltax,transportname,lrno,partyadd2,partymob1,cashdison,cashdispercentage,cashdisamt,frieghttotal,batchno,taxpercentage,expirydate,mfgname,mrpamt,partydlno,partyregno,partymob2,packing1,roundeoff,noofcase,challanno,roadpermit,scheme) values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)", cnt)
                    ' Net rate is cell 12 divided by the quantity in cell 2, so 250 / 5 gives 50.
                    ' This is floating division, so a quantity of 0 yields Infinity or NaN rather
                    ' than an exception. Form-wide values such as totals and party details repeat
                    ' on every row.
                    addparams(cmd, DateTimePicker1.Text, txtinvno.Text, cmbpartyname.Text, txtnetamt.Text, DataGridView1saleentry.Rows(i).Cells(0).Value, DataGridView1saleentry.Rows(i).Cells(1).Value, DataGridView1saleentry.Rows(i).Cells(2).Value, DataGridView1saleentry.Rows(i).Cells(3).Value, txtremarks.Text, DataGridView1saleentry.Rows(i).Cells(4).Value, DataGridView1saleentry.Rows(i).Cells(5).Value, DataGridView1saleentry.Rows(i).Cells(7).Value, txtpartydetals.Text, txtrecamt.Text, i + 1, DataGridView1saleentry.Rows(i).Cells(12).Value, Val(DataGridView1saleentry.Rows(i).Cells(12).Value) / Val(DataGridView1saleentry.Rows(i).Cells(2).Value), cmbperson.Text, Txtnoofitemsale.Text, txtbillamt.Text, txtproductdis.Text, txttaxamtfooter.Text, cmbtransport.Text, cmbvehıcla.Text, txtaddress1.Text, txtmob1.Text, txtonamt.Text, txtper.Text, txtcashdisamt.Text, txtfrieght.Text, DataGridView1saleentry.Rows(i).Cells(13).Value, DataGridView1saleentry.Rows(i).Cells(6).Value, expdate, mfgname, DataGridView1saleentry.Rows(i).Cells(18).Value, dlno, gstno, hsncode, pack, txtroundedoffsale.Text, noofcase, txtchallanno.Text, txtroadpermitno.Text, txtbillfrieght.Text)
                    cmd.ExecuteNonQuery()
                Next
                ' Called only after reporsale holds every line of the bill.
                dosprintsetup()
                For j = 0 To DataGridView1saleentry.Rows.Count - 1
                    ' A line is matched in salepos by the invoice number in cell 9 and the value
                    ' in cell 17. Existing lines are updated and others are inserted.
                    cmd = New OleDb.OleDbCommand("select * from salepos where invno=? and maxno=?", cnt)
                    addparams(cmd, DataGridView1saleentry.Rows(j).Cells(9).Value, DataGridView1saleentry.Rows(j).Cells(17).Value)
                    reader = cmd.ExecuteReader
                    If reader.HasRows Then
                        reader.Close()
                        ' The last two parameters are the WHERE keys. The SET clause writes invno
                        ' from txtinvno, so matched rows take the invoice number currently shown
                        ' on the form.
                        cmd = New OleDbCommand("update salepos set productname=?,salerate=?,qty=?,amountsale=?,saledate=?,invno=?,procode=?,disper=?,disamt=?,totaldisamt=?,netamt=?,details=?,bcode=?,taxper=?,taxamt=?,hsncode=?,ascno=?,maxno=? where invno=? and maxno=?", cnt)
                        addparams(cmd, DataGridView1saleentry.Rows(j).Cells(0).Value, DataGridView1saleentry.Rows(j).Cells(1).Value, Val(DataGridView1saleentry.Rows(j).Cells(2).Value), Val(DataGridView1saleentry.Rows(j).Cells(3).Value), DateTimePicker1.Text, txtinvno.Text, Val(DataGridView1saleentry.Rows(j).Cells(10).Value), Val(DataGridView1saleentry.Rows(j).Cells(4).Value), Val(DataGridView1saleentry.Rows(j).Cells(5).Value), Val(DataGridView1saleentry.Rows(j).Cells(11).Value), Val(DataGridView1saleentry.Rows(j).Cells(12).Value), DataGridView1saleentry.Rows(j).Cells(7).Value, DataGridView1saleentry.Rows(j).Cells(13).Value, DataGridView1saleentry.Rows(j).Cells(6).Value, DataGridView1saleentry.Rows(j).Cells(14).Value, DataGridView1saleentry.Rows(j).Cells(15).Value, DataGridView1saleentry.Rows(j).Cells(16).Value, DataGridView1saleentry.Rows(j).Cells(17).Value, DataGridView1saleentry.Rows(j).Cells(9).Value, DataGridView1saleentry.Rows(j).Cells(17).Value)
                        cmd.ExecuteNonQuery()
                    Else
                        reader.Close()
                        ' No column list is given, so the 18 values must follow the table's own
                        ' column order.
                        cmd = New OleDb.OleDbCommand("insert into salepos values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)", cnt)
                        addparams(cmd, DataGridView1saleentry.Rows(j).Cells(0).Value, DataGridView1saleentry.Rows(j).Cells(1).Value, Val(DataGridView1saleentry.Rows(j).Cells(2).Value), Val(DataGridView1saleentry.Rows(j).Cells(3).Value), DateTimePicker1.Text, txtinvno.Text, Val(DataGridView1saleentry.Rows(j).Cells(10).Value), Val(DataGridView1saleentry.Rows(j).Cells(4).Value), Val(DataGridView1saleentry.Rows(j).Cells(5).Value), Val(DataGridView1saleentry.Rows(j).Cells(11).Value), Val(DataGridView1saleentry.Rows(j).Cells(12).Value), DataGridView1saleentry.Rows(j).Cells(7).Value, DataGridView1saleentry.Rows(j).Cells(13).Value, DataGridView1saleentry.Rows(j).Cells(6).Value, DataGridView1saleentry.Rows(j).Cells(14).Value, DataGridView1saleentry.Rows(j).Cells(15).Value, DataGridView1saleentry.Rows(j).Cells(16).Value, DataGridView1saleentry.Rows(j).Cells(17).Value)
                        cmd.ExecuteNonQuery()
                    End If
                    reader.Close()
                Next
                ' Runs only after all salepos writes finish.
                stockeffect()
                ' The edit button is hidden and disabled only when every step before it succeeded.
                Button12edit.Hide()
                Button12edit.Enabled = False

            Catch ex As Exception
                ' No transaction wraps these statements, so writes executed before the failure
                ' remain in the database.
                MsgBox(ex.Message)
            End Try
        End If


    End Sub

End Class
