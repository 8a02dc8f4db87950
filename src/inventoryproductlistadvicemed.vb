' Lets the user pick a product from a searchable grid for the advice-medicine form, and fills the
' sale form's batch grid for a product. Typed characters build a search text in lblsearch, and
' each key reloads the grid from the productname table with a prefix LIKE query on the shared cnt
' connection. Enter copies the chosen name into advicemedicine.cmbmedicine and hides this form,
' and Escape closes it. F3 and F5 open productnameentry, and F5 first fills that form with the
' current row's record. productbatchdetails fills saleentry's batch grid and must run before
' casesprintbatch, which reads the stock column it fills.
Imports System.Data.OleDb

Public Class inventoryproductlistadvicemed

    ''' <summary>
    ''' Set to 1 on every key press, and its value chooses which search branch runs.
    ''' </summary>
    Private likeproduct As Decimal
    ''' <summary>
    ''' Column index of the grid's current cell. The search runs only while it is 0, and it keeps
    ''' its last value when the grid has no rows.
    ''' </summary>
    Private curcell As Integer
    Private counter As Integer
    Private CompanyName As String
    Private groupname As String

    ''' <summary>
    ''' Repaints every row: a row with any selected cell in its first six columns turns gray on
    ''' white, and all other rows go back to black on white.
    ''' </summary>
    Private Sub DataGridView1_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        For i = 0 To DataGridView1.Rows.Count() - 1
            If DataGridView1.Rows(i).Cells(0).Selected = True Or DataGridView1.Rows(i).Cells(1).Selected = True Or DataGridView1.Rows(i).Cells(2).Selected = True _
                      Or DataGridView1.Rows(i).Cells(3).Selected = True Or DataGridView1.Rows(i).Cells(4).Selected = True Or DataGridView1.Rows(i).Cells(5).Selected = True Then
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
        ' Escape re-enables the advice form and returns focus to its medicine box before closing
        ' this form.
        If (e.KeyCode = Keys.Escape) Then
            advicemedicine.Enabled = True
            advicemedicine.cmbmedicine.Select()
            Me.Close()
        End If

        If (e.KeyCode = Keys.Enter) Then
            ' An empty grid has no current row to read, so a message is shown instead.
            If DataGridView1.Rows.Count = 0 Then
                MsgBox("< --- Please Add Product Name --->")
            Else
                advicemedicine.cmbmedicine.Text = DataGridView1.CurrentRow.Cells(0).Value
                advicemedicine.cmbmedicine.Select()
                ' Hiding rather than closing keeps this instance, so its search text and grid stay
                ' as they were.
                Me.Hide()
            End If
        Else
            ' Runs for every key other than Enter, Escape included, and resets the medicine box
            ' colour.
            advicemedicine.cmbmedicine.BackColor = Color.White
            If (e.KeyCode = Keys.F3) Then
                Me.AddOwnedForm(productnameentry)
                productnameentry.Show()
            End If
            If (e.KeyCode = Keys.F5) Then
                Me.AddOwnedForm(productnameentry)
                productnameentry.Show()
                Try
                    ' F5 shows Button1 and Button3 and hides Button7 on the entry form, while F3
                    ' opens the form without changing its buttons.
                    productnameentry.Button1.Show()
                    productnameentry.Button3.Show()
                    productnameentry.Button7.Hide()
                    Dim ds As New DataSet
                    Dim sd1 = "select * from productname where productname=?"
                    Dim da As New OleDb.OleDbDataAdapter(sd1, cnt)
                    ' The name in column 0 of the current row is passed as a string parameter, so
                    ' the lookup matches the product name exactly.
                    da.SelectCommand.Parameters.AddWithValue("?", "" & DataGridView1.CurrentRow.Cells(0).Value)
                    Dim cb As New OleDb.OleDbCommandBuilder(da)
                    da.Fill(ds, "productname")
                    ' Fields are copied by column position, so this depends on the productname
                    ' column order; column 3 is not copied. If no row matches, Rows(0) throws and
                    ' the catch shows the error.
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
    Sub productbatchdetails()
        ' The value in column 1 is compared with the string "0". When the test fails, the sale
        ' form is re-enabled and focus goes straight to the batch number box.
        If DataGridView1.CurrentRow.Cells(1).Value > "0" Then
            saleentry.DataGridView1ALLNOBATCH.Rows.Clear()
            ' Joins stock batches to the product to get its sale tax. Only batches with stock
            ' above zero are listed, and the product comes from saleentry's text box, not from
            ' this grid.
            cmd = New OleDb.OleDbCommand("select st.totalstock,st.batchno,st.mrprate,st.salerate,st.purrate,st.scheme,st.disper,st.expirydate,p.saletax from stockentry st,productname p where st.productname=p.productname and st.productname=? and totalstock>0", cnt)
            cmd.Parameters.AddWithValue("?", saleentry.txtproductname.Text)
            reader = cmd.ExecuteReader
            While reader.Read
                ' Row layout: cell 0 is a placeholder 0 that casesprintbatch replaces, cells 1 to
                ' 8 hold batch, MRP, sale rate, purchase rate, scheme, discount, expiry and sale
                ' tax, and cell 9 holds the total stock.
                saleentry.DataGridView1ALLNOBATCH.Rows.Add(0, reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), reader(0))
            End While
            reader.Close()
            saleentry.DataGridView1ALLNOBATCH.Show()
            saleentry.DataGridView1ALLNOBATCH.Select()
            ' Needs the grid already filled, because it reads each row's stock from cell 9.
            casesprintbatch()
        Else
            saleentry.Enabled = True
            saleentry.DataGridView1ALLNOBATCH.Hide()
            saleentry.txtbatchno.Select()
        End If
    End Sub
    Sub casesprintbatch()
        Try
            Dim barcodecasevalue As String = ""
            ' Re-reads the product's pack2 for each batch row. Each reader is closed before the
            ' next row's query opens another on the same connection.
            For i = 0 To saleentry.DataGridView1ALLNOBATCH.Rows.Count - 1
                cmd = New OleDb.OleDbCommand("select 1,pr.pack2 from productname pr where pr.productname=?", cnt)
                cmd.Parameters.AddWithValue("?", saleentry.txtproductname.Text)
                reader = cmd.ExecuteReader()
                While reader.Read()
                    ' With no pack2 there is no case size, so cell 0 becomes empty when the batch
                    ' cell is empty and 0 otherwise.
                    If IsDBNull(reader(1)) Then
                        If saleentry.DataGridView1ALLNOBATCH.Rows(i).Cells(1).Value = "" Then
                            saleentry.DataGridView1ALLNOBATCH.Rows(i).Cells(0).Value = ""
                        Else
                            saleentry.DataGridView1ALLNOBATCH.Rows(i).Cells(0).Value = 0
                        End If
                    Else
                        If reader(1) = 0 Then
                            If saleentry.DataGridView1ALLNOBATCH.Rows(i).Cells(1).Value = "" Then
                                saleentry.DataGridView1ALLNOBATCH.Rows(i).Cells(0).Value = ""
                            Else
                                saleentry.DataGridView1ALLNOBATCH.Rows(i).Cells(0).Value = 0
                            End If
                        Else
                            Dim barcodecase As String = ""
                            Dim cases As Integer = 0
                            Dim loose As Integer = 0
                            ' Counts units one at a time and rolls every full pack2 into a case.
                            ' For example, stock 25 with pack2 10 gives "2 - 5". An empty or
                            ' zero pack2 is handled by the branch above.
                            For j = 0 To Val(saleentry.DataGridView1ALLNOBATCH.Rows(i).Cells(9).Value) - 1
                                loose = loose + 1
                                If loose = reader(1) Then
                                    cases = cases + 1
                                    loose = 0
                                End If
                            Next
                            ' Stored as text such as "2 - 5", meaning two full cases and five
                            ' loose units.
                            barcodecase = cases & " - " & loose
                            saleentry.DataGridView1ALLNOBATCH.Rows(i).Cells(0).Value = barcodecase
                        End If
                    End If
                End While
                reader.Close()
            Next
        Catch ex As Exception
            ' Closes a reader left open by the exception so that later commands on the shared
            ' connection can open their own readers.
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then
                reader.Close()
            End If
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub inventoryproductlist_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Focus goes to the grid so that typed keys reach its KeyPress search handler.
        TextBox1.Enabled = False
        DataGridView1.Select()
    End Sub
    Private Sub DataGridView1_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles DataGridView1.KeyPress
        Try
            ' Because this is always 1 here, the search takes the second branch, which rebinds the
            ' grid.
            likeproduct = 1
            ' Control characters other than Backspace are left out of the search text.
            If Char.IsControl(e.KeyChar) AndAlso Asc(e.KeyChar) <> 8 Then
            Else
                ' Backspace (code 8) drops the last search character. An empty search text is left
                ' unchanged.
                If Asc(e.KeyChar) = 8 Then
                    If lblsearch.Text <> "" Then
                        lblsearch.Text = lblsearch.Text.Remove(lblsearch.Text.Count - 1, 1)
                    End If
                Else
                    lblsearch.Text = lblsearch.Text & e.KeyChar
                End If
                ' The search runs only while suggest.sign is 0.
                If suggest.sign = 0 Then
                    If DataGridView1.Rows.Count > 0 Then
                        curcell = DataGridView1.CurrentCell.ColumnIndex()
                    End If
                    If curcell = 0 Then
                        If likeproduct = 0 Then
                            Dim ds As New DataSet
                            Dim sd1 = "SELECT p.productname,p.Qty_Loose,p.unitname,p.companyname,p.pack1 & '*' &  p.pack2 as pack,p.serialno from productname p where p.productname like ?"
                            Dim da As New OleDb.OleDbDataAdapter(sd1, cnt)
                            ' Prefix match: a search text of "par" is sent as "par%".
                            da.SelectCommand.Parameters.AddWithValue("?", lblsearch.Text & "%")
                            Dim cb As New OleDb.OleDbCommandBuilder(da)
                            da.Fill(ds, "stockentry")
                            DataGridView1.Columns(0).Width = 450
                            If DataGridView1.Rows.Count > 0 Then
                                DataGridView1.CurrentCell = DataGridView1.Rows(0).Cells(0)
                            End If
                        Else

                            Dim ds As New DataSet
                            ' The second column is the loose stock. Pack joins pack1 and pack2, so
                            ' 10 and 15 show as "10*15".
                            Dim sd1 = "SELECT  p.productname,p.Qty_Loose,p.unitname,p.companyname,p.pack1 & '*' &  p.pack2 as pack,p.serialno from productname p where p.productname like ?"
                            Dim da As New OleDb.OleDbDataAdapter(sd1, cnt)
                            da.SelectCommand.Parameters.AddWithValue("?", lblsearch.Text & "%")
                            Dim cb As New OleDb.OleDbCommandBuilder(da)
                            da.Fill(ds, "stockentry")
                            ' Binding the new table replaces the rows. The first cell is then made
                            ' current, so Enter picks the top match.
                            DataGridView1.DataSource = ds.Tables(0)
                            DataGridView1.Columns(0).Width = 450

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
    ''' Repeats the click highlighting after each key, so rows stay painted correctly when arrow
    ''' keys move the selection.
    ''' </summary>
    Private Sub DataGridView1_KeyUp(ByVal sender As Object, ByVal e As KeyEventArgs) Handles DataGridView1.KeyUp
        For i = 0 To DataGridView1.Rows.Count() - 1
            If DataGridView1.Rows(i).Cells(0).Selected = True Or DataGridView1.Rows(i).Cells(1).Selected = True Or DataGridView1.Rows(i).Cells(2).Selected = True _
                      Or DataGridView1.Rows(i).Cells(3).Selected = True Or DataGridView1.Rows(i).Cells(4).Selected = True Or DataGridView1.Rows(i).Cells(5).Selected = True Then
                DataGridView1.Rows(i).DefaultCellStyle.BackColor = Color.Gray
                DataGridView1.Rows(i).DefaultCellStyle.ForeColor = Color.White
            Else
                DataGridView1.Rows(i).DefaultCellStyle.BackColor = Color.White
                DataGridView1.Rows(i).DefaultCellStyle.ForeColor = Color.Black
            End If
        Next
    End Sub
End Class
