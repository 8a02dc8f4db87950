' Drives a product picker grid that feeds the wholesale estimate sale form saleentrywhoest, plus a
' small product entry panel on the same form. Load reads the sales setup flags (FIFO batch sale,
' real-time stock, which pack field to show) and proposes serial and barcode defaults. Typing in
' the grid builds a name prefix in lblsearch and rebinds the grid to matching products, while
' SelectionChanged keeps lblqtydata at the current product's summed stock. Enter hands the chosen
' name to the sale form and, through productbatchdetailswho, either the FIFO batch routine or
' batchnogeneralshow, which fills the sale form's batch grid. Most queries use the shared cmd and
' reader on cnt, and the reader is closed after each read loop because an OleDb connection allows
' only one open reader at a time.
Imports System.Data.OleDb
Partial Public Class inventoryproductlistsalewhoest
    Inherits System.Windows.Forms.Form

    Private Sub DataGridView1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1.KeyDown
        ' Shift shows the detail panel GroupBox4 with its quantity caption and refreshes it
        ' through iteminfodetals for the current row.
        If e.KeyCode = Keys.ShiftKey Then
            Label2.Text = "Total Qty:."
            GroupBox4.Show()
            iteminfodetals()
        End If

        ' Escape re-enables the sale form, returns focus to its grid and closes the picker without
        ' choosing a product.
        If e.KeyCode = Keys.Escape Then
            saleentrywhoest.Enabled = True
            saleentrywhoest.DataGridView1.Select()
            Me.Close()
        End If
        ' F2 opens the product history window for the highlighted product, seeded with the start
        ' date from accountwork; the CurrentRow check keeps an empty grid from throwing here.
        If e.KeyCode = Keys.F2 AndAlso DataGridView1.CurrentRow IsNot Nothing Then
            Me.AddOwnedForm(producthistory)
            producthistory.Show()
            producthistory.txtname.Text = DataGridView1.CurrentRow.Cells(0).Value
            producthistory.DATETIMEPIKERreg.Text = accountwork.DateTimePicker1start.Text
        End If
        ' Enter commits the highlighted product: its name goes into the sale form, and focus is
        ' then routed by stock and batch count.
        If e.KeyCode = Keys.Enter Then
            If DataGridView1.Rows.Count = 0 Then
                MsgBox("< --- Please Add Product Name --->")
                Exit Sub
            End If
            saleentrywhoest.txtproductname.Text = DataGridView1.CurrentRow.Cells(0).Value
            ' SELF_PRODUCT skips all batch lookup and returns focus to the sale form's product
            ' name box.
            If DataGridView1.CurrentRow.Cells(0).Value <> "SELF_PRODUCT" Then
                productbatchdetailswho()
            Else
                saleentrywhoest.Enabled = True
                saleentrywhoest.txtproductname.Select()
                Me.Close()
                Exit Sub
            End If

            saleentrywhoest.txtproductname.BackColor = Color.White
            saleentrywhoest.Enabled = True
            ' lblqtydata holds the summed stock set by SelectionChanged, so "0" means no stock;
            ' productbatchdetailswho then did nothing, and the user is sent to type a batch number
            ' highlighted GreenYellow. With stock, a single batch goes straight to the sale rate,
            ' any other count to the batch grid filled by batchnogeneralshow.
            If Not lblqtydata.Text = "0" Then
                If batchcount = 1 Then
                    saleentrywhoest.txtsalerate.Select()
                    Me.Close()
                Else
                    saleentrywhoest.DataGridView1ALLNOBATCH.Select()
                    Me.Close()
                End If
            Else
                Me.Close()
                saleentrywhoest.txtbatchno.Select()
                saleentrywhoest.txtbatchno.BackColor = Color.GreenYellow
                Exit Sub
            End If

        End If
        ' F3 reveals the group and product entry panel, starting at the group combo.
        If e.KeyCode = Keys.F3 Then
            GroupBox1.Show()
            cmbgroup.Select()
        End If
        ' F4 opens productnameentry in edit mode for the highlighted product and fills it in three
        ' steps: the master row, the stock batch fields, then a lock on box quantity.
        If e.KeyCode = Keys.F4 Then
            Me.AddOwnedForm(productnameentry)
            productnameentry.Show()
            Try
                productnameentry.Button1.Show()
                productnameentry.Button3.Show()
                productnameentry.Button7.Hide()
                Dim ds As New DataSet
                Dim sql As String = "select * from productname where productname=?"
                Dim da As New OleDbDataAdapter(sql, cnt)
                ' Convert.ToString turns a DBNull or Nothing cell into an empty string, so the
                ' parameter always has a value.
                da.SelectCommand.Parameters.AddWithValue("?", Convert.ToString(DataGridView1.CurrentRow.Cells(0).Value))
                Dim cb As New OleDbCommandBuilder(da)


                ' Columns are copied by position, so the column order of productname (0 serial
                ' number through 18 minimum quantity) must match these assignments; if no row
                ' matches, Rows(0) throws, none of the fields are filled and the Catch only shows
                ' the message.
                da.Fill(ds, "productname")
                productnameentry.txtserialno.Text = ds.Tables(0).Rows(0).Item(0)
                productnameentry.cmbgroup.Text = ds.Tables(0).Rows(0).Item(1)
                productnameentry.cmbproductname.Text = ds.Tables(0).Rows(0).Item(2)
                productnameentry.txtproductnamedit.Text = ds.Tables(0).Rows(0).Item(2)
                productnameentry.txtcompanyname.Text = ds.Tables(0).Rows(0).Item(3)
                productnameentry.txtmfg.Text = ds.Tables(0).Rows(0).Item(4)
                productnameentry.cmbunit.Text = ds.Tables(0).Rows(0).Item(5)
                productnameentry.txtpack1.Text = ds.Tables(0).Rows(0).Item(6)
                productnameentry.txtpack2loose.Text = ds.Tables(0).Rows(0).Item(7)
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


            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
            Try
                ' Batches are looked up by the serial number just placed in txtserialno; when a
                ' product has several batches, each row overwrites the same text boxes, so the
                ' last row read is what the form shows.
                cmd = New OleDbCommand("select batchno,oppqty,mrprate,salerate,traderate,purrate from stockentry where serialno=?", cnt)
                cmd.Parameters.AddWithValue("?", productnameentry.txtserialno.Text)
                reader = cmd.ExecuteReader
                Do While reader.Read
                    productnameentry.txtbatch.Text = reader(0)
                    productnameentry.txtbatchnoedit.Text = reader(0)
                    productnameentry.txtoppqty.Text = reader(1)
                    productnameentry.txtmrp.Text = reader(2)
                    productnameentry.txtsale.Text = reader(3)
                    productnameentry.txttrade.Text = reader(4)
                    productnameentry.txtpur.Text = reader(5)
                Loop
                reader.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
            ' Any stockentry row with this product name disables box quantity editing; one row or
            ' many has the same effect, and with no rows the box keeps its current state.
            cmd = New OleDbCommand("select productname from stockentry where productname=?", cnt)
            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1.CurrentRow.Cells(0).Value))
            reader = cmd.ExecuteReader
            Do While reader.Read
                productnameentry.txtboxqty.Enabled = False
            Loop
            reader.Close()

        End If

    End Sub
    ''' <summary>
    ''' Chooses how batches are offered for the grid's current product and does nothing when
    ''' lblqtydata says the stock is "0". With FIFO batch sale on (fifobatchsale = 1), it first
    ''' counts the product's stockentry batches into batchcount; with it off, the count is not
    ''' refreshed and batchcount keeps whatever value it already holds. A count of exactly 1 goes to
    ''' fifobatchnoshow and any other count to batchnogeneralshow, and the Enter handler reads the
    ''' same batchcount afterwards to place focus.
    ''' </summary>
    Sub productbatchdetailswho()
        If Not lblqtydata.Text = "0" Then
            If fifobatchsale = 1 Then
                ''''Sale Batch Setup
                Try
                    ' count(batchno) counts rows with a non-null batch number, e.g. three stock
                    ' rows for the product give batchcount = 3 and therefore the general batch
                    ' grid.
                    cmd = New OleDbCommand("select count(batchno) from stockentry where productname=?", cnt)
                    cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1.CurrentRow.Cells(0).Value))
                    reader = cmd.ExecuteReader
                    Do While reader.Read
                        batchcount = reader(0)
                    Loop
                    reader.Close()
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
                If batchcount = 1 Then
                    fifobatchnoshow()  ''fifo batch sale
                Else
                    batchnogeneralshow()        ''general sale
                    Exit Sub
                End If
            Else
                If batchcount = 1 Then
                    fifobatchnoshow()
                    Exit Sub
                Else
                    batchnogeneralshow()            ''general sale
                    Exit Sub

                End If


            End If


        End If


    End Sub
    ''' <summary>
    ''' Rebuilds the sale form's batch grid from the stockentry rows that still have stock for the
    ''' product named in saleentrywhoest.txtproductname, joined to productname for the sale tax. It
    ''' then tags each batch from purchase records in column 11, shows and focuses the grid and
    ''' calls casesprintbatchwho; when no batch has stock, it hides the grid and sends the user to
    ''' the batch number box instead.
    ''' </summary>
    Sub batchnogeneralshow()
        ' Clearing first keeps batches of a previously chosen product out of the list.
        saleentrywhoest.DataGridView1ALLNOBATCH.Rows.Clear()
        cmd = New OleDbCommand("select st.totalstock,st.batchno,st.mrprate,st.salerate,st.purrate,st.scheme,st.disper,st.expirydate,p.saletax from stockentry st,productname p where st.productname=p.productname and st.productname=? and totalstock<>0", cnt)
        cmd.Parameters.AddWithValue("?", saleentrywhoest.txtproductname.Text)
        reader = cmd.ExecuteReader
        Do While reader.Read
            ' Grid order differs from the query: cell 0 starts at 0, cells 1 to 8 take batchno
            ' through saletax, and totalstock (reader(0)) goes last into cell 9.
            saleentrywhoest.DataGridView1ALLNOBATCH.Rows.Add(0, reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), reader(0))
        Loop
        reader.Close()
        If saleentrywhoest.DataGridView1ALLNOBATCH.Rows.Count > 0 Then
            Dim i As Integer
            ' Each batch gets two lookups: a matching purchaseentrydetail row marks cell 11 "O",
            ' then a matching purchaseentrydetailest row overwrites it with its batchsymbol. An
            ' estimate purchase symbol therefore wins over "O", a batch found in neither table
            ' leaves cell 11 unset, and with several matches the last row read is kept.
            For i = 0 To saleentrywhoest.DataGridView1ALLNOBATCH.Rows.Count - 1
                cmd = New OleDbCommand("select * from purchaseentrydetail where productname=? and batchno=?", cnt)
                cmd.Parameters.AddWithValue("?", saleentrywhoest.txtproductname.Text)
                cmd.Parameters.AddWithValue("?", Convert.ToString(saleentrywhoest.DataGridView1ALLNOBATCH.Rows(i).Cells(1).Value))
                reader = cmd.ExecuteReader
                Do While reader.Read
                    saleentrywhoest.DataGridView1ALLNOBATCH.Rows(i).Cells(11).Value = "O"
                Loop
                reader.Close()
                cmd = New OleDbCommand("select batchsymbol from purchaseentrydetailest where productname=? and batchno=?", cnt)
                cmd.Parameters.AddWithValue("?", saleentrywhoest.txtproductname.Text)
                cmd.Parameters.AddWithValue("?", Convert.ToString(saleentrywhoest.DataGridView1ALLNOBATCH.Rows(i).Cells(1).Value))
                reader = cmd.ExecuteReader
                Do While reader.Read
                    saleentrywhoest.DataGridView1ALLNOBATCH.Rows(i).Cells(11).Value = reader(0)
                Loop
                reader.Close()
            Next
            saleentrywhoest.DataGridView1ALLNOBATCH.Show()
            saleentrywhoest.DataGridView1ALLNOBATCH.Select()
            casesprintbatchwho()
        Else
            saleentrywhoest.txtbatchno.Enabled = True
            saleentrywhoest.Enabled = True
            saleentrywhoest.DataGridView1ALLNOBATCH.Hide()
            saleentrywhoest.txtbatchno.Select()
        End If

    End Sub
    ''' <summary>
    ''' Sets up the picker when the form opens: it reads the sales setup flags, hides panels,
    ''' proposes the next serial and barcode for the entry panel, fills the group list and picks
    ''' which pack field matches the sale type.
    ''' </summary>
    Private Sub inventoryproductlist_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        GroupBox4.Hide()
        GroupBox1.Hide()

        Me.DataGridView1.Select()
        Try
            ' If salessetup has more than one row, the last row read sets these values.
            ' lblrealtimestock keeps the flag as text, and the key handlers compare it with 1 to
            ' decide whether every row's stock is recomputed.
            cmd = New OleDbCommand("select showstocktype,fifobatchsale,realtimestock,productandaccountdetails from salessetup", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read
                showstocktype = reader(0)
                fifobatchsale = reader(1)
                lblrealtimestock.Text = reader(2)
                If reader(3) = 1 Then
                    GroupBox4.Show()

                Else
                    GroupBox4.Hide()
                End If
            Loop
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        Me.DataGridView3composition.Hide()
        Me.DataGridView2.Hide()
        Me.Button1.Hide()
        Try
            ' Closing again here covers a reader left open when the setup read above failed
            ' partway, since the connection cannot run the next command while a reader is still
            ' open.
            reader.Close()
            ' max(serialno)+1 is null on an empty table, which gives 1 in all three boxes;
            ' otherwise the barcodes join the number with itself around "000", e.g. next serial 25
            ' gives 2500025.
            cmd = New OleDbCommand("select max(serialno)+1 from productname", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read
                If IsDBNull(reader(0)) = True Then
                    Me.txtserialno.Text = 1
                    Me.txtbarcodeno.Text = 1
                    Me.txtbatchbarcode.Text = 1
                Else
                    Me.txtserialno.Text = reader(0)
                    Me.txtbarcodeno.Text = reader(0) & "000" & reader(0)
                    Me.txtbatchbarcode.Text = reader(0) & "000" & reader(0)
                End If
            Loop
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        Try
            cmd = New OleDbCommand("select * from productgroup", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read
                ' Only the second column of productgroup (index 1) is listed.
                Me.cmbgroup.Items.Add(reader(1))
            Loop
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        Try
            cmd = New OleDbCommand("select showsaletype,batchname from salessetup", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read
                ' Sale type W or O uses the single pack quantity box txtpackqty with Label40 and
                ' hides GroupBox2; any other type uses txtpack2 with Label8 and shows GroupBox2.
                ' Disabling the hidden box means it cannot take focus.
                If reader(0) = "W" Or reader(0) = "O" Then

                    Me.txtpack2.Hide()
                    Me.txtpack2.Enabled = False
                    Me.txtpackqty.Show()
                    Me.txtpackqty.Enabled = True
                    Me.Label8.Hide()
                    Me.Label40.Show()
                    GroupBox2.Hide()
                Else

                    Me.txtpack2.Show()
                    Me.txtpack2.Enabled = True
                    Me.txtpackqty.Hide()
                    Me.txtpackqty.Enabled = False
                    Me.Label8.Show()
                    Me.Label40.Hide()
                    GroupBox2.Show()
                End If

            Loop
            reader.Close()


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Type-ahead search: printable keys and Backspace edit the prefix in lblsearch, and the grid
    ''' is rebound to products whose name starts with it, e.g. typing P, A, R searches LIKE "PAR%"
    ''' and a Backspace then searches "PA%".
    ''' </summary>
    Private Sub DataGridView1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DataGridView1.KeyPress
        Try
            ' likeproduct is set to 1 on every key, so the search below binds its result to the
            ' grid.
            likeproduct = 1
            DataGridView1.Columns(1).HeaderText = "Stock"
            ' Control keys other than Backspace, such as Enter and Escape, leave the search text
            ' and the grid untouched but still reach the stock refresh below.
            If Char.IsControl(e.KeyChar) AndAlso Asc(e.KeyChar) <> Keys.Back Then

            Else
                If Asc(e.KeyChar) = Keys.Back Then
                    If Not lblsearch.Text = "" Then
                        ' Removing only when the label is non-empty avoids calling Remove with
                        ' index -1.
                        lblsearch.Text = lblsearch.Text.Remove(lblsearch.Text.Count - 1, 1)

                    End If
                Else
                    lblsearch.Text = lblsearch.Text + e.KeyChar
                End If

                ' The search runs only when suggest.sign is 0 and the current column is 0; curcell
                ' is refreshed only when the grid has rows, so an empty grid reuses the column
                ' from before.
                If suggest.sign = 0 Then

                    If DataGridView1.Rows.Count > 0 Then
                        curcell = DataGridView1.CurrentCell.ColumnIndex
                    End If

                    If curcell = 0 Then

                        If likeproduct = 0 Then
                            Dim ds As New DataSet
                            Dim sql As String = "SELECT p.productname,p.qty,p.SaleRate,p.unitname,p.companyname,p.pack1 as pack,p.serialno from productname p where p.productname like ? order by productname asc"
                            Dim da As New OleDbDataAdapter(sql, cnt)
                            da.SelectCommand.Parameters.AddWithValue("?", lblsearch.Text & "%")
                            Dim cb As New OleDbCommandBuilder(da)
                            da.Fill(ds, "stockentrywho")
                            Me.DataGridView1.Columns(0).Width = 450
                            If DataGridView1.Rows.Count > 0 Then
                                DataGridView1.CurrentCell = DataGridView1.Rows(0).Cells(0)
                            End If
                        Else

                            Dim ds As New DataSet
                            Dim sql As String = "SELECT  p.productname,p.qty,p.SaleRate,p.unitname,p.companyname,p.pack1 as pack,p.serialno from productname p where p.productname like ? order by productname asc"

                            Dim da As New OleDbDataAdapter(sql, cnt)
                            da.SelectCommand.Parameters.AddWithValue("?", lblsearch.Text & "%")
                            Dim cb As New OleDbCommandBuilder(da)
                            da.Fill(ds, "stockentrywho")
                            ' Binding replaces the grid's rows with the new result, and moving the
                            ' current cell to the first row makes the top match the one Enter
                            ' would pick.
                            Me.DataGridView1.DataSource = ds.Tables(0)

                            Me.DataGridView1.Columns(0).Width = 450
                            If DataGridView1.Rows.Count > 0 Then
                                DataGridView1.CurrentCell = DataGridView1.Rows(0).Cells(0)
                            End If
                        End If
                    End If
                End If
            End If

            ' The label text is compared with the number 1 through VB's implicit conversion. With
            ' real-time stock on, column 1 of every row gets sum(totalstock) from stockentry, one
            ' query per row, so a long result list costs many queries per key; otherwise only the
            ' current row shows lblqtydata.
            If lblrealtimestock.Text = 1 Then
                If Me.DataGridView1.Rows.Count > 0 Then
                    Dim i As Integer
                    For i = 0 To Me.DataGridView1.Rows.Count - 1
                        cmd = New OleDbCommand("select sum(totalstock) from stockentry where productname=?", cnt)
                        cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1.Rows(i).Cells(0).Value))
                        reader = cmd.ExecuteReader
                        Do While reader.Read
                            DataGridView1.Rows(i).Cells(1).Value = reader(0)
                        Loop
                        reader.Close()
                    Next
                End If
            Else

                If Me.DataGridView1.Rows.Count > 0 Then

                    DataGridView1.CurrentRow.Cells(1).Value = lblqtydata.Text

                End If
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Runs after every key release, including arrow keys that move the selection, so the detail
    ''' panel and the stock column follow the row the user ends up on; the refresh matches the end
    ''' of the KeyPress handler.
    ''' </summary>
    Private Sub DataGridView1_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1.KeyUp
        iteminfodetals()
        If lblrealtimestock.Text = 1 Then
            If Me.DataGridView1.Rows.Count > 0 Then
                Dim i As Integer
                For i = 0 To Me.DataGridView1.Rows.Count - 1
                    cmd = New OleDbCommand("select sum(totalstock) from stockentry where productname=?", cnt)
                    cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1.Rows(i).Cells(0).Value))
                    reader = cmd.ExecuteReader
                    Do While reader.Read
                        DataGridView1.Rows(i).Cells(1).Value = reader(0)
                    Loop
                    reader.Close()
                Next
            End If
        Else
            If Me.DataGridView1.Rows.Count > 0 Then
                DataGridView1.CurrentRow.Cells(1).Value = lblqtydata.Text
            End If
        End If
    End Sub
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Keeps lblqtydata equal to the total stock of the current row's product, which the Enter
    ''' handler and productbatchdetailswho read to decide whether there are batches to sell.
    ''' </summary>
    Private Sub DataGridView1_SelectionChanged(sender As Object, e As EventArgs) Handles DataGridView1.SelectionChanged
        If DataGridView1.Rows.Count > 0 Then
            ' A DBNull name is replaced with 0, so later conversions and comparisons on this cell
            ' have a value.
            If IsDBNull(DataGridView1.CurrentRow.Cells(0).Value) Then
                DataGridView1.CurrentRow.Cells(0).Value = 0
            End If
        End If
        If DataGridView1.Rows.Count > 0 Then
            cmd = New OleDbCommand("select sum(totalstock) from stockentry  where productname=?", cnt)
            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1.CurrentRow.Cells(0).Value))
            reader = cmd.ExecuteReader
            Do While reader.Read = True
                ' With no stockentry rows the sum is null, so lblqtydata becomes 0 and the stock
                ' cell keeps its old value; otherwise Val turns the sum into a number that also
                ' goes into the stock cell.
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

    ''' <summary>
    ''' Enter accepts the group, defaulting a blank one to GENERAL, and moves to the product name.
    ''' AliceBlue marks a finished field and LightGray the next one, a pattern the other entry
    ''' handlers repeat. Escape closes the form, and F3 opens the group master as an owned window.
    ''' </summary>
    Private Sub cmbgroup_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbgroup.KeyDown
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

    ''' <summary>
    ''' A product name is required before moving on to the company name; Escape keeps focus here.
    ''' </summary>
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
    ''' When CheckBox1 is checked, every edit to the name lists existing products containing the
    ''' text anywhere. The grid is unbound and cleared first because rows cannot be added to a
    ''' DataGridView that has a DataSource, and two columns are created if it has none; each row
    ''' holds the name and serial number.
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
            ' Blank or single-space text is rejected; otherwise SendKeys sends Tab, so the next
            ' field comes from the form's tab order, which the colour cue expects to be
            ' cmbsaletax.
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
            ' A sale tax value is required before focus moves on to the barcode box.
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
                ' With CheckBox3 checked, Enter only marks the barcode as done and focus stays
                ' here; otherwise focus moves to Button2.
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
            ' Tab is sent rather than selecting cmbpurtax directly, so the next field depends on
            ' the form's tab order.
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtminqty_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtminqty.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Minimum quantity has no check, and Enter moves on to the HSN code.
            txthsncode.Select()
        End If
    End Sub

    Private Sub txtpack2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtpack2.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' An empty or "0" pack becomes 1 before focus goes to minimum quantity.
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
            ' Same default of 1 as txtpack2, but this path skips minimum quantity and goes
            ' straight to the HSN code.
            If txtpackqty.Text = "0" Or txtpackqty.Text = "" Then
                txtpackqty.Text = 1
            End If
            txtpackqty.BackColor = Color.AliceBlue
            txthsncode.BackColor = Color.LightGray
            txthsncode.Select()
        End If
    End Sub

End Class
