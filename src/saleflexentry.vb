Imports System.Data.OleDb
''' <summary>
''' Flex (size-wise) sale bill. The flex item list and the ledger fill it.
''' It saves a bill into saleentryflex (entry type SALE-F) and its lines into saleentryflexdetail, in the column order the
''' sale report (W) and the ledger read them back into these boxes and this grid; Button2 updates a bill they opened.
''' </summary>
Public Class saleflexentry

    ' Enter on the item name lists the items named like it in the flex item list (name, stock, sale rate, unit), whose
    ' Enter hands the picked item back and goes on to the height.
    Private Sub txtproductname_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtproductname.KeyDown
        If e.KeyCode = Keys.Enter Then
            inventoryproductlistflexwork.DataGridView1.Rows.Clear()
            cmd = New OleDbCommand("select productname,0,salerate,unitname from productname where productname like ?", cnt)
            cmd.Parameters.AddWithValue("?", txtproductname.Text & "%")
            reader = cmd.ExecuteReader
            While reader.Read
                inventoryproductlistflexwork.DataGridView1.Rows.Add(reader(0), reader(1), reader(2), reader(3))
            End While
            reader.Close()
            Me.AddOwnedForm(inventoryproductlistflexwork)
            inventoryproductlistflexwork.Show()
        End If
    End Sub

    Private Sub txtheight_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtheight.KeyDown
        If e.KeyCode = Keys.Enter Then txtwight.Select()
    End Sub

    Private Sub txtwight_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtwight.KeyDown
        If e.KeyCode = Keys.Enter Then txtsalerate.Select()
    End Sub

    Private Sub txtsalerate_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtsalerate.KeyDown
        If e.KeyCode = Keys.Enter Then txtqty.Select()
    End Sub

    ' Enter on the quantity adds the line: height x width x quantity square feet (1 x 1 for a PCS item) at the sale rate,
    ' taxed at the item's sale tax, in the grid's column order (0 item, 1 height, 2 width, 4 qty, 5 sq ft, 8 gst %, 9 amount,
    ' 13 taxable, 14 gst, 15 net amount, 16 net rate, 22 and 26 rate, 23 line no, 28 series), and totals the bill.
    Private Sub txtqty_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtqty.KeyDown
        If e.KeyCode <> Keys.Enter Or txtproductname.Text = "" Or Val(txtqty.Text) = 0 Then Exit Sub
        Dim sqft As Decimal = Val(txtheight.Text) * Val(txtwight.Text) * Val(txtqty.Text)
        Dim amount As Decimal = Math.Round(sqft * Val(txtsalerate.Text), 2)
        Dim gstper As Decimal = 0
        cmd = New OleDbCommand("select saletax from productname where productname=?", cnt)
        cmd.Parameters.AddWithValue("?", txtproductname.Text)
        reader = cmd.ExecuteReader
        While reader.Read
            gstper = Val(reader(0))
        End While
        reader.Close()
        Dim gstamt As Decimal = Math.Round(amount * gstper / 100, 2)
        DataGridView1itemsale.Rows.Add(txtproductname.Text, Val(txtheight.Text), Val(txtwight.Text), 0, Val(txtqty.Text), sqft, 0, 0, gstper, amount,
                                       DATETIMEPIKERreg.Text, Val(txtqty.Text), 0, amount, gstamt, amount + gstamt, Math.Round((amount + gstamt) / Val(txtqty.Text), 2), 0, 0, 0,
                                       0, "0", Val(txtsalerate.Text), DataGridView1itemsale.Rows.Count + 1, 1, 0, Val(txtsalerate.Text), "", txtseries.Text)
        Dim amt, dis, tax, net As Decimal
        For Each row As DataGridViewRow In DataGridView1itemsale.Rows
            amt = amt + Val(row.Cells(9).Value)
            dis = dis + Val(row.Cells(12).Value)
            tax = tax + Val(row.Cells(14).Value)
            net = net + Val(row.Cells(15).Value)
        Next
        txtamt.Text = amt
        txtdis.Text = dis
        txttax.Text = tax
        txtcashdisamt.Text = Math.Round(net * Val(txtcashdisper.Text) / 100, 2)
        net = net - Val(txtcashdisamt.Text) + Val(txtfrieghtamt.Text)
        txtrounded.Text = Math.Round(net) - net
        txtnetamt.Text = Math.Round(net)
        For Each t In {txtproductname, txtheight, txtwight, txtsalerate, txtqty}
            t.Text = ""
        Next
        txtproductname.Select()
    End Sub

    ' Save: the next entry number of saleentryflex is the bill's entry and invoice number.
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If cmbinvmode.Text = "CASH" Then txtreceiveamt.Text = txtnetamt.Text
        If cmbinvmode.Text = "CREDIT" Then txtreceiveamt.Text = 0
        If MsgBox("S U C C E S S - E N T R Y", MsgBoxStyle.Information + MsgBoxStyle.YesNo) <> MsgBoxResult.Yes Then Exit Sub
        Try
            cmd = New OleDbCommand("select max(entryno)+1 from saleentryflex", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader(0)) Then
                    txtentryno.Text = 1
                Else
                    txtentryno.Text = reader(0)
                End If
            End While
            reader.Close()
            txtinvno.Text = txtentryno.Text
            cmd = New OleDbCommand("insert into saleentryflex values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,'0','SALE-F',?,'0',?,?,?,?,?,0,0,0,0,0)", cnt)
            cmd.Parameters.AddWithValue("@entryno", txtentryno.Text)
            cmd.Parameters.AddWithValue("@invno", txtinvno.Text)
            flexheader()
            cmd.ExecuteNonQuery()
            flexlines()
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try
        DataGridView1itemsale.Rows.Clear()
        For Each t In {txtamt, txtdis, txttax, txtcashdisamt, txtrounded, txtnetamt, txtreceiveamt}
            t.Text = 0
        Next
        txtproductname.Select()
    End Sub

    ' Update of a bill opened from the sale report or the ledger: its header, and its lines written again.
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Try
            cmd = New OleDbCommand("update saleentryflex set invseries=?,invdate=?,invtime=?,accountname=?,address1=?,address2=?,mobileno=?,drname=?,invnotes=?,totalamt=?,totaldis=?,totaltax=?,adjamt=?,frieghtamt=?,cashdisper=?,cashdisamt=?,roundedamt=?,netamt=?,receiveamt=?,invmode=?,transportname=?,vehicalname=?,ewaybillno=?,personname=?,orderno=?,challanno=?,roadpermitno=?,dispatchdocno=?,dispatchthrough=?,destination=?,termsofdelivery=? where entryno=?", cnt)
            flexheader()
            cmd.Parameters.AddWithValue("@entryno", Val(txtentryno.Text))
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("delete from saleentryflexdetail where entryno=?", cnt)
            cmd.Parameters.AddWithValue("@entryno", Val(txtentryno.Text))
            cmd.ExecuteNonQuery()
            flexlines()
            MsgBox("U P D A T E - E N T R Y")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ' The header from the series to the terms of delivery, in saleentryflex's column order (columns 2 to 26, 29 and 31 to
    ' 35); the framing GST % goes into the two columns the bill lists read it back from (drname and personname).
    Sub flexheader()
        For Each v In {txtseries.Text, DATETIMEPIKERreg.Text, txttime.Text, txtname.Text, txtaddress1.Text, txtaddress2.Text, txtmobno.Text, cmbframinggstper.Text, txtnotes.Text}
            cmd.Parameters.AddWithValue("?", v)
        Next
        For Each t In {txtamt, txtdis, txttax, txtadj, txtfrieghtamt, txtcashdisper, txtcashdisamt, txtrounded, txtnetamt, txtreceiveamt}
            cmd.Parameters.AddWithValue("?", Val(t.Text))
        Next
        For Each v In {cmbinvmode.Text, txttranportname.Text, txtvehicalno.Text, txtewaybillno.Text, cmbframinggstper.Text, txtorderno.Text, txtchallanno.Text, txtroadpermitno.Text, txtdispatchdocno.Text, txtdispatchthrough.Text, txtdestination.Text, txttermofdelivery.Text}
            cmd.Parameters.AddWithValue("?", v)
        Next
    End Sub

    ' The lines into saleentryflexdetail: the grid's cells in the order the bill lists read them back, with the bill's
    ' entry number, date and party.
    Sub flexlines()
        For Each row As DataGridViewRow In DataGridView1itemsale.Rows
            cmd = New OleDbCommand("insert into saleentryflexdetail values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)", cnt)
            For Each c In {23, 0, 1, 2, 3, 4, 5, 6, 7, 9, 12, 13, 8, 14, 10, 16, 15, 17, 18, 19, 20}
                cmd.Parameters.AddWithValue("?", "" & row.Cells(c).Value)
            Next
            cmd.Parameters.AddWithValue("@entryno", txtentryno.Text)
            cmd.Parameters.AddWithValue("@date", DATETIMEPIKERreg.Text)
            cmd.Parameters.AddWithValue("@name", txtname.Text)
            For Each c In {28, 24, 11, 25, 26, 21, 22, 27}
                cmd.Parameters.AddWithValue("?", "" & row.Cells(c).Value)
            Next
            cmd.ExecuteNonQuery()
        Next
    End Sub
End Class
