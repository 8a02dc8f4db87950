' Saves edits to an existing product from the entry form. After field checks, it updates the
' productname row found by the name the product had when it was loaded, then writes or inserts one
' stockentry row per batch in the opening grid. It then carries any rename across the stock, sale,
' purchase, note and other detail tables that store the product name. The work is split into two
' Try blocks: a failure in the first stops before any renames or logging, while the second also
' refreshes the report grid that opened the form (chosen by the text of lblproductutentrytype),
' writes a userwork audit row and resets the form. txtproductnamedit must keep the old name
' throughout, because every WHERE clause on the product name uses it until the renames are done.
Imports System.Data.OleDb
Partial Public Class productnameentry
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The checks run in a fixed order and stop at the first failure, selecting the control at
    ''' fault so the user can correct it. Stock is checked and the update confirmed only after every
    ''' check passes.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' With CheckBox3 ticked, the opening-stock grid must hold at least one batch row; the
        ' message uses Label39's caption as the thing to add.
        If CheckBox3.Checked = True Then
            If DataGridView1opening.Rows.Count = 0 Then
                MsgBox("<-- Please Add " & Label39.Text & " -- >")
                txtbatch.Select()
                Exit Sub
            End If
        End If
        ' A single space counts as blank, the same as empty text. Alerts go through the owned
        ' massagealert form, which is not modal, so the handler exits right after showing it.
        If cmbsaletax.Text = "" Or cmbsaletax.Text = " " Then
            AddOwnedForm(massagealert)
            massagealert.Show()
            massagealert.lblalertname.Text = "Please Select Sale Tax"
            cmbsaletax.Select()
            Exit Sub
        End If
        If cmbpurtax.Text = "" Or cmbpurtax.Text = " " Then
            AddOwnedForm(massagealert)
            massagealert.Show()
            massagealert.lblalertname.Text = "Please Select Purchase Tax"
            cmbpurtax.Select()
            Exit Sub
        End If
        ' A pack that is empty, zero or non-numeric (Val gives 0) becomes 1. As a result, the
        ' later multiplications and the division by Val(txtpack2loose.Text) never see zero.
        If Val(txtpack2loose.Text) = 0 Or txtpack2loose.Text = "" Then
            txtpack2loose.Text = 1
        End If
        If cmbunit.Text = "" Then
            AddOwnedForm(massagealert)
            massagealert.Show()
            massagealert.lblalertname.Text = "Please Select Unit Name"
            cmbunit.Select()
            Exit Sub
        End If
        If cmbproductname.Text = "" Then
            AddOwnedForm(massagealert)
            massagealert.Show()
            massagealert.lblalertname.Text = "Please Enter Product Name"
            cmbproductname.Select()
            Exit Sub
        End If
        If txtcompanyname.Text = "" Then
            AddOwnedForm(massagealert)
            massagealert.Show()
            massagealert.lblalertname.Text = "Please Select Company Name"
            txtcompanyname.Select()
            Exit Sub
        End If

        ' SUM with no GROUP BY always returns one row. It is NULL when the product has no stock
        ' rows, and that becomes 0. The lookup uses the name the product had when the form
        ' opened, so a renamed product still sums its own batches.
        cmd = New OleDbCommand("select sum(totalstock) from stockentry where productname=?", cnt)
        cmd.Parameters.AddWithValue("@productname", txtproductnamedit.Text)
        reader = cmd.ExecuteReader()
        ' SUM returns exactly one row, so this loop body runs once.
        While reader.Read()
            If IsDBNull(reader(0)) Then
                txtcurrentqty.Text = 0
            Else
                txtcurrentqty.Text = reader(0)
            End If
            If CheckBox3.Checked = True Then
                ' With opening-stock mode on and stock on hand, a change to the loose-per-pack
                ' count is refused, because the stored totalstock is in loose units counted with
                ' the old pack. For example, stock 40 with an old pack of 10 and a new pack of 12
                ' is rejected. The reader is closed before exiting so the shared connection can
                ' run later commands.
                If Val(txtcurrentqty.Text) > "0" Then
                    If Val(txtpack2loose.Text) <> txtoldpack.Text Then
                        AddOwnedForm(massagealert)
                        massagealert.Show()
                        massagealert.lblalertname.Text = "Product Pack No Change Becouse Product Stock Available"
                        reader.Close()
                        Exit Sub
                    End If
                End If
            End If
        End While
        reader.Close()

        ' chkpack1 makes the product single-unit: box qty and loose-per-pack both become 1. This
        ' happens only after the pack check above has passed.
        If chkpack1.Checked = True Then
            txtboxqty.Text = 1
            txtpack2loose.Text = 1
        End If
        ' Nothing is written unless the user answers Yes; No leaves the database and the form as
        ' they are.
        If MsgBox("S U C C E S S - U P D A T E", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = vbYes Then
            Try
                reader.Close()

                If DataGridView1opening.Rows.Count > 0 Then
                    txtsalerate.Text = DataGridView1opening.CurrentRow.Cells(4).Value    ' productentry price ke sale rate me hi inseart hoga na
                End If

                ' OleDb placeholders are positional: parameter names are ignored and values bind
                ' in the order they are added. Any column added to this SQL needs its AddWithValue
                ' at the matching position. The WHERE clause uses the old name so that a renamed
                ' product still finds its row.
                cmd = New OleDbCommand("update productname set serialno=?,groupname=?,productname=?,companyname=?,mfgname=?,unitname=?,pack1=?,pack2=?,hsncode=?,purtax=?,saletax=?,medicinework=?,days=?,usetime=?,usedose=?,barcodeno=?,packqty=?,compositionname=?,minqty=?,SaleRate=?,cesstaxper=?,cesstaxamt=?,rackno=?  where productname=?", cnt)
                cmd.Parameters.AddWithValue("@serialno", txtserialno.Text)
                cmd.Parameters.AddWithValue("@groupname", cmbgroup.Text)
                cmd.Parameters.AddWithValue("@productname", cmbproductname.Text)
                cmd.Parameters.AddWithValue("@companyname", txtcompanyname.Text)
                cmd.Parameters.AddWithValue("@mfgname", txtmfg.Text)
                cmd.Parameters.AddWithValue("@unitname", cmbunit.Text)
                cmd.Parameters.AddWithValue("@pack1", txtpack1.Text)
                cmd.Parameters.AddWithValue("@pack2", txtpack2loose.Text)
                cmd.Parameters.AddWithValue("@hsncode", txthsncode.Text)
                cmd.Parameters.AddWithValue("@purtax", cmbpurtax.Text)
                cmd.Parameters.AddWithValue("@saletax", cmbsaletax.Text)
                cmd.Parameters.AddWithValue("@medicinework", cmbmedicinework2.Text)
                cmd.Parameters.AddWithValue("@days", cmbdays.Text)
                cmd.Parameters.AddWithValue("@usetime", cmbtime.Text)
                cmd.Parameters.AddWithValue("@usedose", cnbdose.Text)
                cmd.Parameters.AddWithValue("@barcodeno", txtbarcodeno.Text)
                cmd.Parameters.AddWithValue("@packqty", txtboxqty.Text)
                cmd.Parameters.AddWithValue("@compositionname", txtcomposition.Text)
                cmd.Parameters.AddWithValue("@minqty", txtminqty.Text)
                cmd.Parameters.AddWithValue("@SaleRate", txtsalerate.Text)
                cmd.Parameters.AddWithValue("@cesstaxper", txtcessper.Text)
                cmd.Parameters.AddWithValue("@cesstaxamt", txtcessamt.Text)
                cmd.Parameters.AddWithValue("@rackno", txtrackno.Text)
                cmd.Parameters.AddWithValue("@oldproductname", txtproductnamedit.Text)
                cmd.ExecuteNonQuery()

                ' Each grid row is one batch: cell 0 is the batch number, cell 1 the opening qty
                ' in packs, cell 2 the loose count, cells 3 to 5 the MRP, sale and trade rates,
                ' cell 6 the purchase rate (also used as the cost rate) and cell 7 the expiry.
                ' Existing batches are matched on the old product name plus the batch number.
                If CheckBox3.Checked = True Then
                    For i As Integer = 0 To DataGridView1opening.Rows.Count - 1
                        cmd = New OleDbCommand("select * from stockentry where productname=? and batchno=?", cnt)
                        cmd.Parameters.AddWithValue("@productname", txtproductnamedit.Text)
                        cmd.Parameters.AddWithValue("@batchno", CStr(DataGridView1opening.Rows(i).Cells(0).Value))
                        reader = cmd.ExecuteReader()
                        If reader.HasRows Then
                            reader.Read()
                            ' The stored opening qty must be read before the reader closes,
                            ' because the stock delta in the update below is computed from it.
                            Dim oldoppqty As Double = Val(reader("oppqty").ToString())
                            reader.Close()
                            ' The change in stock is written into the SQL text in loose units, the
                            ' row's opening qty less the stored one, times pack, e.g. (5 - 3) boxes × 10 = 20 added to totalstock.
                            cmd = New OleDbCommand("update stockentry set productname=?,serialno=?,batchno=?,oppqty=?,opploose=?,mrprate=?,salerate=?,traderate=?,purrate=?,expirydate=?,totalstock=totalstock+(" & (Val(DataGridView1opening.Rows(i).Cells(1).Value) - oldoppqty) * Val(txtpack2loose.Text) & "),batchbarcode=?,costrate=? where productname=? and batchno=?", cnt)
                            cmd.Parameters.AddWithValue("@productname", cmbproductname.Text)
                            cmd.Parameters.AddWithValue("@serialno", txtserialno.Text)
                            cmd.Parameters.AddWithValue("@batchno", CStr(DataGridView1opening.Rows(i).Cells(0).Value))
                            cmd.Parameters.AddWithValue("@oppqty", CStr(DataGridView1opening.Rows(i).Cells(1).Value))
                            cmd.Parameters.AddWithValue("@opploose", CStr(DataGridView1opening.Rows(i).Cells(2).Value))
                            cmd.Parameters.AddWithValue("@mrprate", CStr(DataGridView1opening.Rows(i).Cells(3).Value))
                            cmd.Parameters.AddWithValue("@salerate", CStr(DataGridView1opening.Rows(i).Cells(4).Value))
                            cmd.Parameters.AddWithValue("@traderate", CStr(DataGridView1opening.Rows(i).Cells(5).Value))
                            cmd.Parameters.AddWithValue("@purrate", CStr(DataGridView1opening.Rows(i).Cells(6).Value))
                            cmd.Parameters.AddWithValue("@expirydate", CStr(DataGridView1opening.Rows(i).Cells(7).Value))
                            cmd.Parameters.AddWithValue("@batchbarcode", txtbatchbarcode.Text)
                            cmd.Parameters.AddWithValue("@costrate", CStr(DataGridView1opening.Rows(i).Cells(6).Value))
                            cmd.Parameters.AddWithValue("@oldproductname", txtproductnamedit.Text)
                            cmd.Parameters.AddWithValue("@oldbatchno", CStr(DataGridView1opening.Rows(i).Cells(0).Value))
                            cmd.ExecuteNonQuery()
                        Else
                            reader.Close()
                            ' The insert has no column list, so values land by the table's column
                            ' order; expiry is fourth here, unlike in the update above. After the
                            ' ten bound values come '0', 0, the starting stock plus TextBox2 as
                            ' text, the opening qty in loose units, and that count times the
                            ' purchase rate per loose unit. For example, 5 packs with a pack of 10
                            ' and a purchase rate of 100 give 50 and 50 × (100 / 10) = 500.
                            cmd = New OleDbCommand("insert into stockentry values(?,?,?,?,?,?,?,?,?,?,'" & 0 & "'," & 0 & ",'" & Val(txtcurrentqty.Text) + Val(TextBox2.Text) & "'," & Val(DataGridView1opening.Rows(i).Cells(1).Value) * Val(txtpack2loose.Text) & "," & Val(Val(DataGridView1opening.Rows(i).Cells(1).Value) * Val(txtpack2loose.Text)) * Val(Val(DataGridView1opening.Rows(i).Cells(6).Value) / Val(txtpack2loose.Text)) & ",?," & 0 & "," & 0 & ",?)", cnt)
                            cmd.Parameters.AddWithValue("@productname", cmbproductname.Text)
                            cmd.Parameters.AddWithValue("@serialno", txtserialno.Text)
                            cmd.Parameters.AddWithValue("@batchno", CStr(DataGridView1opening.Rows(i).Cells(0).Value))
                            cmd.Parameters.AddWithValue("@expirydate", CStr(DataGridView1opening.Rows(i).Cells(7).Value))
                            cmd.Parameters.AddWithValue("@oppqty", CStr(DataGridView1opening.Rows(i).Cells(1).Value))
                            cmd.Parameters.AddWithValue("@opploose", CStr(DataGridView1opening.Rows(i).Cells(2).Value))
                            cmd.Parameters.AddWithValue("@mrprate", CStr(DataGridView1opening.Rows(i).Cells(3).Value))
                            cmd.Parameters.AddWithValue("@salerate", CStr(DataGridView1opening.Rows(i).Cells(4).Value))
                            cmd.Parameters.AddWithValue("@traderate", CStr(DataGridView1opening.Rows(i).Cells(5).Value))
                            cmd.Parameters.AddWithValue("@purrate", CStr(DataGridView1opening.Rows(i).Cells(6).Value))
                            cmd.Parameters.AddWithValue("@batchbarcode", txtbatchbarcode.Text)
                            cmd.Parameters.AddWithValue("@costrate", CStr(DataGridView1opening.Rows(i).Cells(6).Value))
                            cmd.ExecuteNonQuery()
                        End If
                        ' Both branches have already closed the reader, so this extra Close
                        ' changes nothing.
                        reader.Close()
                    Next
                End If

            Catch ex As Exception
                ' Any error in the product update or the batch loop ends the handler here.
                ' Statements that already ran stay in the database, and the qty update, renames,
                ' audit row and form reset are all skipped.
                MsgBox("< Please Check Stock entry Details >")
                Exit Sub
            End Try

            Try
                ' qty becomes the stock sum read at the start plus TextBox2, written into the SQL
                ' text. The row is matched on the new name because the product row has already
                ' been renamed above.
                cmd = New OleDbCommand("update productname set qty=" & Val(txtcurrentqty.Text) + Val(TextBox2.Text) & " where productname=?", cnt)
                cmd.Parameters.AddWithValue("@productname", cmbproductname.Text)
                cmd.ExecuteNonQuery()

                ' Renames every remaining stock row of the product, including batches not shown in
                ' the grid, and restamps the serial number on them.
                cmd = New OleDbCommand("update stockentry set productname=?,serialno=? where productname=?", cnt)
                cmd.Parameters.AddWithValue("@productname", cmbproductname.Text)
                cmd.Parameters.AddWithValue("@serialno", txtserialno.Text)
                cmd.Parameters.AddWithValue("@oldproductname", txtproductnamedit.Text)
                cmd.ExecuteNonQuery()
                '-- sale order start
                cmd = New OleDbCommand("update saleentrydetail set productname=?,procode=? where productname=?", cnt)
                cmd.Parameters.AddWithValue("@productname", cmbproductname.Text)
                cmd.Parameters.AddWithValue("@procode", txtserialno.Text)
                cmd.Parameters.AddWithValue("@oldproductname", txtproductnamedit.Text)
                cmd.ExecuteNonQuery()
                '-- sale order start
                cmd = New OleDbCommand("update saleentrydetailest set productname=?,procode=? where productname=?", cnt)
                cmd.Parameters.AddWithValue("@productname", cmbproductname.Text)
                cmd.Parameters.AddWithValue("@procode", txtserialno.Text)
                cmd.Parameters.AddWithValue("@oldproductname", txtproductnamedit.Text)
                cmd.ExecuteNonQuery()

                '-- sale order start
                cmd = New OleDbCommand("update salewhosaledetail set productname=?,procode=? where productname=?", cnt)
                cmd.Parameters.AddWithValue("@productname", cmbproductname.Text)
                cmd.Parameters.AddWithValue("@procode", txtserialno.Text)
                cmd.Parameters.AddWithValue("@oldproductname", txtproductnamedit.Text)
                cmd.ExecuteNonQuery()
                '-- sale order start
                cmd = New OleDbCommand("update salewholsaleestmatedetail set productname=?,procode=? where productname=?", cnt)
                cmd.Parameters.AddWithValue("@productname", cmbproductname.Text)
                cmd.Parameters.AddWithValue("@procode", txtserialno.Text)
                cmd.Parameters.AddWithValue("@oldproductname", txtproductnamedit.Text)
                cmd.ExecuteNonQuery()
                ' purchase orderentry updation 
                cmd = New OleDbCommand("update purchaseentrydetail set productname=?,procode=? where productname=?", cnt)
                cmd.Parameters.AddWithValue("@productname", cmbproductname.Text)
                cmd.Parameters.AddWithValue("@procode", txtserialno.Text)
                cmd.Parameters.AddWithValue("@oldproductname", txtproductnamedit.Text)
                cmd.ExecuteNonQuery()
                ' purchase orderentry updation 
                cmd = New OleDbCommand("update purchaseentrydetailest set productname=?,procode=? where productname=?", cnt)
                cmd.Parameters.AddWithValue("@productname", cmbproductname.Text)
                cmd.Parameters.AddWithValue("@procode", txtserialno.Text)
                cmd.Parameters.AddWithValue("@oldproductname", txtproductnamedit.Text)
                cmd.ExecuteNonQuery()
                'credit note

                cmd = New OleDbCommand("update creditnotedetail set productname=?,procode=? where productname=?", cnt)
                cmd.Parameters.AddWithValue("@productname", cmbproductname.Text)
                cmd.Parameters.AddWithValue("@procode", txtserialno.Text)
                cmd.Parameters.AddWithValue("@oldproductname", txtproductnamedit.Text)
                cmd.ExecuteNonQuery()
                'debit note

                cmd = New OleDbCommand("update debitnoteentrydetail set productname=?,procode=? where productname=?", cnt)
                cmd.Parameters.AddWithValue("@productname", cmbproductname.Text)
                cmd.Parameters.AddWithValue("@procode", txtserialno.Text)
                cmd.Parameters.AddWithValue("@oldproductname", txtproductnamedit.Text)
                cmd.ExecuteNonQuery()

                'salepos note

                cmd = New OleDbCommand("update salepos set productname=?,procode=? where productname=?", cnt)
                cmd.Parameters.AddWithValue("@productname", cmbproductname.Text)
                cmd.Parameters.AddWithValue("@procode", txtserialno.Text)
                cmd.Parameters.AddWithValue("@oldproductname", txtproductnamedit.Text)
                cmd.ExecuteNonQuery()

                ' This table keys the product on productnamebr instead of productname.
                cmd = New OleDbCommand("update breakageexpiryentry set productnamebr=?,procode=? where productnamebr=?", cnt)
                cmd.Parameters.AddWithValue("@productnamebr", cmbproductname.Text)
                cmd.Parameters.AddWithValue("@procode", txtserialno.Text)
                cmd.Parameters.AddWithValue("@oldproductnamebr", txtproductnamedit.Text)
                cmd.ExecuteNonQuery()
                'purchasegreen

                cmd = New OleDbCommand("update purchasegreenveg set productname=? where productname=?", cnt)
                cmd.Parameters.AddWithValue("@productname", cmbproductname.Text)
                cmd.Parameters.AddWithValue("@oldproductname", txtproductnamedit.Text)
                cmd.ExecuteNonQuery()

                'salegreen 

                cmd = New OleDbCommand("update salegreenvegdetails set productname=? where productname=?", cnt)
                cmd.Parameters.AddWithValue("@productname", cmbproductname.Text)
                cmd.Parameters.AddWithValue("@oldproductname", txtproductnamedit.Text)
                cmd.ExecuteNonQuery()
                'bijak noteentrydetail 

                cmd = New OleDbCommand("update bijakentrydetail set productname=? where productname=?", cnt)
                cmd.Parameters.AddWithValue("@productname", cmbproductname.Text)
                cmd.Parameters.AddWithValue("@oldproductname", txtproductnamedit.Text)
                cmd.ExecuteNonQuery()

                'quagreen 

                cmd = New OleDbCommand("update quagreenvegdetails set productname=? where productname=?", cnt)
                cmd.Parameters.AddWithValue("@productname", cmbproductname.Text)
                cmd.Parameters.AddWithValue("@oldproductname", txtproductnamedit.Text)
                cmd.ExecuteNonQuery()
                'salegreenreturn 

                cmd = New OleDbCommand("update salegreenvegdetailsreturn set productname=? where productname=?", cnt)
                cmd.Parameters.AddWithValue("@productname", cmbproductname.Text)
                cmd.Parameters.AddWithValue("@oldproductname", txtproductnamedit.Text)
                cmd.ExecuteNonQuery()

                cmd = New OleDbCommand("update medicinemoreinfo set productname=? where productname=?", cnt)
                cmd.Parameters.AddWithValue("@productname", cmbproductname.Text)
                cmd.Parameters.AddWithValue("@oldproductname", txtproductnamedit.Text)
                cmd.ExecuteNonQuery()
                ' The next free serial number is prepared for the fresh entry after the form
                ' reset; on an empty table MAX is NULL and the serial starts at 1.
                cmd = New OleDbCommand("select max(serialno)+1 from productname", cnt)
                reader = cmd.ExecuteReader()

                While reader.Read()
                    If IsDBNull(reader(0)) Then
                        txtserialno.Text = 1
                    Else
                        txtserialno.Text = reader(0)
                    End If
                End While
                reader.Close()

                ' stockupdate runs only when the grid holds batch rows.
                If DataGridView1opening.Rows.Count > 0 Then
                    stockupdate()
                End If

                ' The text of lblproductutentrytype tells which report opened this form. For
                ' "PRODUCT.UPDATE", retail-report rows whose cell 1 matches the old name get the
                ' new name, company, pack and unit.
                If lblproductutentrytype.Text = "PRODUCT.UPDATE" Then
                    For i As Integer = 0 To stockreportretail.DataGridView1itemlist.Rows.Count - 1
                        If stockreportretail.DataGridView1itemlist.Rows(i).Cells(1).Value = txtproductnamedit.Text Then
                            stockreportretail.DataGridView1itemlist.Rows(i).Cells(1).Value = cmbproductname.Text
                            stockreportretail.DataGridView1itemlist.Rows(i).Cells(2).Value = txtcompanyname.Text
                            stockreportretail.DataGridView1itemlist.Rows(i).Cells(3).Value = txtpack1.Text
                            stockreportretail.DataGridView1itemlist.Rows(i).Cells(4).Value = cmbunit.Text
                        End If
                    Next
                End If

                ' For "UPDATE.PRODUCT", the unit of the renamed product is read back and written
                ' into cell 3 of the short report's current row. The query repeats once per grid
                ' row and writes the same value each pass.
                If lblproductutentrytype.Text = "UPDATE.PRODUCT" Then
                    For i As Integer = 0 To stockreportshort.DataGridView1productlist.Rows.Count - 1
                        cmd = New OleDbCommand("select unitname from productname where productname=?", cnt)
                        cmd.Parameters.AddWithValue("@productname", cmbproductname.Text)
                        reader = cmd.ExecuteReader()
                        While reader.Read()
                            stockreportshort.DataGridView1productlist.CurrentRow.Cells(3).Value = reader(0)
                        End While
                        reader.Close()
                    Next
                End If

                stockreportretail.DataGridView1itemlist.Select()
                ' Audit row: 'PRODUCT', 'UPDATE' and the '0' fillers are written into the SQL
                ' text. The bound values follow in order: work date, old product name, user id,
                ' time and entry date, so the log records the name before the edit.
                cmd = New OleDbCommand("insert into userwork values('" & "PRODUCT" & "','" & "UPDATE" & "','" & 0 & "',?,'" & 0 & "',?,'" & 0 & "',?,?,? )", cnt)
                cmd.Parameters.AddWithValue("@workdate", accountwork.DATETIMEPIKER1today.Value.ToShortDateString)
                cmd.Parameters.AddWithValue("@productname", txtproductnamedit.Text)
                cmd.Parameters.AddWithValue("@userid", login.txtuserid.Text)
                cmd.Parameters.AddWithValue("@worktime", accountwork.lbltime.Text)
                cmd.Parameters.AddWithValue("@entrydate", accountwork.DATETIMEPIKER1today.Value.ToShortDateString)
                cmd.ExecuteNonQuery()
                ' Resets the fields to new-entry defaults and swaps Button1 for Button7, so the
                ' form no longer offers this update.
                cmbgroup.Text = "GENERAL"
                cmbproductname.Text = ""
                txtcompanyname.Text = ""
                txtmfg.Text = " "
                cmbunit.Text = "PCS"
                txtpack1.Text = 1
                txtpack2loose.Text = 2
                txthsncode.Text = 0
                cmbmedicine.Text = 0
                cmbdays.Text = 0
                cmbtime.Text = 0
                cnbdose.Text = 0
                DataGridView1opening.Rows.Clear()
                Button7.Show()
                Button1.Hide()
                cmbgroup.Select()
                ' Me.Close does not leave the method, so the checks and statements after it still
                ' run.
                If CheckBox3.Checked = True Then
                    If lblproductutentrytype.Text = "UPDATE.PRODUCT" Then
                        stockreportshort.txtprosuctnamesearch.Text = ""
                        stockreportshort.txtprosuctnamesearch.Select()
                        Me.Close()
                    End If

                    If lblproductutentrytype.Text = "PRODUCT.UPDATE" Then
                        ' Matching retail rows get TextBox1 in cell 6 and, in cell 5, the stock
                        ' sum read at the start, which is not re-read after the batch writes. Rows
                        ' are matched against txtproductnamedit.
                        For i As Integer = 0 To stockreportretail.DataGridView1itemlist.Rows.Count - 1
                            If stockreportretail.DataGridView1itemlist.Rows(i).Cells(1).Value = txtproductnamedit.Text Then
                                stockreportretail.DataGridView1itemlist.Rows(i).Cells(6).Value = TextBox1.Text
                                stockreportretail.DataGridView1itemlist.Rows(i).Cells(5).Value = txtcurrentqty.Text
                            End If
                        Next
                        stockreportretail.DataGridView1itemlist.Select()
                    End If
                End If
                ' On every path that reaches here without an error, the form closes.
                Me.Close()

            Catch ex As Exception
                ' An error in the qty update, renames, refresh or logging shows the raw exception
                ' text. Writes that already ran are kept.
                MsgBox(ex.Message)
            End Try
        End If

    End Sub

End Class
