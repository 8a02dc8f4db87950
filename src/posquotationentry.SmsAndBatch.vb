' Handles parts of the quotation entry form: folding one entered item into the running footer
' totals, sending an SMS built from a stored template, picking a rate from stock batches or a
' product stock row, and moving focus between header fields on Enter. The methods share form
' controls and class-level fields such as cmd, reader, cnt, a, b, c and taxrate instead of passing
' values. showbatch fills txtrate and txtbcode, which the item-total code later reads. smssetting
' reads txtnetamt and the party and invoice fields, so the message reflects whatever is on the
' form when it runs.
Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports System.Data.Sql

Partial Public Class posquotationentry
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Adds the current entry line to the footer totals, deducts its quantity from the shown stock,
    ''' clears the entry fields and returns focus for the next item.
    ''' </summary>
    Private Sub DataGridView2_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

        ' txtper is zeroed before the cash discount step, so that step always gives 0 and leaves
        ' net unchanged: net 500 gives onamt 500, cashdis 0, net 500.
        txtonamt.Text = Val(0)
        txtper.Text = Val(0)

        txtonamt.Text = Val(0)

        txtonamt.Text = txtnetamt.Text
        txtcashdisamt.Text = Val(txtonamt.Text) * Val(txtper.Text) / 100
        txtnetamt.Text = Val(txtonamt.Text) - Val(txtcashdisamt.Text)


        ' Turns a GST label into its bare percentage, so "GST18%" becomes "18". Any other text is
        ' left as is. The tax amount below reads txttaxper, not this combo.
        If cmbtaxper.Text = "GST0%" Then
            cmbtaxper.Text = 0
        End If
        If cmbtaxper.Text = "GST5%" Then
            cmbtaxper.Text = 5
        End If
        If cmbtaxper.Text = "GST12%" Then
            cmbtaxper.Text = 12
        End If

        If cmbtaxper.Text = "GST18%" Then
            cmbtaxper.Text = 18
        End If

        If cmbtaxper.Text = "GST28%" Then
            cmbtaxper.Text = 28
        End If


        ' a is the percent discount, b the flat discount, c their sum, and taxrate the taxable
        ' value. For example, rate 100, qty 2, disper 10 and disamt 5 give a=20, c=25 and taxable
        ' 175. At 12% tax that gives 21.
        a = Val(txtrate.Text) * Val(txtqty.Text) * Val(txtdisper.Text) / 100
        b = Val(txtdisamt.Text)
        c = Val(a + b)
        taxrate = Val(Val(txtrate.Text) * Val(txtqty.Text)) - Val(c)

        txttaxamt.Text = taxrate * Val(txttaxper.Text) / 100
        txtqty.BackColor = Color.Yellow
        ' Uses the serial before txtmaxno itself is incremented below.
        maxnodecimal = Val(txtmaxno.Text) + 1


        ' Unlike Val, which yields 0 for non-numeric text, CDbl raises an exception on empty or
        ' non-numeric rate or quantity. With the example above, 200 is added to the bill.
        txtbillamt.Text = Val(txtbillamt.Text) + Val(CDbl(txtrate.Text) * CDbl(txtqty.Text))


        txtproductdis.Text = Val(txtproductdis.Text) + Val(c)
        txttaxamtfooter.Text = Val(txttaxamtfooter.Text) + Val(txttaxamt.Text)


        ' Net is rebuilt from the three running footers, not adjusted in place. With the example
        ' it grows by 200 + 21 - 25 = 196.
        txtnetamt.Text = Val(Val(txtbillamt.Text) + Val(txttaxamtfooter.Text) - Val(txtproductdis.Text))

        txtbcodestock.Text = Val(txtbcodestock.Text) - Val(txtqty.Text)
        txtmaxno.Text = Val(txtmaxno.Text) + 1
        ' The reset runs after every total has read these fields. Moving it earlier would add
        ' zeros.
        cmbproductname.Text = ""
        txtrate.Text = Val(0)
        txtqty.Text = Val(0)
        txtamount.Text = Val(0)
        txtpno.Text = Val(0)


        txtdisper.Text = Val(0)
        txtdisamt.Text = Val(0)
        c = 0

        TextBox1.Text = Val(0)
        txttaxamt.Text = Val(0)


        GroupBox2.Hide()

        ComboBox2.Text = " "
        Txtnoofitemsale.Text = CDbl(Txtnoofitemsale.Text) + 1
        ' CheckBox2 chooses whether the next item starts from ComboBox2 or from the product name
        ' box.
        If CheckBox2.Checked = True Then


            ComboBox2.BackColor = Color.GreenYellow
            ComboBox2.Select()
        Else


            cmbproductname.BackColor = Color.GreenYellow
            cmbproductname.Select()
        End If


    End Sub
    Private Sub DataGridView2_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

    End Sub
    ''' <summary>
    ''' Builds a message from the stored 'pos' template and sends it with an HTTP GET. It sends only
    ''' when the block flag is 1 and a 10-character mobile number is present.
    ''' </summary>
    Public Sub smssetting()
        Dim str(), str1(), astr, neww, smsid, mno As String

        Dim st1, st2, st3 As String
        Dim resstream As System.IO.Stream
        Dim resstream1 As System.IO.Stream
        Dim req As System.Net.WebRequest
        Dim smsreader As System.IO.StreamReader
        Dim response As System.Net.HttpWebResponse
        Dim to1, from1, msg1, strgg As String
        Dim smsblock As Integer

        mno = ""
        smsid = ""
        strgg = smsid
        ' If several rows match, the last one read wins. With no row, smsblock stays 0 and nothing
        ' is sent.
        cmd = New OleDb.OleDbCommand("select id from blocksms where type='pos'", cnt)
        reader = cmd.ExecuteReader
        While reader.Read
            smsblock = reader.Item(0)
        End While
        reader.Close()
        ' With no template row, smsid stays empty and the placeholder checks do nothing.
        cmd = New OleDb.OleDbCommand("select sms from smssetting where id='pos'", cnt)
        reader = cmd.ExecuteReader
        While reader.Read
            smsid = reader.Item(0)
        End While
        reader.Close()
        If smsid.Contains("[rcpt]") = True Then
            ' Arithmetic binds tighter than &, so inc - 1 is computed first. Invoice type "QT"
            ' with inc 15 gives "QT14".
            smsid = smsid.Replace("[rcpt]", cmbinvtype.Text & inc - 1)

        End If
        If smsid.Contains("[tot]") = True Then
            smsid = smsid.Replace("[tot]", txtnetamt.Text)

        End If
        If smsid.Contains("[user]") = True Then
            smsid = smsid.Replace("[user]", cmbpartyname.Text)


        End If
        If smsid.Contains("[dt]") = True Then
            smsid = smsid.Replace("[dt]", DateTimePicker1.Text)

        End If
        If smsid.Contains("[dis]") = True Then
            smsid = smsid.Replace("[dis]", txtcashdisamt.Text)

        End If
        If smsid.Contains("[rem]") = True Then
            smsid = smsid.Replace("[rem]", txtremarks.Text)

        End If


        ' Only text of exactly 10 characters counts as a number. Anything else leaves mno empty,
        ' and no request is made.
        If txtmob1.Text.Count = 10 Then
            mno = txtmob1.Text
        End If


        If smsblock = 1 Then


            If mno.Count = 10 Then
                astr = connection.apistr
                ' The API string is split on '*'. The mobile number goes after the first piece and
                ' the URI-escaped message after the second, so the string needs at least two '*'.
                str = astr.Split("*")
                neww = str(0) & mno & str(1) & System.Uri.EscapeDataString(smsid) & str(2)
                request = System.Net.WebRequest.Create(neww)
                ' GetResponse raises a WebException for failed requests or error statuses, and
                ' nothing here catches it.
                response = DirectCast(request.GetResponse(), System.Net.HttpWebResponse)
                resstream = response.GetResponseStream()
                Dim enc = System.Text.Encoding.GetEncoding("utf-8")
                smsreader = New System.IO.StreamReader(resstream, enc)
                ' The reply body is read fully but not inspected.
                Dim debug As String = smsreader.ReadToEnd()
                smsreader.Close()
                resstream.Close()

            End If
            mno = 0
        End If
    End Sub


    Private Sub cmbproductname_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbproductname.TextChanged

    End Sub

    Private Sub DataGridView3_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

    End Sub

    Private Sub DataGridView3_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)

    End Sub

    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        ' As an owned form it stays above this form and minimizes along with it.
        Me.AddOwnedForm(veryficitionaccountandstock)

        veryficitionaccountandstock.Show()
    End Sub

    Private Sub txtchallanno_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtchallanno.KeyDown
        ' Enter chains focus from the challan number to the road permit number, then to remarks.
        If e.KeyCode = Keys.Enter Then
            txtroadpermitno.Select()
        Else

        End If
    End Sub


    Private Sub txtchallanno_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtchallanno.TextChanged

    End Sub

    Private Sub txtroadpermitno_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtroadpermitno.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtremarks.Select()
        Else

        End If
    End Sub


    Private Sub txtroadpermitno_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtroadpermitno.TextChanged

    End Sub

    Private Sub RadioButton3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton3.CheckedChanged
        ' Invoice number entry is only enabled by checking this option. Unchecking does not
        ' disable it again.
        If RadioButton3.Checked = True Then
            txtinvno.Enabled = True
            txtinvno.Select()
        Else


        End If
    End Sub


    Private Sub cmbpartyname_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbpartyname.TextChanged

    End Sub

    Private Sub DataGridView4productlist_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

    End Sub

    Private Sub DataGridView4productlist_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

    End Sub
    ''' <summary>
    ''' In batch mode (stockpos = 1), lists the product's in-stock batches. Otherwise it reads the
    ''' rate, code and stock from productstock by product number.
    ''' </summary>
    Public Sub showbatch()
        If stockpos = 1 Then
            GroupBox2.Hide()
            TextBox3.Hide()
            DataGridView1batchdetails.Show()


            Me.DataGridView1batchdetails.Rows.Clear()
            DataGridView1batchdetails.Select()
            ' OleDb parameters are positional, so the "?" name is irrelevant. The value bound is
            ' the product name, and only batches with positive totalstock are listed.
            cmd = New OleDb.OleDbCommand("select st.serialno,st.batchno,st.totalstock,st.salerate,st.mrprate,st.purrate,0,p.saletax,st.traderate from stockentry st,productname p where st.productname=p.productname and st.productname=? and st.totalstock>0", cnt)
            cmd.Parameters.AddWithValue("?", cmbproductname.Text)
            reader = cmd.ExecuteReader
            While reader.Read
                Me.DataGridView1batchdetails.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4), reader.Item(5), reader.Item(6), reader.Item(7), reader.Item(8))
            End While
            reader.Close()
            ' With exactly one grid row, the rate and code come straight from stockentry for the
            ' serial in txtpno, and no choice is needed.
            If DataGridView1batchdetails.Rows.Count = 1 Then

                Dim dsson As New DataSet
                Dim stson As String = "select * from stockentry where serialno=?"
                Dim dapater12 As OleDbDataAdapter
                dapater12 = New OleDbDataAdapter(stson, cnt)
                dapater12.SelectCommand.Parameters.AddWithValue("?", Val(txtpno.Text))
                Dim musson As OleDbCommandBuilder
                musson = New OleDbCommandBuilder(dapater12)
                dapater12.Fill(dsson, "stockentry")


                ' Rows(0) raises an exception if no stockentry row has that serial.
                txtrate.Text = dsson.Tables(0).Rows(0).Item(7)
                txtbcode.Text = dsson.Tables(0).Rows(0).Item(1)
            Else
                ' With several batches, focus goes to the grid for a choice, and the exit skips
                ' the zero-rate fallback below.
                DataGridView1batchdetails.Show()
                DataGridView1batchdetails.Select()
                Exit Sub
            End If

        Else


            Dim dsson As New DataSet
            Dim stson As String = "select * from productstock where procode=?"
            Dim dapater12 As OleDbDataAdapter
            dapater12 = New OleDbDataAdapter(stson, cnt)
            dapater12.SelectCommand.Parameters.AddWithValue("?", Val(txtpno.Text))
            Dim musson As OleDbCommandBuilder
            musson = New OleDbCommandBuilder(dapater12)
            dapater12.Fill(dsson, "productstock")
            ' Column 4 gives the rate, 1 the code and 11 the stock. As before, an empty result
            ' raises an exception.
            txtrate.Text = Val(dsson.Tables(0).Rows(0).Item(4))
            txtbcode.Text = dsson.Tables(0).Rows(0).Item(1)
            txtbcodestock.Text = dsson.Tables(0).Rows(0).Item(11)

            DataGridView1batchdetails.Hide()


            GroupBox2.Show()
            TextBox3.Show()
            TextBox1.Select()
            cmbproductname.BackColor = Color.Yellow
            txtrate.BackColor = Color.GreenYellow
        End If
        ' A zero rate from either source falls back to saleratepro.
        If txtrate.Text = 0 Then
            txtrate.Text = saleratepro
        End If
    End Sub

    Private Sub DataGridView4productlist_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)

    End Sub

    Private Sub DataGridView4productlist_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)

    End Sub

    Private Sub DataGridView4productlist_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)

    End Sub
End Class
