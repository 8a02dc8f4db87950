' Implements a product picker grid that opens over the sale and opening-stock entry forms. Typing
' into the grid builds a prefix in lblsearch and reloads the grid with products whose names start
' with it. Key presses then hand the chosen row to other forms: Enter fills openingstockentry, F3
' and F5 open productnameentry, and Escape returns focus to saleentry. productbatchdetails and
' casesprintbatch fill the batch grid on saleentry and then rewrite its first column with case and
' loose counts. The queries go through the cmd, reader and cnt variables, which this class uses
' but does not declare.
Imports System.Data.OleDb
Public Class inventoryproductlistopening
    ''' <summary>
    ''' Set to 1 on every key press. It chooses which of the two search branches in
    ''' DataGridView1_KeyPress runs.
    ''' </summary>
    Dim likeproduct As Decimal
    ''' <summary>
    ''' Column index of the grid's current cell. The prefix search runs only while this is 0, the
    ''' product name column.
    ''' </summary>
    Dim curcell As Integer
    Dim counter As Integer
    Dim CompanyName As String
    Dim groupname As String

    ''' <summary>
    ''' Shades every row that has a selected cell in columns 0 to 5 gray with white text and resets
    ''' all other rows to white with black text. DataGridView1_KeyUp repeats this so keyboard moves
    ''' get the same highlight.
    ''' </summary>
    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick

        For i As Integer = 0 To DataGridView1.Rows.Count - 1
            If (DataGridView1.Rows(i).Cells(0).Selected = True Or DataGridView1.Rows(i).Cells(1).Selected = True Or DataGridView1.Rows(i).Cells(2).Selected = True Or DataGridView1.Rows(i).Cells(3).Selected = True Or DataGridView1.Rows(i).Cells(4).Selected = True Or DataGridView1.Rows(i).Cells(5).Selected = True) Then
                DataGridView1.Rows(i).DefaultCellStyle.BackColor = Color.Gray
                DataGridView1.Rows(i).DefaultCellStyle.ForeColor = Color.White
            Else
                DataGridView1.Rows(i).DefaultCellStyle.BackColor = Color.White
                DataGridView1.Rows(i).DefaultCellStyle.ForeColor = Color.Black
            End If
        Next
    End Sub

    Private Sub DataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    ''' <summary>
    ''' Each key is tested on its own, so one press runs at most the branch that matches its code.
    ''' </summary>
    Private Sub DataGridView1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1.KeyDown


        ' Escape re-enables saleentry and puts the cursor back in its product name box before this
        ' form closes.
        If e.KeyCode = Keys.Escape Then
            saleentry.Enabled = True
            saleentry.txtproductname.Select()
            Me.Close()
        End If

        If e.KeyCode = Keys.Enter Then
            If DataGridView1.Rows.Count = 0 Then
                MsgBox("< --- Please Add Product Name --->")
            Else
                ' Every salessetup row overwrites the barcode text, so the last row read wins. The
                ' text is the row's serialno, then a literal 0, then barcodebatchmaxno. For
                ' example, serialno 12 and max number 7 give "1207".
                cmd = New OleDbCommand("select barcodebatchmaxno from salessetup", cnt)
                reader = cmd.ExecuteReader
                Do While reader.Read = True
                    openingstockentry.txtbatchbarcode.Text = DataGridView1.CurrentRow.Cells(5).Value & 0 & reader.Item(0)
                Loop
                reader.Close()

                ' Cell 0 holds the product name and cell 5 the serialno, following the column
                ' order of the search query.
                openingstockentry.cmbproductname.Text = DataGridView1.CurrentRow.Cells(0).Value
                openingstockentry.txtitemcode.Text = DataGridView1.CurrentRow.Cells(5).Value
                openingstockentry.txtbatch.Enabled = True
                openingstockentry.txtbatch.Select()
                Me.Close()
            End If

        End If

        If e.KeyCode = Keys.F3 Then
            Me.AddOwnedForm(productnameentry)
            productnameentry.Show()
        End If

        ' Opens the product form for editing and loads the current product's full record by exact
        ' name.
        If e.KeyCode = Keys.F5 Then
            Me.AddOwnedForm(productnameentry)
            productnameentry.Show()
            Try

                productnameentry.Button1.Show()
                productnameentry.Button3.Show()
                productnameentry.Button7.Hide()
                Dim ds As New DataSet
                Dim query As String
                query = "select * from productname where productname=?"
                Dim da2 As New OleDbDataAdapter(query, connection.cnt)
                ' Appending "" turns an empty cell value into an empty string before it is bound
                ' as the parameter.
                da2.SelectCommand.Parameters.AddWithValue("?", DataGridView1.CurrentRow.Cells(0).Value & "")
                Dim cb2 As New OleDbCommandBuilder(da2)
                da2.Fill(ds, "productname")

                ' Column 3 is skipped. If no row matches, Rows(0) throws, and so does a DBNull
                ' value in a text assignment. Both are caught below and their message is shown.
                productnameentry.txtserialno.Text = ds.Tables(0).Rows(0).Item(0)
                productnameentry.cmbgroup.Text = ds.Tables(0).Rows(0).Item(1)
                productnameentry.cmbproductname.Text = ds.Tables(0).Rows(0).Item(2)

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
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

        End If
    End Sub

    ''' <summary>
    ''' When the current row's Qty_Loose (cell 1) is above zero, lists every batch of the product
    ''' named in saleentry.txtproductname that still has stock. Otherwise it hides the batch grid so
    ''' the batch number can be typed by hand.
    ''' </summary>
    Public Sub productbatchdetails()

        If DataGridView1.CurrentRow.Cells(1).Value > 0 Then
            saleentry.DataGridView1ALLNOBATCH.Rows.Clear()
            cmd = New OleDbCommand("select st.totalstock,st.batchno,st.mrprate,st.salerate,st.purrate,st.scheme,st.disper,st.expirydate,p.saletax from stockentry st,productname p where st.productname=p.productname and st.productname=? and totalstock>0", cnt)
            cmd.Parameters.AddWithValue("?", saleentry.txtproductname.Text)
            reader = cmd.ExecuteReader
            Do While reader.Read = True
                ' Column 0 starts at 0 as a placeholder. totalstock goes last, into cell 9, which
                ' casesprintbatch reads as the stock to split.
                saleentry.DataGridView1ALLNOBATCH.Rows.Add(0, reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4), reader.Item(5), reader.Item(6), reader.Item(7), reader.Item(8), reader.Item(0))
            Loop
            reader.Close()
            saleentry.DataGridView1ALLNOBATCH.Show()
            saleentry.DataGridView1ALLNOBATCH.Select()
            ' Must run after the rows are added, because it rewrites cell 0 of each row that is
            ' now in the grid.
            casesprintbatch()
        Else
            saleentry.Enabled = True
            saleentry.DataGridView1ALLNOBATCH.Hide()
            saleentry.txtbatchno.Enabled = True
            saleentry.txtbatchno.Select()

        End If

    End Sub
    ''' <summary>
    ''' Rewrites cell 0 of each batch row as "cases - loose", using pack2 as the case size. For
    ''' example, stock 25 with pack2 10 gives "2 - 5". A missing or zero pack2 gives 0, or "" when
    ''' the batch number is empty.
    ''' </summary>
    Public Sub casesprintbatch()
        Try
            Dim casestring As String = ""
            Dim cases As Integer
            Dim cases1 As Integer
            For i As Integer = 0 To saleentry.DataGridView1ALLNOBATCH.Rows.Count - 1 Step +1
                ' pack2 is queried again for every batch row, and each result row rewrites that
                ' batch row's cell 0.
                cmd = New OleDbCommand("select 1,pr.pack2 from productname pr where pr.productname=?", cnt)
                cmd.Parameters.AddWithValue("?", saleentry.txtproductname.Text)
                reader = cmd.ExecuteReader
                Do While reader.Read = True

                    If IsDBNull(reader.Item(1)) = True Then
                        If saleentry.DataGridView1ALLNOBATCH.Rows(i).Cells(1).Value = "" Then
                            saleentry.DataGridView1ALLNOBATCH.Rows(i).Cells(0).Value = ""
                        Else
                            saleentry.DataGridView1ALLNOBATCH.Rows(i).Cells(0).Value = 0
                        End If
                    Else
                        If reader.Item(1) = 0 Then
                            If saleentry.DataGridView1ALLNOBATCH.Rows(i).Cells(1).Value = "" Then
                                saleentry.DataGridView1ALLNOBATCH.Rows(i).Cells(0).Value = ""
                            Else
                                saleentry.DataGridView1ALLNOBATCH.Rows(i).Cells(0).Value = 0
                            End If
                        Else
                            casestring = ""
                            cases = 0
                            cases1 = 0
                            ' Counts up to the stock one unit at a time. cases1 wraps to 0 each
                            ' time it reaches pack2, so this acts as a quotient and remainder for
                            ' a positive stock. For example, stock 20 with pack2 10 gives "2 - 0",
                            ' and stock 0 skips the loop and gives "0 - 0".
                            For a = 0 To Val(saleentry.DataGridView1ALLNOBATCH.Rows(i).Cells(9).Value) - 1 Step +1
                                cases1 = cases1 + 1
                                If cases1 = reader.Item(1) Then
                                    cases = cases + 1
                                    cases1 = 0
                                End If
                            Next
                            casestring = cases & " " & "-" & " " & cases1
                            saleentry.DataGridView1ALLNOBATCH.Rows(i).Cells(0).Value = casestring
                        End If
                    End If

                Loop
                reader.Close()
            Next
        Catch ex As Exception
            ' Closes a reader left open by the failure before the message is shown, so the next
            ' query on the connection does not find it still open.
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then
                reader.Close()
            End If
            MsgBox(ex.Message)

        End Try

    End Sub
    ''' <summary>
    ''' Focuses the grid at load so typed characters reach its KeyPress handler.
    ''' </summary>
    Private Sub inventoryproductlist_Load(sender As Object, e As EventArgs) Handles MyBase.Load


        DataGridView1.Select()

    End Sub

    Private Sub DataGridView1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DataGridView1.KeyPress
        Try
            ' Because this is set to 1 here, the branch below that assigns DataSource to the grid
            ' is the one taken.
            likeproduct = 1
            ' Control characters other than Backspace return here without changing the search
            ' text.
            If Char.IsControl(e.KeyChar) AndAlso Asc(e.KeyChar) <> Keys.Back Then


                Exit Sub
            End If
            ' The search text is built one character at a time in lblsearch. Backspace on an empty
            ' label leaves it unchanged.
            If Asc(e.KeyChar) = Keys.Back Then
                If lblsearch.Text <> "" Then
                    lblsearch.Text = lblsearch.Text.Remove(lblsearch.Text.Count - 1, 1)

                End If

            Else
                lblsearch.Text = lblsearch.Text & e.KeyChar

            End If


            ' The search runs only when suggest.sign is 0 and the current column is 0. With an
            ' empty grid, curcell keeps its last value.
            If suggest.sign = 0 Then
                If DataGridView1.Rows.Count > 0 Then
                    curcell = DataGridView1.CurrentCell.ColumnIndex
                End If
                If curcell = 0 Then
                    If likeproduct = 0 Then

                        Dim ds As DataSet

                        Dim da As OleDbDataAdapter
                        Dim cb As OleDbCommandBuilder
                        Dim query As String

                        ds = New DataSet
                        ' pack joins pack1 and pack2 with "*", so 10 and 15 appear as "10*15". The
                        ' column order here fixes the cell indexes (0 name, 1 Qty_Loose, 5
                        ' serialno) used by the other handlers.
                        query = "SELECT p.productname,p.Qty_Loose,p.unitname,p.companyname,p.pack1 & '*' &  p.pack2 as pack,p.serialno from productname p where p.productname like ?"
                        da = New OleDbDataAdapter(query, cnt)
                        da.SelectCommand.Parameters.AddWithValue("?", lblsearch.Text & "%")
                        cb = New OleDbCommandBuilder(da)
                        da.Fill(ds, "stockentry")
                        DataGridView1.Columns(0).Width = 450

                        If DataGridView1.Rows.Count > 0 Then
                            DataGridView1.CurrentCell = DataGridView1.Rows(0).Cells(0)
                        End If
                    Else

                        Dim ds As DataSet

                        Dim da As OleDbDataAdapter
                        Dim cb As OleDbCommandBuilder
                        Dim query As String

                        ds = New DataSet
                        query = "SELECT  p.productname,p.Qty_Loose,p.unitname,p.companyname,p.pack1 & '*' &  p.pack2 as pack,p.serialno from productname p where p.productname like ?"
                        da = New OleDbDataAdapter(query, cnt)
                        ' The trailing % makes LIKE a prefix match. For example, "par" finds names
                        ' that start with "par".
                        da.SelectCommand.Parameters.AddWithValue("?", lblsearch.Text & "%")
                        cb = New OleDbCommandBuilder(da)

                        da.Fill(ds, "stockentry")

                        DataGridView1.DataSource = ds.Tables(0)


                        DataGridView1.Columns(0).Width = 450

                        ' Moves the current cell to the first match so that Enter or F5 acts on it
                        ' right away.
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
    ''' Repeats the row shading after each key release, so rows moved to with the arrow keys are
    ''' highlighted the same way as rows that are clicked.
    ''' </summary>
    Private Sub DataGridView1_KeyUp(sender As Object, e As KeyEventArgs) Handles DataGridView1.KeyUp
        For i As Integer = 0 To DataGridView1.Rows.Count - 1
            If (DataGridView1.Rows(i).Cells(0).Selected = True Or DataGridView1.Rows(i).Cells(1).Selected = True Or DataGridView1.Rows(i).Cells(2).Selected = True Or DataGridView1.Rows(i).Cells(3).Selected = True Or DataGridView1.Rows(i).Cells(4).Selected = True Or DataGridView1.Rows(i).Cells(5).Selected = True) Then
                DataGridView1.Rows(i).DefaultCellStyle.BackColor = Color.Gray
                DataGridView1.Rows(i).DefaultCellStyle.ForeColor = Color.White
            Else
                DataGridView1.Rows(i).DefaultCellStyle.BackColor = Color.White
                DataGridView1.Rows(i).DefaultCellStyle.ForeColor = Color.Black
            End If
        Next
    End Sub
End Class
