' Handles part of the sale-bill form: adding an entered line to the running bill totals, sending a
' sale SMS, and loading the rate and barcode for the chosen product. The add-line handler reads
' the rate, quantity, discount and tax boxes, adds them into the footer totals, and then clears
' the entry boxes for the next item. The SMS routine fills a stored message template from the
' form's fields and calls a URL built from connection.apistr. It sends only when the blocksms row
' says so and the mobile number has ten characters. The batch routine fills the batch grid or the
' product rate boxes, depending on stockpos.
Imports System.Data.OleDb
Imports System.IO

Partial Public Class salebillprint
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Adds the current entry line to the bill totals, then resets the entry controls. txtnetamt
    ''' must hold the running net amount before this runs, because the first steps copy it into
    ''' txtonamt.
    ''' </summary>
    Private Sub DataGridView2_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)
        txtonamt.Text = 0
        txtper.Text = 0
        txtonamt.Text = 0
        txtonamt.Text = txtnetamt.Text
        ' txtper was just set to zero, so the cash discount works out to 0 and txtnetamt keeps its
        ' value.
        txtcashdisamt.Text = Val(txtonamt.Text) * Val(txtper.Text) / 100
        txtnetamt.Text = Val(txtonamt.Text) - Val(txtcashdisamt.Text)

        ' Turns a "GSTn%" label into its bare number, for example "GST12%" becomes 12. Text that
        ' matches none of these labels is left as it is.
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
        ' Line discount is the percentage part plus the flat amount. For example, rate 100, qty 2,
        ' disper 10 and disamt 5 give a = 20 and c = 25. The taxable value is 200 - 25 = 175, and
        ' at txttaxper 12 the tax is 21.
        a = Val(txtrate.Text) * Val(txtqty.Text) * Val(txtdisper.Text) / 100
        b = Val(txtdisamt.Text)
        c = Val(a + b)
        taxrate = Val(Val(txtrate.Text) * Val(txtqty.Text)) - Val(c)
        txttaxamt.Text = taxrate * Val(txttaxper.Text) / 100
        txtqty.BackColor = System.Drawing.Color.Yellow
        maxnodecimal = Val(txtmaxno.Text) + 1
        ' Footer totals add up across calls. The gross amount goes into txtbillamt and the
        ' discount into txtproductdis. Net is bill plus tax minus discount, so the example above
        ' adds 200 + 21 - 25 = 196.
        txtbillamt.Text = Val(txtbillamt.Text) + Val(txtrate.Text * txtqty.Text)
        txtproductdis.Text = Val(txtproductdis.Text) + Val(c)
        txttaxamtfooter.Text = Val(txttaxamtfooter.Text) + Val(txttaxamt.Text)
        txtnetamt.Text = Val(Val(txtbillamt.Text) + Val(txttaxamtfooter.Text) - Val(txtproductdis.Text))

        ' Lowers the shown barcode stock by the quantity just billed.
        txtbcodestock.Text = Val(txtbcodestock.Text) - Val(txtqty.Text)

        ' Moves the line counter on by one, so the next item gets the next number.
        txtmaxno.Text = Val(txtmaxno.Text) + 1
        cmbproductname.Text = ""
        txtrate.Text = 0
        txtqty.Text = 0
        txtamount.Text = 0
        txtpno.Text = 0
        txtdisper.Text = 0
        txtdisamt.Text = 0
        c = New Decimal
        TextBox1.Text = 0
        txttaxamt.Text = 0
        GroupBox2.Hide()
        ComboBox2.Text = " "
        Txtnoofitemsale.Text = Txtnoofitemsale.Text + 1


        ' When CheckBox2 is ticked, focus returns to ComboBox2; otherwise it returns to the
        ' product name box.
        If CheckBox2.Checked = True Then
            ComboBox2.BackColor = System.Drawing.Color.GreenYellow
            ComboBox2.Select()
        Else
            cmbproductname.BackColor = System.Drawing.Color.GreenYellow
            cmbproductname.Select()
        End If
    End Sub

    Private Sub DataGridView2_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

    End Sub
    ''' <summary>
    ''' Builds the POS sale SMS text and sends it through an HTTP GET. It uses the connection's
    ''' shared command, reader and request objects.
    ''' </summary>
    Sub smssetting()

        Dim cnt As Integer
        Dim msgs As String = ""
        Dim phones As String = ""
        Dim mobpart As String = ""

        ' After the loop, cnt holds the id from the last row read. It stays 0 when no 'pos' row
        ' exists, and then nothing is sent.
        connection.cmd = New OleDbCommand("select id from blocksms where type='pos'", connection.cnt)
        connection.reader = connection.cmd.ExecuteReader
        While connection.reader.Read = True
            cnt = connection.reader.Item(0)
        End While
        connection.reader.Close()


        ' Loads the message template. Each placeholder below is swapped for the value of a form
        ' field.
        connection.cmd = New OleDbCommand("select sms from smssetting where id='pos'", connection.cnt)
        connection.reader = connection.cmd.ExecuteReader
        While connection.reader.Read = True
            mobpart = connection.reader.Item(0)
        End While
        connection.reader.Close()
        If mobpart.Contains("[rcpt]") Then
            ' The receipt number is the invoice type text joined to inc - 1.
            mobpart = mobpart.Replace("[rcpt]", cmbinvtype.Text & inc - 1)
        End If
        If mobpart.Contains("[tot]") Then
            mobpart = mobpart.Replace("[tot]", txtnetamt.Text)
        End If

        If mobpart.Contains("[user]") Then
            mobpart = mobpart.Replace("[user]", cmbpartyname.Text)
        End If

        If mobpart.Contains("[dt]") Then
            mobpart = mobpart.Replace("[dt]", DateTimePicker1.Text)
        End If

        If mobpart.Contains("[dis]") Then
            mobpart = mobpart.Replace("[dis]", txtcashdisamt.Text)
        End If

        If mobpart.Contains("[rem]") Then
            mobpart = mobpart.Replace("[rem]", txtremarks.Text)
        End If
        ' Any number that is not exactly ten characters leaves phones empty, so the send step is
        ' skipped.
        If txtmob1.Text.Count = 10 Then
            phones = txtmob1.Text
        End If
        If cnt = 1 Then
            If phones.Count = 10 Then

                ' apistr is split on "*". The phone number goes after the first piece and the
                ' URL-escaped message after the second, so apistr needs at least three pieces.
                Dim url As String = connection.apistr.Split("*")(0) + phones + connection.apistr.Split("*")(1) + System.Uri.EscapeDataString(mobpart) + connection.apistr.Split("*")(2)

                request = Net.WebRequest.Create(url)
                Dim response As Net.HttpWebResponse = request.GetResponse()
                Dim datastream As Stream = response.GetResponseStream()
                Dim encode As System.Text.Encoding = System.Text.Encoding.GetEncoding("utf-8")
                Dim readStream As New StreamReader(datastream, encode)
                ' The response body is read to the end, then the stream is closed; its content is
                ' not used.
                Dim str = readStream.ReadToEnd
                readStream.Close()
                datastream.Close()
            End If
            ' phones is reset to "0" once the send step has run, whether or not a message went
            ' out.
            phones = 0
        End If
    End Sub
    Private Sub cmbproductname_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbproductname.TextChanged

    End Sub

    Private Sub DataGridView3_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

    End Sub

    Private Sub DataGridView3_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)

    End Sub

    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        ' Opens the verification form as a form owned by this one.
        Me.AddOwnedForm(veryficitionaccountandstock)
        veryficitionaccountandstock.Show()
    End Sub


    Private Sub txtchallanno_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtchallanno.KeyDown
        ' Pressing Enter moves focus from challan number to road permit number, then on to
        ' remarks.
        If e.KeyCode = Keys.Enter Then
            txtroadpermitno.Select()
        End If
    End Sub

    Private Sub txtchallanno_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtchallanno.TextChanged

    End Sub

    Private Sub txtroadpermitno_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtroadpermitno.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtremarks.Select()
        End If
    End Sub

    Private Sub txtroadpermitno_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtroadpermitno.TextChanged

    End Sub

    Private Sub RadioButton3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton3.CheckedChanged
        ' Selecting this option enables the invoice number box and puts the cursor in it.
        If RadioButton3.Checked Then
            txtinvno.Enabled = True
            txtinvno.Select()
        Else

        End If
    End Sub

    Private Sub cmbpartyname_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbpartyname.TextChanged

    End Sub


    Private Sub DataGridView4productlist_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

    End Sub

    Private Sub DataGridView4productlist_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

    End Sub

    ''' <summary>
    ''' Loads the price and barcode for the product in cmbproductname. Which table it reads depends
    ''' on stockpos.
    ''' </summary>
    Sub showbatch()
        ' In batch mode, lists every stock batch of the product that still has stock above zero,
        ' so the user can choose one.
        If stockpos = 1 Then


            GroupBox2.Hide()
            TextBox3.Hide()

            DataGridView1batchdetails.Show()
            DataGridView1batchdetails.Rows.Clear()
            DataGridView1batchdetails.Select()
            connection.cmd = New OleDbCommand("select st.serialno,st.batchno,st.totalstock,st.salerate,st.mrprate,st.purrate,0,p.saletax,st.traderate from stockentry st,productname p where st.productname=p.productname and st.productname=? and st.totalstock>0", connection.cnt)
            connection.cmd.Parameters.AddWithValue("?", cmbproductname.Text)
            connection.reader = connection.cmd.ExecuteReader

            While connection.reader.Read = True


                ' Column order follows the SELECT: serial, batch, stock, sale, MRP and purchase
                ' rates, a constant 0, sale tax, and trade rate.
                DataGridView1batchdetails.Rows.Add(connection.reader(0), connection.reader(1), connection.reader(2), connection.reader(3), connection.reader(4), connection.reader(5), connection.reader(6), connection.reader(7), connection.reader(8))

            End While
            connection.reader.Close()
            ' With exactly one grid row, the rate and barcode come straight from the stockentry
            ' row whose serial number is in txtpno. In all other cases the grid keeps focus and
            ' the method returns before the zero-rate fallback.
            If DataGridView1batchdetails.Rows.Count = 1 Then
                Dim ds As New DataSet
                Dim sql As String
                sql = "select * from stockentry where serialno=?"
                Dim da As New OleDbDataAdapter(sql, connection.cnt)
                da.SelectCommand.Parameters.AddWithValue("?", Val(txtpno.Text))
                Dim cb As New OleDbCommandBuilder(da)
                da.Fill(ds, "stockentry")

                txtrate.Text = ds.Tables(0).Rows(0).Item(7)
                txtbcode.Text = ds.Tables(0).Rows(0).Item(1)
            Else

                DataGridView1batchdetails.Show()
                DataGridView1batchdetails.Select()
                Exit Sub
            End If

        Else
            ' Without batches, the rate (column 4), barcode (column 1) and stock (column 11) come
            ' from the first productstock row matching the product code in txtpno.
            Dim dc As New DataSet
            Dim sql As String
            sql = "select * from productstock where procode=?"
            Dim da As New OleDbDataAdapter(sql, connection.cnt)
            da.SelectCommand.Parameters.AddWithValue("?", Val(txtpno.Text))
            Dim cb As New OleDbCommandBuilder(da)
            da.Fill(dc, "productstock")
            txtrate.Text = Val(dc.Tables(0).Rows(0).Item(4))
            txtbcode.Text = dc.Tables(0).Rows(0).Item(1)
            txtbcodestock.Text = dc.Tables(0).Rows(0).Item(11)

            ' Shows the entry group and puts focus in TextBox1 for the next input.
            DataGridView1batchdetails.Hide()
            GroupBox2.Show()
            TextBox3.Show()
            TextBox1.Select()
            cmbproductname.BackColor = System.Drawing.Color.Yellow
            txtrate.BackColor = System.Drawing.Color.GreenYellow
        End If
        ' A rate of zero falls back to saleratepro.
        If txtrate.Text = 0 Then
            txtrate.Text = saleratepro
        End If
    End Sub

    Private Sub DataGridView4productlist_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)

    End Sub

    Private Sub DataGridView4productlist_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)

    End Sub

    Private Sub DataGridView4productlist_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)

    End Sub
End Class
