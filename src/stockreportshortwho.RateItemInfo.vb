' Stock report form logic. A search button fills the item grid with products matched by a name or
' company prefix, and puts each product's total loose quantity in column 6. A show button can
' refresh stock quantities into column 1, filters rows by available or zero stock, and prices each
' row with the rate chosen in cmbrate to total the stock value. Key-up on the grid highlights the
' selected row and shows its box/loose split and the details that iteminfodetals fills. Every
' query goes through the shared connection cnt and the shared cmd and reader, so reader is closed
' after each read before cmd is reused.
Imports System.Windows.Forms.DataGridView
Imports System.Data.OleDb
Partial Public Class stockreportshortwho
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' GroupBox3 is hidden when the report is shown, and ComboBox1's text picks the stock filter
    ''' ("Available" or "Zero") that Button7_Click applies.
    ''' </summary>
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Detail labels filled by iteminfodetals for the current grid row. Each is set to "-" before
    ''' its lookup, so a failed lookup never leaves the previous product's values showing.
    ''' </summary>
    Friend WithEvents lblscheme As System.Windows.Forms.Label
    Friend WithEvents lblconvpack As System.Windows.Forms.Label
    Friend WithEvents lblperbox As System.Windows.Forms.Label
    Friend WithEvents lblbarcode As System.Windows.Forms.Label
    Friend WithEvents lblprofitper As System.Windows.Forms.Label
    Friend WithEvents lblsalerate As System.Windows.Forms.Label
    Friend WithEvents lblpurrate As System.Windows.Forms.Label
    Friend WithEvents lblsalt As System.Windows.Forms.Label

    ''' <summary>
    ''' Search: fills the item grid with products whose name (current column 0) or company (current
    ''' column 3) starts with lblsearch.Text. It then stores each product's total in loose units in
    ''' column 6 and shows the current row's box/loose split in TextBox1.
    ''' </summary>
    Private Sub Button2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        Try
            likeproduct = 1
            If suggest.sign = 0 Then
                If DataGridView1itemlist.Rows.Count > 0 Then
                    ' curcell keeps its previous value when the grid is empty or suggest.sign is
                    ' non-zero, so the searches below then use the column chosen last time.
                    curcell = DataGridView1itemlist.CurrentCell.ColumnIndex
                End If
                If curcell = 0 Then
                    If likeproduct = 0 Then
                        Dim ds9 As New DataSet
                        Dim str9221 As String
                        str9221 = "SELECT distinct p.productname,0,p.unitname,p.companyname,p.pack1 & '*' &  p.pack2 as pack,P.serialno,0 from productname p where p.productname like ?"
                        Dim adp9 As OleDbDataAdapter = New OleDbDataAdapter(str9221, cnt)
                        adp9.SelectCommand.Parameters.AddWithValue("?", lblsearch.Text & "%")
                        Dim cb9 As OleDbCommandBuilder = New OleDbCommandBuilder(adp9)
                        adp9.Fill(ds9, "stockentry")
                        DataGridView1itemlist.Columns(0).Width = 300
                        If DataGridView1itemlist.Rows.Count > 0 Then
                            DataGridView1itemlist.CurrentCell = DataGridView1itemlist.Rows(0).Cells(0)
                        End If
                    Else
                        Dim dss9 As New DataSet
                        Dim str922 As String
                        ' The query returns seven columns in fixed positions: name, a constant 0
                        ' later headed Qty-Loose, unit, company, pack as pack1*pack2, serial
                        ' number, and a constant 0 that becomes the loose total. The % appended to
                        ' the parameter makes LIKE a prefix match.
                        str922 = "SELECT  distinct p.productname,0,p.unitname,p.companyname,p.pack1 & '*' &  p.pack2 as pack,P.serialno,0 from productname p where p.productname like ?"
                        Dim adp9s As OleDbDataAdapter = New OleDbDataAdapter(str922, cnt)
                        adp9s.SelectCommand.Parameters.AddWithValue("?", lblsearch.Text & "%")
                        Dim cb9s As OleDbCommandBuilder = New OleDbCommandBuilder(adp9s)
                        adp9s.Fill(dss9, "stockentry")
                        ' Binding replaces the grid's rows, and the first row's name cell is then
                        ' made current so the loose-split lookup below has a current row.
                        DataGridView1itemlist.DataSource = (dss9.Tables(0))
                        DataGridView1itemlist.Columns(0).Width = 300
                        If DataGridView1itemlist.Rows.Count > 0 Then
                            DataGridView1itemlist.CurrentCell = DataGridView1itemlist.Rows(0).Cells(0)
                        End If
                    End If
                End If
            End If

            ' This test sits outside the suggest.sign check, so a company-name search can run on a
            ' curcell value left from an earlier call.
            If curcell = 3 Then
                If likeproduct = 0 Then
                    Dim ds9 As New DataSet
                    Dim str9221 As String
                    str9221 = "SELECT distinct p.productname,0,p.unitname,p.companyname,p.pack1 & '*' &  p.pack2 as pack,P.serialno,0 from productname p where p.companyname like ?"
                    Dim adp9 As OleDbDataAdapter = New OleDbDataAdapter(str9221, cnt)
                    adp9.SelectCommand.Parameters.AddWithValue("?", lblsearch.Text & "%")
                    Dim cb9 As OleDbCommandBuilder = New OleDbCommandBuilder(adp9)
                    adp9.Fill(ds9, "stockentry")
                    DataGridView1itemlist.Columns(0).Width = 300
                    If DataGridView1itemlist.Rows.Count > 0 Then
                        DataGridView1itemlist.CurrentCell = DataGridView1itemlist.Rows(0).Cells(3)
                    End If
                Else
                    Dim dss9 As New DataSet
                    Dim str922 As String
                    str922 = "SELECT  distinct p.productname,0,p.unitname,p.companyname,p.pack1 & '*' &  p.pack2 as pack,P.serialno,0 from productname p where p.companyname like ?"
                    Dim adp9s As OleDbDataAdapter = New OleDbDataAdapter(str922, cnt)
                    adp9s.SelectCommand.Parameters.AddWithValue("?", lblsearch.Text & "%")
                    Dim cb9s As OleDbCommandBuilder = New OleDbCommandBuilder(adp9s)
                    adp9s.Fill(dss9, "stockentry")
                    ' Same query filtered on company name. The current cell goes to column 3, so
                    ' the next search reads curcell as 3 and stays on the company column.
                    DataGridView1itemlist.DataSource = (dss9.Tables(0))
                    DataGridView1itemlist.Columns(0).Width = 300
                    If DataGridView1itemlist.Rows.Count > 0 Then
                        DataGridView1itemlist.CurrentCell = DataGridView1itemlist.Rows(0).Cells(3)
                    End If
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        ' Headers are set even after a failed query, so columns 1 and 6 must already exist from a
        ' binding or this line throws outside the Try.
        DataGridView1itemlist.Columns(1).HeaderText = "Qty-Loose"
        DataGridView1itemlist.Columns(6).HeaderText = "Loose"
        If DataGridView1itemlist.Rows.Count > 0 Then
            ' The shared reader is closed before cmd is reused on cnt.
            reader.Close()
            For j = 0 To DataGridView1itemlist.Rows.Count - 1 Step 1
                ' Total loose units for one product are boxes times pack quantity, summed over its
                ' stock entries, plus loose units. For example, 3 boxes of 10 and 4 loose give 34.
                ' A product with no stock entries gives NULL and is shown as 0.
                cmd = New OleDbCommand("select sum(oppqty*packqty),sum(opploose),sum(packqty) from stockentry s,productname p where p.productname=s.productname and s.productname=?", cnt)
                cmd.Parameters.AddWithValue("?", "" & DataGridView1itemlist.Rows(j).Cells(0).Value)
                reader = cmd.ExecuteReader
                While reader.Read
                    If IsDBNull(reader(0)) Then
                        DataGridView1itemlist.Rows(j).Cells(6).Value = 0
                    Else
                        DataGridView1itemlist.Rows(j).Cells(6).Value = Val(reader(0)) + Val(reader(1))
                    End If
                End While
                reader.Close()
            Next
            Try
                Dim txt As String = ""
                ' The constant 1 marks that a product row was found, and packqty is the number of
                ' loose units per box. If no row matches, the loop body never runs and TextBox1
                ' keeps its previous text.
                cmd = New OleDbCommand("select 1,pr.packqty from productname pr where pr.productname=?", cnt)
                cmd.Parameters.AddWithValue("?", "" & DataGridView1itemlist.CurrentRow.Cells(0).Value)
                reader = cmd.ExecuteReader
                While reader.Read
                    If IsDBNull(reader(0)) Then
                        If DataGridView1itemlist.CurrentRow.Cells(1).Value = "" Then
                            DataGridView1itemlist.CurrentRow.Cells(0).Value = ""
                        Else
                            DataGridView1itemlist.CurrentRow.Cells(0).Value = 0
                        End If

                    Else
                        If reader(0) = 0 Then
                            If DataGridView1itemlist.CurrentRow.Cells(1).Value = "" Then
                                DataGridView1itemlist.CurrentRow.Cells(0).Value = ""
                            Else
                                DataGridView1itemlist.CurrentRow.Cells(0).Value = 0

                            End If

                        Else

                            Dim instrct As String = ""
                            Dim boxqty, loosqty As Integer
                            boxqty = 0
                            loosqty = 0

                            ' Counts the loose total one unit at a time, rolling over into a box
                            ' each time the count reaches packqty: 34 units with packqty 10 give
                            ' "3 - 4". A total of 0 gives "0 - 0", and a packqty of 0 or above the
                            ' total leaves every unit loose.
                            For i As Double = 0 To Val(DataGridView1itemlist.CurrentRow.Cells(6).Value) - 1 Step 1
                                loosqty = loosqty + 1
                                If loosqty = reader(1) Then
                                    boxqty = boxqty + 1
                                    loosqty = 0
                                End If

                            Next
                            instrct = boxqty & " - " & loosqty
                            TextBox1.Text = instrct

                        End If
                    End If
                End While
                reader.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
            ' DataGridView2 is cleared after each search so it holds nothing from the previous
            ' item.
            DataGridView2.Rows.Clear()

        End If
    End Sub
    ''' <summary>
    ''' Show: reveals the item grid, optionally refreshes stock into column 1, and filters rows by
    ''' ComboBox1. It then prices each remaining row with the rate chosen in cmbrate and totals the
    ''' stock value.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        DataGridView1itemlist.Show()
        GroupBox1.Show()
        txttotalstockvalue.Text = 0
        GroupBox3.Hide()
        If cmbrealtimestock.Text = "Y" Then

            For j = 0 To DataGridView1itemlist.Rows.Count - 1 Step 1
                ' Live stock is the sum of totalstock over the product's stock entries. No entries
                ' give NULL, which is stored as 0 so the filters and the value product below see a
                ' number.
                cmd = New OleDbCommand("select sum(totalstock) from stockentry where productname=?", cnt)
                cmd.Parameters.AddWithValue("?", "" & DataGridView1itemlist.Rows(j).Cells(0).Value)
                reader = cmd.ExecuteReader
                While reader.Read
                    If IsDBNull(reader(0)) Then
                        DataGridView1itemlist.Rows(j).Cells(1).Value = 0
                    Else
                        DataGridView1itemlist.Rows(j).Cells(1).Value = reader(0)
                    End If
                End While
                reader.Close()
                ' Colouring follows the refreshed quantity: PaleGreen for any non-zero stock,
                ' including negative, and red for zero.
                If cmbstockcolourshow.Text = "Y" Then
                    If Val(DataGridView1itemlist.Rows(j).Cells(1).Value) <> 0 Then
                        DataGridView1itemlist.Rows(j).Cells(1).Style.BackColor = Color.PaleGreen
                    Else
                        DataGridView1itemlist.Rows(j).Cells(1).Style.BackColor = Color.Red
                    End If
                End If
            Next
        End If

        ' Removing a row shifts later rows up while the For bound stays fixed from the start, so
        ' after each removal the GoTo restarts the scan from row 0. Rows whose column 1 is zero or
        ' DBNull are dropped, which keeps only available stock.
        If ComboBox1.Text = "Available" Then
25:         For j = 0 To DataGridView1itemlist.Rows.Count - 1 Step 1
                If DataGridView1itemlist.Rows(j).Cells(1).Value = "0" Then
                    DataGridView1itemlist.Rows.RemoveAt(j)
                    GoTo 25
                End If
                If IsDBNull(DataGridView1itemlist.Rows(j).Cells(1).Value) Then
                    DataGridView1itemlist.Rows.RemoveAt(j)
                    GoTo 25
                End If
            Next
        Else

        End If

        ' The inverse filter keeps only rows whose column 1 equals "0", and it also restarts from
        ' row 0 after every removal.
        If ComboBox1.Text = "Zero" Then
26:         For j = 0 To DataGridView1itemlist.Rows.Count - 1 Step 1
                If DataGridView1itemlist.Rows(j).Cells(1).Value <> "0" Then
                    DataGridView1itemlist.Rows.RemoveAt(j)
                    GoTo 26
                End If
                If IsDBNull(DataGridView1itemlist.Rows(j).Cells(1).Value) Then
                    DataGridView1itemlist.Rows.RemoveAt(j)
                    GoTo 26
                End If
            Next
        Else

        End If

        Try
            For j = 0 To DataGridView1itemlist.Rows.Count - 1 Step 1

                ' Closing at the top of each pass releases the reader from the previous row's
                ' query before cmd is replaced.
                reader.Close()

                ' Each rate query reads every stock entry of the product and overwrites column 2
                ' row by row, so the rate of the last entry returned is the one kept. With no
                ' entries, column 2 keeps its earlier value. N.PUR reads the same purrate column
                ' as PUR.
                If cmbrate.Text = "PUR" Then
                    cmd = New OleDbCommand("select purrate from stockentry where productname=?", cnt)
                    cmd.Parameters.AddWithValue("?", "" & DataGridView1itemlist.Rows(j).Cells(0).Value)
                    reader = cmd.ExecuteReader
                    While reader.Read
                        DataGridView1itemlist.Rows(j).Cells(2).Value = reader(0)
                    End While
                    reader.Close()
                End If

                If cmbrate.Text = "SALE" Then
                    cmd = New OleDbCommand("select salerate from stockentry where productname=?", cnt)
                    cmd.Parameters.AddWithValue("?", "" & DataGridView1itemlist.Rows(j).Cells(0).Value)
                    reader = cmd.ExecuteReader
                    While reader.Read
                        DataGridView1itemlist.Rows(j).Cells(2).Value = reader(0)
                    End While
                    reader.Close()

                End If

                If cmbrate.Text = "MRP" Then
                    cmd = New OleDbCommand("select mrprate from stockentry where productname=?", cnt)
                    cmd.Parameters.AddWithValue("?", "" & DataGridView1itemlist.Rows(j).Cells(0).Value)
                    reader = cmd.ExecuteReader
                    While reader.Read
                        DataGridView1itemlist.Rows(j).Cells(2).Value = reader(0)
                    End While
                    reader.Close()
                End If
                If cmbrate.Text = "N.PUR" Then
                    cmd = New OleDbCommand("select purrate from stockentry where productname=?", cnt)
                    cmd.Parameters.AddWithValue("?", "" & DataGridView1itemlist.Rows(j).Cells(0).Value)
                    reader = cmd.ExecuteReader
                    While reader.Read
                        DataGridView1itemlist.Rows(j).Cells(2).Value = reader(0)
                    End While
                    reader.Close()
                End If
                ' Value is rate times quantity; for example, rate 12.5 and quantity 8 give 100. It
                ' is added to the running total that was reset to 0 at the start of this handler.
                DataGridView1itemlist.Rows(j).Cells(7).Value = Val(DataGridView1itemlist.Rows(j).Cells(2).Value) * Val(DataGridView1itemlist.Rows(j).Cells(1).Value)
                txttotalstockvalue.Text = Val(txttotalstockvalue.Text) + Val(DataGridView1itemlist.Rows(j).Cells(7).Value)

            Next

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        ' The column 2 header shows which rate was used, for example PUR or MRP.
        DataGridView1itemlist.Columns(2).HeaderText = cmbrate.Text
        DataGridView1itemlist.Columns(7).HeaderText = "Value"
        DataGridView1itemlist.Select()
    End Sub
    Private Sub cmbrate_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbrate.KeyDown
        ' Escape in the rate box closes the form.
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub
    Private Sub cmbrate_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbrate.SelectedIndexChanged

    End Sub
    ''' <summary>
    ''' Fills the detail labels for the current grid row from productname (HSN, tax, composition,
    ''' barcode, pack quantity, pack2). When the product has stock entries, it also fills them from
    ''' the first stock entry's purchase and sale rates, scheme and discount, then returns focus to
    ''' the grid.
    ''' </summary>
    Sub iteminfodetals()
        If DataGridView1itemlist.Rows.Count > 0 Then
            Try
                lblhsncode.Text = "-"
                lblgstper.Text = "-"
                lblsalt.Text = "-"
                lblbarcode.Text = "-"
                lblperbox.Text = "-"
                lblconvpack.Text = "-"
                Dim ds As New DataSet
                Dim str As String
                str = "select hsncode,saletax,compositionname,barcodeno,packqty,pack2 from productname where productname=?"
                Dim adp As OleDbDataAdapter = New OleDbDataAdapter(str, cnt)
                adp.SelectCommand.Parameters.AddWithValue("?", "" & DataGridView1itemlist.CurrentRow.Cells(0).Value)
                Dim cb As OleDbCommandBuilder = New OleDbCommandBuilder(adp)
                adp.Fill(ds, "productname")
                ' Only the first matching row is used. If there is none, or a field can't be
                ' converted to text, the exception is shown and any label not yet assigned keeps
                ' its dash.
                lblhsncode.Text = ds.Tables(0).Rows(0).Item(0)
                lblgstper.Text = ds.Tables(0).Rows(0).Item(1)
                lblsalt.Text = ds.Tables(0).Rows(0).Item(2)
                lblbarcode.Text = ds.Tables(0).Rows(0).Item(3)
                lblperbox.Text = ds.Tables(0).Rows(0).Item(4)
                lblconvpack.Text = ds.Tables(0).Rows(0).Item(5)

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

            Try
                lblpurrate.Text = "-"
                lblsalerate.Text = "-"
                lblscheme.Text = "-"
                lblprofitper.Text = "-"
                ' COUNT skips NULL batch numbers, so the rate block runs only when at least one
                ' stock entry of the product has a batch number.
                cmd = New OleDbCommand("select count(batchno) from stockentry where productname=?", cnt)
                cmd.Parameters.AddWithValue("?", "" & DataGridView1itemlist.CurrentRow.Cells(0).Value)
                reader = cmd.ExecuteReader
                While reader.Read
                    If reader(0) > 0 Then
                        Dim ds As New DataSet
                        Dim str As String
                        str = "select purrate,salerate,scheme,disper from stockentry where productname=?"
                        Dim adp As OleDbDataAdapter = New OleDbDataAdapter(str, cnt)
                        adp.SelectCommand.Parameters.AddWithValue("?", "" & DataGridView1itemlist.CurrentRow.Cells(0).Value)
                        Dim cb As OleDbCommandBuilder = New OleDbCommandBuilder(adp)
                        adp.Fill(ds, "stockentry")
                        lblpurrate.Text = ds.Tables(0).Rows(0).Item(0)
                        lblsalerate.Text = ds.Tables(0).Rows(0).Item(1)
                        ' Profit percent is the margin over the purchase rate, rounded to 2
                        ' places, with the margin amount appended: purchase 80 and sale 100 give
                        ' "25 (Profit Amt:.20)". A purchase rate of 0 divides by zero in Double,
                        ' which yields infinity or NaN instead of an exception.
                        lblprofitper.Text = Math.Round((Val(Val(lblsalerate.Text) - Val(lblpurrate.Text)) * 100) / (Val(lblpurrate.Text)), 2) & " (Profit Amt:." & Val(lblsalerate.Text) - Val(lblpurrate.Text) & ")"
                        lblscheme.Text = ds.Tables(0).Rows(0).Item(2) & " Dis%:" & ds.Tables(0).Rows(0).Item(3)
                    End If
                End While
                reader.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
                ' The reader may still be open when a statement inside the loop fails, so it is
                ' closed here to free cnt for later commands.
                If reader IsNot Nothing Then reader.Close()
            End Try
        End If
        ' Focus goes back to the grid so keyboard navigation continues after the lookup.
        DataGridView1itemlist.Select()
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        Me.Close()
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' After each key press in the grid, rows with a selected cell among columns 0 to 5 are drawn
    ''' grey with white text and all others white with black text. The current row's box/loose split
    ''' and details are then refreshed.
    ''' </summary>
    Private Sub DataGridView1ALLNOBATCH_KeyUp(sender As Object, e As KeyEventArgs) Handles DataGridView1itemlist.KeyUp
        For k = 0 To DataGridView1itemlist.Rows.Count - 1 Step 1
            If DataGridView1itemlist.Rows(k).Cells(0).Selected Or DataGridView1itemlist.Rows(k).Cells(1).Selected _
                Or DataGridView1itemlist.Rows(k).Cells(2).Selected Or DataGridView1itemlist.Rows(k).Cells(3).Selected _
                    Or DataGridView1itemlist.Rows(k).Cells(4).Selected Or DataGridView1itemlist.Rows(k).Cells(5).Selected _
                    Then
                DataGridView1itemlist.Rows(k).DefaultCellStyle.BackColor = Color.Gray
                DataGridView1itemlist.Rows(k).DefaultCellStyle.ForeColor = Color.White
            Else

                DataGridView1itemlist.Rows(k).DefaultCellStyle.BackColor = Color.White
                DataGridView1itemlist.Rows(k).DefaultCellStyle.ForeColor = Color.Black

            End If
        Next
        If DataGridView1itemlist.Rows.Count > 0 Then
            Try
                Dim txt As String = ""
                ' Same lookup as the search button: the constant 1 confirms the product exists,
                ' and packqty sets the units per box.
                cmd = New OleDbCommand("select 1,pr.packqty from productname pr where pr.productname=?", cnt)
                cmd.Parameters.AddWithValue("?", "" & DataGridView1itemlist.CurrentRow.Cells(0).Value)
                reader = cmd.ExecuteReader
                While reader.Read
                    If IsDBNull(reader(0)) Then
                        If DataGridView1itemlist.CurrentRow.Cells(1).Value = "" Then
                            DataGridView1itemlist.CurrentRow.Cells(0).Value = ""
                        Else
                            DataGridView1itemlist.CurrentRow.Cells(0).Value = 0
                        End If

                    Else
                        If reader(0) = 0 Then
                            If DataGridView1itemlist.CurrentRow.Cells(1).Value = "" Then
                                DataGridView1itemlist.CurrentRow.Cells(0).Value = ""
                            Else
                                DataGridView1itemlist.CurrentRow.Cells(0).Value = 0
                            End If

                        Else

                            Dim instrct As String = ""
                            Dim boxqty, loosqty As Integer
                            boxqty = 0
                            loosqty = 0

                            ' This uses column 6, as the search button does. Both
                            ' use the same roll-over count into boxes of the pack size.
                            For i As Double = 0 To Val(DataGridView1itemlist.CurrentRow.Cells(6).Value) - 1 Step 1
                                loosqty = loosqty + 1
                                ' A NULL packqty never matches, so every unit stays loose and the
                                ' text reads "0 - n".
                                If Not IsDBNull(reader(1)) AndAlso loosqty = reader(1) Then
                                    boxqty = boxqty + 1
                                    loosqty = 0
                                End If

                            Next
                            instrct = boxqty & " - " & loosqty
                            TextBox1.Text = instrct

                        End If
                    End If
                End While
                reader.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
            iteminfodetals()
            ' Clearing DataGridView2 keeps it from showing data for a previously selected row.
            DataGridView2.Rows.Clear()

        End If
        ' Called whether or not the grid has rows; with none, iteminfodetals only refocuses the
        ' grid.
        iteminfodetals()
    End Sub

End Class
