' Saves edits to, prints or deletes a stored green-vegetable sale return, keyed by the entry
' number in txtinvnoauoto. Button4 checks the form and recomputes totals from the grid. In one
' transaction it then takes the old line quantities back out of stockentry, rewrites the header
' row and replaces the detail rows. After the commit it adds the grid quantities to stock, and it
' may call billprintshow, which fills the reporta table and opens printshow. Every method reuses
' the shared cmd, reader and cnt members, so each step builds a new command before it runs.
Imports System.Data
Imports System.Data.OleDb


Partial Public Class salegrennvegreturn
    Inherits System.Windows.Forms.Form

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        '-----------------------------------------NET TOTAL AMOUNT------------------------------------------------
        If txtinvnoparty.Text = "" Then
            MsgBox("<--- Please Enter Inv No --->")
            txtinvnoparty.Select()
            Exit Sub
        End If
        If txtnameedit.Text = "" Then
            MsgBox("<--- Please Name Edit --->")
            txtname.Select()
            Exit Sub
        End If
        ' CheckBox1 is cleared during validation and set again only once the account name and grid
        ' checks pass, so a failure at either check leaves it unchecked.
        CheckBox1.Checked = False
        If txtname.Text = "" Then
            MsgBox("<--- Please Fill Account Name --- >")
            txtname.Select()
            Exit Sub
        End If
        ' Nothing compared with an Integer means 0, so this stops the save when the grid has no
        ' rows.
        If DataGridView1.Rows.Count = Nothing Then
            MsgBox("<--- Please Fill Product Name --- >")
            txtproductname.Select()
            Exit Sub
        End If
        CheckBox1.Checked = True
        ' Both totals start from 0 because the loop adds to whatever is already in the text boxes.
        txtamt.Text = 0
        txtnetamt.Text = 0
        For x As Integer = 0 To DataGridView1.Rows.Count - 1
            ' A cell holding the text NaN is rewritten as "0" in columns 14 and 15, so those cells
            ' are stored as numbers when the rows are saved below.
            If DataGridView1.Rows(x).Cells(14).Value = "NaN" Then
                DataGridView1.Rows(x).Cells(14).Value = "0"
            End If
            If DataGridView1.Rows(x).Cells(15).Value = "NaN" Then
                DataGridView1.Rows(x).Cells(15).Value = "0"
            End If
            ' Gross amount sums column 10 and net amount sums column 15, both through Val; for
            ' example, net cells "100" and "50" give 150.
            txtamt.Text = Val(txtamt.Text) + Val(DataGridView1.Rows(x).Cells(10).Value)
            txtnetamt.Text = Val(txtnetamt.Text) + Val(DataGridView1.Rows(x).Cells(15).Value)
        Next
        ' Total charge is transport + gaddi + labour + other, for example 10 + 5 + 0 + 5 = 20.
        txttotalcharge.Text = Val(txttransportcharge.Text) + Val(txtgaddicharge.Text) + Val(txtlabourcharge.Text) + Val(txtothercharge.Text)
        ' Carrying and fare are not part of total charge, so they are added separately: 150 + 20 +
        ' 0 (fare) + 30 (carrying) gives a net of 200.
        txtnetamt.Text = Val(txtnetamt.Text) + Val(txttotalcharge.Text) + Val(txtfareamt.Text) + Val(txtcarringcharge.Text)
        If MsgBox("DO YOU WANT TO UPDATE", MsgBoxStyle.YesNo + MsgBoxStyle.Information) = MsgBoxResult.Yes Then
            ' Every command up to the commit is enlisted in this transaction, so a failure undoes
            ' the stock reversal, the header update and the detail changes together.
            Dim tr As OleDbTransaction = cnt.BeginTransaction()
            Try
                ' The stored lines are read before the update overwrites them, so the stock taken
                ' back out is the old quantities, and the edited ones go in below.
                cmd = New OleDbCommand("select qty,productname,batchno from salegreenvegdetailsreturn where entryno=?", cnt)
                cmd.Transaction = tr
                cmd.Parameters.AddWithValue("?", txtinvnoauoto.Text)
                reader = cmd.ExecuteReader
                While reader.Read
                    cmd = New OleDbCommand("update stockentry set totalstock=totalstock - ? where productname=? and batchno=?", cnt)
                    cmd.Transaction = tr
                    ' Val turns the stored quantity into a number, and appending "" turns a DBNull
                    ' product or batch into an empty string.
                    cmd.Parameters.AddWithValue("?", Val(reader(0)))
                    cmd.Parameters.AddWithValue("?", reader(1) & "")
                    cmd.Parameters.AddWithValue("?", reader(2) & "")
                    cmd.ExecuteNonQuery()
                End While
                reader.Close()
                ' OleDb parameters are positional, so the 24 values below must follow the
                ' placeholder order exactly; the last one is the WHERE key.
                cmd = New OleDbCommand("update salegreenvegreturn set entryno=?,entrydate=?,accountname=?,mobileno=?,address1=?,invno=?,vanno=?,transportname=?,mode=?,person=?,totalamt=?,totaldisamt=?,totaltaxamt=?,totalnetamt=?,transportamt=?,carringamt=?,gaddiamt=?,labouramt=?,otheramt=?,fareamt=?,fareheadingname=?,carringheadingname=?,billnotes=? where entryno=?", cnt)
                cmd.Transaction = tr
                ' entryno is set to the same value it is matched on, so the record keeps its key.
                cmd.Parameters.AddWithValue("?", txtinvnoauoto.Text)
                cmd.Parameters.AddWithValue("?", DATETIMEPIKERreg.Text)
                cmd.Parameters.AddWithValue("?", txtname.Text)
                cmd.Parameters.AddWithValue("?", txtmobno.Text)
                cmd.Parameters.AddWithValue("?", txtaddress1.Text)
                cmd.Parameters.AddWithValue("?", txtinvnoparty.Text)
                cmd.Parameters.AddWithValue("?", txtvanno.Text)
                cmd.Parameters.AddWithValue("?", txttransportname.Text)
                cmd.Parameters.AddWithValue("?", ComboBox1.Text)
                cmd.Parameters.AddWithValue("?", cmbrefby.Text)
                cmd.Parameters.AddWithValue("?", txtamt.Text)
                cmd.Parameters.AddWithValue("?", txtdis.Text)
                cmd.Parameters.AddWithValue("?", txttax.Text)
                cmd.Parameters.AddWithValue("?", txtnetamt.Text)
                cmd.Parameters.AddWithValue("?", txttransportcharge.Text)
                cmd.Parameters.AddWithValue("?", txtcarringcharge.Text)
                cmd.Parameters.AddWithValue("?", txtgaddicharge.Text)
                cmd.Parameters.AddWithValue("?", txtlabourcharge.Text)
                cmd.Parameters.AddWithValue("?", txtothercharge.Text)
                cmd.Parameters.AddWithValue("?", txtfareamt.Text)
                cmd.Parameters.AddWithValue("?", cmbfare.Text)
                cmd.Parameters.AddWithValue("?", cmbcarring.Text)
                cmd.Parameters.AddWithValue("?", txtnotes.Text)
                cmd.Parameters.AddWithValue("?", txtinvnoauoto.Text)
                cmd.ExecuteNonQuery()
                ' All stored detail rows for this entry are removed, and the loop below writes the
                ' grid back row by row.
                cmd = New OleDbCommand("delete from salegreenvegdetailsreturn where entryno=?", cnt)
                cmd.Transaction = tr
                cmd.Parameters.AddWithValue("?", txtinvnoauoto.Text)
                cmd.ExecuteNonQuery()
                For c As Integer = 0 To DataGridView1.Rows.Count - 1
                    cmd = New OleDbCommand("select * from salegreenvegdetailsreturn where entryno=? and productname=? and batchno=?", cnt)
                    cmd.Transaction = tr
                    cmd.Parameters.AddWithValue("?", txtinvnoauoto.Text)
                    cmd.Parameters.AddWithValue("?", ParamValue(DataGridView1.Rows(c).Cells(0).Value))
                    cmd.Parameters.AddWithValue("?", ParamValue(DataGridView1.Rows(c).Cells(1).Value))
                    reader = cmd.ExecuteReader
                    ' After the delete, a row is found here only when an earlier grid row in this
                    ' loop had the same product and batch. In that case the later grid row
                    ' overwrites it instead of adding a second row.
                    If reader.HasRows = True Then
                        reader.Close()
                        cmd = New OleDbCommand("update salegreenvegdetailsreturn set productname=?,batchno=?,trademark=?,carry=?,qty=?,weight=?,salerate=?,charge=?,amount=?,labouramt=?,totalamtmid=?,disamt=?,onamt=?,taxamt=?,netrate=?,netamt=?,entryno=?,entrydate=?,accountname=?,vanno=? where entryno=? and productname=? and batchno=?", cnt)
                        cmd.Transaction = tr
                        ' Grid cells 0 to 15 map in order onto productname through netamt.
                        For col As Integer = 0 To 15
                            cmd.Parameters.AddWithValue("?", ParamValue(DataGridView1.Rows(c).Cells(col).Value))
                        Next
                        cmd.Parameters.AddWithValue("?", txtinvnoauoto.Text)
                        cmd.Parameters.AddWithValue("?", DATETIMEPIKERreg.Text)
                        cmd.Parameters.AddWithValue("?", txtname.Text)
                        ' Cell 16 fills vanno, and the last three values repeat the WHERE key.
                        cmd.Parameters.AddWithValue("?", ParamValue(DataGridView1.Rows(c).Cells(16).Value))
                        cmd.Parameters.AddWithValue("?", txtinvnoauoto.Text)
                        cmd.Parameters.AddWithValue("?", ParamValue(DataGridView1.Rows(c).Cells(0).Value))
                        cmd.Parameters.AddWithValue("?", ParamValue(DataGridView1.Rows(c).Cells(1).Value))
                        cmd.ExecuteNonQuery()
                    Else
                        reader.Close()
                        ' The insert has no column list, so the values must follow the table's own
                        ' column order: 16 grid cells, entry number, date, account name, user
                        ' name, cell 16, then three fixed strings.
                        cmd = New OleDbCommand("insert into salegreenvegdetailsreturn values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,'G.Exp','Labour','Discount A/c' )", cnt)
                        cmd.Transaction = tr
                        For col As Integer = 0 To 15
                            cmd.Parameters.AddWithValue("?", ParamValue(DataGridView1.Rows(c).Cells(col).Value))
                        Next
                        cmd.Parameters.AddWithValue("?", txtinvnoauoto.Text)
                        cmd.Parameters.AddWithValue("?", DATETIMEPIKERreg.Text)
                        cmd.Parameters.AddWithValue("?", txtname.Text)
                        cmd.Parameters.AddWithValue("?", accountwork.lblusername.Text)
                        cmd.Parameters.AddWithValue("?", ParamValue(DataGridView1.Rows(c).Cells(16).Value))
                        cmd.ExecuteNonQuery()
                    End If
                    reader.Close()
                Next
            Catch ex As Exception
                ' The reader may still be open when an error is thrown mid-loop, so it is closed
                ' before the rollback.
                If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
                tr.Rollback()
                MsgBox(ex.Message)
                Exit Sub
            End Try
            ' The commit is reached only if no exception occurred inside the Try.
            tr.Commit()

            'update stock entry 
            For z = 0 To DataGridView1.Rows.Count - 1
                cmd = New OleDbCommand("select * from stockentry where productname=? and batchno=?", cnt)
                cmd.Parameters.AddWithValue("?", ParamValue(DataGridView1.Rows(z).Cells(0).Value))
                cmd.Parameters.AddWithValue("?", ParamValue(DataGridView1.Rows(z).Cells(1).Value))
                reader = cmd.ExecuteReader
                ' Only products that already have a stockentry row for this batch are adjusted;
                ' others get no stock row.
                If reader.HasRows = True Then
                    reader.Close()
                    ' Val turns the quantity in cell 4 into a number before it is put into the SQL
                    ' text; "12.5" gives totalstock=totalstock +12.5.
                    cmd = New OleDbCommand("update stockentry set totalstock=totalstock +" & Val(DataGridView1.Rows(z).Cells(4).Value) & " where productname=? and batchno=?", cnt)
                    cmd.Parameters.AddWithValue("?", ParamValue(DataGridView1.Rows(z).Cells(0).Value))
                    cmd.Parameters.AddWithValue("?", ParamValue(DataGridView1.Rows(z).Cells(1).Value))
                    cmd.ExecuteNonQuery()
                End If
                reader.Close()
            Next
        End If


        ' The print prompt appears whenever CheckBox3 is checked, even if the update prompt was
        ' answered No.
        If CheckBox3.Checked = True Then
            If MsgBox("DO YOU WANT TO PRINT", MsgBoxStyle.YesNo + MsgBoxStyle.Information) = MsgBoxResult.Yes Then
                billprintshow()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Empty grid cells come back as Nothing and are passed as an empty string; DBNull and any
    ''' other value are returned unchanged.
    ''' </summary>
    Private Function ParamValue(ByVal value As Object) As Object
        If value Is Nothing Then Return ""
        Return value
    End Function

    Sub billprintshow()
        ' reporta is cleared first, so it holds only this bill's lines when printshow opens.
        cmd = New OleDbCommand("delete from reporta", cnt)
        cmd.ExecuteNonQuery()
        For z As Integer = 0 To DataGridView1.Rows.Count - 1
            ' If several product rows match the name, the loop keeps the last one. If none match,
            ' mfgname stays Nothing and ParamValue turns it into an empty string.
            cmd = New OleDbCommand("select hsncode,unitname,companyname,pack1,barcodeno,mfgname from productname where productname=?", cnt)
            cmd.Parameters.AddWithValue("?", ParamValue(DataGridView1.Rows(z).Cells(0).Value))
            reader = cmd.ExecuteReader
            Dim barcodeno, companyname, hsncode, pack1, unitname, mfgname As String
            While (reader.Read())
                hsncode = reader(0).ToString()
                unitname = reader(1).ToString()
                companyname = reader(2).ToString()
                pack1 = reader(3).ToString()
                barcodeno = reader(4).ToString()
                mfgname = reader(5).ToString()
            End While
            reader.Close()
            ' The column list names 27 columns and skips r15. The header values (company,
            ' addresses, party, date, invoice number, charges) repeat on every line row.
            cmd = New OleDbCommand("insert into reporta(r1,r2,r3,r4,r5,r6,r7,r8,r9,r10,r11,r12,r13,r14,r16,r17,r18,r19,r20,r21,r22,r23,r24,r25,r26,r27,r28) values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)", cnt)
            cmd.Parameters.AddWithValue("?", login.ComboBox1.Text)
            cmd.Parameters.AddWithValue("?", greenvegetablework.Labeladdress1.Text)
            cmd.Parameters.AddWithValue("?", greenvegetablework.Labeladdress1.Text)
            cmd.Parameters.AddWithValue("?", txtname.Text)
            cmd.Parameters.AddWithValue("?", txtaddress1.Text)
            cmd.Parameters.AddWithValue("?", DATETIMEPIKERreg.Text)
            cmd.Parameters.AddWithValue("?", txtinvnoparty.Text)
            ' r8 is a 1-based line number, so the first grid row is written as "1".
            cmd.Parameters.AddWithValue("?", CStr(z + 1))
            cmd.Parameters.AddWithValue("?", ParamValue(DataGridView1.Rows(z).Cells(0).Value))
            cmd.Parameters.AddWithValue("?", ParamValue(DataGridView1.Rows(z).Cells(2).Value))
            cmd.Parameters.AddWithValue("?", ParamValue(DataGridView1.Rows(z).Cells(3).Value))
            cmd.Parameters.AddWithValue("?", ParamValue(DataGridView1.Rows(z).Cells(4).Value))
            cmd.Parameters.AddWithValue("?", ParamValue(DataGridView1.Rows(z).Cells(5).Value))
            cmd.Parameters.AddWithValue("?", ParamValue(DataGridView1.Rows(z).Cells(6).Value))
            cmd.Parameters.AddWithValue("?", ParamValue(DataGridView1.Rows(z).Cells(7).Value))
            cmd.Parameters.AddWithValue("?", ParamValue(DataGridView1.Rows(z).Cells(8).Value))
            cmd.Parameters.AddWithValue("?", txtnetamt.Text)
            cmd.Parameters.AddWithValue("?", txttransportcharge.Text)
            cmd.Parameters.AddWithValue("?", txtcarringcharge.Text)
            cmd.Parameters.AddWithValue("?", txtgaddicharge.Text)
            cmd.Parameters.AddWithValue("?", txtlabourcharge.Text)
            cmd.Parameters.AddWithValue("?", txtothercharge.Text)
            cmd.Parameters.AddWithValue("?", txttotalcharge.Text)
            cmd.Parameters.AddWithValue("?", txtfareamt.Text)
            cmd.Parameters.AddWithValue("?", ParamValue(DataGridView1.Rows(z).Cells(9).Value))
            cmd.Parameters.AddWithValue("?", ParamValue(DataGridView1.Rows(z).Cells(10).Value))
            cmd.Parameters.AddWithValue("?", ParamValue(mfgname))
            cmd.ExecuteNonQuery()
        Next
        ' printshow is given the label text taxinvveg, then shown as a form owned by this one.
        printshow.Label1printshow.Text = ("taxinvveg")
        AddOwnedForm(printshow)
        printshow.Show()


    End Sub

    Private Sub btndel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btndel.Click
        ' The header and details are deleted by entry number as separate commands, with no
        ' transaction and no stockentry adjustment, and the form closes once both have run.
        If MsgBox("DO YOU WANT TO BIILL DELETE : " & txtinvnoauoto.Text & " ", MsgBoxStyle.YesNo + MsgBoxStyle.Information) = MsgBoxResult.Yes Then
            cmd = New OleDbCommand("delete from salegreenvegreturn where entryno=?", cnt)
            cmd.Parameters.AddWithValue("?", txtinvnoauoto.Text)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("delete from salegreenvegdetailsreturn where entryno=?", cnt)
            cmd.Parameters.AddWithValue("?", txtinvnoauoto.Text)
            cmd.ExecuteNonQuery()
            Me.Close()
        End If

    End Sub

End Class
