Imports System.Data.OleDb
Partial Public Class saleentrywhopos

    ' Button1 is the bill's save button (ComboBox1's Enter lands on it for a new bill); the save
    ' is written in Button6_Click. The retail screen saleentry saves into its own tables (savebill).
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        savebill()
    End Sub

    ' The save sets the series back to billformatname after each bill; nothing else sets it, so it is
    ' the series the screen was opened with (the dashboard's link reads it from invno).
    Protected Overridable Sub savebill()
        If billformatname = "" Then billformatname = txtseries.Text
        Button6_Click(Button1, EventArgs.Empty)
    End Sub

    ' Button2 is the update of a bill opened from a list or report (Label17 reads "Update" and
    ' ComboBox1's Enter lands on it then).
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        updatebill()
    End Sub

    ' The opened wholesale bill is written again under its own entry number: the header columns the
    ' save writes, its lines in salewhosaledetail in the save's order, then the stock of its lines
    ' and the party's balance.
    Protected Overridable Sub updatebill()
        If txtentryno.Text = "" Or DataGridView1itemsale.Rows.Count = 0 Then Exit Sub
        Try
            cmd = New OleDbCommand("update saleentrywho set invseries=?,invdate=?,invtime=?,accountname=?,address1=?,address2=?,mobileno=?,drname=?,invnotes=?,totalamt=?,totaldis=?,totaltax=?,adjamt=?,frieghtamt=?,cashdisper=?,cashdisamt=?,roundedamt=?,netamt=?,receiveamt=?,invmode=? where entryno=?", cnt)
            billheadervalues()
            cmd.Parameters.AddWithValue("@entryno", Val(txtentryno.Text))
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("delete from salewhosaledetail where entryno=?", cnt)
            cmd.Parameters.AddWithValue("@entryno", Val(txtentryno.Text))
            cmd.ExecuteNonQuery()
            For Each row As DataGridViewRow In DataGridView1itemsale.Rows
                cmd = New OleDbCommand("insert into salewhosaledetail values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)", cnt)
                billlinevalues(row)
                For Each c In {26, 21, 22, 27, 29}
                    cmd.Parameters.AddWithValue("@c" & c, "" & row.Cells(c).Value)
                Next
                cmd.ExecuteNonQuery()
            Next
            salestockupdatewho()
            accountbalace()
            MsgBox("U P D A T E - E N T R Y")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ' The bill's header values from the series to the bill mode, in the column order of saleentrywho and saleentry.
    Sub billheadervalues()
        cmd.Parameters.AddWithValue("@series", txtseries.Text)
        cmd.Parameters.AddWithValue("@date", DATETIMEPIKERreg.Text)
        cmd.Parameters.AddWithValue("@time", txttime.Text)
        cmd.Parameters.AddWithValue("@name", txtname.Text)
        cmd.Parameters.AddWithValue("@address1", txtaddress1.Text)
        cmd.Parameters.AddWithValue("@address2", txtaddress2.Text)
        cmd.Parameters.AddWithValue("@mobno", txtmobno.Text)
        cmd.Parameters.AddWithValue("@refby", cmbrefby.Text)
        cmd.Parameters.AddWithValue("@notes", txtnotes.Text)
        cmd.Parameters.AddWithValue("@amt", Val(txtamt.Text))
        cmd.Parameters.AddWithValue("@dis", Val(txtdis.Text))
        cmd.Parameters.AddWithValue("@tax", Val(txttax.Text))
        cmd.Parameters.AddWithValue("@adj", Val(txtadj.Text))
        cmd.Parameters.AddWithValue("@frieghtamt", Val(txtfrieghtamt.Text))
        cmd.Parameters.AddWithValue("@cashdisper", Val(txtcashdisper.Text))
        cmd.Parameters.AddWithValue("@cashdisamt", Val(txtcashdisamt.Text))
        cmd.Parameters.AddWithValue("@rounded", Val(txtrounded.Text))
        cmd.Parameters.AddWithValue("@netamt", Val(txtnetamt.Text))
        cmd.Parameters.AddWithValue("@receiveamt", Val(txtreceiveamt.Text))
        cmd.Parameters.AddWithValue("@invmode", cmbinvmode.Text)
    End Sub

    ' A line's values as both detail tables begin: its cells in the order the save writes them, the bill's entry number,
    ' date and party, then its cells 28, 24, 11 and 25.
    Sub billlinevalues(row As DataGridViewRow)
        For Each c In {23, 0, 1, 2, 3, 4, 5, 6, 7, 9, 12, 13, 8, 14, 10, 15, 16, 17, 18, 19, 20}
            cmd.Parameters.AddWithValue("@c" & c, "" & row.Cells(c).Value)
        Next
        cmd.Parameters.AddWithValue("@entryno", txtentryno.Text)
        cmd.Parameters.AddWithValue("@date", DATETIMEPIKERreg.Text)
        cmd.Parameters.AddWithValue("@name", txtname.Text)
        For Each c In {28, 24, 11, 25}
            cmd.Parameters.AddWithValue("@c" & c, "" & row.Cells(c).Value)
        Next
    End Sub

    ' Enter on the item name lists its batches with stock in DataGridView1ALLNOBATCH, in the order
    ' the product lists fill it (0, batch, mrp, sale, pur, scheme, disper, expiry, sale tax, stock).
    Private Sub txtproductname_KeyDown(sender As Object, e As KeyEventArgs) Handles txtproductname.KeyDown
        If e.KeyCode = Keys.Enter And txtproductname.Text <> "" Then
            DataGridView1ALLNOBATCH.Rows.Clear()
            cmd = New OleDbCommand("select st.totalstock,st.batchno,st.mrprate,st.salerate,st.purrate,st.scheme,st.disper,st.expirydate,p.saletax from stockentry st,productname p where st.productname=p.productname and st.productname=? and totalstock<>0", cnt)
            cmd.Parameters.AddWithValue("?", txtproductname.Text)
            reader = cmd.ExecuteReader
            While reader.Read
                DataGridView1ALLNOBATCH.Rows.Add(0, reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), reader(0))
            End While
            reader.Close()
            If DataGridView1ALLNOBATCH.Rows.Count > 0 Then
                DataGridView1ALLNOBATCH.Show()
                DataGridView1ALLNOBATCH.CurrentCell = DataGridView1ALLNOBATCH.Rows(0).Cells(1)
                DataGridView1ALLNOBATCH.Select()
            End If
        End If
    End Sub

    ' The reports, ledgers and lists that open a bill here put a line's net amount in cell 15 and its net rate in 16, the
    ' other way to this screen's own lines, its totals and its save (net rate 15, net amount 16), so an opened line is put
    ' into the screen's order once, as it comes in (RowsAdded is raised with the line's cells set).
    Private ownline As Boolean
    Private Sub openedline(sender As Object, e As DataGridViewRowsAddedEventArgs) Handles DataGridView1itemsale.RowsAdded
        If ownline Then Exit Sub
        Dim r = DataGridView1itemsale.Rows(e.RowIndex)
        If r.Cells(28).Value Is Nothing Then Exit Sub
        Dim v = r.Cells(15).Value
        r.Cells(15).Value = r.Cells(16).Value
        r.Cells(16).Value = v
    End Sub

    Private Sub txtsalerate_KeyDown(sender As Object, e As KeyEventArgs) Handles txtsalerate.KeyDown
        If e.KeyCode = Keys.Enter Then txtqty.Select()
    End Sub

    ' Enter on the quantity adds the line in the grid's column order, the order the save writes to
    ' salewhosaledetail (23 ascno, 11 loose qty, 24 pack, 28 series ...), and totals the bill.
    Private Sub txtqty_KeyDown(sender As Object, e As KeyEventArgs) Handles txtqty.KeyDown
        If e.KeyCode <> Keys.Enter Then Exit Sub
        If txtproductname.Text = "" Or Val(txtqty.Text) = 0 Or DataGridView1ALLNOBATCH.CurrentRow Is Nothing Then Exit Sub
        Dim amount As Decimal = Val(txtsalerate.Text) * Val(txtqty.Text)
        Dim disamt As Decimal = Math.Round(amount * Val(txtdisper.Text) / 100 + Val(txtdisamt.Text), 2)
        Dim gstamt As Decimal = Math.Round((amount - disamt) * Val(txtgstper.Text) / 100, 2)
        Dim netamt As Decimal = amount - disamt + gstamt
        Dim pack2 As Decimal = 1
        Dim ascno As Integer = DataGridView1itemsale.Rows.Count + 1
        Try
            cmd = New OleDbCommand("select pack2 from productname where productname=?", cnt)
            cmd.Parameters.AddWithValue("?", txtproductname.Text)
            reader = cmd.ExecuteReader
            While reader.Read
                pack2 = Val(reader(0))
            End While
            reader.Close()
            cmd = New OleDbCommand("select max(ascno) from salewhosaledetail", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                If Not IsDBNull(reader(0)) Then ascno = reader(0) + ascno
            End While
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        Dim batch As DataGridViewRow = DataGridView1ALLNOBATCH.CurrentRow
        ownline = True
        DataGridView1itemsale.Rows.Add(txtproductname.Text, txtbatchno.Text, txtmrp.Text, txtsalerate.Text, txtqty.Text, Val(txtfree.Text), Val(txtdisper.Text), Val(txtdisamt.Text), Val(txtgstper.Text), amount,
                                       batch.Cells(7).Value, Val(txtqty.Text) + Val(txtfree.Text), disamt, amount - disamt, gstamt, Math.Round(netamt / Val(txtqty.Text), 2), netamt, 0, 0, 0,
                                       0, "0", txtsalerate.Text, ascno, pack2, batch.Cells(4).Value, txtsalerate.Text, txtitemnotes1.Text, txtseries.Text, txtitemnotes2.Text)
        ownline = False
        Dim amt, dis, tax, net, qty, mrpvalue As Decimal
        For Each row As DataGridViewRow In DataGridView1itemsale.Rows
            amt = amt + Val(row.Cells(9).Value)
            dis = dis + Val(row.Cells(12).Value)
            tax = tax + Val(row.Cells(14).Value)
            net = net + Val(row.Cells(16).Value)
            qty = qty + Val(row.Cells(11).Value)
            mrpvalue = mrpvalue + Val(row.Cells(2).Value) * Val(row.Cells(4).Value)
        Next
        txtamt.Text = amt
        txtdis.Text = dis
        txttax.Text = tax
        txttotalqty.Text = qty
        txtmrpvalue.Text = mrpvalue
        txtcashdisamt.Text = Math.Round(net * Val(txtcashdisper.Text) / 100, 2)
        net = net - Val(txtcashdisamt.Text) + Val(txtfrieghtamt.Text)
        txtrounded.Text = Math.Round(net) - net
        txtnetamt.Text = Math.Round(net)
        txtproductname.Text = ""
        txtbatchno.Text = ""
        txtbatchno.Enabled = True
        txtqty.Text = ""
        txtfree.Text = ""
        txtproductname.Select()
    End Sub
End Class
