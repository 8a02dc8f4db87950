' Builds the item lines of an optical bill. middlecal validates the entry text boxes, checks the
' product name against the productname table and, when negativebilling is 0, against the shown
' stock. It then appends a computed line to DataGridView1 and adds it to the footer totals.
' DataGridView3 is a product picker: Enter copies the chosen row into the entry boxes, Escape
' hides it, and F3 or F4 open the productnameentry form, with F4 filling that form from
' productname and stockentry for an update. The shared cmd, reader and cnt objects are reused from
' call to call, so each reader is closed before the next command runs.
Imports System.Drawing.Printing
Partial Public Class opticalbill
    Inherits System.Windows.Forms.Form

#Region "MIDDLE PART ONLY"
#Region "SELL BUTTON -------------------"
    ''' <summary>
    ''' Each check stops at the first failure, shows a message and focuses the offending box, so no
    ''' line is added and no total changes until every check passes.
    ''' </summary>
    Public Sub middlecal()
        ' Only an empty name or a single space is rejected; two spaces or a tab still pass.
        If txtpatientname.Text = "" Or txtpatientname.Text = " " Then
            MsgBox(" < Please Enter Patient Name >")
            txtpatientname.Select()
            Exit Sub
        End If
        If txtbatchno.Text = "" Then
            MsgBox("< -- Please Check Batch No -->")
            txtbatchno.Select()
            Exit Sub
        End If
        If txtmrp.Text = "" Then
            MsgBox("< -- Please Check Mrp Rate -->")
            txtmrp.Select()
            Exit Sub
        End If
        ' This is a text comparison, so "0" is rejected but "00" or "0.0" pass; negative
        ' quantities are caught further down only when negativebilling is 0.
        If txtqty.Text = "" Or txtqty.Text = "0" Then
            MsgBox("< -- Please Check Qty -->")
            txtqty.Select()
            Exit Sub
        End If
        If txtsalerate.Text = "" Then
            MsgBox("< -- Please Check Sale rate -->")
            txtsalerate.Select()
            Exit Sub
        End If
        If txtdisper.Text = "" Then
            MsgBox("< -- Please Check Dis % -->")
            txtdisper.Select()
            Exit Sub
        End If
        If txtdisamt.Text = "" Then
            MsgBox("< -- Please Check Dis Amt -->")
            txtdisamt.Select()
            Exit Sub
        End If
        If txttaxper.Text = "" Then
            MsgBox("< -- Please Check Tax % -->")
            txttaxper.Select()
            Exit Sub
        End If
        ' Together with the block below, the product name must exist in productname whenever
        ' negativebilling is 0, and also when it is 1 unless CheckBox5 is checked.
        If CheckBox5.Checked <> True Then
            ''''check negative billing'''
            If negativebilling = 1 Then

                cmd = New OleDb.OleDbCommand("select * from productname where productname=?", cnt)
                cmd.Parameters.AddWithValue("?", txtproductname.Text)
                reader = cmd.ExecuteReader

                ' HasRows only needs one matching row. The reader is closed on both paths so the
                ' shared connection can run the next command.
                If reader.HasRows Then

                Else
                    MsgBox("<-- Please Select Correct Product Name -->")
                    reader.Close()
                    txtproductname.Select()
                    Exit Sub
                End If
                reader.Close()

            End If
        End If
        If negativebilling = 0 Then
            cmd = New OleDb.OleDbCommand("select * from productname where productname=?", cnt)
            cmd.Parameters.AddWithValue("?", txtproductname.Text)
            reader = cmd.ExecuteReader

            If reader.HasRows Then

            Else
                MsgBox("<-- Please Select Correct Product Name -->")
                reader.Close()
                txtproductname.Select()
                Exit Sub
            End If
            reader.Close()
        End If

        ''''check negative billing'''
        If negativebilling = 0 Then
            ' When the quantity exceeds stock, it is cut back to the stock and the user must
            ' confirm again. For example, stock 5 and qty 8 leaves qty at 5 and adds no line.
            If Val(Val(txtqty.Text)) > Val(txtitemstock.Text) Then
                MsgBox("< Sorry Negative Stock >")
                txtqty.Text = txtitemstock.Text
                txtqty.Select()
                Exit Sub
            End If
            ' Stock that is already negative is also refused, as is a negative quantity.
            If Val(txtitemstock.Text) < 0 Or Val(txtqty.Text) < 0 Then
                MsgBox("< Sorry Negative Stock >")
                txtproductname.Select()
                Exit Sub
            End If
        End If
        ' Percentage discount on the line amount, which is taken as typed and not recomputed here.
        ' For example, amount 1000 at 10% gives 100.
        disamtmid = Val(Val(txtamount.Text) * Val(txtdisper.Text) / 100)
        ' Tax is charged on the amount after both discounts. With amount 1000, 10%, a flat
        ' discount of 50 and 12% tax: (1000 - 150) * 12 / 100 = 102.
        taxamtmid = (Val(Val(txtamount.Text) - Val(disamtmid + Val(txtdisamt.Text))) * Val(txttaxper.Text) / 100)


        ' There are 13 columns in this order: the eight typed fields, then amount 1000, total
        ' discount 150, taxable 850, tax 102 and line net 952.
        Me.DataGridView1.Rows.Add(txtproductname.Text, txtbatchno.Text, txtmrp.Text, txtsalerate.Text, txtqty.Text, txtdisper.Text, txtdisamt.Text, txttaxper.Text, txtamount.Text, disamtmid + Val(txtdisamt.Text), Val(txtamount.Text) - Val(disamtmid + Val(txtdisamt.Text)), taxamtmid, Val(txtamount.Text) - Val(disamtmid + Val(txtdisamt.Text)) + taxamtmid)
        ' The footer keeps running totals by adding to its own text. Net is recomputed as amount +
        ' tax - discount, so the first line above gives 1000 + 102 - 150 = 952.
        txtamountfooter.Text = Val(txtamountfooter.Text) + Val(txtamount.Text)
        txtdisfooter.Text = Val(txtdisfooter.Text) + Val(disamtmid) + Val(txtdisamt.Text)
        txttaxamtfooter.Text = Val(txttaxamtfooter.Text) + Val(taxamtmid)
        txtnetamtfooter.Text = Val(txtamountfooter.Text) + Val(txttaxamtfooter.Text) - Val(txtdisfooter.Text)


        ' The reset puts "-" in batch and zeros in the numeric boxes so their empty checks pass
        ' next time. Product name and quantity are blanked and must be entered again.
        txtproductname.Text = ""
        txtbatchno.Text = "-"
        txtmrp.Text = 0
        txtsalerate.Text = 0
        txtqty.Text = ""
        txtdisper.Text = 0
        txtdisamt.Text = 0
        txtamount.Text = 0
        txtitemstock.Text = 0
        DataGridView3.Hide()
        txtproductname.Select()
    End Sub

