' Lets the user pick a product from a searchable grid and hand it back to the sale entry form,
' sending the pick on to whichever batch step fits the product's stock and the FIFO setting.
' Typing into the grid builds a prefix search in lblsearch. Each selection change sums the
' product's stock into lblqtydata, and Enter reads that label and batchcount to choose between
' going straight to the sale rate, filling the sale form's batch grid, or opening the batch
' details form. The form also carries a quick product entry panel (F3) whose fields are chained by
' Enter, and F4 opens the full product entry form filled from the database. All queries share the
' cmd and reader fields on connection cnt, and each reader is closed after its query so the next
' one can run.
Imports System.Data.OleDb
Partial Public Class inventoryproductlistsalewhoestnouse
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Enter does not query the stock itself. It relies on SelectionChanged having already put the
    ''' current row's stock into lblqtydata.
    ''' </summary>
    Private Sub DataGridView1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1.KeyDown
        If e.KeyCode = Keys.ShiftKey Then
            Label2.Text = "Total Qty:."
            GroupBox4.Show()
            iteminfodetals()
        End If
        If e.KeyCode = Keys.Escape Then
            ' The sale form is re-enabled before its product box is selected, because a control on
            ' a disabled form cannot take focus.
            saleentrywhoestnouse.Enabled = True
            saleentrywhoestnouse.txtproductname.Select()
            Me.Close()
        End If
        If e.KeyCode = Keys.Enter Then
            ' An empty grid has no CurrentRow, so the pick stops here with a prompt instead of
            ' reading a missing row.
            If DataGridView1.Rows.Count = 0 Then MsgBox("< --- Please Add Product Name --->") : Exit Sub
            saleentrywhoestnouse.txtproductname.Text = DataGridView1.CurrentRow.Cells(0).Value
            salewhosaleestbatchdetails.txtproductname.Text = DataGridView1.CurrentRow.Cells(0).Value
            ' SELF_PRODUCT skips the batch lookup entirely and returns straight to the sale form's
            ' grid.
            If DataGridView1.CurrentRow.Cells(0).Value <> "SELF_PRODUCT" Then
                ' For other products this sets batchcount and fills the batch grid or runs the
                ' FIFO pick, and the branches below read batchcount.
                productbatchdetailswho()
            Else
                saleentrywhoestnouse.Enabled = True
                saleentrywhoestnouse.DataGridView1.Select()
                Me.Close()
                Exit Sub
            End If
            saleentrywhoestnouse.txtproductname.BackColor = Color.White
            saleentrywhoestnouse.Enabled = True
            ' With stock on hand, a single batch sends the cursor straight to the sale rate. With
            ' several batches, the batch details form opens with batch "0" and the sale form's
            ' current grid row is removed.
            If lblqtydata.Text <> "0" Then
                If batchcount = 1 Then
                    saleentrywhoestnouse.txtsalerate.Select()
                    Me.Close()
                    Exit Sub
                End If
                AddOwnedForm(salewhosaleestbatchdetails)
                salewhosaleestbatchdetails.Show()
                salewhosaleestbatchdetails.txtproductname.Text = DataGridView1.CurrentRow.Cells(0).Value
                salewhosaleestbatchdetails.txtbatchno.Text = "0"
                saleentrywhoestnouse.DataGridView1.Rows.Remove(saleentrywhoestnouse.DataGridView1.CurrentRow)
                Me.Close()

            Else
                ' With zero stock the batch details form still opens, but the row removed is the
                ' picked row in this grid, not the sale form's row.
                AddOwnedForm(salewhosaleestbatchdetails)
                salewhosaleestbatchdetails.Show()
                salewhosaleestbatchdetails.txtproductname.Text = DataGridView1.CurrentRow.Cells(0).Value
                salewhosaleestbatchdetails.txtbatchno.Text = "0"
                DataGridView1.Rows.Remove(DataGridView1.CurrentRow)
                Me.Close()

            End If
        End If
        If e.KeyCode = Keys.F3 Then
            GroupBox1.Show()
            cmbgroup.Select()

        End If
        If e.KeyCode = Keys.F4 Then

            AddOwnedForm(productnameentry)
            productnameentry.Show()
            ' Fields are copied by column position 0 to 18, so this mapping depends on the
            ' productname table's column order. If no product matches, Rows(0) throws, the message
            ' box shows the error, and the fields not yet copied keep their earlier values.
            Try
                productnameentry.Button1.Show()
                productnameentry.Button3.Show()
                productnameentry.Button7.Hide()

                Dim cnt7 As New System.Data.DataSet
                Dim sql7 As String = "select * from productname where productname=?"
                Dim da7 As OleDb.OleDbDataAdapter
                Dim cb7 As OleDb.OleDbCommandBuilder
                da7 = New OleDb.OleDbDataAdapter(sql7, cnt)
                da7.SelectCommand.Parameters.AddWithValue("?", DataGridView1.CurrentRow.Cells(0).Value & "")
                cb7 = New OleDb.OleDbCommandBuilder(da7)
                da7.Fill(cnt7, "productname")
                productnameentry.txtserialno.Text = cnt7.Tables(0).Rows(0)(0)
                productnameentry.cmbgroup.Text = cnt7.Tables(0).Rows(0)(1)
                productnameentry.cmbproductname.Text = cnt7.Tables(0).Rows(0).Item(2)
                productnameentry.txtproductnamedit.Text = cnt7.Tables(0).Rows(0).Item(2)
                productnameentry.txtcompanyname.Text = cnt7.Tables(0).Rows(0)(3)
                productnameentry.txtmfg.Text = cnt7.Tables(0).Rows(0)(4)
                productnameentry.cmbunit.Text = cnt7.Tables(0).Rows(0)(5)
                productnameentry.txtpack1.Text = cnt7.Tables(0).Rows(0)(6)
                productnameentry.txtpack2loose.Text = cnt7.Tables(0).Rows(0)(7)
                productnameentry.txthsncode.Text = cnt7.Tables(0).Rows(0)(8)
                productnameentry.cmbpurtax.Text = cnt7.Tables(0).Rows(0)(9)
                productnameentry.cmbsaletax.Text = cnt7.Tables(0).Rows(0)(10)
                productnameentry.cmbmedicine.Text = cnt7.Tables(0).Rows(0)(11)
                productnameentry.cmbdays.Text = cnt7.Tables(0).Rows(0)(12)
                productnameentry.cmbtime.Text = cnt7.Tables(0).Rows(0)(13)
                productnameentry.cnbdose.Text = cnt7.Tables(0).Rows(0)(14)
                productnameentry.txtbarcodeno.Text = cnt7.Tables(0).Rows(0)(15)
                productnameentry.txtboxqty.Text = cnt7.Tables(0).Rows(0)(16)
                productnameentry.txtcomposition.Text = cnt7.Tables(0).Rows(0)(17)
                productnameentry.txtminqty.Text = cnt7.Tables(0).Rows(0)(18)
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
            ' Every stock row for the serial number writes into the same text boxes, so the last
            ' row read is the one shown. Finally closes the reader even when a conversion fails
            ' part way through.
            Try
                cmd = New OleDbCommand("select batchno,oppqty,mrprate,salerate,traderate,purrate from stockentry where serialno=?", cnt)
                cmd.Parameters.AddWithValue("?", productnameentry.txtserialno.Text)
                reader = cmd.ExecuteReader
                While reader.Read
                    productnameentry.txtbatch.Text = reader(0)
                    productnameentry.txtbatchnoedit.Text = reader(0)
                    productnameentry.txtoppqty.Text = reader(1)
                    productnameentry.txtmrp.Text = reader(2)
                    productnameentry.txtsale.Text = reader(3)
                    productnameentry.txttrade.Text = reader(4)
                    productnameentry.txtpur.Text = reader(5)
                End While

            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                If reader IsNot Nothing Then reader.Close()
            End Try
            ' Box quantity is locked once any stockentry row exists under this product name. With
            ' no row, the box keeps its current enabled state.
            Try
                cmd = New OleDbCommand("select productname from stockentry where productname=?", cnt)
                cmd.Parameters.AddWithValue("?", DataGridView1.CurrentRow.Cells(0).Value & "")
                reader = cmd.ExecuteReader
                While reader.Read
                    productnameentry.txtboxqty.Enabled = False
                End While
                reader.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If

    End Sub

    ''' <summary>
    ''' Runs only when the picked product shows nonzero stock. With FIFO on, it counts the product's
    ''' batches, which includes batches whose stock is zero. A count of 1 goes to the FIFO pick, and
    ''' any other count fills the batch grid. With FIFO off the count query is skipped, so the
    ''' choice rests on batchcount's current value.
    ''' </summary>
    Sub productbatchdetailswho()
        If lblqtydata.Text <> "0" Then
            If fifobatchsale = 1 Then
                Try
                    cmd = New OleDbCommand("select count(batchno) from stockentry where productname=?", cnt)
                    cmd.Parameters.AddWithValue("?", DataGridView1.CurrentRow.Cells(0).Value & "")
                    reader = cmd.ExecuteReader()
                    While reader.Read
                        batchcount = reader(0)
                    End While
                    reader.Close()

                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
                If batchcount = 1 Then
                    fifobatchnoshow()
                Else
                    batchnogeneralshow()
                    saleentrywhoestnouse.DataGridView1ALLNOBATCH.Select()
                End If
            Else
                If batchcount = 1 Then
                    fifobatchnoshow()
                Else
                    batchnogeneralshow()
                End If
            End If
        End If

    End Sub
    ''' <summary>
    ''' Rebuilds the sale form's batch grid for the name in its txtproductname, listing only batches
    ''' with nonzero totalstock. Column 0 starts at 0. Columns 1 to 8 take batch, MRP, sale rate,
    ''' purchase rate, scheme, discount, expiry and the product's sale tax, and column 9 holds the
    ''' stock. The grid therefore needs at least twelve columns, since column 11 receives the symbol
    ''' below.
    ''' </summary>
    Sub batchnogeneralshow()
        saleentrywhoestnouse.DataGridView1ALLNOBATCH.Rows.Clear()
        cmd = New OleDbCommand("select st.totalstock,st.batchno,st.mrprate,st.salerate,st.purrate,st.scheme,st.disper,st.expirydate,p.saletax from stockentry st,productname p where st.productname=p.productname and st.productname=? and totalstock<>0", cnt)
        cmd.Parameters.AddWithValue("?", saleentrywhoestnouse.txtproductname.Text)
        reader = cmd.ExecuteReader()
        While reader.Read
            saleentrywhoestnouse.DataGridView1ALLNOBATCH.Rows.Add(0, reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), reader(0))
        End While
        reader.Close()
        If saleentrywhoestnouse.DataGridView1ALLNOBATCH.Rows.Count > 0 Then
            ' For each batch, column 11 gets "O" when a matching purchaseentrydetail row exists. A
            ' batchsymbol from purchaseentrydetailest then overwrites it if one exists. With no
            ' match in either table the cell keeps its prior value.
            For i As Integer = 0 To saleentrywhoestnouse.DataGridView1ALLNOBATCH.Rows.Count - 1
                cmd = New OleDbCommand("select * from purchaseentrydetail where productname=? and batchno=?", cnt)
                cmd.Parameters.AddWithValue("?", saleentrywhoestnouse.txtproductname.Text)
                cmd.Parameters.AddWithValue("?", saleentrywhoestnouse.DataGridView1ALLNOBATCH.Rows(i).Cells(1).Value & "")
                reader = cmd.ExecuteReader()
                While reader.Read
                    saleentrywhoestnouse.DataGridView1ALLNOBATCH.Rows(i).Cells(11).Value = "O"
                End While
                reader.Close()
                cmd = New OleDbCommand("select batchsymbol from purchaseentrydetailest where productname=? and batchno=?", cnt)
                cmd.Parameters.AddWithValue("?", saleentrywhoestnouse.txtproductname.Text)
                cmd.Parameters.AddWithValue("?", saleentrywhoestnouse.DataGridView1ALLNOBATCH.Rows(i).Cells(1).Value & "")
                reader = cmd.ExecuteReader()
                While reader.Read
                    saleentrywhoestnouse.DataGridView1ALLNOBATCH.Rows(i).Cells(11).Value = reader(0)

                End While
                reader.Close()
            Next
            saleentrywhoestnouse.DataGridView1ALLNOBATCH.Show()
            saleentrywhoestnouse.DataGridView1ALLNOBATCH.Select()
            casesprintbatchwho()
        Else
            ' When no batch has stock, the grid is hidden and the user types a batch number by
            ' hand instead.
            saleentrywhoestnouse.txtbatchno.Enabled = True
            saleentrywhoestnouse.Enabled = True
            saleentrywhoestnouse.DataGridView1ALLNOBATCH.Hide()
            saleentrywhoestnouse.txtbatchno.Select()
        End If
    End Sub

    Private Sub inventoryproductlist_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        GroupBox4.Hide()
        GroupBox1.Hide()
        DataGridView1.Select()
        Try
            ' Reads the stock display and FIFO settings. If salessetup holds several rows, the
            ' last row read wins.
            cmd = New OleDbCommand("select showstocktype,fifobatchsale from salessetup", cnt)
            reader = cmd.ExecuteReader()
            While reader.Read
                showstocktype = reader(0)
                fifobatchsale = reader(1)
            End While
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        DataGridView3composition.Hide()
        DataGridView2.Hide()
        Button1.Hide()
        Try
            ' Closes any reader left open when the settings query failed before its own Close, so
            ' the next ExecuteReader on the shared field does not run over it.
            reader.Close()
            ' The next serial is one past the highest. An empty table returns NULL, which gives 1
            ' for all three boxes. Otherwise the barcode is the serial, "000", and the serial
            ' again, so 42 gives "4200042".
            cmd = New OleDbCommand("select max(serialno)+1 from productname", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader(0)) = True Then
                    txtserialno.Text = 1
                    txtbarcodeno.Text = 1
                    txtbatchbarcode.Text = 1
                Else
                    txtserialno.Text = reader(0)
                    txtbarcodeno.Text = reader(0) & "000" & reader(0)
                    txtbatchbarcode.Text = reader(0) & "000" & reader(0)
                End If
            End While
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        Try
            cmd = New OleDbCommand("select * from productgroup", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                ' Group names come from the second column (index 1) of productgroup.
                cmbgroup.Items.Add(reader(1))
            End While
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        Try
            cmd = New OleDbCommand("select showsaletype,batchname from salessetup", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                ' Sale type "W" or "O" uses the single pack quantity box, whose Enter jumps to the
                ' HSN code. Other types use pack2, whose Enter goes to minimum quantity first, and
                ' they also show GroupBox2.
                If reader(0) = "W" Or reader(0) = "O" Then
                    txtpack2.Hide()
                    txtpack2.Enabled = False
                    txtpackqty.Show()
                    txtpackqty.Enabled = True
                    Label8.Hide()
                    Label40.Show()
                    GroupBox2.Hide()

                Else
                    txtpack2.Show()
                    txtpack2.Enabled = True
                    txtpackqty.Hide()
                    txtpackqty.Enabled = False
                    Label8.Show()
                    Label40.Hide()
                    GroupBox2.Show()
                End If
            End While
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub DataGridView1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles DataGridView1.KeyPress
        Try
            ' The header of column 1 is renamed to "Stock", because SelectionChanged writes each
            ' product's summed stock into that column.
            likeproduct = 1
            DataGridView1.Columns(1).HeaderText = "Stock"

            ' Control characters other than Backspace are left out of the search text.
            If Char.IsControl(e.KeyChar) AndAlso Asc(e.KeyChar) <> 8 Then
                Exit Sub
            End If

            ' lblsearch holds the running search text: Backspace drops its last character, and any
            ' other key is appended to it.
            If Asc(e.KeyChar) = 8 Then
                If lblsearch.Text <> "" Then
                    lblsearch.Text = lblsearch.Text.Remove(lblsearch.Text.Count - 1, 1)
                End If
            Else
                lblsearch.Text = lblsearch.Text & e.KeyChar
            End If
            ' The search runs only when suggest.sign is 0 and the current cell is in column 0.
            ' curcell keeps its previous value when the grid is empty.
            If suggest.sign = 0 Then

                If DataGridView1.Rows.Count > 0 Then
                    curcell = DataGridView1.CurrentCell.ColumnIndex
                End If
                If curcell = 0 Then
                    If likeproduct = 0 Then
                        Dim cnts As New System.Data.DataSet
                        Dim sqls As String = "SELECT p.productname,p.qty,p.SaleRate,p.unitname,p.companyname,p.pack1 as pack,p.serialno from productname p where p.productname like ?"
                        Dim das As OleDb.OleDbDataAdapter
                        Dim cbs As OleDb.OleDbCommandBuilder
                        das = New OleDb.OleDbDataAdapter(sqls, cnt)
                        das.SelectCommand.Parameters.AddWithValue("?", lblsearch.Text & "%")
                        cbs = New OleDb.OleDbCommandBuilder(das)
                        das.Fill(cnts, "stockentrywho")
                        DataGridView1.Columns(0).Width = 450
                        If DataGridView1.Rows.Count > 0 Then
                            DataGridView1.CurrentCell = DataGridView1.Rows(0).Cells(0)
                        End If
                    Else
                        ' A prefix match, so typing "PA" queries "PA%". The result table is bound
                        ' directly as the grid's data source.
                        Dim cnts As New System.Data.DataSet
                        Dim sqls As String = "SELECT  p.productname,p.qty,p.SaleRate,p.unitname,p.companyname,p.pack1 as pack,p.serialno from productname p where p.productname like ?"
                        Dim das As OleDb.OleDbDataAdapter
                        Dim cbs As OleDb.OleDbCommandBuilder
                        das = New OleDb.OleDbDataAdapter(sqls, cnt)
                        das.SelectCommand.Parameters.AddWithValue("?", lblsearch.Text & "%")
                        cbs = New OleDb.OleDbCommandBuilder(das)
                        das.Fill(cnts, "stockentrywho")
                        DataGridView1.DataSource = cnts.Tables(0)
                        DataGridView1.Columns(0).Width = 450
                        ' Moving to the first row lets SelectionChanged refresh the stock label
                        ' for the product now on top.
                        If DataGridView1.Rows.Count > 0 Then
                            DataGridView1.CurrentCell = DataGridView1.Rows(0).Cells(0)
                        End If
                    End If
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Rows in which any of the first six cells is selected are painted gray with white text, and
    ''' all others white with black, so the grid needs at least six columns. Item details are then
    ''' refreshed for the new position.
    ''' </summary>
    Private Sub DataGridView1_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1.KeyUp
        For i As Integer = 0 To DataGridView1.Rows.Count - 1
            If DataGridView1.Rows(i).Cells(0).Selected Or DataGridView1.Rows(i).Cells(1).Selected Or DataGridView1.Rows(i).Cells(2).Selected Or DataGridView1.Rows(i).Cells(3).Selected Or DataGridView1.Rows(i).Cells(4).Selected Or DataGridView1.Rows(i).Cells(5).Selected Then
                DataGridView1.Rows(i).DefaultCellStyle.BackColor = Color.Gray
                DataGridView1.Rows(i).DefaultCellStyle.ForeColor = Color.White
            Else
                DataGridView1.Rows(i).DefaultCellStyle.BackColor = Color.White
                DataGridView1.Rows(i).DefaultCellStyle.ForeColor = Color.Black
            End If
        Next
        iteminfodetals()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' A null product name is replaced by 0 so the query parameter is always a string.
    ''' </summary>
    Private Sub DataGridView1_SelectionChanged(sender As Object, e As EventArgs) Handles DataGridView1.SelectionChanged
        If DataGridView1.Rows.Count > 0 Then
            If IsDBNull(DataGridView1.CurrentRow.Cells(0).Value) Then
                DataGridView1.CurrentRow.Cells(0).Value = 0
            End If
        End If
        If DataGridView1.Rows.Count > 0 Then
            ' Sums stock across all batches of the product. Batches of 10 and 5 give "15", which
            ' is also written into the Stock cell. With no stock rows the sum is NULL, the label
            ' becomes "0", and the cell is left unchanged.
            cmd = New OleDbCommand("select sum(totalstock) from stockentry  where productname=?", cnt)
            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1.CurrentRow.Cells(0).Value))
            reader = cmd.ExecuteReader
            Do While reader.Read = True
                If IsDBNull(reader.Item(0)) Then
                    lblqtydata.Text = 0
                Else
                    lblqtydata.Text = Val(reader.Item(0))
                    DataGridView1.CurrentRow.Cells(1).Value = lblqtydata.Text
                End If
            Loop
            reader.Close()
        End If
    End Sub

    Private Sub cmbgroup_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbgroup.KeyDown
        ' Enter on an empty group fills in "GENERAL" before moving to the product name. F3 opens
        ' the group entry form as an owned window.
        If e.KeyCode = Keys.Enter Then
            cmbgroup.BackColor = Color.AliceBlue
            cmbproductname.BackColor = Color.LightGray
            If cmbgroup.Text = "" Then
                cmbgroup.Text = "GENERAL"
            End If
            cmbproductname.Select()
        ElseIf e.KeyCode = Keys.Escape Then
            Me.Close()
        ElseIf (e.KeyCode = Keys.F3) Then
            Me.AddOwnedForm(productgroup)
            productgroup.Show()
        End If
    End Sub

    Private Sub cmbproductname_KeyDown(sender As Object, e As KeyEventArgs) Handles cmbproductname.KeyDown
        If e.KeyCode = Keys.Enter Then
            If cmbproductname.Text = "" Then
                MsgBox("<-- Please Enter Product Name -->")
                cmbproductname.Select()
            Else
                cmbproductname.BackColor = Color.AliceBlue
                txtcompanyname.BackColor = Color.LightGray
                txtcompanyname.Select()
            End If
        ElseIf e.KeyCode = Keys.Escape Then
            cmbproductname.Select()
        End If
    End Sub

    ''' <summary>
    ''' With CheckBox1 checked, the grid lists products whose name contains the typed text anywhere.
    ''' The grid is unbound first because a data-bound grid's rows cannot be cleared or added
    ''' directly. Two columns are created when none exist, so Rows.Add has cells for the name and
    ''' serial.
    ''' </summary>
    Private Sub cmbproductname_TextChanged(sender As Object, e As EventArgs) Handles cmbproductname.TextChanged
        If CheckBox1.Checked = True Then
            Try
                DataGridView1.DataSource = Nothing
                DataGridView1.Rows.Clear()
                If DataGridView1.ColumnCount = 0 Then DataGridView1.ColumnCount = 2
                cmd = New OleDbCommand("select productname,serialno from productname where productname like ?", cnt)
                cmd.Parameters.AddWithValue("?", "%" & cmbproductname.Text & "%")
                reader = cmd.ExecuteReader
                Do While reader.Read = True
                    DataGridView1.Rows.Add(reader.Item(0), reader.Item(1))
                Loop
                reader.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Private Sub cmbpurtax_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbpurtax.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' A blank or single-space tax is rejected. Otherwise Tab moves on to the next control
            ' in tab order.
            If cmbpurtax.Text = "" Or cmbpurtax.Text = " " Then
                MsgBox("<-- Please Select Purchase Tax -->")
                cmbpurtax.Select()
            Else
                cmbpurtax.BackColor = Color.AliceBlue
                cmbsaletax.BackColor = Color.LightGray
                SendKeys.Send("{tab}")
            End If
        End If
    End Sub

    Private Sub cmbsaletax_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbsaletax.KeyDown
        If e.KeyCode = Keys.Enter Then
            If cmbsaletax.Text = "" Or cmbsaletax.Text = " " Then
                MsgBox("<-- Please Select Purchase Tax -->")
                cmbsaletax.Select()
            Else
                cmbsaletax.BackColor = Color.AliceBlue
                txtbarcodeno.BackColor = Color.LightGray
                txtbarcodeno.Select()
            End If
        End If
    End Sub

    Private Sub txtbarcodeno_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtbarcodeno.KeyDown
        If e.KeyCode = Keys.Enter Then
            If txtbarcodeno.Text = "" Or txtbarcodeno.Text = " " Then
                MsgBox("<-- Please Enter Barcode No -->")
                txtbarcodeno.Select()
            Else
                ' With CheckBox3 checked, focus stays on the barcode box. Otherwise it moves to
                ' Button2.
                If CheckBox3.Checked = True Then
                    txtbarcodeno.BackColor = Color.AliceBlue
                Else
                    Button2.Select()
                End If
            End If
        End If
    End Sub

    Private Sub txthsncode_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txthsncode.KeyDown
        If e.KeyCode = Keys.Enter Then
            txthsncode.BackColor = Color.AliceBlue
            cmbpurtax.BackColor = Color.LightGray
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtminqty_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtminqty.KeyDown
        If e.KeyCode = Keys.Enter Then
            txthsncode.Select()
        End If
    End Sub

    Private Sub txtpack2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtpack2.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' An empty or "0" pack size becomes 1 before moving on to minimum quantity.
            If txtpack2.Text = "0" Or txtpack2.Text = "" Then
                txtpack2.Text = 1
            End If
            txtpack2.BackColor = Color.AliceBlue
            txtminqty.BackColor = Color.LightGray
            txtminqty.Select()
        End If
    End Sub

    Private Sub txtpackqty_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtpackqty.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Same default of 1 as pack2, but this path skips minimum quantity and goes straight
            ' to the HSN code.
            If txtpackqty.Text = "0" Or txtpackqty.Text = "" Then
                txtpackqty.Text = 1
            End If
            txtpackqty.BackColor = Color.AliceBlue
            txthsncode.BackColor = Color.LightGray
            txthsncode.Select()
        End If
    End Sub

End Class
