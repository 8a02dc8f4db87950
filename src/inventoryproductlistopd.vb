' Serves as a product picker for the opd form: it lists products from the productname table,
' narrows the list as the user types, and returns the chosen name to opd.cmbmedicine. Typed
' characters build up in lblsearch and drive a prefix query whose six columns are bound to
' DataGridView1. Clicks and key-ups repaint whichever row holds a selected cell. F3 and F5 open
' productnameentry, and F5 also loads the current product's record into it. productbatchdetails
' and casesprintbatch fill saleentry's batch grid with in-stock batches and a cases-and-loose
' count, using the shared cmd and reader names, so each reader is closed before the next command
' runs.
Imports System.Data.OleDb
Public Class inventoryproductlistopd
    Dim likeproduct As Decimal
    ''' <summary>
    ''' Column index of the current cell at the last key press; the search only runs while it is 0,
    ''' the product name column.
    ''' </summary>
    Dim curcell As Integer
    Dim counter As Integer
    Dim CompanyName As String
    Dim groupname As String
    
    ''' <summary>
    ''' A click on the product name cell (column 0) sends that name to opd and hides the picker; any
    ''' click then repaints rows so a row with a selected cell in columns 0 to 5 is gray with white
    ''' text, and every other row is white with black text.
    ''' </summary>
    Private Sub DataGridView1_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick

        If DataGridView1.CurrentRow IsNot Nothing AndAlso DataGridView1.CurrentRow.Cells(0).Selected = True Then
            opd.cmbmedicine.Text = DataGridView1.CurrentRow.Cells(0).Value
            opd.cmbmedicine.Select()
            ' Hide rather than Close keeps this form instance, so the grid and search text are
            ' still there the next time it is shown.
            Me.Hide()
        End If
        For i = 0 To DataGridView1.Rows.Count - 1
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

    ''' <summary>
    ''' Escape re-enables opd and closes the picker, Enter returns the current row's name, and F3 or
    ''' F5 open the product entry form.
    ''' </summary>
    Private Sub DataGridView1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1.KeyDown
        If e.KeyCode = Keys.Escape Then
            opd.Enabled = True
            opd.cmbmedicine.Select()
            Me.Close()
        End If
        If e.KeyCode = Keys.Enter Then
            ' An empty grid has no current row, so Enter only shows a prompt instead of reading
            ' Cells(0).
            If DataGridView1.Rows.Count = 0 Then
                MsgBox("< --- Please Add Product Name --->")
            Else

                opd.cmbmedicine.Text = DataGridView1.CurrentRow.Cells(0).Value
                opd.cmbmedicine.Select()

                Me.Hide()
            End If
        Else
            ' Every key other than Enter, Escape and the function keys included, resets the
            ' combo's back colour to white.
            opd.cmbmedicine.BackColor = Color.White
        End If
        If e.KeyCode = Keys.F3 Then
            AddOwnedForm(productnameentry)
            productnameentry.Show()
        End If
        ' F5 opens the entry form in edit mode (Button1 and Button3 shown, Button7 hidden) and
        ' fills it from the productname row whose name matches the current grid row.
        If e.KeyCode = Keys.F5 Then
            AddOwnedForm(productnameentry)
            productnameentry.Show()

            Try
                productnameentry.Button1.Show()
                productnameentry.Button3.Show()
                productnameentry.Button7.Hide()
                Dim ds As New DataSet
                Dim Str As String
                Str = "select * from productname where productname=?"
                Dim da As New OleDbDataAdapter(Str, connection.cnt)
                ' Concatenating an empty string turns a null cell value into an empty string, so
                ' the parameter is never Nothing.
                da.SelectCommand.Parameters.AddWithValue("?", DataGridView1.CurrentRow.Cells(0).Value & "")
                Dim cmd As New OleDbCommandBuilder(da)
                da.Fill(ds, "productname")
                ' Rows(0) throws when no product matches, and the Catch shows that message; the
                ' item indexes follow the table's column order, and item 3 is not copied.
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
    ''' Fills saleentry's batch list for the product in saleentry.txtproductname when the current
    ''' row's column 1, the loose quantity, compares above "0"; otherwise it re-enables saleentry,
    ''' hides the batch grid and moves focus to the batch number box.
    ''' </summary>
    Sub productbatchdetails()
        If DataGridView1.CurrentRow.Cells(1).Value > "0" Then
            saleentry.DataGridView1ALLNOBATCH.Rows.Clear()
            ' Only batches with totalstock above zero are returned, joined to their product row to
            ' pick up its sale tax.
            cmd = New OleDb.OleDbCommand("select st.totalstock,st.batchno,st.mrprate,st.salerate,st.purrate,st.scheme,st.disper,st.expirydate,p.saletax from stockentry st,productname p where st.productname=p.productname and st.productname=? and totalstock>0", cnt)
            cmd.Parameters.AddWithValue("?", saleentry.txtproductname.Text)
            reader = cmd.ExecuteReader
            While reader.Read
                ' Column 0 starts as 0 and is overwritten by casesprintbatch; columns 1 to 8 take
                ' batch, rates, scheme, discount, expiry and sale tax, and column 9 holds the
                ' total stock.
                saleentry.DataGridView1ALLNOBATCH.Rows.Add(0, reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), reader(0))
            End While
            reader.Close()

            saleentry.DataGridView1ALLNOBATCH.Show()
            saleentry.DataGridView1ALLNOBATCH.Select()
            ' Must run after the rows are added, because it reads column 9 of every row.
            casesprintbatch()
        Else
            saleentry.Enabled = True
            saleentry.DataGridView1ALLNOBATCH.Hide()
            saleentry.txtbatchno.Select()
        End If

    End Sub
    ''' <summary>
    ''' For each batch row, looks up the product's pack2 and writes the total stock into column 0 as
    ''' cases and loose units.
    ''' </summary>
    Sub casesprintbatch()
        Try
            Dim case_pck As String = ""
            Dim str As String
            For r = 0 To saleentry.DataGridView1ALLNOBATCH.Rows.Count - 1
                ' The constant 1 is selected first so that pack2 sits at reader index 1.
                cmd = New OleDbCommand("select 1,pr.pack2 from productname pr where pr.productname=?", cnt)
                cmd.Parameters.AddWithValue("?", saleentry.txtproductname.Text)
                reader = cmd.ExecuteReader
                While reader.Read
                    ' With no usable pack size, a row with an empty batch number shows an empty
                    ' count and any other row shows 0.
                    If IsDBNull(reader(1)) Then
                        If saleentry.DataGridView1ALLNOBATCH.Rows(r).Cells(1).Value = "" Then
                            saleentry.DataGridView1ALLNOBATCH.Rows(r).Cells(0).Value = ""
                        Else
                            saleentry.DataGridView1ALLNOBATCH.Rows(r).Cells(0).Value = 0
                        End If
                    ElseIf Val(reader(1) & "") = 0 Then
                        If saleentry.DataGridView1ALLNOBATCH.Rows(r).Cells(1).Value = "" Then
                            saleentry.DataGridView1ALLNOBATCH.Rows(r).Cells(0).Value = ""
                        Else
                            saleentry.DataGridView1ALLNOBATCH.Rows(r).Cells(0).Value = 0
                        End If
                    Else
                        Dim finalstr As String = ""
                        Dim case_no As Integer = 0
                        Dim loose_no As Integer = 0
                        ' Counts total stock (column 9) into cases of pack2 units. For example, 25
                        ' units with pack2 = 10 gives "2 - 5", and 7 units gives "0 - 7". A null or
                        ' 0 pack2 is handled above.
                        For i = 0 To Val(saleentry.DataGridView1ALLNOBATCH.Rows(r).Cells(9).Value) - 1
                            loose_no = loose_no + 1
                            If loose_no = reader(1) Then
                                case_no = case_no + 1
                                loose_no = 0
                            End If
                        Next
                        finalstr = case_no & " - " & loose_no
                        saleentry.DataGridView1ALLNOBATCH.Rows(r).Cells(0).Value = finalstr
                    End If
                End While
                reader.Close()
            Next

        Catch ex As Exception
            ' The reader is closed on failure so that it is not left open when the next command
            ' runs.
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The text box is disabled and the grid focused so that typed keys reach the grid's KeyPress
    ''' search.
    ''' </summary>
    Private Sub inventoryproductlist_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TextBox1.Enabled = False
        DataGridView1.Select()
    End Sub
    ''' <summary>
    ''' Builds the search text in lblsearch: backspace (code 8) removes the last character, other
    ''' control keys are ignored, and printable characters are appended. For example, typing P, A
    ''' and then backspace leaves "P", which searches for "P%".
    ''' </summary>
    Private Sub DataGridView1_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DataGridView1.KeyPress
        Try
            likeproduct = 1
            If Char.IsControl(e.KeyChar) AndAlso Asc(e.KeyChar) <> 8 Then

            Else
                If Asc(e.KeyChar) = 8 Then
                    If lblsearch.Text <> "" Then
                        lblsearch.Text = lblsearch.Text.Remove(lblsearch.Text.Count - 1, 1)
                    End If
                Else
                    lblsearch.Text = lblsearch.Text & e.KeyChar
                End If
                ' The query runs only while suggest.sign is 0 and the current column is the
                ' product name column.
                If suggest.sign = 0 Then
                    If DataGridView1.Rows.Count > 0 Then
                        ' With an empty grid, curcell keeps its earlier value, so a search can
                        ' still run after an earlier query returned no rows.
                        curcell = DataGridView1.CurrentCell.ColumnIndex
                    End If
                    If curcell = 0 Then
                        If likeproduct = 0 Then
                            Dim ds As New DataSet
                            Dim str As String
                            ' Prefix match: search text "PAR" becomes "PAR%", and empty text
                            ' becomes "%", which lists every product. Column 1 is the loose stock,
                            ' and the highlight loops expect these six columns.
                            str = "SELECT p.productname,p.Qty_Loose,p.unitname,p.companyname,p.pack1 & '*' &  p.pack2 as pack,p.serialno from productname p where p.productname like ?"
                            Dim da As New OleDbDataAdapter(str, connection.cnt)
                            da.SelectCommand.Parameters.AddWithValue("?", lblsearch.Text & "%")
                            Dim cmd As New OleDbCommandBuilder(da)
                            da.Fill(ds, "stockentry")
                            DataGridView1.Columns(0).Width = 500
                            If DataGridView1.Rows.Count > 0 Then
                                DataGridView1.CurrentCell = DataGridView1.Rows(0).Cells(0)

                            End If


                        Else
                            ' likeproduct is set to 1 at the start of each key press, so this
                            ' branch, which binds the result to the grid, is the one taken.
                            Dim ds As New DataSet
                            Dim str As String
                            str = "SELECT  p.productname,p.Qty_Loose,p.unitname,p.companyname,p.pack1 & '*' &  p.pack2 as pack,p.serialno from productname p where p.productname like ?"

                            Dim da As New OleDbDataAdapter(str, connection.cnt)
                            da.SelectCommand.Parameters.AddWithValue("?", lblsearch.Text & "%")

                            Dim cmd As New OleDbCommandBuilder(da)
                            da.Fill(ds, "stockentry")
                            ' Binding replaces the grid's rows and columns with the query result;
                            ' making the first row's name cell current lets Enter pick the top
                            ' match straight away.
                            DataGridView1.DataSource = ds.Tables(0)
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
    ''' Repeats the click highlight after arrow or other keys move the selection, so the gray row
    ''' follows the selected one.
    ''' </summary>
    Private Sub DataGridView1_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1.KeyUp
        For i = 0 To DataGridView1.Rows.Count - 1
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
