' Shows a batch-wise stock valuation in a grid and, for the selected grid row, the product and
' batch details behind it. Button4 reveals the result controls and can refresh each row's quantity
' from stockentry. It then filters rows by the Available or Zero choice, prices each row from the
' rate column chosen in cmbrate divided by the pack size, and totals those values into the stock
' labels, optionally splitting quantities into full packs and loose units. iteminfodetals runs on
' every key release in the grid and fills the detail labels from productname and stockentry. All
' queries go through the class-level cmd, reader and cnt, so each reader is closed before that
' field is reused.
Imports System.Data.OleDb
Partial Public Class stockvaluebatchwise
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the detail labels for the grid's current row in three separate Try blocks. A failure
    ''' in one block, such as a product with no productname row throwing at Rows(0), shows its
    ''' message and the later blocks still run. Each block first resets most of its labels to "-" so
    ''' values from the previously selected row don't linger when a lookup fails.
    ''' </summary>
    Sub iteminfodetals()
        ' With an empty grid there is no current row, so nothing is looked up and only the focus
        ' is returned to the grid.
        If DataGridView1itemsale.Rows.Count > 0 Then

            Try
                Me.lblhsncode.Text = "-"
                Me.lblgstper.Text = "-"
                Me.lblsalt.Text = "-"
                Me.lblbarcode.Text = "-"
                Me.lblperbox.Text = "-"
                Me.lblconvpack.Text = "-"
                Me.lblmrp.Text = "-"
                Me.lblcompanyname.Text = "-"
                Dim ds3 As New DataSet
                Dim sql3 As String
                sql3 = "select hsncode,saletax,compositionname,barcodeno,packqty,pack2,rackno,companyname from productname where productname=?"
                Dim da3 As OleDbDataAdapter = New OleDbDataAdapter(sql3, cnt)
                da3.SelectCommand.Parameters.AddWithValue("@productname", Convert.ToString(DataGridView1itemsale.CurrentRow.Cells(0).Value))
                Dim cb3 As OleDbCommandBuilder = New OleDbCommandBuilder(da3)
                da3.Fill(ds3, "productname")
                ' Columns are read by position, in the order of the select list above. A null
                ' column throws on assignment, and the labels not yet reached keep "-".
                Me.lblhsncode.Text = ds3.Tables(0).Rows(0).Item(0)
                Me.lblgstper.Text = ds3.Tables(0).Rows(0).Item(1)
                Me.lblsalt.Text = ds3.Tables(0).Rows(0).Item(2)
                Me.lblbarcode.Text = ds3.Tables(0).Rows(0).Item(3)
                Me.lblperbox.Text = ds3.Tables(0).Rows(0).Item(4)
                Me.lblconvpack.Text = ds3.Tables(0).Rows(0).Item(5)
                Me.lblrackno.Text = ds3.Tables(0).Rows(0).Item(6)
                Me.lblcompanyname.Text = ds3.Tables(0).Rows(0).Item(7)

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
            '=============================
            Try
                Me.lblpurrate.Text = "-"
                Me.lblsalerate.Text = "-"
                Me.lblscheme.Text = "-"
                Me.lblprofitper.Text = "-"
                ' The count only decides whether the product has any stockentry rows at all. The
                ' details are then read for the specific batch in cell 1, so a product that has
                ' rows but none for this batch throws at Rows(0) and reaches the Finally below.
                cmd = New OleDbCommand("select count(batchno) from stockentry where productname=?", cnt)
                cmd.Parameters.AddWithValue("@productname", Convert.ToString(Me.DataGridView1itemsale.CurrentRow.Cells(0).Value))
                reader = cmd.ExecuteReader
                While reader.Read
                    If reader(0) > 0 Then
                        Dim ds4 As New DataSet
                        Dim sql4 As String
                        sql4 = "select purrate,salerate,scheme,disper,mrprate from stockentry where productname=? and batchno=?"
                        Dim da4 As OleDbDataAdapter = New OleDbDataAdapter(sql4, cnt)
                        da4.SelectCommand.Parameters.AddWithValue("@productname", Convert.ToString(Me.DataGridView1itemsale.CurrentRow.Cells(0).Value))
                        da4.SelectCommand.Parameters.AddWithValue("@batchno", Convert.ToString(Me.DataGridView1itemsale.CurrentRow.Cells(1).Value))
                        Dim cb4 As OleDbCommandBuilder = New OleDbCommandBuilder(da4)
                        da4.Fill(ds4, "stockentry")
                        Me.lblpurrate.Text = ds4.Tables(0).Rows(0).Item(0)
                        Me.lblsalerate.Text = ds4.Tables(0).Rows(0).Item(1)
                        Me.lblmrp.Text = ds4.Tables(0).Rows(0).Item(4)
                        ' Margin is measured against the purchase rate. With purchase 80 and sale
                        ' 100 this shows "25 (Profit Amt:.20)"; the percentage is rounded to two
                        ' places but the amount is not.
                        Me.lblprofitper.Text = Math.Round(Val(Val(lblsalerate.Text) - Val(lblpurrate.Text)) * 100 / Val(lblpurrate.Text), 2) & " (Profit Amt:." & Val(lblsalerate.Text) - Val(lblpurrate.Text) & ")"
                        ' Scheme and discount percent share one label: the scheme value, then "
                        ' Dis%:", then the disper value.
                        Me.lblscheme.Text = ds4.Tables(0).Rows(0).Item(2) & " Dis%:" & ds4.Tables(0).Rows(0).Item(3)
                    End If
                End While
            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                ' Closed here, so that a batch with no stockentry row, which throws at Rows(0)
                ' above, closes it too.
                reader.Close()
            End Try

            Try
                Me.lblqtyloose.Text = "-"
                Dim totalavailable, totavailable As String
                Dim fromclose, toclose As Integer
                Dim i As Double
                totalavailable = ""
                ' The pack breakdown is only worked out when the quantity in cell 5 is not "0";
                ' otherwise lblqtyloose keeps the "-" set just above.
                If DataGridView1itemsale.CurrentRow.Cells(5).Value <> "0" Then
                    ' If no productname row matches, the loop body never runs and lblqtyloose
                    ' stays "-".
                    cmd = New OleDbCommand("select 1,pr.pack2 from productname pr where pr.productname=?", cnt)
                    cmd.Parameters.AddWithValue("@productname", Convert.ToString(DataGridView1itemsale.CurrentRow.Cells(0).Value))
                    reader = cmd.ExecuteReader
                    While reader.Read
                        If IsDBNull(reader(0)) = True Then
                            If DataGridView1itemsale.CurrentRow.Cells(1).Value = "" Then
                                DataGridView1itemsale.CurrentRow.Cells(0).Value = ""
                            Else
                                DataGridView1itemsale.CurrentRow.Cells(0).Value = 0
                            End If
                            '============================
                        ElseIf reader(0) = 0 Then
                            If DataGridView1itemsale.CurrentRow.Cells(1).Value = "" Then
                                DataGridView1itemsale.CurrentRow.Cells(0).Value = ""
                            Else
                                DataGridView1itemsale.CurrentRow.Cells(0).Value = 0
                            End If
                        Else
                            totalavailable = ""
                            fromclose = 0
                            toclose = 0
                            ' Counts the quantity one unit at a time. toclose rises with each unit
                            ' and, whenever it reaches pack2, rolls back to 0 and adds one full
                            ' pack to fromclose. With quantity 25 and pack2 10 the label reads "2
                            ' - 5". With pack2 null no rollover happens, so it reads "0 - 25". The
                            ' loop steps over whole units, so a quantity of 24.5 counts 24.
                            For i = 0 To Val(DataGridView1itemsale.CurrentRow.Cells(5).Value) - 1
                                toclose = toclose + 1
                                If Not IsDBNull(reader(1)) AndAlso toclose = reader(1) Then
                                    fromclose = fromclose + 1
                                    toclose = 0
                                End If
                            Next
                            totalavailable = fromclose & " - " & toclose
                            Me.lblqtyloose.Text = totalavailable
                        End If
                        '==================================================

                    End While
                    reader.Close()
                    End If
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
        ' Focus returns to the grid in every case, so keyboard navigation keeps triggering the
        ' KeyUp refresh.
        Me.DataGridView1itemsale.Select()
    End Sub
    Private Sub DataGridView1registrationrpt_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DataGridView1itemsale.KeyPress
    End Sub

    ''' <summary>
    ''' Re-runs the detail lookup on every key release in the grid, so arrowing between rows updates
    ''' the labels; each call queries the database again.
    ''' </summary>
    Private Sub DataGridView1_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1itemsale.KeyUp
        iteminfodetals()
    End Sub

    ''' <summary>
    ''' Starts with the result area hidden and the end date disabled; Button4 shows these controls
    ''' once the report is run.
    ''' </summary>
    Private Sub stockvaluebatchwise_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Label47.Hide()
        Me.Label46.Hide()
        Me.lblsearch.Hide()
        Me.ComboBox2.Hide()
        Me.GroupBox2.Hide()
        Me.txtaddress1.Hide()
        Me.txtname.Hide()
        Me.DataGridView1itemsale.Hide()
        Me.Button10.Hide()
        Me.Button2.Hide()
        Me.Button1.Hide()
        Me.GroupBox1.Hide()
        Me.DateTimePicker1to.Enabled = False
        ' salessetup supplies the caption for the loose-quantity label. If it returns several rows
        ' the last one wins, and if it returns none Label42 keeps its current text.
        cmd = New OleDbCommand("select qtyloosename from salessetup", cnt)
        reader = cmd.ExecuteReader
        While reader.Read
            Me.Label42.Text = reader(0)
        End While
        reader.Close()
        Me.cmbdaterange.Select()
    End Sub

    ''' <summary>
    ''' Button10 and Button9 both just close the form.
    ''' </summary>
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        Me.Close()
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Builds the report from the rows already in the grid, and the order of steps matters.
    ''' Quantities are refreshed first, then rows are filtered, then values are computed for the
    ''' rows that remain. Totals and colours are applied next, and the pack split runs last so it
    ''' sees the final quantities.
    ''' </summary>
    Private Sub Button4_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Me.Label47.Show()
        Me.Label46.Show()
        Me.lblsearch.Show()
        Me.ComboBox2.Show()
        Me.txtaddress1.Show()
        Me.txtname.Show()
        Me.DataGridView1itemsale.Show()
        Me.Button10.Show()
        Me.Button2.Show()
        Me.Button1.Show()
        Me.GroupBox1.Show()
        ' Totals start from zero because the loop further down adds each row's value onto them.
        Me.lblpurstock.Text = 0
        Me.lblmrpstock.Text = 0
        Me.lblsalestock.Text = 0
        ' With real-time stock set to "Y", each row's quantity in cell 5 is replaced by the
        ' current sum of totalstock for its product and batch. A batch with no stockentry rows
        ' gives a null sum, which is shown as 0.
        If cmbrealtimestock.Text = "Y" Then
            For x = 0 To DataGridView1itemsale.Rows.Count - 1
                cmd = New OleDbCommand("select sum(totalstock) from stockentry where productname=? and batchno=?", cnt)
                cmd.Parameters.AddWithValue("@productname", Convert.ToString(Me.DataGridView1itemsale.Rows(x).Cells(0).Value))
                cmd.Parameters.AddWithValue("@batchno", Convert.ToString(Me.DataGridView1itemsale.Rows(x).Cells(1).Value))
                reader = cmd.ExecuteReader
                While reader.Read
                    If IsDBNull(reader(0)) = True Then
                        Me.DataGridView1itemsale.Rows(x).Cells(5).Value = 0
                    Else
                        Me.DataGridView1itemsale.Rows(x).Cells(5).Value = reader(0)
                    End If
                End While
                reader.Close()
            Next
        End If


        If ComboBox1.Text = "Available" Then
' Removing a row shifts the indexes after it while the For bound stays fixed, so after each
' removal the scan restarts from the top at this label. The loop only finishes when a full pass
' removes nothing. For example, rows with quantities 0, 5, 0 end up as just the 5 after two
' restarts.
NITL:
            For y = 0 To DataGridView1itemsale.Rows.Count - 1
                If Me.DataGridView1itemsale.Rows(y).Cells(5).Value = "0" Then
                    Me.DataGridView1itemsale.Rows.RemoveAt(y)
                    GoTo NITL
                End If
                If IsDBNull(Me.DataGridView1itemsale.Rows(y).Cells(5).Value) Then
                    Me.DataGridView1itemsale.Rows.RemoveAt(y)
                    GoTo NITL
                End If
            Next
        Else
        End If
        ' The Zero filter mirrors the one above: it keeps only rows whose cell 5 equals "0" and
        ' removes every other row, restarting the scan after each removal.
        If ComboBox1.Text = "Zero" Then
ZROND:
            For z = 0 To DataGridView1itemsale.Rows.Count - 1
                If Me.DataGridView1itemsale.Rows(z).Cells(5).Value <> "0" Then
                    Me.DataGridView1itemsale.Rows.RemoveAt(z)
                    GoTo ZROND
                End If
                If IsDBNull(Me.DataGridView1itemsale.Rows(z).Cells(5).Value) Then
                    Me.DataGridView1itemsale.Rows.RemoveAt(z)
                    GoTo ZROND
                End If
            Next
        Else

        End If
        ' One Try wraps the whole loop. An error on any row, for example a null pack2, shows one
        ' message and leaves that row and every later row with its old cell 6 value.
        Try
            For rwcont As Integer = 0 To DataGridView1itemsale.Rows.Count - 1
                ' Closes the reader left open by the previous iteration, or by earlier code,
                ' before the shared field is reassigned; the reader from the final iteration is
                ' closed after the loop.
                reader.Close()
                cmd = New OleDbCommand("select pack2 from productname where productname=?", cnt)
                cmd.Parameters.AddWithValue("@productname", Convert.ToString(DataGridView1itemsale.Rows(rwcont).Cells(0).Value))
                reader = cmd.ExecuteReader
                While (reader.Read)
                    '==============================================================================================
                    If cmbrate.Text = "ALL RATES" Then
                        ' A row's value is its per-pack rate divided over pack2 units, times the
                        ' quantity: rate 50, pack2 10 and quantity 25 give 50 / 10 × 25 = 125.
                        ' Under ALL RATES the cell is written four times and only the last write,
                        ' from cell 4, remains.
                        Me.DataGridView1itemsale.Rows(rwcont).Cells(6).Value = Math.Round(Val(Val(DataGridView1itemsale.Rows(rwcont).Cells(4).Value) / reader(0)) * Val(DataGridView1itemsale.Rows(rwcont).Cells(5).Value), 2)
                        Me.DataGridView1itemsale.Rows(rwcont).Cells(6).Value = Math.Round(Val(Val(DataGridView1itemsale.Rows(rwcont).Cells(2).Value) / reader(0)) * Val(DataGridView1itemsale.Rows(rwcont).Cells(5).Value), 2)
                        Me.DataGridView1itemsale.Rows(rwcont).Cells(6).Value = Math.Round(Val(Val(DataGridView1itemsale.Rows(rwcont).Cells(2).Value) / reader(0)) * Val(DataGridView1itemsale.Rows(rwcont).Cells(5).Value), 2)
                        Me.DataGridView1itemsale.Rows(rwcont).Cells(6).Value = Math.Round(Val(Val(DataGridView1itemsale.Rows(rwcont).Cells(4).Value) / reader(0)) * Val(DataGridView1itemsale.Rows(rwcont).Cells(5).Value), 2)

                        '==============================================================================================
                    ElseIf cmbrate.Text = "PUR" Then
                        ' PUR and N.PUR both value the row at the cell 4 rate, SALE uses cell 3
                        ' and MRP uses cell 2.
                        Me.DataGridView1itemsale.Rows(rwcont).Cells(6).Value = Math.Round(Val(Val(DataGridView1itemsale.Rows(rwcont).Cells(4).Value) / reader(0)) * Val(DataGridView1itemsale.Rows(rwcont).Cells(5).Value), 2)
                    End If

                    '===============================================================
                    If cmbrate.Text = "SALE" Then
                        Me.DataGridView1itemsale.Rows(rwcont).Cells(6).Value = Math.Round(Val(Val(DataGridView1itemsale.Rows(rwcont).Cells(3).Value) / reader(0)) * Val(DataGridView1itemsale.Rows(rwcont).Cells(5).Value), 2)
                    End If
                    If cmbrate.Text = "MRP" Then
                        Me.DataGridView1itemsale.Rows(rwcont).Cells(6).Value = Math.Round(Val(Val(DataGridView1itemsale.Rows(rwcont).Cells(2).Value) / reader(0)) * Val(DataGridView1itemsale.Rows(rwcont).Cells(5).Value), 2)
                    End If

                    If cmbrate.Text = "N.PUR" Then
                        Me.DataGridView1itemsale.Rows(rwcont).Cells(6).Value = Math.Round(Val(Val(DataGridView1itemsale.Rows(rwcont).Cells(4).Value) / reader(0)) * Val(DataGridView1itemsale.Rows(rwcont).Cells(5).Value), 2)
                    End If
                End While
            Next
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        ' Each row's value is added to the label that matches cmbrate, with PUR and N.PUR both
        ' adding to lblpurstock. Under ALL RATES nothing is accumulated, so all three totals stay
        ' 0.
        For z = 0 To DataGridView1itemsale.Rows.Count - 1
            If cmbrate.Text = "MRP" Then
                Me.lblmrpstock.Text = Val(lblmrpstock.Text) + Val(DataGridView1itemsale.Rows(z).Cells(6).Value)
            Else
            End If
            If cmbrate.Text = "SALE" Then
                Me.lblsalestock.Text = Val(lblsalestock.Text) + Val(DataGridView1itemsale.Rows(z).Cells(6).Value)
            Else
            End If
            If cmbrate.Text = "PUR" Then
                Me.lblpurstock.Text = Val(lblpurstock.Text) + Val(DataGridView1itemsale.Rows(z).Cells(6).Value)
            Else
            End If
            If cmbrate.Text = "N.PUR" Then
                Me.lblpurstock.Text = Val(lblpurstock.Text) + Val(DataGridView1itemsale.Rows(z).Cells(6).Value)
            Else
            End If
            ' Rows whose quantity Val reads as 0, including empty cells, are drawn in red text;
            ' all other rows are drawn in black.
            If Val(DataGridView1itemsale.Rows(z).Cells(5).Value) = 0 Then
                Me.DataGridView1itemsale.Rows(z).DefaultCellStyle.BackColor = Color.White
                Me.DataGridView1itemsale.Rows(z).DefaultCellStyle.ForeColor = Color.Red
            Else
                Me.DataGridView1itemsale.Rows(z).DefaultCellStyle.BackColor = Color.White
                Me.DataGridView1itemsale.Rows(z).DefaultCellStyle.ForeColor = Color.Black
            End If
        Next
        '=========================================================================================
        If cmbqtyloose.Text = "Y" Then
            qtyloosestockcal()
        End If
        ' Column 1's header is renamed to the batch caption configured in salessetup; if several
        ' rows come back, the last one read wins.
        cmd = New OleDbCommand("select batchname from salessetup", cnt)
        reader = cmd.ExecuteReader
        While reader.Read
            DataGridView1itemsale.Columns(1).HeaderText = reader(0)
        End While
        reader.Close()
        Me.GroupBox3.Hide()
        Me.DataGridView1itemsale.Select()
    End Sub
    ''' <summary>
    ''' Splits each row's quantity into full packs in cell 7 and loose units in cell 8, counting
    ''' units against pack2 the same way iteminfodetals does, so quantity 25 with pack2 10 gives 2
    ''' and 5. A product with no productname row leaves both cells unchanged. Because one Try
    ''' surrounds the loop, an error stops every later row.
    ''' </summary>
    Public Sub qtyloosestockcal()
        Try
            Dim totalavailable, totavailable As String
            Dim i As Double
            Dim fromcloset, tocloset As Decimal
            totalavailable = ""
            For rwcont As Integer = 0 To DataGridView1itemsale.Rows.Count - 1
                cmd = New OleDbCommand("select 1,pr.pack2 from productname pr where pr.productname=?", cnt)
                cmd.Parameters.AddWithValue("@productname", Convert.ToString(DataGridView1itemsale.Rows(rwcont).Cells(0).Value))
                reader = cmd.ExecuteReader
                While reader.Read
                    If IsDBNull(reader(0)) = True Then
                        If DataGridView1itemsale.Rows(rwcont).Cells(1).Value = "" Then
                            DataGridView1itemsale.Rows(rwcont).Cells(7).Value = ""
                        Else
                            DataGridView1itemsale.Rows(rwcont).Cells(7).Value = 0
                        End If
                        '============================
                    ElseIf reader(0) = 0 Then
                        If DataGridView1itemsale.Rows(rwcont).Cells(1).Value = "" Then
                            DataGridView1itemsale.Rows(rwcont).Cells(7).Value = ""
                        Else
                            DataGridView1itemsale.Rows(rwcont).Cells(7).Value = 0
                        End If
                    Else
                        totavailable = ""
                        fromcloset = 0
                        tocloset = 0
                        ' pack2 is read afresh on each comparison. When it is null, tocloset
                        ' simply ends equal to the whole quantity and fromcloset stays 0.
                        For i = 0 To Val(DataGridView1itemsale.Rows(rwcont).Cells(5).Value) - 1
                            tocloset = tocloset + 1
                            If Not IsDBNull(reader(1)) AndAlso tocloset = reader(1) Then
                                fromcloset = fromcloset + 1
                                tocloset = 0
                            End If
                        Next
                        totavailable = fromcloset & " - " & tocloset
                        DataGridView1itemsale.Rows(rwcont).Cells(7).Value = fromcloset
                        DataGridView1itemsale.Rows(rwcont).Cells(8).Value = tocloset
                    End If
                    '==================================================

                End While
                reader.Close()
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Escape on Button9 moves focus back to the end date.
    ''' </summary>
    Private Sub Button9_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Button9.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.DateTimePicker1to.Select()
        Else

        End If
    End Sub

    ''' <summary>
    ''' Escape re-enables the date range combo and focuses it; Enter moves on to the rate combo.
    ''' </summary>
    Private Sub DateTimePicker1to_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DateTimePicker1to.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.cmbdaterange.Enabled = True
            cmbdaterange.Select()
        End If
        If e.KeyCode = Keys.Enter Then
            cmbrate.Select()
        Else
        End If
    End Sub

    Private Sub DateTimePicker1to_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker1to.ValueChanged
    End Sub
End Class
