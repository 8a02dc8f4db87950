' Lets the user pick a product for the discharge summary's medicine box from a grid that is
' refilled by a name-prefix search as they type. Typed characters build up the search text in
' lblsearch, each keystroke reruns the query against the productname table on the shared
' connection cnt, and the first match becomes the current cell. Enter copies the chosen name back
' to the discharge summary form and hides this one, Escape closes it, and F3 and F5 open the
' product entry form, F5 filling it with the chosen product's record. Two public routines fill the
' sale entry form's batch grid with in-stock batches and their case and loose counts.
Imports System.Data.OleDb
Public Class inventoryproductlistdischargesummary
    Dim likeproduct As Decimal
    ''' <summary>
    ''' curcell holds the column index of the grid's current cell and is read before each search. It
    ''' keeps its last value while the grid has no rows, and it starts at 0 so the first search
    ''' runs.
    ''' </summary>
    Dim curcell, counter As Integer
    Dim CompanyName, groupname As String
    ''' <summary>
    ''' Repaints every row. A row with any of its first six cells selected turns gray with white
    ''' text, and all other rows go back to white with black text, so only the picked row stands
    ''' out.
    ''' </summary>
    Private Sub DataGridView1_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick

        For i As Integer = 0 To DataGridView1.Rows.Count - 1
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
        ' Escape re-enables the discharge summary form and returns focus to its medicine box. It
        ' then also falls into the Else branch below, where the only effect is resetting that
        ' box's back colour.
        If e.KeyCode = Keys.Escape Then
            dischargesummary.Enabled = True
            dischargesummary.cmbmedicine.Select()
            Me.Close()
        End If
        If e.KeyCode = Keys.Enter Then
            ' With an empty grid there is no current row to read, so the user is told to add a
            ' product instead.
            If DataGridView1.Rows.Count = 0 Then
                MsgBox("< --- Please Add Product Name --->")
            Else
                ' Column 0 holds the product name. The form is hidden rather than closed, so the
                ' same instance keeps its search text in lblsearch for the next time it is shown.
                dischargesummary.cmbmedicine.Text = DataGridView1.CurrentRow.Cells(0).Value
                dischargesummary.cmbmedicine.Select()
                Me.Hide()
            End If
        Else
            ' Any key other than Enter resets the medicine box's back colour.
            dischargesummary.cmbmedicine.BackColor = Color.White
            If e.KeyCode = Keys.F3 Then
                Me.AddOwnedForm(productnameentry)
                productnameentry.Show()
            End If
            If e.KeyCode = Keys.F5 Then
                Me.AddOwnedForm(productnameentry)
                productnameentry.Show()
                ' F5 opens the product entry form to edit the selected product. Button1 and
                ' Button3 are shown and Button7 is hidden, then the product's row is looked up by
                ' its exact name.
                Try
                    productnameentry.Button1.Show()
                    productnameentry.Button3.Show()
                    productnameentry.Button7.Hide()
                    Dim sld As New DataSet
                    Dim squery As String = "select * from productname where productname=?"
                    Dim sda As New OleDbDataAdapter(squery, cnt)
                    ' Appending "" turns a Nothing cell value into an empty string before it is
                    ' bound to the parameter.
                    sda.SelectCommand.Parameters.AddWithValue("?", DataGridView1.CurrentRow.Cells(0).Value & "")
                    Dim scb As New OleDbCommandBuilder(sda)
                    sda.Fill(sld, "productname")
                    ' Columns are copied by position, 0 to 14, so the productname table's column
                    ' order must match these fields. If no product matches, Rows(0) throws and the
                    ' catch shows the message.
                    productnameentry.txtserialno.Text = sld.Tables(0).Rows(0)(0)
                    productnameentry.cmbgroup.Text = sld.Tables(0).Rows(0)(1)
                    productnameentry.cmbproductname.Text = sld.Tables(0).Rows(0)(2)
                    productnameentry.txtcompanyname.Text = sld.Tables(0).Rows(0)(3)
                    productnameentry.txtmfg.Text = sld.Tables(0).Rows(0)(4)
                    productnameentry.cmbunit.Text = sld.Tables(0).Rows(0)(5)
                    productnameentry.txtpack1.Text = sld.Tables(0).Rows(0)(6)
                    productnameentry.txtpack2loose.Text = sld.Tables(0).Rows(0)(7)
                    productnameentry.txthsncode.Text = sld.Tables(0).Rows(0)(8)
                    productnameentry.cmbpurtax.Text = sld.Tables(0).Rows(0)(9)
                    productnameentry.cmbsaletax.Text = sld.Tables(0).Rows(0)(10)
                    productnameentry.cmbmedicine.Text = sld.Tables(0).Rows(0)(11)
                    productnameentry.cmbdays.Text = sld.Tables(0).Rows(0)(12)
                    productnameentry.cmbtime.Text = sld.Tables(0).Rows(0)(13)
                    productnameentry.cnbdose.Text = sld.Tables(0).Rows(0)(14)

                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try

            End If

        End If
    End Sub
    ''' <summary>
    ''' When the current row's loose-stock cell (column 1) compares above "0", this fills the sale
    ''' entry batch grid and computes case counts. Otherwise it re-enables sale entry, hides that
    ''' grid and moves focus to the batch number box.
    ''' </summary>
    Public Sub productbatchdetails()
        If DataGridView1.CurrentRow.Cells(1).Value > "0" Then
            saleentry.DataGridView1ALLNOBATCH.Rows.Clear()
            ' The join adds the product's sale tax to each stock row, and batches with a
            ' totalstock of 0 or less are left out. The product comes from
            ' saleentry.txtproductname, not from this grid.
            cmd = New OleDbCommand("select st.totalstock,st.batchno,st.mrprate,st.salerate,st.purrate,st.scheme,st.disper,st.expirydate,p.saletax from stockentry st,productname p where st.productname=p.productname and st.productname=? and totalstock>0", cnt)
            cmd.Parameters.AddWithValue("?", saleentry.txtproductname.Text)
            reader = cmd.ExecuteReader()
            While reader.Read = True
                ' Column 0 starts as a 0 placeholder for the text casesprintbatch writes. Columns
                ' 1 to 8 are batch, MRP, sale rate, purchase rate, scheme, disper, expiry date and
                ' sale tax, and column 9 holds total stock, which casesprintbatch reads.
                saleentry.DataGridView1ALLNOBATCH.Rows.Add(0, reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), reader(0))
            End While
            ' The reader is closed before casesprintbatch runs, because that routine reuses the
            ' shared cmd and reader.
            reader.Close()
            saleentry.DataGridView1ALLNOBATCH.Show()
            saleentry.DataGridView1ALLNOBATCH.Select()
            casesprintbatch()
        Else
            saleentry.Enabled = True
            saleentry.DataGridView1ALLNOBATCH.Hide()
            saleentry.txtbatchno.Select()

        End If
    End Sub
    ''' <summary>
    ''' Writes each batch row's total stock into column 0 as "cases - loose", using the product's
    ''' pack2 as the number of units per case.
    ''' </summary>
    Public Sub casesprintbatch()
        Dim strcurryrtQty As String
        Try
            strcurryrtQty = ""
            For j As Integer = 0 To saleentry.DataGridView1ALLNOBATCH.Rows.Count - 1
                ' The same pack2 lookup runs once for each row, because it is keyed on the sale
                ' entry product name and not on the row.
                cmd = New OleDbCommand("select 1,pr.pack2 from productname pr where pr.productname=?", cnt)
                cmd.Parameters.AddWithValue("?", saleentry.txtproductname.Text)
                reader = cmd.ExecuteReader()
                While reader.Read = True
                    ' A null or zero pack2 gives no case size. Column 0 then gets "" for a row
                    ' with an empty batch number and 0 for any other row.
                    If IsDBNull(reader(1)) Then
                        If saleentry.DataGridView1ALLNOBATCH.Rows(j).Cells(1).Value = "" Then
                            saleentry.DataGridView1ALLNOBATCH.Rows(j).Cells(0).Value = ""
                        Else
                            saleentry.DataGridView1ALLNOBATCH.Rows(j).Cells(0).Value = 0
                        End If

                    ElseIf reader(1) = 0 Then
                        If saleentry.DataGridView1ALLNOBATCH.Rows(j).Cells(1).Value = "" Then
                            saleentry.DataGridView1ALLNOBATCH.Rows(j).Cells(0).Value = ""
                        Else
                            saleentry.DataGridView1ALLNOBATCH.Rows(j).Cells(0).Value = 0
                        End If

                    Else

                        Dim crryrtQty As String = ""
                        Dim casecount As Integer = 0
                        Dim loosecount As Integer = 0
                        ' Counts units one at a time up to the total stock in column 9, rolling
                        ' each full pack2 of loose units into a case. For example, a stock of 35
                        ' with a pack2 of 10 loops 35 times and reaches 10 loose three times,
                        ' which leaves "3 - 5".
                        For i As Double = 0 To Val(saleentry.DataGridView1ALLNOBATCH.Rows(j).Cells(9).Value) - 1
                            loosecount = loosecount + 1
                            If Not IsDBNull(reader(1)) AndAlso loosecount = reader(1) Then
                                casecount = casecount + 1
                                loosecount = 0
                            End If
                        Next
                        crryrtQty = casecount & " - " & loosecount

                        saleentry.DataGridView1ALLNOBATCH.Rows(j).Cells(0).Value = crryrtQty
                    End If

                End While
                ' The reader is closed inside the row loop, so the next row's ExecuteReader can
                ' use the shared reader.
                reader.Close()
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Starts with TextBox1 disabled and focus in the grid, so typed characters reach the grid's
    ''' KeyPress search.
    ''' </summary>
    Private Sub inventoryproductlist_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TextBox1.Enabled = False
        DataGridView1.Select()
    End Sub

    ''' <summary>
    ''' Builds the search text in lblsearch from the keys typed in the grid, then reloads the grid
    ''' with the products whose names start with that text.
    ''' </summary>
    Private Sub DataGridView1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DataGridView1.KeyPress
        Try
            likeproduct = 1
            ' Control characters other than Backspace are never added to the search text and never
            ' start a query.
            If Char.IsControl(e.KeyChar) AndAlso Asc(e.KeyChar) <> 8 Then

            Else
                ' Backspace removes the last character. On an empty label nothing changes, and the
                ' query below then runs with only "%" and lists every product.
                If Asc(e.KeyChar) = 8 Then
                    If lblsearch.Text <> "" Then
                        lblsearch.Text = lblsearch.Text.Remove(lblsearch.Text.Count - 1, 1) 'take single characater from the last
                    End If
                Else
                    lblsearch.Text = lblsearch.Text + e.KeyChar
                End If

                ' A search runs only while suggest.sign is 0 and the current cell is in column 0.
                If suggest.sign = 0 Then
                    If DataGridView1.Rows.Count > 0 Then
                        curcell = DataGridView1.CurrentCell.ColumnIndex
                    End If

                    If curcell = 0 Then
                        If likeproduct = 0 Then
                            Dim sl As New DataSet
                            ' The trailing "%" added to the parameter makes this a prefix match,
                            ' so "PAR" finds "PARACETAMOL". The six columns are name, loose
                            ' stock, unit, company, "pack1*pack2" (for example "10*15") and serial
                            ' number.
                            Dim cquery As String = "SELECT p.productname,p.Qty_Loose,p.unitname,p.companyname,p.pack1 & '*' &  p.pack2 as pack,p.serialno from productname p where p.productname like ?"
                            Dim sa As New OleDbDataAdapter(cquery, cnt)
                            sa.SelectCommand.Parameters.AddWithValue("?", lblsearch.Text & "%")
                            Dim sc As New OleDbCommandBuilder(sa)
                            sa.Fill(sl, "stockentry")

                            DataGridView1.Columns(0).Width = 500
                            If DataGridView1.Rows.Count > 0 Then
                                DataGridView1.CurrentCell = DataGridView1.Rows(0).Cells(0)
                            End If

                        Else
                            Dim sl As New DataSet
                            Dim cquery As String = "SELECT  p.productname,p.Qty_Loose,p.unitname,p.companyname,p.pack1 & '*' &  p.pack2 as pack,p.serialno from productname p where p.productname like ?"
                            Dim sa As New OleDbDataAdapter(cquery, cnt)
                            sa.SelectCommand.Parameters.AddWithValue("?", lblsearch.Text & "%")
                            Dim sc As New OleDbCommandBuilder(sa)
                            sa.Fill(sl, "stockentry")
                            ' Binding the new table replaces the grid's rows. The first row is
                            ' then made current, so Enter picks the top match at once.
                            DataGridView1.DataSource = sl.Tables(0)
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
    ''' Repeats the CellClick highlight each time a key is released, so moving with the arrow keys
    ''' keeps the gray bar on the selected row.
    ''' </summary>
    Private Sub DataGridView1_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1.KeyUp
        For i As Integer = 0 To DataGridView1.Rows.Count - 1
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
