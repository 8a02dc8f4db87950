' Prepares a point-of-sale bill form and, on request, saves the current bill and builds its print
' data. Load hides the optional panels and buttons, proposes the next invoice number, and fills
' the party, person, product and invoice-type lists from the database. Button3_Click copies each
' line of DataGridView1saleentry into the reporta table, with party, product and stock details
' looked up per line and the bill totals repeated on every row. It then rewrites the
' saleposdetails record for the invoice number, calls the other sale routines, resets the form for
' the next bill and opens printshow with the chosen invoice format. Both methods reuse the form's
' cmd and reader fields on the cnt connection, one query at a time.
Imports System.Drawing.Graphics
Imports System.Drawing.Printing


Partial Public Class salebillprint
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs when the form opens. It hides the grid, panels and extra buttons and disables the
    ''' invoice number and freight fields, so the user starts on the date picker with Button3
    ''' available.
    ''' </summary>
    Private Sub salebillprint_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        DataGridView1.Hide()
        GroupBox5.Hide()
        cmbpaydetail.Hide()
        GroupBox8.Hide()
        RichTextBox1.Hide()
        Button16.Hide()
        Button4.Hide()
        txtinvno.Enabled = False
        Label33.Hide()
        Button15.Hide()
        TextBox3.Hide()
        ' DataGridView1 gets a single starting row holding "1", although the grid itself stays
        ' hidden.
        DataGridView1.Rows.Add("1")
        Button12edit.Hide()
        Button12edit.Enabled = False
        GroupBox4.Hide()
        txtonamt.Enabled = False
        txtper.Enabled = False
        txtfrieght.Enabled = False
        DataGridView1batchdetails.Hide()
        GroupBox2.Hide()
        ComboBox2.Hide()
        GroupBox3.Hide()
        Button2.Hide()



        cmbtaxper.Hide()

        GroupBox1.Hide()
        Button3.Show()


        txtrecamt.Text = 0

        cmbproductname.BackColor = Color.GreenYellow
        DateTimePicker1.Select()


        Try
            ' The next invoice number is one above the largest stored, so 41 gives 42. An empty
            ' table returns NULL, which becomes 1.
            cmd = New OleDb.OleDbCommand("select max(invno)+1 from saleposdetails", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader(0)) = True Then
                    txtinvno.Text = 1
                Else
                    txtinvno.Text = reader(0)
                End If
            End While
            reader.Close()

            ' Unlike the invoice number, txtmaxno takes the largest maxno as it is, without adding
            ' one.
            cmd = New OleDb.OleDbCommand("select max(maxno) from salepos", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader(0)) = True Then
                    txtmaxno.Text = 1
                Else
                    txtmaxno.Text = reader(0)
                End If
            End While
            reader.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        ' reporta is emptied on opening so that no lines from an earlier bill remain in the print
        ' data.
        cmd = New OleDb.OleDbCommand("delete from reporta", cnt)
        cmd.ExecuteNonQuery()
        cmd = New OleDb.OleDbCommand("select * from saleposdetails", cnt)
        reader = cmd.ExecuteReader
        While reader.Read
            ' The second column of every saved invoice row is added to the invoice-number list.
            txtinvno.Items.Add(reader(1))


        End While
        reader.Close()


        ' Every customer name goes into the party list. The address and mobile boxes are
        ' overwritten on each row, so after the loop they hold the last customer read.
        cmd = New OleDb.OleDbCommand("select accname,add1,mob1 from accountnameentry where accgroup='CUSTOMER'", cnt)
        reader = cmd.ExecuteReader
        While reader.Read
            cmbpartyname.Items.Add(reader(0))
            txtaddress1.Text = reader(1)
            txtmob1.Text = reader(2)
        End While
        reader.Close()

        cmd = New OleDb.OleDbCommand("select accname from accountnameentry where accgroup='Person'", cnt)
        reader = cmd.ExecuteReader
        While reader.Read
            cmbperson.Items.Add(reader(0))

        End While
        reader.Close()

        cmd = New OleDb.OleDbCommand("select * from inv_type where invtype='POS INVOICE'", cnt)
        reader = cmd.ExecuteReader
        While reader.Read
            ' If several POS INVOICE rows exist, the last one read sets the invoice type.
            cmbinvtype.Text = reader(0)

        End While
        reader.Close()
        cmd = New OleDb.OleDbCommand("select productname from productname order by productname asc", cnt)
        reader = cmd.ExecuteReader
        While reader.Read
            cmbproductname.Items.Add(reader(0))


        End While
        reader.Close()

        Try
            cmd = New OleDb.OleDbCommand("select posdisandtaxon from salessetup", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                ' A stored 1 checks CheckBox3 and shows GroupBox1, and any other value hides it.
                ' With more than one salessetup row, the last row read decides.
                If reader(0) = 1 Then
                    CheckBox3.Checked = True
                    GroupBox1.Show()

                Else
                    CheckBox3.Checked = False
                    GroupBox1.Hide()

                End If

            End While

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        Button3.Show()

    End Sub

    ''' <summary>
    ''' Saves and prints the bill in the grid, and the order of steps matters. reporta is cleared
    ''' and filled with one row per line, the sale header is updated, and the other sale routines
    ''' run. Only then is the form reset and the preview opened. Everything after the empty-grid
    ''' check shares one Try, so an error stops the remaining steps and leaves reporta holding only
    ''' the lines written so far.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        ' With no lines there is nothing to print, so the click stops before reporta is touched.
        If DataGridView1saleentry.Rows.Count = 0 Then
            MsgBox("< --- Please Add Item Name ---- >")
            Exit Sub
        End If
        cmd = New OleDb.OleDbCommand("delete from reporta", cnt)
        cmd.ExecuteNonQuery()

        Try
            ' Drug licence and GST numbers come from the party's account. If the name matches no
            ' account, dlno and gstno stay empty, because they are cleared before the read.
            cmd = New OleDb.OleDbCommand("select dlno,gstin from accountnameentry where accname=?", cnt)
            cmd.Parameters.AddWithValue("?", cmbpartyname.Text)
            reader = cmd.ExecuteReader
            dlno = Nothing
            gstno = Nothing
            While reader.Read
                dlno = reader(0)
                gstno = reader(1)
            End While
            reader.Close()

            ' Each grid line becomes one reporta row. Header values such as company, party and
            ' totals are repeated on every row.
            For i = 0 To DataGridView1saleentry.Rows.Count - 1

                cmd = New OleDb.OleDbCommand("select mfgname,pack1,pack2,hsncode,pack2 from productname where productname=?", cnt)
                cmd.Parameters.AddWithValue("?", DataGridView1saleentry.Rows(i).Cells(0).Value & "")
                reader = cmd.ExecuteReader
                ' hsncode, the one printed, is "0" when no product row matches.
                hsncode = 0
                While reader.Read
                    ' When the product's mfgname is NULL, all four values are set to 0 instead of
                    ' being read from the row.
                    If IsDBNull(reader(0)) = True Then
                        mfgname = 0
                        pack = 0
                        hsncode = 0
                        noofcase = 0
                    Else
                        mfgname = reader(0)
                        ' pack joins the two pack sizes with an asterisk, so 10 and 15 give
                        ' "10*15".
                        pack = reader(1) & "*" & reader(2)
                        hsncode = reader(3)
                        noofcase = reader(4)
                    End If

                End While
                reader.Close()

                ' The stock row must match both the batch in column 13 and the product name.
                ' expdate and mrprate are not cleared first, so a line with no match keeps the
                ' values from the line before.
                cmd = New OleDb.OleDbCommand("select expirydate,mrprate from stockentry where batchno=? and productname=?", cnt)
                cmd.Parameters.AddWithValue("?", DataGridView1saleentry.Rows(i).Cells(13).Value & "")
                cmd.Parameters.AddWithValue("?", DataGridView1saleentry.Rows(i).Cells(0).Value & "")
                reader = cmd.ExecuteReader
                While reader.Read
                    If IsDBNull(reader(0)) = True Then
                        expdate = 0
                        mrprate = 0
                    Else
                        expdate = reader(0)
                        mrprate = reader(1)
                    End If
                End While
                reader.Close()
                CheckBox1rounded.Checked = True
                ' Column 8 has to convert to a Date. It is printed as month and four-digit year in
                ' MM/yyyy form.
                Dim mdate As Date = DataGridView1saleentry.Rows(i).Cells(8).Value

                ' The column list skips r15, so the 46 parameters below fill r1 to r14 and then
                ' r16 to r47. OLE DB binds ? markers by position, so adding or moving one
                ' parameter shifts every later column.
                cmd = New OleDb.OleDbCommand("insert into reporta(r1,r2,r3,r4,r5,r6,r7,r8,r9,r10,r11,r12,r13,r14,r16,r17,r18,r19,r20,r21,r22,r23,r24,r25,r26,r27,r28,r29,r30,r31,r32,r33,r34,r35,r36,r37,r38,r39,r40,r41,r42,r43,r44,r45,r46,r47) values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)", cnt)
                cmd.Parameters.AddWithValue("?", homepage.Labelcompany.Text)
                cmd.Parameters.AddWithValue("?", homepage.Labeladd1.Text)
                cmd.Parameters.AddWithValue("?", homepage.Labeladd2.Text)
                cmd.Parameters.AddWithValue("?", dlno & "")
                cmd.Parameters.AddWithValue("?", gstno & "")
                cmd.Parameters.AddWithValue("?", cmbpartyname.Text)
                cmd.Parameters.AddWithValue("?", txtpartydetals.Text)
                cmd.Parameters.AddWithValue("?", txtaddress1.Text)
                cmd.Parameters.AddWithValue("?", txtmob1.Text)
                ' r10 and r13 get fixed text rather than form data.
                cmd.Parameters.AddWithValue("?", "patient reg no")
                cmd.Parameters.AddWithValue("?", DateTimePicker1.Text)
                cmd.Parameters.AddWithValue("?", txtinvno.Text)
                cmd.Parameters.AddWithValue("?", "")
                cmd.Parameters.AddWithValue("?", txtremarks.Text)
                ' r16 is the line's serial number, starting at 1 for the first grid row.
                cmd.Parameters.AddWithValue("?", CStr(i + 1))
                cmd.Parameters.AddWithValue("?", DataGridView1saleentry.Rows(i).Cells(0).Value & "")
                cmd.Parameters.AddWithValue("?", hsncode & "")
                cmd.Parameters.AddWithValue("?", DataGridView1saleentry.Rows(i).Cells(13).Value & "")
                cmd.Parameters.AddWithValue("?", mdate.ToString("MM/yyyy"))
                cmd.Parameters.AddWithValue("?", DataGridView1saleentry.Rows(i).Cells(18).Value & "")
                cmd.Parameters.AddWithValue("?", DataGridView1saleentry.Rows(i).Cells(1).Value & "")
                cmd.Parameters.AddWithValue("?", "0")
                cmd.Parameters.AddWithValue("?", DataGridView1saleentry.Rows(i).Cells(4).Value & "")
                cmd.Parameters.AddWithValue("?", DataGridView1saleentry.Rows(i).Cells(3).Value & "")
                cmd.Parameters.AddWithValue("?", DataGridView1saleentry.Rows(i).Cells(6).Value & "")
                cmd.Parameters.AddWithValue("?", DataGridView1saleentry.Rows(i).Cells(5).Value & "")
                cmd.Parameters.AddWithValue("?", DataGridView1saleentry.Rows(i).Cells(2).Value & "")
                cmd.Parameters.AddWithValue("?", "0")
                cmd.Parameters.AddWithValue("?", DataGridView1saleentry.Rows(i).Cells(11).Value & "")
                cmd.Parameters.AddWithValue("?", "0")
                cmd.Parameters.AddWithValue("?", DataGridView1saleentry.Rows(i).Cells(14).Value & "")
                cmd.Parameters.AddWithValue("?", DataGridView1saleentry.Rows(i).Cells(12).Value & "")
                ' r34 is column 12 divided by column 2, so 250 and 10 give 25. A blank or zero
                ' column 2 makes Val return 0, which gives 0 instead of a division error.
                cmd.Parameters.AddWithValue("?", If(Val(DataGridView1saleentry.Rows(i).Cells(2).Value) = 0, 0, DataGridView1saleentry.Rows(i).Cells(12).Value / Val(DataGridView1saleentry.Rows(i).Cells(2).Value)) & "")
                cmd.Parameters.AddWithValue("?", txtbillamt.Text)
                cmd.Parameters.AddWithValue("?", txtproductdis.Text)
                cmd.Parameters.AddWithValue("?", txttaxamtfooter.Text)
                cmd.Parameters.AddWithValue("?", txtfrieght.Text)
                cmd.Parameters.AddWithValue("?", txtroundedoffsale.Text)
                cmd.Parameters.AddWithValue("?", txtnetamt.Text)
                cmd.Parameters.AddWithValue("?", txtper.Text)
                cmd.Parameters.AddWithValue("?", txtcashdisamt.Text)
                cmd.Parameters.AddWithValue("?", txtreceiveamt.Text)
                ' r44 is the amount still owed, the net amount minus the amount received, so 1180
                ' and 1000 give 180.
                cmd.Parameters.AddWithValue("?", CStr(Val(txtnetamt.Text) - Val(txtreceiveamt.Text)))
                cmd.Parameters.AddWithValue("?", DataGridView1saleentry.Rows(i).Cells(7).Value & "")
                cmd.Parameters.AddWithValue("?", txtremarks.Text)
                cmd.Parameters.AddWithValue("?", DateTimePicker2.Text)
                cmd.ExecuteNonQuery()

            Next
            'salepos

            cmd = New OleDb.OleDbCommand("update saleposdetails set saledate=?,invno=?,partyname=?,partyid=?,salebillamt=?,mode=?,paymentdetails=?,recamt=?,person=?,transport=?,lrno=?,remarks=?,onamt=?,per=?,cashdis=?,frieght=?,add1=?,mob1=?,roundedoff=?,challanno=?,roadpermitno=?,totalbillfrieght=?,deliverydate=? where invno=?", cnt)
            cmd.Parameters.AddWithValue("?", DateTimePicker1.Text)
            cmd.Parameters.AddWithValue("?", Val(txtinvno.Text))
            cmd.Parameters.AddWithValue("?", cmbpartyname.Text)
            cmd.Parameters.AddWithValue("?", Val(txtpno.Text))
            cmd.Parameters.AddWithValue("?", Val(txtnetamt.Text))
            cmd.Parameters.AddWithValue("?", cmbpaydetail.Text)
            cmd.Parameters.AddWithValue("?", txtpartydetals.Text)
            cmd.Parameters.AddWithValue("?", Val(txtreceiveamt.Text))
            cmd.Parameters.AddWithValue("?", cmbperson.Text)
            cmd.Parameters.AddWithValue("?", cmbtransport.Text)
            cmd.Parameters.AddWithValue("?", cmbvehıcla.Text)
            cmd.Parameters.AddWithValue("?", txtremarks.Text)
            cmd.Parameters.AddWithValue("?", Val(txtonamt.Text))
            cmd.Parameters.AddWithValue("?", Val(txtper.Text))
            cmd.Parameters.AddWithValue("?", Val(txtcashdisamt.Text))
            cmd.Parameters.AddWithValue("?", Val(txtfrieght.Text))
            cmd.Parameters.AddWithValue("?", txtaddress1.Text)
            cmd.Parameters.AddWithValue("?", txtmob1.Text)
            cmd.Parameters.AddWithValue("?", Val(txtroundedoffsale.Text))
            cmd.Parameters.AddWithValue("?", txtchallanno.Text)
            cmd.Parameters.AddWithValue("?", txtroadpermitno.Text)
            cmd.Parameters.AddWithValue("?", Val(txtbillfrieght.Text))
            cmd.Parameters.AddWithValue("?", DateTimePicker2.Text)
            cmd.Parameters.AddWithValue("?", Val(txtinvno.Text))
            cmd.ExecuteNonQuery()


            CheckBox1rounded.Checked = True

            ' These routines run before the grid and totals are cleared, so they still see the
            ' bill just saved.
            salebpos()
            smssetting()
            stockeffect()
            ' The saved number joins the invoice list before the box moves on.
            txtinvno.Items.Add(txtinvno.Text)
            DataGridView1saleentry.Rows.Clear()
            ' The form goes back to a counter sale with zeroed amounts, ready for the next bill.
            cmbpartyname.Text = "COUNTER SALE"
            txtpartydetals.Text = 0
            txtbillamt.Text = 0
            txtproductdis.Text = 0
            txtnetamt.Text = 0
            txttaxamtfooter.Text = 0

            txtrecamt.Text = 0
            lblreturnamt.Text = 0
            txtfrieght.Text = 0
            txtaddress1.Text = ""
            txtmob1.Text = ""
            txtroundedoffsale.Text = 0
            txtchallanno.Text = 0
            txtroadpermitno.Text = 0

            txtbillfrieght.Text = 0
            txtreceiveamt.Text = 0
            ' The invoice box advances by one, so 57 becomes 58.
            txtinvno.Text = Val(txtinvno.Text) + 1
            CheckBox1rounded.Checked = True
            ' The preview comes last, once the bill is saved. The chosen invoice format is handed to
            ' it through its label.
            printshow.Label1printshow.Text = cmbinvformat.Text

            ' As an owned form, printshow stays in front of this form and closes with it.
            AddOwnedForm(printshow)
            printshow.Show()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

End Class
