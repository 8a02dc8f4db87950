' Handles product selection on the quotation form. Keys pressed in the lookup grid DataGridView3
' open helper forms, hide the grid, or, on Enter, copy the chosen product into the entry boxes and
' query its stock batches through the shared connection cnt, command cmd and reader. Several
' batches fill a batch grid and give it focus. A single batch fills the batch number and rate,
' then moves focus to the rate or quantity box. F4 loads the product record into productnameentry
' for editing, and itemcoloursetup re-queries each sale-grid row to mark tax and name mismatches
' in red.
Imports System.Data.OleDb
Partial Public Class quotationentry
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each key is tested in turn. Back takes priority over Enter and F4, and Escape hides the grid
    ''' before those later checks run.
    ''' </summary>
    Private Sub DataGridView3_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView3.KeyDown
        ' Keys.Menu is the Alt key; it opens saleorderquick as a form owned by this one.
        If e.KeyCode = Keys.Menu Then
            Me.AddOwnedForm(saleorderquick)
            saleorderquick.Show()
        End If
        If e.KeyCode = Keys.ShiftKey Then
            GroupBox7item.Show()
        End If
        ' The history form gets the product name from the current row's first cell and the start
        ' date from accountwork; with no current row, CurrentRow is Nothing and reading Cells
        ' throws.
        If e.KeyCode = Keys.F7 Then
            Me.AddOwnedForm(producthistory)
            producthistory.Show()
            producthistory.txtname.Text = DataGridView3.CurrentRow.Cells(0).Value
            producthistory.DATETIMEPIKERreg.Text = accountwork.DateTimePicker1start.Text
        End If
        If e.KeyCode = Keys.F3 Then
            Me.AddOwnedForm(productnameentry)
            productnameentry.Show()
        End If

        If e.KeyCode = Keys.Escape Then
            DataGridView3.Hide()
        End If
        ' Back returns focus to the name box. Every other key falls into the Else branch, where
        ' Enter and F4 are handled and the CheckBox4 check at the end runs for the remaining keys.
        If e.KeyCode = Keys.Back Then
            txtproductname.Select()
        Else
            If e.KeyCode = Keys.Enter Then
                ' Clears the flag that DataGridView1_CellClick sets, so picking a product by Enter
                ' skips the GroupBox7item reopening at the end of the handler.
                CheckBox4.Checked = False
                ' Lookup grid column layout as read here: 0 name, 1 stock total, 3 sale rate, 5
                ' tax percent, 6 shown in Label61, 7 used as the header text of sale grid column
                ' 4.
                txtproductname.Text = DataGridView3.CurrentRow.Cells(0).Value
                txtsalerate.Text = DataGridView3.CurrentRow.Cells(3).Value
                txttaxper.Text = DataGridView3.CurrentRow.Cells(5).Value
                Label61.Text = DataGridView3.CurrentRow.Cells(6).Value
                lblstocktotal.Text = DataGridView3.CurrentRow.Cells(1).Value
                DataGridView1sale.Columns(4).HeaderText = DataGridView3.CurrentRow.Cells(7).Value
                DataGridView3.Hide()
                txtproductname.BackColor = Color.White
                txtsalerate.BackColor = Color.Yellow
                ' Counts non-null batch numbers of stock rows whose product also exists in
                ' productname; the result decides between the batch picker and direct filling.
                cmd = New OleDbCommand("select count(s.batchno) from stockentry s,productname p  where p.productname=s.productname and s.productname=?", cnt)
                cmd.Parameters.AddWithValue("?", txtproductname.Text)
                reader = cmd.ExecuteReader
                ' Both paths inside this loop end in Exit Sub, so at most one row of the count
                ' result is handled.
                While reader.Read
                    ' With more than one batch, every stockentry row for the product is listed in
                    ' DataGridView4batch and focus moves there for the user to pick one.
                    If reader(0) > 1 Then
                        GroupBox7batchdetails.Show()

                        DataGridView4posgride.Show()
                        DataGridView4batch.Show()
                        DataGridView4batch.Rows.Clear()
                        ' The count reader is closed before the shared cmd and reader variables
                        ' are reassigned to the batch query.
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
                    End If
                    ' One batch or none: the batch fields are filled directly from stockentry.
                    reader.Close()

                    cmd = New OleDbCommand("select batchno,mrprate,salerate from stockentry  where productname=?", cnt)
                    cmd.Parameters.AddWithValue("?", txtproductname.Text)
                    reader = cmd.ExecuteReader
                    ' If several rows come back, for example rows with a null batch number that
                    ' the count skipped, each row overwrites the boxes and the last row's values
                    ' remain.
                    While reader.Read
                        ' A null batch number shows "-" and leaves the rate from the lookup grid
                        ' unchanged.
                        If IsDBNull(reader(0)) = True Then
                            txtbatchno.Text = "-"
                        Else
                            txtbatchno.Text = reader(0)
                            ' The header text of sale grid column 3 picks the rate source: "MRP"
                            ' takes mrprate, "SALE" takes salerate, and any other header leaves
                            ' txtsalerate as it was.
                            If DataGridView1sale.Columns(3).HeaderText = "MRP" Then
                                txtmrp.Text = reader(1)
                                salerateitem = CDec(txtmrp.Text)
                                txtsalerate.Text = txtmrp.Text
                            End If
                            If DataGridView1sale.Columns(3).HeaderText = "SALE" Then
                                salerateitem = reader(2)
                                txtsalerate.Text = reader(2)
                            End If
                            ' When incusiverate is 1, the rate is treated as tax-inclusive and the
                            ' tax is removed: rate − rate×tax/(100+tax). Example: 118 at 18% gives
                            ' 118 − 118×18/118 = 100.
                            If incusiverate = 1 Then
                                txtsalerate.Text = Math.Round(Val(salerateitem) - Val(Val(salerateitem) * Val(txttaxper.Text) / Val(100 + Val(txttaxper.Text))), 2)
                            End If
                        End If


                    End While
                    reader.Close()
                    ' Only the texts "0", "0.0" and "0.00" count as a zero rate; in that case
                    ' focus stays on the rate box, otherwise it moves to quantity.
                    If txtsalerate.Text = "0" Or txtsalerate.Text = "0.00" Or txtsalerate.Text = "0.0" Then
                        txtsalerate.BackColor = Color.Yellow
                        txtsalerate.Select()
                    Else
                        txtsalerate.BackColor = Color.White
                        txtqty.BackColor = Color.Yellow
                        txtqty.Select()
                    End If
                    Exit Sub
                End While

                ' Lists earlier wholesale sale lines of this product to the account in txtname,
                ' with quantity and free shown together as "qty+free".
                DataGridView1.Show()
                DataGridView1.Rows.Clear()
                cmd = New OleDbCommand("select invdate,entryno,saleqty,salefree,purrate,disper1 from salewhosaledetail  where productname=? and accountname=?", cnt)
                cmd.Parameters.AddWithValue("?", txtproductname.Text)
                cmd.Parameters.AddWithValue("?", txtname.Text)
                reader = cmd.ExecuteReader
                While reader.Read
                    DataGridView1.Rows.Add(reader(0), reader(1), reader(2) & "+" & reader(3), reader(4), reader(5))
                End While
                reader.Close()
                txtsalerate.Select()
            Else
                ' F4 asks for confirmation, then opens productnameentry in update mode, filled
                ' from the product row that matches the lookup grid's first cell.
                If e.KeyCode = Keys.F4 Then
                    Dim resp As Boolean
                    resp = MsgBox("DO YOU WANT TO PRODUCT UPDATE -------->", MsgBoxStyle.YesNo Or MsgBoxStyle.Information) = MsgBoxResult.Yes
                    If resp Then
                        Try

                            Me.AddOwnedForm(productnameentry)
                            productnameentry.Show()

                            productnameentry.lblproductutentrytype.Text = "UPDATE.PRODUCT"
                            purchaseentry.txtboxpack.Enabled = True
                            productnameentry.CheckBox3.Enabled = False
                            productnameentry.Button1.Show()
                            productnameentry.Button3.Show()
                            productnameentry.Button7.Hide()
                            productnameentry.Label3.Text = "Hindi Name:"

                            ' Rows(0) throws when no product row matches, and a DBNull column
                            ' throws when assigned to Text. The Catch shows the message, and any
                            ' fields already copied keep their values.
                            Dim ds As New DataSet
                            Dim sql As String = "select * from productname where productname=?"

                            Dim da As New OleDbDataAdapter(sql, cnt)
                            da.SelectCommand.Parameters.AddWithValue("?", Convert.ToString(DataGridView3.CurrentRow.Cells(0).Value))
                            Dim cb As New OleDbCommandBuilder(da)
                            da.Fill(ds, "productname")

                            ' Columns 0–18 and 22–25 are copied by position; columns 19–21 are not
                            ' copied. The order must match the productname table layout.
                            productnameentry.txtserialno.Text = ds.Tables(0).Rows(0).Item(0)
                            productnameentry.cmbgroup.Text = ds.Tables(0).Rows(0).Item(1)
                            productnameentry.cmbproductname.Text = ds.Tables(0).Rows(0).Item(2)
                            productnameentry.txtproductnamedit.Text = ds.Tables(0).Rows(0).Item(2)
                            productnameentry.txtcompanyname.Text = ds.Tables(0).Rows(0).Item(3)
                            productnameentry.txtmfg.Text = ds.Tables(0).Rows(0).Item(4)
                            productnameentry.cmbunit.Text = ds.Tables(0).Rows(0).Item(5)
                            productnameentry.txtpack1.Text = ds.Tables(0).Rows(0).Item(6)
                            productnameentry.txtpack2loose.Text = ds.Tables(0).Rows(0).Item(7)
                            ' txtoldpack keeps the stored value of column 7 alongside the editable
                            ' txtpack2loose.
                            productnameentry.txtoldpack.Text = ds.Tables(0).Rows(0).Item(7)
                            productnameentry.txthsncode.Text = ds.Tables(0).Rows(0).Item(8)
                            productnameentry.cmbpurtax.Text = ds.Tables(0).Rows(0).Item(9)
                            productnameentry.cmbsaletax.Text = ds.Tables(0).Rows(0).Item(10)
                            productnameentry.cmbmedicine.Text = ds.Tables(0).Rows(0).Item(11)
                            productnameentry.cmbdays.Text = ds.Tables(0).Rows(0).Item(12)
                            productnameentry.cmbtime.Text = ds.Tables(0).Rows(0).Item(13)
                            productnameentry.cnbdose.Text = ds.Tables(0).Rows(0).Item(14)
                            productnameentry.txtbarcodeno.Text = ds.Tables(0).Rows(0).Item(15)
                            productnameentry.txtboxqty.Text = ds.Tables(0).Rows(0).Item(16)
                            productnameentry.txtcomposition.Text = ds.Tables(0).Rows(0).Item(17)
                            productnameentry.txtminqty.Text = ds.Tables(0).Rows(0).Item(18)
                            productnameentry.txtsalerate.Text = ds.Tables(0).Rows(0).Item(22)
                            productnameentry.txtcessper.Text = ds.Tables(0).Rows(0).Item(23)
                            productnameentry.txtcessamt.Text = ds.Tables(0).Rows(0).Item(24)
                            productnameentry.txtrackno.Text = ds.Tables(0).Rows(0).Item(25)

                        Catch ex As Exception
                            MsgBox(ex.Message)
                        End Try
                        ' Loads the product's opening stock batches into the edit form's grid. The
                        ' key is txtproductnamedit as set above, and failures are reported without
                        ' stopping the handler.
                        Try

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
                    ' Runs whether or not the update was confirmed. If any stockentry row exists
                    ' for the product, the box quantity field on productnameentry is disabled.
                    cmd = New OleDbCommand("select productname from stockentry where productname=?", cnt)
                    cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView3.CurrentRow.Cells(0).Value))
                    reader = cmd.ExecuteReader
                    While reader.Read
                        productnameentry.txtboxqty.Enabled = False
                    End While
                    reader.Close()
                End If
                ' For keys other than Back and Enter, a checked CheckBox4 reopens GroupBox7item.
                If CheckBox4.Checked = True Then
                    GroupBox7item.Show()
                End If


            End If
        End If
    End Sub

    ''' <summary>
    ''' CheckBox3 directly controls whether the lookup grid is visible.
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
    ''' Clicking a sale grid row shows that row's product name in Label112, sets CheckBox4 so later
    ''' keys in the lookup grid reopen GroupBox7item, and re-runs the mismatch colouring.
    ''' </summary>
    Private Sub DataGridView1_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1sale.CellClick
        Label112.Show()
        Label112.Text = DataGridView1sale.CurrentRow.Cells(0).Value

        CheckBox4.Checked = True
        CheckBox4.Show()
        itemcoloursetup()
    End Sub

    ''' <summary>
    ''' Runs two queries for each sale grid row; a row whose product has no matching productname
    ''' record keeps whatever cell style it already had.
    ''' </summary>
    Public Sub itemcoloursetup()
        For i = 0 To DataGridView1sale.Rows.Count - 1 Step +1
            Try

                cmd = New OleDbCommand("select saletax from productname where productname=?", cnt)
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1sale.Rows(i).Cells(0).Value))
                reader = cmd.ExecuteReader
                While reader.Read
                    ' Compares the product's stored saletax with Val of cell 7, where an empty
                    ' cell gives 0. Example: stored 12 and cell "5" turn the cell red with white
                    ' text, while a match resets it to white with black text.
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
                ' The reader is closed on failure so the next query in the loop can reuse the
                ' shared reader.
                If reader IsNot Nothing Then reader.Close()
                MsgBox(ex.Message)
            End Try
            Try
                cmd = New OleDbCommand("select productname from productname where productname=?", cnt)
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1sale.Rows(i).Cells(0).Value))
                reader = cmd.ExecuteReader
                While reader.Read

                    ' Compares the stored product name with the cell value; a difference marks the
                    ' name cell red, a match restores white with black text.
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
