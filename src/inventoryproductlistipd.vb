Imports System.Data.OleDb
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine
Public Class inventoryproductlistipd
    Dim likeproduct As Decimal
    Dim curcell As Integer
    Dim counter As Integer
    Dim CompanyName As String
    Dim groupname As String
    ''' <summary>
    ''' Repaints every row after a click. A row with any of its first six cells selected turns gray
    ''' with white text, and every other row turns white with black text. This relies on the grid
    ''' having at least six columns, which the search query supplies: productname, Qty_Loose,
    ''' unitname, companyname, pack and serialno.
    ''' </summary>
    Private Sub DataGridView1_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        For i = 0 To DataGridView1.Rows.Count - 1
            If (DataGridView1.Rows(i).Cells(0).Selected = True) Or (DataGridView1.Rows(i).Cells(1).Selected = True) Or (DataGridView1.Rows(i).Cells(2).Selected = True) Or (DataGridView1.Rows(i).Cells(3).Selected = True) Or (DataGridView1.Rows(i).Cells(4).Selected = True) Or (DataGridView1.Rows(i).Cells(5).Selected = True) Then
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
    ''' <summary>
    ''' Escape re-enables opd, focuses its medicine combo and closes this form. Enter passes the
    ''' current row's product name to ipdservice. F3 opens the product entry form, and F5 opens it
    ''' already filled from the selected product.
    ''' </summary>
    Private Sub DataGridView1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1.KeyDown
        If e.KeyCode = Keys.Escape Then
            opd.Enabled = True
            opd.cmbmedicine.Select()
            Me.Close()
        End If
        If e.KeyCode = Keys.Enter Then
            ' An empty grid has no CurrentRow, so Enter stops here with a message instead of
            ' reading a cell.
            If DataGridView1.Rows.Count = 0 Then
                MsgBox("< --- Please Add Product Name --->")
                Exit Sub
            Else
                ' Cell 0 holds productname, the first column of the search query.
                ipdservice.cmbservicename.Text = DataGridView1.CurrentRow.Cells(0).Value
                ipdservice.txtcharge.Select()
                ' Hide rather than Close, so this form instance and its lblsearch text stay alive
                ' for the next time it is shown.
                Me.Hide()
            End If
            
        Else
            ' Runs for every key except Enter, including Escape, F3 and F5.
            opd.cmbmedicine.BackColor = Color.White
        End If
        If e.KeyCode = Keys.F3 Then

            ' Owning the entry form keeps it tied to this form while it is open.
            Me.AddOwnedForm(productnameentry)
            productnameentry.Show()
        ElseIf e.KeyCode = Keys.F5 Then
            Me.AddOwnedForm(productnameentry)
            productnameentry.Show()
            Try
                ' Showing Button1 and Button3 and hiding Button7 switches the entry form into its
                ' edit layout before the fields are filled.
                productnameentry.Button1.Show()
                productnameentry.Button3.Show()
                productnameentry.Button7.Hide()
                Dim ds As DataSet = New DataSet
                ' OleDb binds the positional ? placeholders by the order in which parameters are
                ' added, not by name.
                Dim pr As String = "select * from productname where productname=?"
                Dim da As New OleDbDataAdapter(pr, cnt)
                da.SelectCommand.Parameters.AddWithValue("?", Convert.ToString(DataGridView1.CurrentRow.Cells(0).Value))
                Dim cmdb As New OleDbCommandBuilder(da)
                da.Fill(ds, "productname")

                ' Rows(0) throws when no product matches. A null column is copied as empty
                ' text. Item 3 is not copied.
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
    End Sub
    ''' <summary>
    ''' Runs only when the current row's cell 1 (Qty_Loose) compares greater than "0". It then lists
    ''' the in-stock batches of saleentry.txtproductname, which is not the grid row's own name, into
    ''' saleentry's batch grid and fills in case counts. Otherwise it hides that grid and moves
    ''' focus to the batch number box.
    ''' </summary>
    Sub productbatchdetails()
        If DataGridView1.CurrentRow.Cells(1).Value > "0" Then
            ' Clearing first leaves only the batches of the current product in the grid.
            saleentry.DataGridView1ALLNOBATCH.Rows.Clear()
            ' Only batches with totalstock above 0 are listed. The join adds saletax from
            ' productname.
            cmd = New OleDbCommand("select st.totalstock,st.batchno,st.mrprate,st.salerate,st.purrate,st.scheme,st.disper,st.expirydate,p.saletax from stockentry st,productname p where st.productname=p.productname and st.productname=? and totalstock>0", cnt)
            cmd.Parameters.AddWithValue("?", saleentry.txtproductname.Text)
            reader = cmd.ExecuteReader
            While reader.Read
                ' Cell 0 starts as 0 and is later replaced with case text. Cells 1 to 8 hold
                ' batchno, mrprate, salerate, purrate, scheme, disper, expirydate and saletax, and
                ' cell 9 holds totalstock. casesprintbatch reads cells 1 and 9.
                saleentry.DataGridView1ALLNOBATCH.Rows.Add(0, reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4), reader.Item(5), reader.Item(6), reader.Item(7), reader.Item(8), reader.Item(0))
            End While
            ' The shared reader is closed before casesprintbatch reuses the shared cmd and reader
            ' fields on the same connection.
            reader.Close()
            saleentry.DataGridView1ALLNOBATCH.Show()
            saleentry.DataGridView1ALLNOBATCH.Select()
            ' Must follow the fill above, because it walks the rows just added.
            casesprintbatch()
        Else
            saleentry.Enabled = True
            saleentry.DataGridView1ALLNOBATCH.Hide()
            saleentry.txtbatchno.Select()
        End If
    End Sub
    ''' <summary>
    ''' For each batch row, looks up the product's pack2 and writes "cases - loose" into cell 0. The
    ''' lookup is repeated for every row, always with the same product name.
    ''' </summary>
    Sub casesprintbatch()
        Try
            Dim result As String = ""
            For M = 0 To saleentry.DataGridView1ALLNOBATCH.Rows.Count - 1
                cmd = New OleDbCommand("select 1,pr.pack2 from productname pr where pr.productname=?", cnt)
                cmd.Parameters.AddWithValue("?", saleentry.txtproductname.Text)
                reader = cmd.ExecuteReader
                While reader.Read
                    ' With no pack2, cell 0 is left blank for a row with an empty batch number and
                    ' set to 0 otherwise.
                    If IsDBNull(reader(1)) Then
                        If saleentry.DataGridView1ALLNOBATCH.Rows(M).Cells(1).Value = "" Then
                            saleentry.DataGridView1ALLNOBATCH.Rows(M).Cells(0).Value = ""
                        Else
                            saleentry.DataGridView1ALLNOBATCH.Rows(M).Cells(0).Value = 0
                        End If
                    Else
                        ' A pack2 of 0 is handled the same way as a null one.
                        If reader(1) = 0 Then
                            If saleentry.DataGridView1ALLNOBATCH.Rows(M).Cells(1).Value = "" Then
                                saleentry.DataGridView1ALLNOBATCH.Rows(M).Cells(0).Value = ""
                            Else
                                saleentry.DataGridView1ALLNOBATCH.Rows(M).Cells(0).Value = 0
                            End If
                        Else
                            Dim cases As String = ""
                            Dim cases1 As Integer = 0
                            Dim cases2 As Integer = 0
                            ' Counts loose units up to the stock quantity, turning each full pack2
                            ' into one case. Example: stock 25 with pack2 10 gives "2 - 5". A null
                            ' or 0 pack2 is handled above. An empty or non-numeric stock cell
                            ' gives Val 0 and "0 - 0".
                            For J = 0 To Val(saleentry.DataGridView1ALLNOBATCH.Rows(M).Cells(9).Value) - 1

                                cases2 = cases2 + 1
                                ' Example: with pack2 12, the 12th loose unit resets cases2 to 0
                                ' and adds one case.
                                If cases2 = reader(1) Then
                                    cases1 = cases1 + 1
                                    cases2 = 0

                                End If

                            Next
                            cases = cases1 & " - " & cases2
                            saleentry.DataGridView1ALLNOBATCH.Rows(M).Cells(0).Value = cases


                        End If
                    End If
                End While
                reader.Close()
            Next
        Catch ex As Exception
            ' Closing here keeps a failed row from leaving the shared reader open for its next
            ' user.
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Focusing the grid makes typed characters reach the KeyPress search at once.
    ''' </summary>
    Private Sub inventoryproductlist_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TextBox1.Enabled = False
        DataGridView1.Select()
    End Sub

    ''' <summary>
    ''' Builds the search text in lblsearch one key at a time and reloads the products whose names
    ''' start with it. Example: typing "pa" and then Backspace leaves "p", which is queried as LIKE
    ''' "p%".
    ''' </summary>
    Private Sub DataGridView1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DataGridView1.KeyPress
        Try
            ' Set on every key before it is tested, so the branch that rebinds DataSource is the
            ' one that runs.
            likeproduct = 1
            ' Control characters other than Backspace neither join the search text nor start a
            ' search.
            If Char.IsControl(e.KeyChar) AndAlso Asc(e.KeyChar) <> 8 Then
            Else
                If Asc(e.KeyChar) = 8 Then
                    If lblsearch.Text <> "" Then
                        ' The non-empty check makes Backspace on empty search text do nothing.
                        lblsearch.Text = lblsearch.Text.Remove(lblsearch.Text.Count - 1, 1)
                    End If
                Else
                    lblsearch.Text = lblsearch.Text & e.KeyChar
                End If

                ' Searching runs only while suggest.sign is 0 and the current column is 0.
                If suggest.sign = 0 Then
                    ' With an empty grid, curcell keeps the value from the previous key (0 at
                    ' first), so a search can still run.
                    If DataGridView1.Rows.Count > 0 Then
                        curcell = DataGridView1.CurrentCell.ColumnIndex
                    End If

                    If curcell = 0 Then
                        If likeproduct = 0 Then
                            Dim ds As DataSet = New DataSet
                            Dim pr As String = "SELECT p.productname,p.Qty_Loose,p.unitname,p.companyname,p.pack1 & '*' &  p.pack2 as pack,p.serialno from productname p where p.productname like ?"
                            Dim da As New OleDbDataAdapter(pr, cnt)
                            ' The trailing % turns the query into a prefix match.
                            da.SelectCommand.Parameters.AddWithValue("?", lblsearch.Text & "%")
                            Dim cmdb As New OleDbCommandBuilder(da)
                            da.Fill(ds, "stockentry")
                            DataGridView1.Columns(0).Width = 500
                            If DataGridView1.Rows.Count > 0 Then
                                DataGridView1.CurrentCell = DataGridView1.Rows(0).Cells(0)
                            End If
                        Else

                            Dim ds As DataSet = New DataSet
                            Dim pr As String = "SELECT  p.productname,p.Qty_Loose,p.unitname,p.companyname,p.pack1 & '*' &  p.pack2 as pack,p.serialno from productname p where p.productname like ?"
                            Dim da As New OleDbDataAdapter(pr, cnt)
                            da.SelectCommand.Parameters.AddWithValue("?", lblsearch.Text & "%")
                            Dim cmdb As New OleDbCommandBuilder(da)
                            da.Fill(ds, "stockentry")
                            ' Rebinding replaces all rows with the new matches.
                            DataGridView1.DataSource = ds.Tables(0)
                            DataGridView1.Columns(0).Width = 500
                            ' Making the top match current lets Enter and F5 act on it straight
                            ' away. A search with no matches has no row to select.
                            If DataGridView1.Rows.Count > 0 Then
                                DataGridView1.CurrentCell = DataGridView1.Rows(0).Cells(0)
                            End If
                        End If
                    End If
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Repeats the CellClick highlighting so that moving with the arrow keys repaints the selected
    ''' row.
    ''' </summary>
    Private Sub DataGridView1_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1.KeyUp
        For I = 0 To DataGridView1.Rows.Count - 1
            If (DataGridView1.Rows(I).Cells(0).Selected = True) Or (DataGridView1.Rows(I).Cells(1).Selected = True) Or (DataGridView1.Rows(I).Cells(2).Selected = True) Or (DataGridView1.Rows(I).Cells(3).Selected = True) Or (DataGridView1.Rows(I).Cells(4).Selected = True) Or (DataGridView1.Rows(I).Cells(5).Selected = True) Then
                DataGridView1.Rows(I).DefaultCellStyle.BackColor = Color.Gray
                DataGridView1.Rows(I).DefaultCellStyle.ForeColor = Color.White
            Else
                DataGridView1.Rows(I).DefaultCellStyle.BackColor = Color.White
                DataGridView1.Rows(I).DefaultCellStyle.ForeColor = Color.Black
            End If
        Next
    End Sub

End Class
