' Drives keyboard work on a product lookup grid in a sale entry form. Shortcut keys open helper
' forms, and Enter copies the highlighted product's name, rates, tax and stock into the entry
' fields. F4 loads that product into the product form for editing. After a pick, the stock rows
' decide the next step: more than one batch shows a batch grid to choose from, otherwise batch and
' rate are filled in directly and focus moves to the field named by stopcursor. The form-wide cmd,
' reader and cnt are reused by every query, and each reader is closed before cmd is replaced.
Imports System.Data.OleDb
Partial Public Class salewhosaleposcreditnote
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The separate If blocks run first, so one key can match several of them. After that, Back,
    ''' Enter and every other key split into three paths, and only the third path handles F4 and the
    ''' CheckBox4 check.
    ''' </summary>
    Private Sub DataGridView3_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView3.KeyDown
        If e.KeyCode = Keys.Menu Then
            Me.AddOwnedForm(saleorderquick)
            saleorderquick.Show()
        End If
        If e.KeyCode = Keys.ShiftKey Then
            GroupBox7item.Show()
        End If
        ' F9 is neither Back nor Enter, so the check set here is seen at the end of this same call
        ' and GroupBox7item is shown at once.
        If e.KeyCode = Keys.F9 Then 'BATCH NO ENABLE
            CheckBox4.Checked = True
        End If
        If e.KeyCode = Keys.F10 Then
            partyanditemsaledet()
        End If
        If e.KeyCode = Keys.F2 Then
            productsalesingle()
        End If

        If e.KeyCode = Keys.F7 Then
            Me.AddOwnedForm(producthistory)
            producthistory.Show()
            producthistory.txtname.Text = DataGridView3.CurrentRow.Cells(0).Value
            producthistory.DATETIMEPIKERreg.Text = accountwork.DateTimePicker1start.Text

        End If
        If e.KeyCode = Keys.F3 Then  'product name entry
            Me.AddOwnedForm(productnameentry)
            productnameentry.Show()
        End If
        If e.KeyCode = Keys.Escape Then
            DataGridView3.Hide()
        End If
        If e.KeyCode = Keys.Back Then
            txtproductname.Select()


        ElseIf e.KeyCode = Keys.Enter Then 'datagrid item selected
            ' Clearing CheckBox4 keeps later keys in this grid from reopening the item group box
            ' until F9 or a sale-grid click checks it again.
            CheckBox4.Checked = False
            txtproductname.Text = DataGridView3.CurrentRow.Cells(0).Value
            txtsalerate.Text = DataGridView3.CurrentRow.Cells(3).Value
            txtmrp.Text = DataGridView3.CurrentRow.Cells(8).Value
            txttaxper.Text = DataGridView3.CurrentRow.Cells(5).Value
            ' A zero rate is blanked so the user types a value instead of editing "0". An empty
            ' cell or "0.00" is not caught by this test.
            If txtsalerate.Text = "0" Then
                txtsalerate.Text = ""
            End If
            If txtmrp.Text = "0" Then
                txtmrp.Text = ""
            End If
            Label61.Text = DataGridView3.CurrentRow.Cells(6).Value

            ' Val turns an empty or non-numeric stock cell into 0.
            lblstocktotal.Text = Val(DataGridView3.CurrentRow.Cells(1).Value)


            ' The selected product row's cell 7 becomes the header of the sale grid's column 4.
            DataGridView1sale.Columns(4).HeaderText = DataGridView3.CurrentRow.Cells(7).Value

            DataGridView3.Hide()
            txtproductname.BackColor = Color.White
            txtsalerate.BackColor = Color.Yellow

            'stock check load old purchase rate and sale rate------------------

            cmd = New OleDbCommand("select count(s.batchno) from stockentry s,productname p  where p.productname=s.productname and s.productname=?", cnt)
            ' The count above counts only non-null batch numbers over the join with productname. A
            ' product whose stock rows have no batch number therefore counts 0 and takes the
            ' single-batch path.
            cmd.Parameters.AddWithValue("?", txtproductname.Text)
            reader = cmd.ExecuteReader
            While reader.Read

                ' With more than one batch, every batch is listed with its stock, rates, scheme
                ' and expiry, and the batch grid gets focus so the rate comes from the user's
                ' choice there. Exit Sub skips the rate loading below.
                If reader(0) > 1 Then
                    GroupBox7batchdetails.Show()

                    DataGridView4posgride.Show()
                    DataGridView4batch.Show()
                    DataGridView4batch.Rows.Clear()
                    ' The count reader is closed before cmd and reader are replaced. The outer
                    ' loop is never read again because the branch ends with Exit Sub.
                    reader.Close()
                    cmd = New OleDbCommand("select batchno,totalstock,mrprate,SaleRate,purrate,traderate,scheme,expirydate from stockentry where productname=?", cnt)
                    cmd.Parameters.AddWithValue("?", txtproductname.Text)
                    reader = cmd.ExecuteReader
                    While reader.Read
                        DataGridView4batch.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7))

                    End While
                    reader.Close()
                    DataGridView4posgride.Hide()
                    GroupBox7itemgride.Hide()
                    DataGridView4batch.Select()
                    Exit Sub
                Else
                    ' With at most one batch, every stockentry row for the product is read and the
                    ' last one sets the fields. This matters only when several rows lack a batch
                    ' number.
                    reader.Close()
                    cmd = New OleDbCommand("select batchno,mrprate,salerate from stockentry  where productname=?", cnt)
                    cmd.Parameters.AddWithValue("?", txtproductname.Text)
                    reader = cmd.ExecuteReader
                    While reader.Read
                        ' A null batch number shows "-" and leaves the rates copied from the
                        ' lookup grid untouched.
                        If IsDBNull(reader(0)) Then
                            txtbatchno.Text = "-"
                        Else
                            txtbatchno.Text = reader(0)
                            ' The sale grid's column 3 header chooses the rate. "MRP" uses mrprate
                            ' for both MRP and sale rate, and "SALE" uses salerate with mrprate as
                            ' MRP. With any other header only the batch number changes, and
                            ' salerateitem keeps its earlier value.
                            If DataGridView1sale.Columns(3).HeaderText = "MRP" Then
                                txtmrp.Text = reader(1)
                                salerateitem = txtmrp.Text
                                txtsalerate.Text = txtmrp.Text
                            End If
                            If DataGridView1sale.Columns(3).HeaderText = "SALE" Then
                                salerateitem = reader(2)
                                txtsalerate.Text = reader(2)
                                txtmrp.Text = reader(1)
                            End If
                            ' Strips tax from a tax-inclusive rate as rate minus rate times tax
                            ' over (100 plus tax). For example, 112 at 12 gives 112 minus
                            ' 1344/112, which is 112 minus 12, or 100.
                            If incusiverate = 1 Then
                                txtsalerate.Text = Math.Round((Val(salerateitem) - Val((Val(salerateitem) * Val(txttaxper.Text) / Val(100 + Val(txttaxper.Text))))), 2)
                            End If

                        End If

                    End While
                    reader.Close()
                    ' Only these three spellings count as zero, so an empty rate goes to the Else
                    ' branch. Both branches move focus the same way by stopcursor and differ only
                    ' in colours. Any other stopcursor value leaves focus where it is.
                    If txtsalerate.Text = "0" Or txtsalerate.Text = "0.00" Or txtsalerate.Text = "0.0" Then
                        txtsalerate.BackColor = Color.Yellow
                        If stopcursor = "MRP" Then
                            txtmrp.Select()
                        ElseIf stopcursor = "SALE" Then
                            txtsalerate.Select()
                        ElseIf stopcursor = "QTY" Then
                            txtqty.Select()
                        End If


                    Else
                        txtsalerate.BackColor = Color.White
                        txtqty.BackColor = Color.Yellow
                        If stopcursor = "MRP" Then
                            txtmrp.Select()
                        ElseIf stopcursor = "SALE" Then
                            txtsalerate.Select()
                        ElseIf stopcursor = "QTY" Then
                            txtqty.Select()
                        End If

                    End If


                    Exit Sub
                End If
            End While
            reader.Close()
            'stock 
            DataGridView1.Show()
            DataGridView1.Rows.Clear()
            cmd = New OleDbCommand("select invdate,entryno,saleqty,salefree,purrate,disper1 from salewhosaledetail  where productname=? and accountname=?", cnt)
            cmd.Parameters.AddWithValue("?", txtproductname.Text)
            cmd.Parameters.AddWithValue("?", txtname.Text)
            reader = cmd.ExecuteReader
            While reader.Read
                ' Sold and free quantities share one cell, so 10 sold with 2 free shows as "10+2".
                DataGridView1.Rows.Add(reader(0), reader(1), reader(2) & "+" & reader(3), reader(4), reader(5))
            End While
            reader.Close()
            txtsalerate.Select()
        Else
            If e.KeyCode = Keys.F4 Then 'PRODUCT update
                ' Everything up to the end of this If runs only on Yes. The stockentry check after
                ' it runs whatever the answer.
                If MsgBox("DO YOU WANT TO PRODUCT UPDATE -------->", MsgBoxStyle.YesNo + MsgBoxStyle.Information) = MsgBoxResult.Yes Then

                    Try
                        Me.AddOwnedForm(productnameentry)
                        productnameentry.Show()
                        ' The label and button changes put the product form into update mode, with
                        ' update and close shown and save hidden.
                        productnameentry.lblproductutentrytype.Text = "UPDATE.PRODUCT"
                        purchaseentry.txtboxpack.Enabled = True
                        productnameentry.CheckBox3.Enabled = False
                        productnameentry.Button1.Show() 'UPDATE
                        productnameentry.Button3.Show() 'CLOSE
                        productnameentry.Button7.Hide() 'SAVE
                        productnameentry.Label3.Text = "Hindi Name:"
                        Dim dataset = New DataSet
                        Dim sqlquery = "select * from productname where productname=?"
                        Dim dataaptr As New OleDbDataAdapter(sqlquery, cnt)
                        ' The "" & turns a Nothing cell into an empty string before it becomes the
                        ' parameter.
                        dataaptr.SelectCommand.Parameters.AddWithValue("?", "" & DataGridView3.CurrentRow.Cells(0).Value)
                        Dim commandbuilder = New OleDbCommandBuilder(dataaptr)
                        dataaptr.Fill(dataset, "productname")
                        ' Columns are read by position, 0 to 18 and then 22 to 25, from the first
                        ' matching row. If no product matches, Rows(0) throws here and the Catch
                        ' shows the message before any field is filled from the row.
                        productnameentry.txtserialno.Text = dataset.Tables(0).Rows(0).Item(0)
                        productnameentry.cmbgroup.Text = dataset.Tables(0).Rows(0).Item(1)
                        productnameentry.cmbproductname.Text = dataset.Tables(0).Rows(0).Item(2)
                        productnameentry.txtproductnamedit.Text = dataset.Tables(0).Rows(0).Item(2)
                        productnameentry.txtcompanyname.Text = dataset.Tables(0).Rows(0).Item(3)
                        productnameentry.txtmfg.Text = dataset.Tables(0).Rows(0).Item(4)
                        productnameentry.cmbunit.Text = dataset.Tables(0).Rows(0).Item(5)
                        productnameentry.txtpack1.Text = dataset.Tables(0).Rows(0).Item(6)
                        productnameentry.txtpack2loose.Text = dataset.Tables(0).Rows(0).Item(7)
                        productnameentry.txtoldpack.Text = dataset.Tables(0).Rows(0).Item(7)
                        productnameentry.txthsncode.Text = dataset.Tables(0).Rows(0).Item(8)
                        productnameentry.cmbpurtax.Text = dataset.Tables(0).Rows(0).Item(9)
                        productnameentry.cmbsaletax.Text = dataset.Tables(0).Rows(0).Item(10)
                        productnameentry.cmbmedicine.Text = dataset.Tables(0).Rows(0).Item(11)
                        productnameentry.cmbdays.Text = dataset.Tables(0).Rows(0).Item(12)
                        productnameentry.cmbtime.Text = dataset.Tables(0).Rows(0).Item(13)
                        productnameentry.cnbdose.Text = dataset.Tables(0).Rows(0).Item(14)
                        productnameentry.txtbarcodeno.Text = dataset.Tables(0).Rows(0).Item(15)
                        productnameentry.txtboxqty.Text = dataset.Tables(0).Rows(0).Item(16)
                        productnameentry.txtcomposition.Text = dataset.Tables(0).Rows(0).Item(17)
                        productnameentry.txtminqty.Text = dataset.Tables(0).Rows(0).Item(18)
                        productnameentry.txtsalerate.Text = dataset.Tables(0).Rows(0).Item(22)
                        productnameentry.txtcessper.Text = dataset.Tables(0).Rows(0).Item(23)
                        productnameentry.txtcessamt.Text = dataset.Tables(0).Rows(0).Item(24)
                        productnameentry.txtrackno.Text = dataset.Tables(0).Rows(0).Item(25)

                    Catch ex As Exception
                        MsgBox(ex.Message)
                    End Try


                    Try

                        ' The opening-stock grid is filled by the name in txtproductnamedit. It
                        ' therefore depends on the block above having set that field.
                        productnameentry.CheckBox3.Checked = True
                        productnameentry.GroupBox4.Show()
                        productnameentry.DataGridView1opening.Rows.Clear()
                        cmd = New OleDbCommand("select batchno,oppqty,opploose,mrprate,salerate,traderate,purrate,expirydate from stockentry where productname=?", cnt)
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
                ' Any stockentry row for the product disables the box quantity field on the
                ' product form. This runs even when the user answered No.
                cmd = New OleDbCommand("select productname from stockentry where productname=?", cnt)
                cmd.Parameters.AddWithValue("?", "" & DataGridView3.CurrentRow.Cells(0).Value)
                reader = cmd.ExecuteReader
                While reader.Read
                    productnameentry.txtboxqty.Enabled = False
                End While
                reader.Close()
            End If

            ' This is reached for every key other than Back and Enter. While CheckBox4 is checked,
            ' any such key shows the item group box.
            If CheckBox4.Checked = True Then

                GroupBox7item.Show()

            End If
        End If

    End Sub
    ''' <summary>
    ''' Checking CheckBox3 shows the lookup grid, and clearing it hides it.
    ''' </summary>
    Private Sub CheckBox3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox3.CheckedChanged
        If CheckBox3.Checked = True Then
            DataGridView3.Show()
        Else
            DataGridView3.Hide()
        End If
    End Sub

    Private Sub Button1_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
    End Sub

    ''' <summary>
    ''' A click in DataGridView1sale shows that row's product name in Label112 and checks CheckBox4,
    ''' so later keys in the lookup grid show the item group box. It then recolours every sale row.
    ''' </summary>
    Private Sub DataGridView1_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1sale.CellClick
        Label112.Show()
        Label112.Text = DataGridView1sale.CurrentRow.Cells(0).Value
        CheckBox4.Checked = True
        CheckBox4.Show()
        itemcoloursetup()
    End Sub
    ''' <summary>
    ''' Checks each sale row against the product table with two queries per row, so the time grows
    ''' with the row count. A row whose product is not found runs neither loop body and keeps
    ''' whatever colours it had before.
    ''' </summary>
    Sub itemcoloursetup()
        Dim i As Integer = 0
        For i = 0 To DataGridView1sale.Rows.Count - 1

            ' Each check has its own Try, so an error shows a message and the loop goes on to the
            ' next check and the next row.
            Try
                'STAX-----------
                cmd = New OleDbCommand("select saletax from productname where productname=?", cnt)
                cmd.Parameters.AddWithValue("?", "" & DataGridView1sale.Rows(i).Cells(0).Value)
                reader = cmd.ExecuteReader
                While reader.Read
                    ' Val makes the cell numeric, so a stored tax of 12 matches a cell of "12.00"
                    ' and stays white. A stored 12 against a cell of "5" turns the cell red with
                    ' white text.
                    If reader(0) <> Val(DataGridView1sale.Rows(i).Cells(7).Value) Then
                        DataGridView1sale.Rows(i).Cells(7).Style.BackColor = Color.Red
                        DataGridView1sale.Rows(i).Cells(7).Style.ForeColor = Color.White
                    Else
                        DataGridView1sale.Rows(i).Cells(7).Style.BackColor = Color.White
                        DataGridView1sale.Rows(i).Cells(7).Style.ForeColor = Color.Black
                    End If

                End While
                reader.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
            Try
                'item name 0---------
                cmd = New OleDbCommand("select productname from productname where productname=?", cnt)
                ' The name check colours column 0 only when the lookup returns a row. A match
                ' resets the cell to white on black.
                cmd.Parameters.AddWithValue("?", "" & DataGridView1sale.Rows(i).Cells(0).Value)
                reader = cmd.ExecuteReader
                While reader.Read
                    If reader(0) <> DataGridView1sale.Rows(i).Cells(0).Value Then
                        DataGridView1sale.Rows(i).Cells(0).Style.BackColor = Color.Red
                        DataGridView1sale.Rows(i).Cells(0).Style.ForeColor = Color.White
                    Else
                        DataGridView1sale.Rows(i).Cells(0).Style.BackColor = Color.White
                        DataGridView1sale.Rows(i).Cells(0).Style.ForeColor = Color.Black
                    End If

                End While
                reader.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

        Next
    End Sub

End Class
