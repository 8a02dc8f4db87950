''' <summary>
''' Lets the user pick a product for damalamcertificate from a keyboard-driven grid, and opens
''' productnameentry to add or edit products. Each typed character extends or trims a search prefix
''' in lblsearch, which requeries the productname table and rebinds DataGridView1 with its first row
''' current. Enter copies that product name into damalamcertificate.cmbmedicine and hides the form,
''' and Escape re-enables the certificate form and closes this one. The batch routines fill
''' saleentry's batch grid from stockentry for the product named in saleentry.txtproductname, then
''' rewrite each batch's stock as cases and loose units. All queries go through the shared cnt
''' connection, and the batch routines also share connection.cmd and connection.reader, closing each
''' reader before issuing the next command.
''' </summary>
Public Class inventoryproductlistdamalama
    ''' <summary>
    ''' Set to 1 at the start of each key press; the search tests it to choose between its two query
    ''' branches.
    ''' </summary>
    Dim likeproduct As Decimal
    ''' <summary>
    ''' curcell holds the current cell's column index from the last key press, and keeps its earlier
    ''' value (0 at first) when the grid has no rows.
    ''' </summary>
    Dim curcell, counter As Integer
    Dim CompanyName, groupname As String

    ''' <summary>
    ''' Repaints every row on each click: a row with any of its six cells selected turns gray on
    ''' white text, and all other rows go back to white with black text.
    ''' </summary>
    Private Sub DataGridView1_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        For x = 0 To DataGridView1.Rows.Count - 1 Step 1
            'Highlight the selected row in gray
            If DataGridView1.Rows(x).Cells(0).Selected = True Or _
            DataGridView1.Rows(x).Cells(1).Selected = True Or _
            DataGridView1.Rows(x).Cells(2).Selected = True Or _
            DataGridView1.Rows(x).Cells(3).Selected = True Or _
            DataGridView1.Rows(x).Cells(4).Selected = True Or _
            DataGridView1.Rows(x).Cells(5).Selected = True Then
                DataGridView1.Rows(x).DefaultCellStyle.BackColor = Color.Gray
                DataGridView1.Rows(x).DefaultCellStyle.ForeColor = Color.White
            Else
                DataGridView1.Rows(x).DefaultCellStyle.BackColor = Color.White
                DataGridView1.Rows(x).DefaultCellStyle.ForeColor = Color.Black
            End If
        Next
    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub
    Private Sub DataGridView1_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1.KeyDown
        If e.KeyCode = Keys.Escape Then
            ' Escape hands control back to the certificate form: it is re-enabled and its medicine
            ' box takes focus before this form closes.
            damalamcertificate.Enabled = True
            damalamcertificate.cmbmedicine.Select()
            Me.Close()
        End If
        ' Escape is not Enter, so after an Escape the Else branch below also runs and resets the
        ' medicine box colour.
        If e.KeyCode = Keys.Enter Then
            If DataGridView1.Rows.Count = 0 Then
                MsgBox("< --- Please Add Product Name --->")
            Else
                ' Column 0 is productname from the search query. Hide, rather than Close, keeps
                ' the form with its grid and search text.
                damalamcertificate.cmbmedicine.Text = DataGridView1.CurrentRow.Cells(0).Value
                damalamcertificate.cmbmedicine.Select()
                Me.Hide()
            End If
        Else
            ' Any key other than Enter, including typed search characters, resets the certificate
            ' form's medicine box to white.
            damalamcertificate.cmbmedicine.BackColor = Color.White
            If e.KeyCode = Keys.F3 Then

                ' Making productnameentry an owned form keeps it above this form and closes or
                ' minimizes it along with this form.
                Me.AddOwnedForm(productnameentry)
                productnameentry.Show()

            End If

            If e.KeyCode = Keys.F5 Then
                Me.AddOwnedForm(productnameentry)
                productnameentry.Show()
                Try
                    ' F5 opens the entry form with Button1 and Button3 shown and Button7 hidden,
                    ' then loads the selected product into its fields.
                    productnameentry.Button1.Show()
                    productnameentry.Button3.Show()
                    productnameentry.Button7.Hide()
                    Dim dv As DataSet
                    dv = New DataSet
                    Dim sql1 As String
                    Dim da As OleDb.OleDbDataAdapter
                    Dim builder As OleDb.OleDbCommandBuilder
                    sql1 = "select * from productname where productname=?"
                    da = New OleDb.OleDbDataAdapter(sql1, cnt)
                    ' On an empty grid CurrentRow is Nothing, so this line throws and the Catch
                    ' shows the error instead of loading fields.
                    da.SelectCommand.Parameters.AddWithValue("?", CStr(DataGridView1.CurrentRow.Cells(0).Value))
                    builder = New OleDb.OleDbCommandBuilder(da)
                    da.Fill(dv, "productname")
                    ' Fields are read by column position in productname, and item 3 is skipped. No
                    ' matching row throws into the Catch; a DBNull field is copied as empty text.
                    productnameentry.txtserialno.Text = Convert.ToString(dv.Tables(0).Rows(0).Item(0))
                    productnameentry.cmbgroup.Text = Convert.ToString(dv.Tables(0).Rows(0).Item(1))
                    productnameentry.cmbproductname.Text = Convert.ToString(dv.Tables(0).Rows(0).Item(2))
                    productnameentry.txtmfg.Text = Convert.ToString(dv.Tables(0).Rows(0).Item(4))
                    productnameentry.cmbunit.Text = Convert.ToString(dv.Tables(0).Rows(0).Item(5))
                    productnameentry.txtpack1.Text = Convert.ToString(dv.Tables(0).Rows(0).Item(6))
                    productnameentry.txtpack2loose.Text = Convert.ToString(dv.Tables(0).Rows(0).Item(7))
                    productnameentry.txthsncode.Text = Convert.ToString(dv.Tables(0).Rows(0).Item(8))
                    productnameentry.cmbpurtax.Text = Convert.ToString(dv.Tables(0).Rows(0).Item(9))
                    productnameentry.cmbsaletax.Text = Convert.ToString(dv.Tables(0).Rows(0).Item(10))
                    productnameentry.cmbmedicine.Text = Convert.ToString(dv.Tables(0).Rows(0).Item(11))
                    productnameentry.cmbdays.Text = Convert.ToString(dv.Tables(0).Rows(0).Item(12))
                    productnameentry.cmbtime.Text = Convert.ToString(dv.Tables(0).Rows(0).Item(13))
                    productnameentry.cnbdose.Text = Convert.ToString(dv.Tables(0).Rows(0).Item(14))
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            End If

        End If
    End Sub

    Sub productbatchdetails()
        ' Batches are listed only when column 1 of the current list row (Qty_Loose in the search
        ' query) compares greater than "0". The batch query itself reads the product from
        ' saleentry.txtproductname, not from this grid.
        If DataGridView1.CurrentRow.Cells(1).Value > "0" Then
            ' Clearing first keeps batches of a previously chosen product out of the list.
            saleentry.DataGridView1ALLNOBATCH.Rows.Clear()

            ' Only batches with totalstock above 0 are returned, and the join with productname
            ' adds the product's saletax to each batch row.
            connection.cmd = New OleDb.OleDbCommand("select st.totalstock,st.batchno,st.mrprate,st.salerate,st.purrate,st.scheme,st.disper,st.expirydate,p.saletax from stockentry st,productname p where st.productname=p.productname and st.productname=? and totalstock>0", cnt)
            connection.cmd.Parameters.AddWithValue("?", saleentry.txtproductname.Text)
            connection.reader = connection.cmd.ExecuteReader
            Do While connection.reader.Read = True
                ' Cell 0 gets a placeholder 0 that casesprintbatch overwrites. Cells 1 to 8 take
                ' batchno through saletax in query order, and cell 9 holds totalstock, which
                ' casesprintbatch reads.
                saleentry.DataGridView1ALLNOBATCH.Rows.Add(0, connection.reader.Item(1), connection.reader.Item(2), connection.reader.Item(3), connection.reader.Item(4), connection.reader.Item(5), connection.reader.Item(6), connection.reader.Item(7), connection.reader.Item(8), connection.reader.Item(0))
            Loop
            connection.reader.Close()
            saleentry.DataGridView1ALLNOBATCH.Show()
            saleentry.DataGridView1ALLNOBATCH.Select()
            casesprintbatch()
        Else
            ' With no loose stock the batch grid stays hidden, the sale form is re-enabled and
            ' focus moves straight to its batch number box.
            saleentry.Enabled = True
            saleentry.DataGridView1ALLNOBATCH.Hide()
            saleentry.txtbatchno.Select()
        End If
    End Sub

    ''' <summary>
    ''' Rewrites column 0 of each batch row as "cases - loose" using pack2 as units per case. For
    ''' example, stock 25 with pack2 10 gives "2 - 5". A blank stock gives "0 - 0". A null or 0
    ''' pack2 gives 0, or "" on a row with no batch. A fractional stock counts only its whole
    ''' units.
    ''' </summary>
    Sub casesprintbatch()
        Try
            Dim totalstock As String = ""
            For r = 0 To saleentry.DataGridView1ALLNOBATCH.Rows.Count - 1 Step 1
                ' The same pack2 query runs again for every row, since all rows belong to
                ' saleentry.txtproductname. If the product has no productname row, Read returns
                ' nothing and column 0 keeps its current value.
                connection.cmd = New OleDb.OleDbCommand("select 1,pr.pack2 from productname pr where pr.productname=?", cnt)
                connection.cmd.Parameters.AddWithValue("?", saleentry.txtproductname.Text)
                connection.reader = connection.cmd.ExecuteReader
                Do While connection.reader.Read = True
                    If IsDBNull(connection.reader.Item(1)) Then
                        If saleentry.DataGridView1ALLNOBATCH.Rows(r).Cells(1).Value = "" Then
                            saleentry.DataGridView1ALLNOBATCH.Rows(r).Cells(0).Value = ""
                        Else
                            saleentry.DataGridView1ALLNOBATCH.Rows(r).Cells(0).Value = 0
                        End If
                    Else
                        If connection.reader.Item(1) = 0 Then
                            If saleentry.DataGridView1ALLNOBATCH.Rows(r).Cells(1).Value = "" Then
                                saleentry.DataGridView1ALLNOBATCH.Rows(r).Cells(0).Value = ""
                            Else
                                saleentry.DataGridView1ALLNOBATCH.Rows(r).Cells(0).Value = 0
                            End If
                        Else
                            Dim fstock As String = ""
                            Dim cases, pack2loose As Integer
                            cases = 0
                            pack2loose = 0
                            Dim i As Double
                            ' Each pass counts one unit, so the work grows with the stock value.
                            ' Val turns a blank or non-numeric cell 9 into 0, and then the loop
                            ' does not run.
                            For i = 0 To Val(saleentry.DataGridView1ALLNOBATCH.Rows(r).Cells(9).Value) - 1 Step 1
                                pack2loose = pack2loose + 1
                                If pack2loose = connection.reader.Item(1) Then
                                    cases = cases + 1
                                    pack2loose = 0
                                End If
                            Next
                            fstock = cases & " - " & pack2loose
                            saleentry.DataGridView1ALLNOBATCH.Rows(r).Cells(0).Value = fstock
                        End If
                    End If
                Loop
                connection.reader.Close()
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' An error inside the loop skips the Close above, so the shared reader is closed here
            ' and no open reader is left on the connection.
            If connection.reader IsNot Nothing AndAlso Not connection.reader.IsClosed Then
                connection.reader.Close()
            End If
        End Try
    End Sub

    Private Sub inventoryproductlist_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The grid takes focus so typed keys reach DataGridView1_KeyPress as search input.
        TextBox1.Enabled = False
        DataGridView1.Select()
    End Sub

    Private Sub DataGridView1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DataGridView1.KeyPress
        Try
            likeproduct = 1
            ' Control characters other than Backspace, such as Enter, are never added to the
            ' search text.
            If Char.IsControl(e.KeyChar) AndAlso Asc(e.KeyChar) <> Keys.Back Then
            Else
                ' Backspace trims one character from the search text and does nothing more when
                ' the text is already empty; the query still runs again afterwards.
                If Asc(e.KeyChar) = Keys.Back Then
                    If lblsearch.Text <> "" Then
                        lblsearch.Text = lblsearch.Text.Remove(lblsearch.Text.Count - 1, 1)
                    End If
                Else
                    lblsearch.Text = lblsearch.Text + e.KeyChar
                End If
                ' The search runs only while sign is 0.
                If sign = 0 Then
                    If DataGridView1.Rows.Count > 0 Then
                        curcell = DataGridView1.CurrentCell.ColumnIndex

                    End If
                    ' Searching applies only when the current cell is in column 0, the product
                    ' name column.
                    If curcell = 0 Then
                        If likeproduct = 0 Then
                            Dim dv As DataSet
                            dv = New DataSet
                            Dim sql As String
                            Dim da As OleDb.OleDbDataAdapter
                            Dim builder As OleDb.OleDbCommandBuilder
                            ' Column 1 is the loose stock, which productbatchdetails checks. The
                            ' pack column is shown as pack1*pack2, for example "10*15".
                            sql = "SELECT p.productname,p.Qty_Loose,p.unitname,p.companyname,p.pack1 & '*' &  p.pack2 as pack,p.serialno from productname p where p.productname like ?"
                            da = New OleDb.OleDbDataAdapter(sql, cnt)
                            ' Prefix match: search text "PAR" becomes "PAR%", and an empty search
                            ' text becomes "%", which lists every product.
                            da.SelectCommand.Parameters.AddWithValue("?", lblsearch.Text & "%")
                            builder = New OleDb.OleDbCommandBuilder(da)
                            da.Fill(dv, "stockentry")
                            DataGridView1.Columns(0).Width = 500
                            If DataGridView1.Rows.Count > 0 Then
                                DataGridView1.CurrentCell = DataGridView1.Rows(0).Cells(0)
                            End If
                        Else
                            Dim DS As DataSet
                            DS = New DataSet
                            Dim sql As String
                            Dim DA As OleDb.OleDbDataAdapter
                            Dim builder As OleDb.OleDbCommandBuilder
                            sql = "SELECT  p.productname,p.Qty_Loose,p.unitname,p.companyname,p.pack1 & '*' &  p.pack2 as pack,p.serialno from productname p where p.productname like ?"
                            DA = New OleDb.OleDbDataAdapter(sql, cnt)
                            DA.SelectCommand.Parameters.AddWithValue("?", lblsearch.Text & "%")
                            builder = New OleDb.OleDbCommandBuilder(DA)
                            DA.Fill(DS, "stockentry")
                            ' Binding the new table replaces the grid's rows, so the previous
                            ' results do not stay in the list.
                            DataGridView1.DataSource = DS.Tables(0)
                            DataGridView1.Columns(0).Width = 500
                            If DataGridView1.Rows.Count > 0 Then
                                ' Making the first match current lets Enter pick it at once
                                ' without arrow keys.
                                DataGridView1.CurrentCell = DataGridView1.Rows(0).Cells(0)
                            End If
                        End If
                    End If
                End If
            End If
        Catch ex As Exception
            ' A failed query is shown as a message. The search text already holds the new
            ' character, so the next key builds on it.
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub DataGridView1_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1.KeyUp
        ' Repeats the click highlighting after each key release, so rows selected with the arrow
        ' keys are painted gray as well.
        For x = 0 To DataGridView1.Rows.Count - 1 Step 1
            'Highlight the selected row in gray
            If DataGridView1.Rows(x).Cells(0).Selected = True Or _
            DataGridView1.Rows(x).Cells(1).Selected = True Or _
            DataGridView1.Rows(x).Cells(2).Selected = True Or _
            DataGridView1.Rows(x).Cells(3).Selected = True Or _
            DataGridView1.Rows(x).Cells(4).Selected = True Or _
            DataGridView1.Rows(x).Cells(5).Selected = True Then
                DataGridView1.Rows(x).DefaultCellStyle.BackColor = Color.Gray
                DataGridView1.Rows(x).DefaultCellStyle.ForeColor = Color.White
            Else
                DataGridView1.Rows(x).DefaultCellStyle.BackColor = Color.White
                DataGridView1.Rows(x).DefaultCellStyle.ForeColor = Color.Black
            End If
        Next
    End Sub
End Class
