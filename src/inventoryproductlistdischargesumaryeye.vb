' Runs a product picker for the discharge summary eye form. Typed characters build a prefix in
' lblsearch, and the grid is requeried from the productname table with it. Enter sends the chosen
' name back to dischargesummaryeye.cmbmedicine. F3 opens productnameentry empty, and F5 opens it
' filled from the selected product. productbatchdetails fills saleentry's batch grid with in-stock
' batches, then casesprintbatch rewrites its first column as strips and loose units. All queries
' share the connection cnt, and the batch methods also share cmd and reader.
Imports System.Data.OleDb
Public Class inventoryproductlistdischargesumaryeye
    Dim likeproduct As Decimal
    ''' <summary>
    ''' curcell holds the column of the grid's current cell and keeps its last value when the grid
    ''' has no rows.
    ''' </summary>
    Dim curcell, counter As Integer
    Dim CompanyName, groupname As String
    
    ''' <summary>
    ''' Paints a row gray with white text when any of its first six cells is selected, and resets
    ''' every other row to white with black text. Every row is visited on each click.
    ''' </summary>
    Private Sub DataGridView1_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        For index = 0 To DataGridView1.Rows.Count - 1
            If (DataGridView1.Rows(index).Cells(0).Selected = True Or DataGridView1.Rows(index).Cells(1).Selected = True Or DataGridView1.Rows(index).Cells(2).Selected = True Or DataGridView1.Rows(index).Cells(3).Selected = True Or DataGridView1.Rows(index).Cells(4).Selected = True Or DataGridView1.Rows(index).Cells(5).Selected = True) Then
                DataGridView1.Rows(index).DefaultCellStyle.BackColor = Color.Gray
                DataGridView1.Rows(index).DefaultCellStyle.ForeColor = Color.White
            Else
                DataGridView1.Rows(index).DefaultCellStyle.BackColor = Color.White
                DataGridView1.Rows(index).DefaultCellStyle.ForeColor = Color.Black
            End If
        Next
    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    ''' <summary>
    ''' Escape closes the picker and Enter hides it. Any key but Enter also resets the combo's back
    ''' colour, and that includes Escape, because it falls into the Else branch after closing.
    ''' </summary>
    Private Sub DataGridView1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1.KeyDown
        If e.KeyCode = Keys.Escape Then
            dischargesummaryeye.Enabled = True
            dischargesummaryeye.cmbmedicine.Select()
            Me.Close()
        End If

        If e.KeyCode = Keys.Enter Then
            If DataGridView1.Rows.Count = 0 Then
                MsgBox("< --- Please Add Product Name --->")
            Else
                ' Cell 0 holds the product name, the first column of the search query.
                dischargesummaryeye.cmbmedicine.Text = DataGridView1.CurrentRow.Cells(0).Value
                dischargesummaryeye.Enabled = True
                dischargesummaryeye.cmbmedicine.Select()
                ' The form is hidden, not closed, so lblsearch and the grid still hold their
                ' contents when it is shown again.
                Me.Hide()
            End If
        Else
            dischargesummaryeye.cmbmedicine.BackColor = Color.White
            If e.KeyCode = Keys.F3 Then
                Me.AddOwnedForm(productnameentry)
                productnameentry.Show()
            End If

            If e.KeyCode = Keys.F5 Then
                Me.AddOwnedForm(productnameentry)
                productnameentry.Show()
                ' With no current row, CurrentRow is Nothing, so the lookup below throws and the
                ' message box reports it.
                Try
                    productnameentry.Button1.Show()
                    productnameentry.Button3.Show()
                    productnameentry.Button7.Hide()

                    Dim cds As New DataSet
                    Dim stredcds As String = "select * from productname where productname=?"
                    ' OleDb parameters are positional, so the "?" name has no effect and only
                    ' their order counts.
                    Dim cda As New OleDbDataAdapter(stredcds, cnt)
                    cda.SelectCommand.Parameters.AddWithValue("?", Convert.ToString(DataGridView1.CurrentRow.Cells(0).Value))
                    Dim cbldcds As New OleDbCommandBuilder(cda)
                    cda.Fill(cds, "productname")
                    ' An empty result makes Rows(0) throw and the message box shows the error. A
                    ' null column is copied as empty text. Column 3 is not copied.
                    productnameentry.txtserialno.Text = Convert.ToString(cds.Tables(0).Rows(0).Item(0))
                    productnameentry.cmbgroup.Text = Convert.ToString(cds.Tables(0).Rows(0).Item(1))
                    productnameentry.cmbproductname.Text = Convert.ToString(cds.Tables(0).Rows(0).Item(2))
                    productnameentry.txtmfg.Text = Convert.ToString(cds.Tables(0).Rows(0).Item(4))
                    productnameentry.cmbunit.Text = Convert.ToString(cds.Tables(0).Rows(0).Item(5))
                    productnameentry.txtpack1.Text = Convert.ToString(cds.Tables(0).Rows(0).Item(6))
                    productnameentry.txtpack2loose.Text = Convert.ToString(cds.Tables(0).Rows(0).Item(7))
                    productnameentry.txthsncode.Text = Convert.ToString(cds.Tables(0).Rows(0).Item(8))
                    productnameentry.cmbpurtax.Text = Convert.ToString(cds.Tables(0).Rows(0).Item(9))
                    productnameentry.cmbsaletax.Text = Convert.ToString(cds.Tables(0).Rows(0).Item(10))

                    ' Columns 11 to 14 fill the medicine, days, time and dose fields of the entry
                    ' form.
                    productnameentry.cmbmedicine.Text = Convert.ToString(cds.Tables(0).Rows(0).Item(11))
                    productnameentry.cmbdays.Text = Convert.ToString(cds.Tables(0).Rows(0).Item(12))
                    productnameentry.cmbtime.Text = Convert.ToString(cds.Tables(0).Rows(0).Item(13))
                    productnameentry.cnbdose.Text = Convert.ToString(cds.Tables(0).Rows(0).Item(14))

                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try

            End If
        End If
    End Sub

    ''' <summary>
    ''' Lists the in-stock batches of the product named in saleentry.txtproductname. The grid row
    ''' only decides whether the list is shown at all.
    ''' </summary>
    Public Sub productbatchdetails()
        ' Column 1 of the current row is the loose quantity from the search query. When it is not
        ' above "0", the batch list is hidden and focus goes to the batch number box instead.
        If (DataGridView1.CurrentRow.Cells(1).Value > "0") Then
            saleentry.DataGridView1ALLNOBATCH.Rows.Clear()

            ' The join supplies the product's sale tax beside each stockentry batch, and rows
            ' whose totalstock is zero or less are left out.
            cmd = New OleDbCommand("select st.totalstock,st.batchno,st.mrprate,st.salerate,st.purrate,st.scheme,st.disper,st.expirydate,p.saletax from stockentry st,productname p where st.productname=p.productname and st.productname=? and totalstock>0", cnt)
            cmd.Parameters.AddWithValue("?", saleentry.txtproductname.Text)
            reader = cmd.ExecuteReader
            Do While reader.Read
                ' Cell 0 gets a placeholder 0, and casesprintbatch later overwrites it. Cells 1 to
                ' 8 hold the batch, rates, scheme, discount, expiry and sale tax, and cell 9 holds
                ' the total stock.
                saleentry.DataGridView1ALLNOBATCH.Rows.Add(0, reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4), reader.Item(5), reader.Item(6), reader.Item(7), reader.Item(8), reader.Item(0))
            Loop
            reader.Close()
            saleentry.DataGridView1ALLNOBATCH.Show()
            saleentry.DataGridView1ALLNOBATCH.Select()
            ' casesprintbatch must run after the rows are added, because it reads cell 9 of each
            ' one.
            casesprintbatch()
        Else
            saleentry.Enabled = True
            saleentry.DataGridView1ALLNOBATCH.Hide()
            saleentry.txtbatchno.Select()
        End If
    End Sub
    ''' <summary>
    ''' Converts each batch row's total stock into text of the form strips - loose units, using the
    ''' product's pack2 as the units per strip.
    ''' </summary>
    Public Sub casesprintbatch()
        Try
            Dim sumstock = "", count, sumsplit As Integer
            For index = 0 To saleentry.DataGridView1ALLNOBATCH.Rows.Count - 1
                ' The same pack2 query runs again for every row, because the product is the same
                ' for all rows.
                cmd = New OleDbCommand("select 1,pr.pack2 from productname pr where pr.productname=?", cnt)
                cmd.Parameters.AddWithValue("?", saleentry.txtproductname.Text)
                reader = cmd.ExecuteReader
                Do While reader.Read
                    ' When pack2 is null or zero, no strip count is possible. Cell 0 then gets an
                    ' empty string if the batch number is empty, and 0 otherwise.
                    If IsDBNull(reader.Item(1)) Then
                        If saleentry.DataGridView1ALLNOBATCH.Rows(index).Cells(1).Value = "" Then
                            saleentry.DataGridView1ALLNOBATCH.Rows(index).Cells(0).Value = ""
                        Else
                            saleentry.DataGridView1ALLNOBATCH.Rows(index).Cells(0).Value = 0
                        End If

                    ElseIf reader.Item(1) = 0 Then
                        If saleentry.DataGridView1ALLNOBATCH.Rows(index).Cells(1).Value = "" Then
                            saleentry.DataGridView1ALLNOBATCH.Rows(index).Cells(0).Value = ""
                        Else
                            saleentry.DataGridView1ALLNOBATCH.Rows(index).Cells(0).Value = 0
                        End If
                    Else
                        Dim sumstockstrip = ""
                        Dim sumstrip As Integer = 0
                        Dim sumunit As Integer = 0
                        ' The loop counts units one by one and turns each full pack2 into a strip.
                        ' For a total stock of 35 and a pack2 of 10 it gives 3 strips and 5 units,
                        ' so the cell shows "3 - 5". If Val finds no number in cell 9, the loop
                        ' does not run and the cell shows "0 - 0".
                        For i = 0 To Val(saleentry.DataGridView1ALLNOBATCH.Rows(index).Cells(9).Value) - 1
                            sumunit = sumunit + 1
                            If Not IsDBNull(reader.Item(1)) AndAlso sumunit = reader.Item(1) Then
                                sumstrip = sumstrip + 1
                                sumunit = 0
                            End If
                        Next
                        sumstockstrip = sumstrip & " - " & sumunit
                        saleentry.DataGridView1ALLNOBATCH.Rows(index).Cells(0).Value = sumstockstrip
                    End If
                Loop
                reader.Close()
            Next
        Catch ex As Exception
            ' The shared reader is closed on error because ADO.NET refuses to start another reader
            ' on cnt while this one is open.
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Focus goes to the grid so that typed keys reach its KeyPress search handler.
    ''' </summary>
    Private Sub inventoryproductlist_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TextBox1.Enabled = False
        DataGridView1.Select()
    End Sub

    Private Sub DataGridView1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DataGridView1.KeyPress
        Try
            likeproduct = 1
            ' Enter is ignored here because KeyDown already handles it.
            If Asc(e.KeyChar) = Keys.Enter Then
            Else
                ' Backspace drops the last search character and does nothing when the search is
                ' empty. Any other character is appended, so typing "p" then "a" gives "pa".
                If Asc(e.KeyChar) = Keys.Back Then
                    If (lblsearch.Text <> "") Then
                        lblsearch.Text = lblsearch.Text.Remove(lblsearch.Text.Count - 1, 1)
                    End If
                Else
                    lblsearch.Text = lblsearch.Text + e.KeyChar
                End If
                ' Searching happens only while sign is 0 and the current column is the name
                ' column, 0.
                If sign = 0 Then
                    If DataGridView1.Rows.Count > 0 Then
                        curcell = DataGridView1.CurrentCell.ColumnIndex
                    End If
                    If curcell = 0 Then
                        If (likeproduct = 0) Then
                            Dim stredcdsa As String
                            Dim cdsa As New DataSet
                            stredcdsa = "SELECT p.productname,p.Qty_Loose,p.unitname,p.companyname,p.pack1 & '*' &  p.pack2 as pack,p.serialno from productname p where p.productname like ?"
                            Dim cdaa As New OleDbDataAdapter(stredcdsa, cnt)
                            cdaa.SelectCommand.Parameters.AddWithValue("?", lblsearch.Text & "%")
                            Dim cbldcdsa As New OleDbCommandBuilder(cdaa)
                            cdaa.Fill(cdsa, "stockentry")

                            DataGridView1.Columns(0).Width = 450
                            If DataGridView1.Rows.Count > 0 Then
                                DataGridView1.CurrentCell = DataGridView1.Rows(0).Cells(0)
                            End If
                        Else
                            Dim stredcdsa As String
                            Dim cdsa As New DataSet

                            ' The query returns six columns: the name, the loose stock, the unit,
                            ' the company, the pack, and the serial number. The pack is formatted as
                            ' pack1*pack2, so pack1 10 and pack2 15 show as "10*15".
                            stredcdsa = "SELECT  p.productname,p.Qty_Loose,p.unitname,p.companyname,p.pack1 & '*' &  p.pack2 as pack,p.serialno from productname p where p.productname like ?"
                            Dim cdaa As New OleDbDataAdapter(stredcdsa, cnt)
                            ' The trailing % makes this a prefix match, so "pa" finds every name
                            ' starting with "pa".
                            cdaa.SelectCommand.Parameters.AddWithValue("?", lblsearch.Text & "%")
                            Dim cbldcdsa As New OleDbCommandBuilder(cdaa)
                            cdaa.Fill(cdsa, "stockentry")

                            ' Setting DataSource replaces all rows. The column width is set
                            ' afterwards, since the grid's columns follow the new table.
                            DataGridView1.DataSource = cdsa.Tables(0)
                            DataGridView1.Columns(0).Width = 450
                            ' Moving the current cell to the first match means Enter picks the top
                            ' result unless the user moves the selection.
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
    ''' Reapplies the same row highlighting after keys such as the arrows move the selection.
    ''' </summary>
    Private Sub DataGridView1_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1.KeyUp
        For index = 0 To DataGridView1.Rows.Count - 1
            If (DataGridView1.Rows(index).Cells(0).Selected = True Or DataGridView1.Rows(index).Cells(1).Selected = True Or DataGridView1.Rows(index).Cells(2).Selected = True Or DataGridView1.Rows(index).Cells(3).Selected = True Or DataGridView1.Rows(index).Cells(4).Selected = True Or DataGridView1.Rows(index).Cells(5).Selected = True) Then
                DataGridView1.Rows(index).DefaultCellStyle.BackColor = Color.Gray
                DataGridView1.Rows(index).DefaultCellStyle.ForeColor = Color.White
            Else
                DataGridView1.Rows(index).DefaultCellStyle.BackColor = Color.White
                DataGridView1.Rows(index).DefaultCellStyle.ForeColor = Color.Black
            End If
        Next
    End Sub

End Class
