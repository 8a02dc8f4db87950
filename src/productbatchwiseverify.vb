''' <summary>
''' Rebuilds the stored stock of chosen product batches from the transaction tables. The user picks
''' a product and batch, sees its current stock, and queues the pair in DataGridView1. Button1 then
''' makes three passes over the grid. The first sums inflows and outflows per batch and writes the
''' net into stockentry.totalstock. The second reads those totals back into column 2, and the third
''' writes a "packs - loose" text and the product-wide total into productname. Every query reuses
''' the same cmd and reader variables over cnt, so each reader is closed before the next command
''' runs.
''' </summary>
Public Class productbatchwiseverify
    Dim roundoff As Decimal
    Dim netrnd As Decimal
    Dim netamount As Decimal
    Dim negativeon As Decimal
    Dim fastbilling As Decimal
    Dim purshowscheme As Decimal
    Dim netamtmid, netratemid As Decimal
    Dim onamtgride As Decimal
    Dim batchqty, autodisamton As Decimal
    Dim opdr, opcr, opbalance, cramt, dramt, balance As Decimal
    ''' <summary>
    ''' Holds the product-wide stock sum in the third pass of Button1_Click, from which outqty is
    ''' subtracted before it is stored as totallooseqty.
    ''' </summary>
    Dim inqty As Integer
    Dim outqty As Integer
    Dim softwaretype As Integer
    Dim profittype As String
    ''' <summary>
    ''' Enter on an empty product box opens the product picker as a form owned by this one, bound to
    ''' suggest.ds's stockentry table. Enter with text typed reloads that product's batch numbers
    ''' instead.
    ''' </summary>
    Private Sub txtproductname_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txtproductname.KeyDown
        If e.KeyCode = Keys.Enter Then
            If txtproductname.Text = "" Then
                Dim s As New inventoryproductlistpur()
                Me.AddOwnedForm(s)
                s.Show()
                s.TextBox2.Text = "VER"
                s.DataGridView1.DataSource = suggest.ds.Tables("stockentry")
                s.DataGridView1.Columns(0).Width = 500
                suggest.sign = 0
            Else
                ' The list is cleared first so that pressing Enter again does not add the same
                ' batches twice.
                cmbbatchno.Items.Clear()
                cmd = New OleDb.OleDbCommand("select batchno from stockentry where productname=?", cnt)
                cmd.Parameters.AddWithValue("?", txtproductname.Text)
                reader = cmd.ExecuteReader
                While reader.Read
                    cmbbatchno.Items.Add(reader(0))
                End While
                reader.Close()
            End If
        End If
    End Sub

    Private Sub txtproductname_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtproductname.TextChanged

    End Sub

    ''' <summary>
    ''' Handles the batch combo. F5 (key code 116) reloads the batch list for the current product
    ''' and then moves focus to Button4, so a following Enter adds the row.
    ''' </summary>
    Private Sub cmbrefby_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles cmbbatchno.KeyDown
        If e.KeyCode = 116 Then
            cmbbatchno.Items.Clear()
            cmd = New OleDb.OleDbCommand("select batchno from stockentry where productname=?", cnt)
            cmd.Parameters.AddWithValue("?", txtproductname.Text)
            reader = cmd.ExecuteReader
            While reader.Read
                cmbbatchno.Items.Add(reader(0))
            End While
            reader.Close()
        End If
        If e.KeyCode = 116 Then
            Button4.Select()
        Else
        End If
    End Sub

    ''' <summary>
    ''' Shows the raw totalstock of the chosen product and batch in Label18. If no row matches, the
    ''' label keeps its earlier text; if several match, the last one read wins.
    ''' </summary>
    Private Sub cmbrefby_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cmbbatchno.SelectedIndexChanged
        cmd = New OleDb.OleDbCommand("select totalstock from stockentry where productname=? and batchno=?", cnt)
        cmd.Parameters.AddWithValue("?", txtproductname.Text)
        cmd.Parameters.AddWithValue("?", cmbbatchno.Text)
        reader = cmd.ExecuteReader
        While reader.Read
            Label18.Text = reader(0)
        End While
        reader.Close()
    End Sub
    ''' <summary>
    ''' Queues product, batch and the Label18 text as the row's three cells. Column 2 may hold the
    ''' "Stock : " prefix here, but Button1's second pass overwrites it with the recomputed total.
    ''' </summary>
    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        DataGridView1.Rows.Add(txtproductname.Text, cmbbatchno.Text, Label18.Text)
        txtproductname.Text = ""
        cmbbatchno.Text = ""
        txtproductname.Select()
    End Sub

    ''' <summary>
    ''' Runs on every keystroke in the batch box and also after a list selection, so its prefixed
    ''' text usually replaces what SelectedIndexChanged wrote.
    ''' </summary>
    Private Sub cmbbatchno_TextChanged(sender As System.Object, e As System.EventArgs) Handles cmbbatchno.TextChanged
        cmd = New OleDb.OleDbCommand("select totalstock from stockentry where productname=? and batchno=?", cnt)
        cmd.Parameters.AddWithValue("?", txtproductname.Text)
        cmd.Parameters.AddWithValue("?", cmbbatchno.Text)
        reader = cmd.ExecuteReader
        While reader.Read
            Label18.Text = "Stock : " & reader(0)
        End While
        reader.Close()
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub


    ''' <summary>
    ''' Recomputes stock for every queued row. Each per-table SUM yields NULL when no rows match,
    ''' and the IsDBNull checks turn that into 0. Val's Double results are rounded into Integer
    ''' variables.
    ''' </summary>
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click

        Dim i As Integer
        Dim j As Integer
        ' Cell 0 holds the product name and cell 1 the batch number; each query binds them in the
        ' order its placeholders appear.
        For i = 0 To DataGridView1.Rows.Count - 1 Step +1
            Dim spl As Integer = 0
            ' Non-return retail sales from saleentrydetail count as stock leaving.
            cmd = New OleDb.OleDbCommand("select sum(totalloose) from saleentrydetail where batchno=? and productname=? and seriesname<>'RETURN'", cnt)
            cmd.Parameters.AddWithValue("?", DataGridView1.Rows(i).Cells(1).Value)
            cmd.Parameters.AddWithValue("?", DataGridView1.Rows(i).Cells(0).Value)
            reader = cmd.ExecuteReader
            reader.Read()
            If IsDBNull(reader.Item(0)) Then
                spl = 0
            Else
                spl = Val(reader.Item(0))
            End If
            reader.Close()
            Dim splr As Integer = 0
            ' Rows in the same table whose series is 'RETURN' count as stock coming back, so they
            ' are added later, not subtracted.
            cmd = New OleDb.OleDbCommand("select sum(totalloose) from saleentrydetail where batchno=? and productname=? and seriesname='RETURN'", cnt)
            cmd.Parameters.AddWithValue("?", DataGridView1.Rows(i).Cells(1).Value)
            cmd.Parameters.AddWithValue("?", DataGridView1.Rows(i).Cells(0).Value)
            reader = cmd.ExecuteReader
            reader.Read()
            If IsDBNull(reader.Item(0)) Then
            Else
                splr = Val(reader.Item(0))
            End If
            reader.Close()

            Dim wsqty As Integer = 0
            ' Wholesale sales take away both the sold and the free quantity, and again returns are
            ' read separately.
            cmd = New OleDb.OleDbCommand("select sum(saleqty+salefree) from salewhosaledetail where batchno=? and productname=? and seriesname<>'RETURN'", cnt)
            cmd.Parameters.AddWithValue("?", DataGridView1.Rows(i).Cells(1).Value)
            cmd.Parameters.AddWithValue("?", DataGridView1.Rows(i).Cells(0).Value)
            reader = cmd.ExecuteReader
            reader.Read()
            If IsDBNull(reader.Item(0)) Then
            Else
                wsqty = Val(reader.Item(0))
            End If
            reader.Close()
            Dim wsqtyr As Integer = 0
            cmd = New OleDb.OleDbCommand("select sum(saleqty+salefree) from salewhosaledetail where batchno=? and productname=? and seriesname='RETURN'", cnt)
            cmd.Parameters.AddWithValue("?", DataGridView1.Rows(i).Cells(1).Value)
            cmd.Parameters.AddWithValue("?", DataGridView1.Rows(i).Cells(0).Value)
            reader = cmd.ExecuteReader
            reader.Read()
            If IsDBNull(reader.Item(0)) Then
            Else
                wsqtyr = Val(reader.Item(0))
            End If
            reader.Close()

            ' based on qty option count pos and stock
            Dim pos As Integer = 0
            ' POS sales are subtracted only when CheckBox1 is ticked. They are matched on bcode
            ' against the batch number; otherwise pos stays 0.
            If CheckBox1.Checked = True Then
                cmd = New OleDb.OleDbCommand("select sum(qty) from salepos where bcode=? and productname=?", cnt)
                cmd.Parameters.AddWithValue("?", DataGridView1.Rows(i).Cells(1).Value)
                cmd.Parameters.AddWithValue("?", DataGridView1.Rows(i).Cells(0).Value)
                reader = cmd.ExecuteReader
                reader.Read()
                If IsDBNull(reader.Item(0)) Then
                    pos = 0
                Else
                    pos = Val(reader.Item(0))
                End If
                reader.Close()
            Else
            End If
            reader.Close()

            Dim bipi As Integer = 0
            ' saleentrydetailest is split the same way: non-return rows leave stock, 'RETURN' rows
            ' come back.
            cmd = New OleDb.OleDbCommand("select sum(totalloose) from saleentrydetailest where batchno=? and productname=? and seriesname<>'RETURN'", cnt)
            cmd.Parameters.AddWithValue("?", DataGridView1.Rows(i).Cells(1).Value)
            cmd.Parameters.AddWithValue("?", DataGridView1.Rows(i).Cells(0).Value)
            reader = cmd.ExecuteReader
            reader.Read()
            If IsDBNull(reader.Item(0)) Then
            Else
                bipi = Val(reader.Item(0))
            End If
            reader.Close()
            Dim bipir As Integer = 0
            cmd = New OleDb.OleDbCommand("select sum(totalloose) from saleentrydetailest where batchno=? and productname=? and seriesname='RETURN'", cnt)
            cmd.Parameters.AddWithValue("?", DataGridView1.Rows(i).Cells(1).Value)
            cmd.Parameters.AddWithValue("?", DataGridView1.Rows(i).Cells(0).Value)
            reader = cmd.ExecuteReader
            reader.Read()
            If IsDBNull(reader.Item(0)) Then
            Else
                bipir = Val(reader.Item(0))
            End If
            reader.Close()
            Dim brcnt As Integer = 0
            ' Debit-note rows marked 'RETURN' count as stock leaving.
            cmd = New OleDb.OleDbCommand("select sum(totalloose) from debitnoteentrydetail where batchno=? and productname=? and returnmode='RETURN'", cnt)
            cmd.Parameters.AddWithValue("?", DataGridView1.Rows(i).Cells(1).Value)
            cmd.Parameters.AddWithValue("?", DataGridView1.Rows(i).Cells(0).Value)
            reader = cmd.ExecuteReader
            reader.Read()
            If IsDBNull(reader.Item(0)) Then
                brcnt = 0
            Else
                brcnt = Val(reader.Item(0))
            End If
            reader.Close()


            Dim brk As Integer = 0
            ' Breakage and expiry entries use their own column names for batch and product and
            ' always reduce stock.
            cmd = New OleDb.OleDbCommand("select sum(totalloose) from breakageexpiryentry where batchbr=? and productnamebr=?", cnt)
            cmd.Parameters.AddWithValue("?", DataGridView1.Rows(i).Cells(1).Value)
            cmd.Parameters.AddWithValue("?", DataGridView1.Rows(i).Cells(0).Value)
            reader = cmd.ExecuteReader
            reader.Read()
            If IsDBNull(reader.Item(0)) Then
            Else
                brk = Val(reader.Item(0))
            End If
            reader.Close()

            Dim opstk As Integer = 0
            ' When softwaretype is 1, opening stock is counted in loose units, as packs times the
            ' pack size plus loose pieces. In any other case only the summed oppqty counts.
            If softwaretype = "1" Then
                cmd = New OleDb.OleDbCommand("select sum(pr.oppqty),sum(pr.opploose) from stockentry pr where pr.batchno=? and pr.productname=?", cnt)
                cmd.Parameters.AddWithValue("?", DataGridView1.Rows(i).Cells(1).Value)
                cmd.Parameters.AddWithValue("?", DataGridView1.Rows(i).Cells(0).Value)
                reader = cmd.ExecuteReader
                reader.Read()
                If IsDBNull(reader.Item(0)) Then
                    opstk = 0
                Else
                    ' For example, oppqty 3, lbppack 10 and opploose 4 give 3*10+4 = 34. lbppack
                    ' is one form label, so the same pack size applies to every grid row. If the
                    ' oppqty sum is NULL, the loose part is ignored as well.
                    opstk = Val(Val(reader.Item(0)) * Val(lbppack.Text)) + Val(reader.Item(1))
                End If
                reader.Close()
            Else
                opstk = 0
                cmd = New OleDb.OleDbCommand("select sum(pr.oppqty) from stockentry pr where pr.batchno=? and pr.productname=?", cnt)
                cmd.Parameters.AddWithValue("?", DataGridView1.Rows(i).Cells(1).Value)
                cmd.Parameters.AddWithValue("?", DataGridView1.Rows(i).Cells(0).Value)
                reader = cmd.ExecuteReader
                reader.Read()
                If IsDBNull(reader.Item(0)) Then
                    opstk = 0
                Else
                    opstk = Val(reader.Item(0))
                End If
                reader.Close()
            End If

            reader.Close()

            Dim opb As Integer = 0
            ' Purchases from purchaseentrydetail and purchaseentrydetailest, plus credit-note
            ' returns, all add stock.
            cmd = New OleDb.OleDbCommand("select sum(totalloose) from purchaseentrydetail where batchno=? and productname=?", cnt)
            cmd.Parameters.AddWithValue("?", DataGridView1.Rows(i).Cells(1).Value)
            cmd.Parameters.AddWithValue("?", DataGridView1.Rows(i).Cells(0).Value)
            reader = cmd.ExecuteReader
            reader.Read()
            If IsDBNull(reader.Item(0)) Then
                opb = 0
            Else
                opb = Val(reader.Item(0))
            End If
            reader.Close()

            Dim opbest As Integer = 0
            cmd = New OleDb.OleDbCommand("select sum(totalloose) from purchaseentrydetailest where batchno=? and productname=?", cnt)
            cmd.Parameters.AddWithValue("?", DataGridView1.Rows(i).Cells(1).Value)
            cmd.Parameters.AddWithValue("?", DataGridView1.Rows(i).Cells(0).Value)
            reader = cmd.ExecuteReader
            reader.Read()
            If IsDBNull(reader.Item(0)) Then
                opbest = 0
            Else
                opbest = Val(reader.Item(0))
            End If
            reader.Close()
            Dim cb As Integer = 0
            cmd = New OleDb.OleDbCommand("select sum(totalloose) from creditnotedetail where batchno=? and productname=? and returnmode='RETURN'", cnt)
            cmd.Parameters.AddWithValue("?", DataGridView1.Rows(i).Cells(1).Value)
            cmd.Parameters.AddWithValue("?", DataGridView1.Rows(i).Cells(0).Value)
            reader = cmd.ExecuteReader
            reader.Read()
            If IsDBNull(reader.Item(0)) Then
                cb = 0
            Else
                cb = Val(reader.Item(0))
            End If
            reader.Close()


            ' cbc and ped stay 0 in this method, so they change neither total.
            Dim cbc As Integer = 0
            Dim ped As Integer = 0
            Dim onamt As Integer
            Dim discnt As Integer
            ' Inflows are purchases, opening stock and the three kinds of sale returns. Outflows
            ' are sales, POS, debit-note returns and breakage. For example, purchases 100, opening
            ' 20 and returns 5 give 125; sales 60 and breakage 3 give 63, so 62 is stored.
            onamt = Val(Val(opb) + Val(opbest) + Val(cb) + Val(opstk) + Val(cbc) + splr + wsqtyr + bipir)
            discnt = Val(Val(spl) + Val(bipi) + Val(brcnt) + Val(brk) + Val(ped) + pos + wsqty)

            ' The net is written as a literal number into the SQL. It updates every stockentry row
            ' with this product and batch; note the placeholders here take product first, then
            ' batch.
            cmd = New OleDb.OleDbCommand("update stockentry set totalstock=" & Val(onamt) - Val(discnt) & " where productname=? and batchno=?", cnt)
            cmd.Parameters.AddWithValue("?", DataGridView1.Rows(i).Cells(0).Value)
            cmd.Parameters.AddWithValue("?", DataGridView1.Rows(i).Cells(1).Value)
            cmd.ExecuteNonQuery()
        Next
        ' Second pass: replaces column 2 of each row with the summed totalstock just written, so
        ' the third pass works from the recomputed figure.
        For j = 0 To DataGridView1.Rows.Count - 1 Step +1
            cmd = New OleDb.OleDbCommand("select sum(totalstock) from stockentry where productname=? and batchno=?", cnt)
            cmd.Parameters.AddWithValue("?", DataGridView1.Rows(j).Cells(0).Value)
            cmd.Parameters.AddWithValue("?", DataGridView1.Rows(j).Cells(1).Value)
            reader = cmd.ExecuteReader
            While reader.Read
                DataGridView1.Rows(j).Cells(2).Value = reader(0)
            End While
            reader.Close()
        Next
        Dim cmd1 As String = ""
        ' Third pass. The query selects the constant 1 with pack2, so Item(0) is 1 for each
        ' matched productname row, and the pack-splitting branch runs once per such row.
        For i = 0 To DataGridView1.Rows.Count - 1 Step +1
            cmd = New OleDb.OleDbCommand("select 1,pr.pack2 from productname pr where pr.productname=?", cnt)
            cmd.Parameters.AddWithValue("?", DataGridView1.Rows(i).Cells(0).Value)
            reader = cmd.ExecuteReader
            Try

            While reader.Read
                If IsDBNull(reader.Item(0)) Then
                    If DataGridView1.Rows(i).Cells(1).Value = "" Then
                        DataGridView1.Rows(i).Cells(26).Value = ""
                    Else
                        DataGridView1.Rows(i).Cells(26).Value = 0
                    End If
                Else
                    If reader.Item(0) = 0 Then
                        If DataGridView1.Rows(i).Cells(1).Value = "" Then
                            DataGridView1.Rows(i).Cells(26).Value = ""
                        Else
                            DataGridView1.Rows(i).Cells(26).Value = 0
                        End If
                    Else

                        Dim qtyloose As String = ""
                        Dim packcount As Integer = 0
                        Dim pack As Integer = 0
                        Dim startvalue As Double = 0
                        ' Counts units one by one and rolls over into a whole pack each time pack
                        ' reaches pack2. With stock 25 and pack2 10 this ends with packcount 2 and
                        ' pack 5, giving "2 - 5". A stock of 0 or below skips the loop and gives
                        ' "0 - 0". If pack2 is NULL, no pack ever completes and all units stay
                        ' loose.
                        For startvalue = 0 To Val(DataGridView1.Rows(i).Cells(2).Value) - 1 Step +1
                            pack = pack + 1
                            If Not IsDBNull(reader.Item(1)) AndAlso pack = reader.Item(1) Then
                                packcount = packcount + 1
                                pack = 0
                            End If
                        Next

                        qtyloose = packcount & " - " & pack
                        ' totallooseqty takes the product's stock summed over all its batches, as
                        ' rewritten above.
                        cmd = New OleDb.OleDbCommand("select sum(totalstock) from stockentry where productname=?", cnt)
                        cmd.Parameters.AddWithValue("?", DataGridView1.Rows(i).Cells(0).Value)
                        ' Appending "" turns a NULL or missing scalar into an empty string, so Val
                        ' yields 0 for a product with no stockentry rows.
                        inqty = Val(cmd.ExecuteScalar & "")
                        ' Stores the pack text built above and inqty minus outqty for this
                        ' product. The text is placed between quotes directly in the SQL string.
                        cmd = New OleDb.OleDbCommand("update productname set Qty_Loose='" & qtyloose & "',totallooseqty=" & Val(inqty) - Val(outqty) & " where productname=?", cnt)
                        cmd.Parameters.AddWithValue("?", DataGridView1.Rows(i).Cells(0).Value)
                        cmd.ExecuteNonQuery()
                    End If
                End If
            End While
            Finally
                ' The Finally block closes the reader even when an update inside the loop throws,
                ' so the next command in the loop is not blocked by an open reader.
                reader.Close()
            End Try
        Next


        ' Reached only after all three passes finish; an exception in any query ends the handler
        ' before this message.
        MsgBox("<-- Success -->")
    End Sub

    Private Sub productbatchwiseverify_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
End Class