#End Region
    Private Sub DataGridView3_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView3.CellContentClick
    End Sub
    '-------data grid enter key string select and proceed and disappear------
    Private Sub DataGridView3_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView3.KeyDown
        ' F3 only opens productnameentry as an owned form, with no data loaded.
        If e.KeyCode = Keys.F3 Then
            AddOwnedForm(productnameentry)
            productnameentry.Show()
        End If
        If e.KeyCode = Keys.Escape Then
            DataGridView3.Hide()
        End If
        If e.KeyCode = Keys.Enter Then
            ' Picker column mapping: cell 0 is the name, 3 the sale rate, 5 the tax % and 1 the
            ' stock. Focus then moves to the sale rate.
            txtproductname.Text = Me.DataGridView3.CurrentRow.Cells(0).Value
            txtsalerate.Text = Val(Me.DataGridView3.CurrentRow.Cells(3).Value)
            txttaxper.Text = Val(Me.DataGridView3.CurrentRow.Cells(5).Value)
            txtitemstock.Text = Val(Me.DataGridView3.CurrentRow.Cells(1).Value)
            DataGridView3.Hide()
            txtsalerate.Select()
        End If

#Region "update product"
        ' After a Yes, the product named in picker cell 0 is loaded and copied into
        ' productnameentry by column position: items 0–18 and 22–25. Item 7 fills both the
        ' loose-pack box and txtoldpack.
        If e.KeyCode = Keys.F4 Then
            Dim response As MsgBoxResult
            response = MsgBox("DO YOU WANT TO PRODUCT UPDATE -------->", MsgBoxStyle.YesNo + MsgBoxStyle.Information)
            If response = MsgBoxResult.Yes Then      ' User choose Yes.
                Try

                    AddOwnedForm(productnameentry)
                    productnameentry.Show()
                    purchaseentry.txtboxpack.Enabled = True
                    productnameentry.CheckBox3.Enabled = False
                    productnameentry.Button1.Show()
                    productnameentry.Button3.Show()
                    productnameentry.Button7.Hide()
                    productnameentry.Label3.Text = "Hindi Name:"
                    Dim e_dt As New DataSet
                    Dim strSQL As String
                    strSQL = ("select * from productname where productname=?")
                    Dim da1_e As New OleDb.OleDbDataAdapter(strSQL, cnt)
                    da1_e.SelectCommand.Parameters.AddWithValue("?", Convert.ToString(Me.DataGridView3.CurrentRow.Cells(0).Value))

                    Dim cb3_e As New OleDb.OleDbCommandBuilder(da1_e)

                    ' If no row matches, Rows(0) throws and the Catch only shows the message, so
                    ' the form stays open with whatever fields were already set.
                    da1_e.Fill(e_dt, "productname")
                    productnameentry.txtserialno.Text = e_dt.Tables(0).Rows(0).Item(0)
                    productnameentry.cmbgroup.Text = e_dt.Tables(0).Rows(0).Item(1)
                    productnameentry.cmbproductname.Text = e_dt.Tables(0).Rows(0).Item(2)
                    productnameentry.txtproductnamedit.Text = e_dt.Tables(0).Rows(0).Item(2)
                    productnameentry.txtcompanyname.Text = e_dt.Tables(0).Rows(0).Item(3)
                    productnameentry.txtmfg.Text = e_dt.Tables(0).Rows(0).Item(4)
                    productnameentry.cmbunit.Text = e_dt.Tables(0).Rows(0).Item(5)
                    productnameentry.txtpack1.Text = e_dt.Tables(0).Rows(0).Item(6)
                    productnameentry.txtpack2loose.Text = e_dt.Tables(0).Rows(0).Item(7)
                    productnameentry.txtoldpack.Text = e_dt.Tables(0).Rows(0).Item(7)
                    productnameentry.txthsncode.Text = e_dt.Tables(0).Rows(0).Item(8)
                    productnameentry.cmbpurtax.Text = e_dt.Tables(0).Rows(0).Item(9)
                    productnameentry.cmbsaletax.Text = e_dt.Tables(0).Rows(0).Item(10)
                    productnameentry.cmbmedicine.Text = e_dt.Tables(0).Rows(0).Item(11)
                    productnameentry.cmbdays.Text = e_dt.Tables(0).Rows(0).Item(12)
                    productnameentry.cmbtime.Text = e_dt.Tables(0).Rows(0).Item(13)
                    productnameentry.cnbdose.Text = e_dt.Tables(0).Rows(0).Item(14)
                    productnameentry.txtbarcodeno.Text = e_dt.Tables(0).Rows(0).Item(15)
                    productnameentry.txtboxqty.Text = e_dt.Tables(0).Rows(0).Item(16)
                    productnameentry.txtcomposition.Text = e_dt.Tables(0).Rows(0).Item(17)
                    productnameentry.txtminqty.Text = e_dt.Tables(0).Rows(0).Item(18)
                    productnameentry.txtsalerate.Text = e_dt.Tables(0).Rows(0).Item(22)
                    productnameentry.txtcessper.Text = e_dt.Tables(0).Rows(0).Item(23)
                    productnameentry.txtcessamt.Text = e_dt.Tables(0).Rows(0).Item(24)
                    productnameentry.txtrackno.Text = e_dt.Tables(0).Rows(0).Item(25)


                Catch ex As Exception
                    MsgBox(ex.Message)

                End Try
                '------------stockentry take value insert into the field update------------------

                Try
                    ' The opening-stock grid is cleared first so that repeated F4 presses do not
                    ' duplicate batch rows. It is keyed by txtproductnamedit, which the block
                    ' above filled.
                    productnameentry.CheckBox3.Checked = True
                    productnameentry.CheckBox3.Enabled = True
                    productnameentry.GroupBox4.Show()
                    productnameentry.DataGridView1opening.Rows.Clear()
                    cmd = New OleDb.OleDbCommand("select batchno,oppqty,opploose,mrprate,salerate,traderate,purrate,expirydate from stockentry where productname=?", cnt)
                    cmd.Parameters.AddWithValue("?", productnameentry.txtproductnamedit.Text)
                    reader = cmd.ExecuteReader
                    While reader.Read
                        productnameentry.DataGridView1opening.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7))

                    End While
                    reader.Close()

                Catch ex As Exception
                    MsgBox(ex.Message)

                End Try

            End If
            ' This runs even after a No answer: txtboxqty is disabled if the product has any
            ' stockentry row, and the entry type is set to UPDATE.PRODUCT regardless.
            cmd = New OleDb.OleDbCommand("select productname from stockentry where productname=?", cnt)
            cmd.Parameters.AddWithValue("?", Convert.ToString(Me.DataGridView3.CurrentRow.Cells(0).Value))
            reader = cmd.ExecuteReader
            While reader.Read
                productnameentry.txtboxqty.Enabled = False

            End While
            reader.Close()

            productnameentry.lblproductutentrytype.Text = "UPDATE.PRODUCT"
        End If
#End Region
    End Sub

    Private Sub CheckBox3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox3.CheckedChanged
        ' CheckBox3 is the visibility switch for the product picker grid.
        If CheckBox3.Checked = True Then
            DataGridView3.Show()
        Else
            DataGridView3.Hide()

        End If
    End Sub


#End Region

#Region "sell"

    Private Sub Button1_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Button1.KeyUp

    End Sub
#End Region


    Private Sub DataGridView1_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        ' Clicking any cell of the bill grid checks and reveals CheckBox4.
        CheckBox4.Checked = True
        CheckBox4.Show()
    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
    End Sub
End Class
