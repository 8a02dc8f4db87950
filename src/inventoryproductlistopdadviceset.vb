' Lets the user look up products by typing a name prefix and pick one for an advice medicine box
' on another form. Each key typed in the grid adds to or trims the search text in lblsearch and
' reloads matching rows from the productname table. Enter sends the chosen name back; Escape
' re-enables opd and closes; F3 and F5 open productnameentry, and F5 also fills it from the
' selected row. productbatchdetails fills saleentry's batch grid with in-stock batches, then
' casesprintbatch, which reads that grid's last column, writes full and loose pack counts. Both
' use the shared cmd, reader and cnt objects.
Imports System.Data.OleDb
Imports Microsoft.Office.Interop
Public Class inventoryproductlistopdadviceset
    ''' <summary>
    ''' Each key press sets this to 1 before it chooses which query branch runs.
    ''' </summary>
    Dim likeproduct As Decimal
    ''' <summary>
    ''' Column index of the current cell; when the grid has no rows it keeps its last value.
    ''' </summary>
    Dim curcell As Integer
    Dim counter As Integer
    Dim CompanyName As String
    Dim groupname As String
    ''' <summary>
    ''' Repaints every row: rows with any of the first six cells selected turn gray on white text,
    ''' and all others go white with black text. The product query returns six columns, so this
    ''' covers a whole row.
    ''' </summary>
    Private Sub DataGridView1_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        For i As Integer = 0 To (DataGridView1.Rows.Count - 1)
            If (DataGridView1.Rows(i).Cells(0).Selected) Or (DataGridView1.Rows(i).Cells(1).Selected) Or (DataGridView1.Rows(i).Cells(2).Selected) Or (DataGridView1.Rows(i).Cells(3).Selected) Or (DataGridView1.Rows(i).Cells(4).Selected) Or (DataGridView1.Rows(i).Cells(5).Selected) Then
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
    ''' Escape and Enter end the lookup; the function keys open the product entry form on top of
    ''' this one.
    ''' </summary>
    Private Sub DataGridView1_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1.KeyDown
        If e.KeyCode = Keys.Escape Then
            ' opd is re-enabled before closing so its medicine box can take focus again.
            opd.Enabled = True
            opd.cmbmedicine.Select()
            Me.Close()
        End If
        If e.KeyCode = Keys.Enter Then
            If DataGridView1.Rows.Count = 0 Then
                MsgBox("< --- Please Add Product Name --->")
            Else

                ' Column 0 holds the product name. The form is hidden rather than closed, so it
                ' can be shown again.
                opdadvicemedicineauto.cmbmedicine.Text = DataGridView1.CurrentRow.Cells(0).Value
                opdadvicemedicineauto.cmbmedicine.Select()
                Me.Hide()
            End If
        Else
            ' This runs for every key except Enter, Escape included.
            opdadvicemedicineauto.cmbmedicine.BackColor = Color.White
            If e.KeyCode = Keys.F3 Then
                ' F3 opens the entry form without filling any fields.
                Me.AddOwnedForm(productnameentry)
                productnameentry.Show()
            End If
            If e.KeyCode = Keys.F5 Then
                Me.AddOwnedForm(productnameentry)
                productnameentry.Show()
                ' Finds the row whose name exactly matches the selected row and copies it into the
                ' entry form by column position, skipping position 3. This relies on the table's
                ' column order. If no row matches, Rows(0) throws and the message is shown.
                Try
                    productnameentry.Button1.Show()
                    productnameentry.Button3.Show()
                    productnameentry.Button7.Hide()
                    Dim ds2 As New DataSet
                    Dim sql As String
                    sql = "select * from productname where productname=?"
                    Dim da2 As New OleDbDataAdapter(sql, cnt)
                    da2.SelectCommand.Parameters.AddWithValue("?", CStr(DataGridView1.CurrentRow.Cells(0).Value))
                    Dim cb2 As New OleDbCommandBuilder(da2)
                    da2.Fill(ds2, "productname")
                    productnameentry.txtserialno.Text = ds2.Tables(0).Rows(0)(0)
                    productnameentry.cmbgroup.Text = ds2.Tables(0).Rows(0)(1)
                    productnameentry.cmbproductname.Text = ds2.Tables(0).Rows(0)(2)
                    productnameentry.txtmfg.Text = ds2.Tables(0).Rows(0)(4)
                    productnameentry.cmbunit.Text = ds2.Tables(0).Rows(0)(5)
                    productnameentry.txtpack1.Text = ds2.Tables(0).Rows(0)(6)
                    productnameentry.txtpack2loose.Text = ds2.Tables(0).Rows(0)(7)
                    productnameentry.txthsncode.Text = ds2.Tables(0).Rows(0)(8)
                    productnameentry.cmbpurtax.Text = ds2.Tables(0).Rows(0)(9)
                    productnameentry.cmbsaletax.Text = ds2.Tables(0).Rows(0)(10)
                    productnameentry.cmbmedicine.Text = ds2.Tables(0).Rows(0)(11)
                    productnameentry.cmbdays.Text = ds2.Tables(0).Rows(0)(12)
                    productnameentry.cmbtime.Text = ds2.Tables(0).Rows(0)(13)
                    productnameentry.cnbdose.Text = ds2.Tables(0).Rows(0)(14)
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            End If

        End If

    End Sub

    ''' <summary>
    ''' Runs only when the current row's second column (loose quantity) compares above "0". Batches
    ''' are looked up by saleentry.txtproductname, not by this grid's selected row.
    ''' </summary>
    Sub productbatchdetails()
        If DataGridView1.CurrentRow.Cells(1).Value > "0" Then
            saleentry.DataGridView1ALLNOBATCH.Rows.Clear()
            cmd = New OleDbCommand("select st.totalstock,st.batchno,st.mrprate,st.salerate,st.purrate,st.scheme,st.disper,st.expirydate,p.saletax from stockentry st,productname p where st.productname=p.productname and st.productname=? and totalstock>0", cnt)
            cmd.Parameters.AddWithValue("?", saleentry.txtproductname.Text)
            reader = cmd.ExecuteReader
            While (reader.Read())
                ' Column 0 starts as 0 and totalstock goes last, in column 9; casesprintbatch then
                ' overwrites column 0 using column 9.
                saleentry.DataGridView1ALLNOBATCH.Rows.Add(0, reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), reader(0))
            End While
            reader.Close()
            saleentry.DataGridView1ALLNOBATCH.Show()
            saleentry.DataGridView1ALLNOBATCH.Select()
            ' This must come after the grid is filled, because it works through the rows already
            ' added.
            casesprintbatch()
        Else
            ' With no stock to list, the batch grid is hidden and focus goes to the batch number
            ' box.
            saleentry.Enabled = True
            saleentry.DataGridView1ALLNOBATCH.Hide()
            saleentry.txtbatchno.Select()
        End If
    End Sub

    ''' <summary>
    ''' For each batch row, reads the product's pack2 size and writes the row's stock as "full -
    ''' loose" into column 0. The same query runs once per row.
    ''' </summary>
    Sub casesprintbatch()
        Try
            Dim cases As String = ""
            For i As Integer = 0 To saleentry.DataGridView1ALLNOBATCH.Rows.Count - 1
                cmd = New OleDbCommand("select 1,pr.pack2 from productname pr where pr.productname=?", cnt)
                cmd.Parameters.AddWithValue("?", saleentry.txtproductname.Text)
                reader = cmd.ExecuteReader
                While (reader.Read())
                    ' With a null or zero pack size, no split is made: column 0 becomes "" if the
                    ' batch cell is empty, otherwise 0.
                    If IsDBNull(reader(1)) Then
                        If saleentry.DataGridView1ALLNOBATCH.Rows(i).Cells(1).Value = "" Then
                            saleentry.DataGridView1ALLNOBATCH.Rows(i).Cells(0).Value = ""
                        Else
                            saleentry.DataGridView1ALLNOBATCH.Rows(i).Cells(0).Value = 0
                        End If
                    ElseIf reader(1) = 0 Then
                        If saleentry.DataGridView1ALLNOBATCH.Rows(i).Cells(1).Value = "" Then
                            saleentry.DataGridView1ALLNOBATCH.Rows(i).Cells(0).Value = ""
                        Else
                            saleentry.DataGridView1ALLNOBATCH.Rows(i).Cells(0).Value = 0
                        End If
                    Else
                        Dim digit As String = ""
                        Dim full As Integer = 0
                        Dim loose As Integer = 0
                        ' Counts the stock one unit at a time and rolls over at pack2. For
                        ' example, with pack2 10 and stock 25, loose reaches 10 twice and resets
                        ' each time, leaving full 2 and loose 5, so the cell shows "2 - 5". A
                        ' stock of 0 gives "0 - 0".
                        For j = 0 To (Val(saleentry.DataGridView1ALLNOBATCH.Rows(i).Cells(9).Value) - 1)
                            loose = loose + 1
                            If loose = reader(1) Then
                                full = full + 1
                                loose = 0
                            End If
                        Next
                        digit = full & " - " & loose
                        saleentry.DataGridView1ALLNOBATCH.Rows(i).Cells(0).Value = digit
                    End If
                End While
                reader.Close()
            Next
        Catch ex As Exception
            ' The reader is shared, so it is closed here; otherwise it could stay open when the
            ' next command runs.
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then
                reader.Close()
            End If
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Focusing the grid sends typed keys to its KeyPress handler, which drives the search.
    ''' </summary>
    Private Sub inventoryproductlist_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TextBox1.Enabled = False
        DataGridView1.Select()

    End Sub

    ''' <summary>
    ''' lblsearch holds the typed prefix. The grid is reloaded only when suggest.sign is 0 and the
    ''' current cell is in column 0.
    ''' </summary>
    Private Sub DataGridView1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DataGridView1.KeyPress
        Try
            likeproduct = 1
            ' Control characters other than Backspace are not added to the search text.
            If Char.IsControl(e.KeyChar) AndAlso Asc(e.KeyChar) <> 8 Then

            Else
                If Asc(e.KeyChar) = 8 Then
                    If lblsearch.Text <> "" Then
                        ' Backspace on empty search text is ignored.
                        lblsearch.Text = lblsearch.Text.Remove(lblsearch.Text.Count - 1, 1)

                    End If
                Else
                    lblsearch.Text = lblsearch.Text & e.KeyChar
                End If
                If suggest.sign = 0 Then
                    If DataGridView1.Rows.Count > 0 Then
                        ' The column is read before the reload, so moving to another column stops
                        ' the search from refreshing.
                        curcell = DataGridView1.CurrentCell.ColumnIndex
                    End If
                    If curcell = 0 Then
                        If likeproduct = 0 Then
                            Dim ds2 As New DataSet
                            Dim sql As String
                            sql = "SELECT p.productname,p.Qty_Loose,p.unitname,p.companyname,p.pack1 & '*' &  p.pack2 as pack,p.serialno from productname p where p.productname like ?"
                            Dim da2 As New OleDbDataAdapter(sql, cnt)
                            da2.SelectCommand.Parameters.AddWithValue("?", lblsearch.Text & "%")
                            Dim cb2 As New OleDbCommandBuilder(da2)
                            da2.Fill(ds2, "stockentry")
                            DataGridView1.Columns(0).Width = 500
                            If DataGridView1.Rows.Count > 0 Then
                                DataGridView1.CurrentCell = DataGridView1.Rows(0).Cells(0)
                            End If
                        Else
                            Dim ds2 As New DataSet
                            Dim sql As String
                            ' The pack column joins pack1 and pack2 with an asterisk, so 10 and 15
                            ' show as "10*15". The second column is the loose stock.
                            sql = "SELECT  p.productname,p.Qty_Loose,p.unitname,p.companyname,p.pack1 & '*' &  p.pack2 as pack,p.serialno from productname p where p.productname like ?"
                            Dim da2 As New OleDbDataAdapter(sql, cnt)
                            da2.SelectCommand.Parameters.AddWithValue("?", lblsearch.Text & "%")
                            Dim cb2 As New OleDbCommandBuilder(da2)
                            da2.Fill(ds2, "stockentry")
                            ' Binding the new table replaces all rows. The first row is then made
                            ' current so Enter picks the top match.
                            DataGridView1.DataSource = ds2.Tables(0)
                            DataGridView1.Columns(0).Width = 500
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
    ''' Repeats the click highlighting, so row colours follow when the arrow keys move the
    ''' selection.
    ''' </summary>
    Private Sub DataGridView1_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1.KeyUp
        For i As Integer = 0 To (DataGridView1.Rows.Count - 1)
            If (DataGridView1.Rows(i).Cells(0).Selected) Or (DataGridView1.Rows(i).Cells(1).Selected) Or (DataGridView1.Rows(i).Cells(2).Selected) Or (DataGridView1.Rows(i).Cells(3).Selected) Or (DataGridView1.Rows(i).Cells(4).Selected) Or (DataGridView1.Rows(i).Cells(5).Selected) Then
                DataGridView1.Rows(i).DefaultCellStyle.BackColor = Color.Gray
                DataGridView1.Rows(i).DefaultCellStyle.ForeColor = Color.White
            Else
                DataGridView1.Rows(i).DefaultCellStyle.BackColor = Color.White
                DataGridView1.Rows(i).DefaultCellStyle.ForeColor = Color.Black
            End If
        Next
    End Sub
End Class
