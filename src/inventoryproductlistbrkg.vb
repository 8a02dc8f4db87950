''' <summary>
''' A product picker for the breakage and expiry entry form. Each typed character extends a prefix
''' search held in lblsearch, the grid is refilled with matching products, and each row's stock
''' column is overwritten with that product's summed stock. Enter sends the chosen name back to
''' breakageexpiry and closes the form, Escape closes it without a choice, and F2, F3 and F5 open
''' the history, new-product and edit-product forms. productbatchdetails and casesprintbatch fill
''' saleentry's batch grid with in-stock batches and show each batch's stock as full cases and loose
''' units. Rows are highlighted on click and on key-up.
''' </summary>
Public Class inventoryproductlistbrkg
    ''' <summary>
    ''' Set to 1 at the start of every key press, which picks the search branch that binds the query
    ''' result to the grid.
    ''' </summary>
    Dim likeproduct As Decimal
    ''' <summary>
    ''' Column index of the grid's current cell, read on each key press; it keeps its last value
    ''' when the grid is empty, and a search runs only when it is 0.
    ''' </summary>
    Dim curcell As Integer
    Dim counter As Integer
    Dim CompanyName As String
    Dim groupname As String
    ''' <summary>
    ''' Repaints every row so that any row with one of its cells 0 to 5 selected shows white text on
    ''' gray and all others show black on white; the grid must have at least six columns.
    ''' </summary>
    Private Sub DataGridView1_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        Dim i As Integer
        For i = 0 To DataGridView1.Rows.Count - 1
            If DataGridView1.Rows(i).Cells(0).Selected = True Or DataGridView1.Rows(i).Cells(1).Selected = True Or DataGridView1.Rows(i).Cells(2).Selected = True Or DataGridView1.Rows(i).Cells(3).Selected = True Or DataGridView1.Rows(i).Cells(4).Selected = True Or DataGridView1.Rows(i).Cells(5).Selected = True Then
                DataGridView1.Rows(i).DefaultCellStyle.BackColor = Color.Gray
                DataGridView1.Rows(i).DefaultCellStyle.ForeColor = Color.White
            Else
                DataGridView1.Rows(i).DefaultCellStyle.BackColor = Color.White
                DataGridView1.Rows(i).DefaultCellStyle.ForeColor = Color.Black
            End If
        Next
    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    Private Sub DataGridView1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1.KeyDown
        ' Escape re-enables the calling breakageexpiry form and puts focus back in its product box
        ' before this picker closes.
        If e.KeyCode = Windows.Forms.Keys.Escape Then
            breakageexpiry.Enabled = True
            breakageexpiry.cmbproductnamebr.Select()
            Me.Close()
        End If
      
        ' F2 opens the history form owned by this one, passing the current row's product name and
        ' the start date from accountwork's date picker.
        If e.KeyCode = Windows.Forms.Keys.F2 AndAlso DataGridView1.CurrentRow IsNot Nothing Then

            Me.AddOwnedForm(producthistory)
            producthistory.Show()
            producthistory.txtname.Text = DataGridView1.CurrentRow.Cells(0).Value
            producthistory.DATETIMEPIKERreg.Text = accountwork.DateTimePicker1start.Text
        End If

        'Start: 
        'For Direct Sale Entry Page.
        If e.KeyCode = Windows.Forms.Keys.Enter Then
            ' On an empty grid there is no current row to read, so a message is shown instead.
            If Me.DataGridView1.Rows.Count = 0 Then
                MsgBox("< --- Please Add Product Name --->")
            Else
                ' The chosen name must be in breakageexpiry's product box before showbatchdetail
                ' runs there; focus then moves to its grid before this form closes.
                breakageexpiry.cmbproductnamebr.Text = Me.DataGridView1.CurrentRow.Cells(0).Value
                breakageexpiry.showbatchdetail()
                breakageexpiry.DataGridView1registrationrpt.Select()
                Me.Close()
            End If
        Else
            ' Any key other than Enter resets the colour of breakageexpiry's product box and
            ' re-enables that form.
            breakageexpiry.cmbproductnamebr.BackColor = Color.White
            breakageexpiry.Enabled = True
            'End.
            If e.KeyCode = Windows.Forms.Keys.F3 Then
                ' F3 opens the product entry form empty, for a new product.
                Me.AddOwnedForm(productnameentry)
                productnameentry.Show()
            End If

            If e.KeyCode = Windows.Forms.Keys.F5 Then
                Me.AddOwnedForm(productnameentry)
                productnameentry.Show()
                ' F5 opens the product entry form in edit mode and loads the current row's product
                ' into it. If no product matches, Rows(0) throws and the catch only shows the
                ' message, leaving the form open and unfilled.
                Try
                    productnameentry.Button1.Show()
                    productnameentry.Button3.Show()
                    productnameentry.Button7.Hide() 'for D/y Keep Man without Delete Also [11-10-2018]

                    Dim ds As New DataSet
                    Dim sql As String
                    sql = "select * from productname where productname=?"
                    Dim da As New OleDb.OleDbDataAdapter(sql, cnt)
                    ' Convert.ToString turns a null cell into an empty string, so the parameter
                    ' value is never Nothing.
                    da.SelectCommand.Parameters.AddWithValue("?", Convert.ToString(DataGridView1.CurrentRow.Cells(0).Value))
                    Dim cb As New OleDb.OleDbCommandBuilder(da)

                    da.Fill(ds, "productname")
                    ' Fields are read by column position, so these indexes depend on the
                    ' productname table's column order; index 3 is not copied.
                    productnameentry.txtserialno.Text = Convert.ToString(ds.Tables(0).Rows(0).Item(0))
                    productnameentry.cmbgroup.Text = Convert.ToString(ds.Tables(0).Rows(0).Item(1))
                    productnameentry.cmbproductname.Text = Convert.ToString(ds.Tables(0).Rows(0).Item(2))
                    productnameentry.txtmfg.Text = Convert.ToString(ds.Tables(0).Rows(0).Item(4))
                    productnameentry.cmbunit.Text = Convert.ToString(ds.Tables(0).Rows(0).Item(5))
                    productnameentry.txtpack1.Text = Convert.ToString(ds.Tables(0).Rows(0).Item(6))
                    productnameentry.txtpack2loose.Text = Convert.ToString(ds.Tables(0).Rows(0).Item(7))
                    productnameentry.txthsncode.Text = Convert.ToString(ds.Tables(0).Rows(0).Item(8))
                    productnameentry.cmbpurtax.Text = Convert.ToString(ds.Tables(0).Rows(0).Item(9))
                    productnameentry.cmbsaletax.Text = Convert.ToString(ds.Tables(0).Rows(0).Item(10))
                    productnameentry.cmbmedicine.Text = Convert.ToString(ds.Tables(0).Rows(0).Item(11))
                    productnameentry.cmbdays.Text = Convert.ToString(ds.Tables(0).Rows(0).Item(12))
                    productnameentry.cmbtime.Text = Convert.ToString(ds.Tables(0).Rows(0).Item(13))
                    productnameentry.cnbdose.Text = Convert.ToString(ds.Tables(0).Rows(0).Item(14))
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            End If
        End If
    End Sub


    'Sub For Direct Sale Process. 

    Sub productbatchdetails()
        ' Runs only when the current row's stock cell is not null and compares greater than "0";
        ' otherwise the batch grid is hidden and focus goes to the batch number box.
        If Not IsDBNull(Me.DataGridView1.CurrentRow.Cells(1).Value) AndAlso Me.DataGridView1.CurrentRow.Cells(1).Value > "0" Then
            saleentry.DataGridView1ALLNOBATCH.Rows.Clear()
            cmd = New OleDb.OleDbCommand("select st.totalstock,st.batchno,st.mrprate,st.salerate,st.purrate,st.scheme,st.disper,st.expirydate,p.saletax from stockentry st,productname p where st.productname=p.productname and st.productname=? and totalstock>0", cnt)
            ' The batches are looked up by the name in saleentry's product box, not by the name in
            ' this grid's row.
            cmd.Parameters.AddWithValue("?", saleentry.txtproductname.Text)
            reader = cmd.ExecuteReader
            While reader.Read
                With saleentry.DataGridView1ALLNOBATCH.Rows
                    ' Column 0 starts at 0 and is replaced by casesprintbatch. Batch number
                    ' through sale tax fill columns 1 to 8, and total stock goes last, into column
                    ' 9.
                    .Add(0, reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4), reader.Item(5), reader.Item(6), reader.Item(7), reader.Item(8), reader.Item(0))

                End With
            End While
            reader.Close()
            saleentry.DataGridView1ALLNOBATCH.Show()
            saleentry.DataGridView1ALLNOBATCH.Select()

            ' Must run after the grid is filled, because it reads each row's total stock from
            ' column 9.
            casesprintbatch()

        Else
            ' With no stock, saleentry is re-enabled and entry continues with a typed batch
            ' number.
            saleentry.Enabled = True
            saleentry.DataGridView1ALLNOBATCH.Hide()
            saleentry.txtbatchno.Select()
        End If

    End Sub

    'End.
    Sub casesprintbatch()
        Try

            Dim kyet As String = ""
            For ulu As Integer = 0 To saleentry.DataGridView1ALLNOBATCH.Rows.Count - 1

                ' The constant 1 pads the select so that pack2 is Item(1). The same lookup runs
                ' again for every batch row.
                cmd = New OleDb.OleDbCommand("select 1,pr.pack2 from productname pr where pr.productname=?", cnt)
                cmd.Parameters.AddWithValue("?", saleentry.txtproductname.Text)
                reader = cmd.ExecuteReader
                While reader.Read
                    If IsDBNull(reader.Item(1)) Then

                        ' With no pack size the case count cannot be worked out, so column 0 is
                        ' left blank for a row with an empty batch number and set to 0 otherwise.
                        If saleentry.DataGridView1ALLNOBATCH.Rows(ulu).Cells(1).Value = "" Then
                            saleentry.DataGridView1ALLNOBATCH.Rows(ulu).Cells(0).Value = ""
                        Else
                            saleentry.DataGridView1ALLNOBATCH.Rows(ulu).Cells(0).Value = 0
                        End If
                    Else
                        ' A pack size of 0 is treated the same as a missing one.
                        If reader.Item(1) = 0 Then
                            If saleentry.DataGridView1ALLNOBATCH.Rows(ulu).Cells(1).Value = "" Then
                                saleentry.DataGridView1ALLNOBATCH.Rows(ulu).Cells(0).Value = ""
                            Else
                                saleentry.DataGridView1ALLNOBATCH.Rows(ulu).Cells(0).Value = 0
                            End If
                        Else
                            Dim cse As String = ""
                            Dim bx As Integer = 0
                            Dim pc As Integer = 0
                            ' Counts units into full cases of pack2 and leftover units. Stock 25
                            ' with pack2 12 gives "2 - 1". A null or 0 pack2 is handled above
                            ' and never reaches this count.
                            For lop As Double = 0 To Val(saleentry.DataGridView1ALLNOBATCH.Rows(ulu).Cells(9).Value) - 1
                                pc = pc + 1
                                If pc = reader.Item(1) Then
                                    bx = bx + 1
                                    pc = 0
                                End If
                            Next
                            ' Shown as full cases, then leftover units; stock 7 with pack2 12
                            ' gives "0 - 7".
                            cse = bx & " - " & pc
                            saleentry.DataGridView1ALLNOBATCH.Rows(ulu).Cells(0).Value = cse
                        End If
                    End If
                End While
                reader.Close()
            Next
        Catch ex As Exception
            ' The shared reader is closed on failure so the next command on the shared connection
            ' can open a new one.
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
            MsgBox(ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Focus goes to the grid so typed keys reach its KeyPress search handler.
    ''' </summary>
    Private Sub inventoryproductlist_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.TextBox1.Enabled = False
        DataGridView1.Select()
    End Sub
  
    Private Sub DataGridView1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DataGridView1.KeyPress
        Try
            likeproduct = 1
            ' Control characters other than Backspace leave the search text and the list as they
            ' are; only the stock totals refresh.
            If Char.IsControl(e.KeyChar) AndAlso Asc(e.KeyChar) <> 8 Then
            Else
                If Asc(e.KeyChar) = 8 Then
                    If Me.lblsearch.Text <> "" Then
                        ' Backspace removes the last search character; on empty search text it
                        ' does nothing.
                        Me.lblsearch.Text = Me.lblsearch.Text.Remove(lblsearch.Text.Count - 1, 1)
                    End If
                Else
                    Me.lblsearch.Text = Me.lblsearch.Text & e.KeyChar
                End If
                ' Searching happens only while suggest.sign is 0 and the current column is the
                ' product name column.
                If suggest.sign = 0 Then
                    If DataGridView1.Rows.Count > 0 Then
                        curcell = Me.DataGridView1.CurrentCell.ColumnIndex
                    End If
                    If curcell = 0 Then
                        If likeproduct = 0 Then
                            Dim ds As New DataSet
                            Dim sql As String
                            ' Column 1 is a placeholder 0 that the stock loop below overwrites.
                            ' Pack shows as pack1*pack2, for example "10*2". The pattern is the
                            ' search text plus %, so typing "par" lists every name that starts
                            ' with "par".
                            sql = "SELECT p.productname,0,p.unitname,p.companyname,p.pack1 & '*' &  p.pack2 as pack,p.serialno from productname p where p.productname like ?"
                            Dim da As New OleDb.OleDbDataAdapter(sql, cnt)
                            da.SelectCommand.Parameters.AddWithValue("?", Me.lblsearch.Text & "%")
                            Dim cb As New OleDb.OleDbCommandBuilder(da)
                            da.Fill(ds, "stockentry")
                            Me.DataGridView1.Columns(0).Width = 450
                            If DataGridView1.Rows.Count > 0 Then
                                Me.DataGridView1.CurrentCell = Me.DataGridView1.Rows(0).Cells(0)
                            End If
                        Else
                            Dim ds As New DataSet
                            Dim sql As String
                            sql = "SELECT  p.productname,0,p.unitname,p.companyname,p.pack1 & '*' &  p.pack2 as pack,p.serialno from productname p where p.productname like ?"
                            Dim da As New OleDb.OleDbDataAdapter(sql, cnt)
                            da.SelectCommand.Parameters.AddWithValue("?", Me.lblsearch.Text & "%")
                            Dim cb As New OleDb.OleDbCommandBuilder(da)
                            da.Fill(ds, "stockentry")
                            ' Binding replaces all grid rows, and the first row is made current so
                            ' that Enter picks the top match.
                            Me.DataGridView1.DataSource = ds.Tables(0)
                            Me.DataGridView1.Columns(0).Width = 450
                            If DataGridView1.Rows.Count > 0 Then
                                Me.DataGridView1.CurrentCell = Me.DataGridView1.Rows(0).Cells(0)
                            End If

                        End If
                    End If
                End If
            End If
            ' Runs on every key press, including control keys, so each shown row's column 1 holds
            ' the summed stock of all its batches; a product with no stock rows gets a null sum.
            For x As Integer = 0 To Me.DataGridView1.Rows.Count - 1
                cmd = New OleDb.OleDbCommand("select sum(totalstock) from stockentry where productname=?", cnt)
                cmd.Parameters.AddWithValue("?", Convert.ToString(Me.DataGridView1.Rows(x).Cells(0).Value))
                reader = cmd.ExecuteReader
                While reader.Read
                    DataGridView1.Rows(x).Cells(1).Value = reader.Item(0)
                End While
                reader.Close()
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Gives keyboard moves the same row highlighting that CellClick gives mouse clicks.
    ''' </summary>
    Private Sub DataGridView1_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1.KeyUp
        Dim i As Integer
        For i = 0 To DataGridView1.Rows.Count - 1
            If DataGridView1.Rows(i).Cells(0).Selected = True Or DataGridView1.Rows(i).Cells(1).Selected = True Or DataGridView1.Rows(i).Cells(2).Selected = True Or DataGridView1.Rows(i).Cells(3).Selected = True Or DataGridView1.Rows(i).Cells(4).Selected = True Or DataGridView1.Rows(i).Cells(5).Selected = True Then
                DataGridView1.Rows(i).DefaultCellStyle.BackColor = Color.Gray
                DataGridView1.Rows(i).DefaultCellStyle.ForeColor = Color.White
            Else
                DataGridView1.Rows(i).DefaultCellStyle.BackColor = Color.White
                DataGridView1.Rows(i).DefaultCellStyle.ForeColor = Color.Black
            End If
        Next
    End Sub

End Class
