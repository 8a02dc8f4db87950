' A pop-up product list feeds a product name back into the discharge bill and opens the product
' entry form for adding or editing products. Typing into the grid builds a search string in
' lblsearch, and each keystroke re-queries productname for names starting with that text and
' rebinds the grid. Enter copies the chosen name into dischargebill.cmbmedicine and hides the
' form, while Escape re-enables the bill and closes it. productbatchdetails and casesprintbatch
' fill saleentry's batch grid from stockentry and turn each batch's stock into a packs-and-loose
' string, using the shared cmd, reader and cnt.
Imports System.Data.OleDb

Public Class inventoryproductlistdischargebill
    ''' <summary>
    ''' Set to 1 on every key press, which decides which search branch DataGridView1_KeyPress takes.
    ''' </summary>
    Private likeproduct As Decimal
    ''' <summary>
    ''' Column index of the grid's current cell; when the grid has no rows it keeps its value from
    ''' the previous key press.
    ''' </summary>
    Private curcell As Integer
    Private counter As Integer
    Dim CompanyName As String
    Dim groupname As String
    ''' <summary>
    ''' Paints every row whose cells 0 to 5 include a selected one gray on white and resets all
    ''' other rows, so the highlight follows the selection; KeyUp repeats this for keyboard moves.
    ''' </summary>
    Private Sub DataGridView1_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        Dim i As Integer
        For i = 0 To DataGridView1.Rows.Count - 1

            If DataGridView1.Rows(i).Cells(0).Selected Or DataGridView1.Rows(i).Cells(1).Selected Or DataGridView1.Rows(i).Cells(2).Selected _
            Or DataGridView1.Rows(i).Cells(3).Selected Or DataGridView1.Rows(i).Cells(4).Selected Or DataGridView1.Rows(i).Cells(5).Selected Then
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


        ' Escape hands focus back to the bill's medicine box before closing, because the bill is
        ' re-enabled here.
        If e.KeyCode = Keys.Escape Then

            dischargebill.Enabled = True

            dischargebill.cmbmedicine.Select()
            Me.Close()

        End If
        ' Escape is not Enter, so after closing, the Else branch below still runs for it.
        If e.KeyCode = Keys.Enter Then
            If DataGridView1.Rows.Count = 0 Then
                MsgBox("< --- Please Add Product Name --->")

            Else

                ' Column 0 holds the product name, as set by the search query in KeyPress.
                dischargebill.cmbmedicine.Text = DataGridView1.CurrentRow.Cells(0).Value

                dischargebill.cmbmedicine.Select()

                Me.Hide()
            End If

        Else
            ' Runs for every key except Enter, including plain typing and Escape.
            dischargebill.cmbmedicine.BackColor = Color.White

            If e.KeyCode = Keys.F3 Then

                Me.AddOwnedForm(productnameentry)
                productnameentry.Show()

            End If
            ' F5 opens the entry form in edit mode: Button1 and Button3 are shown and Button7 is
            ' hidden, and then the fields are loaded from the stored product row.
            If e.KeyCode = Keys.F5 Then

                Me.AddOwnedForm(productnameentry)
                productnameentry.Show()
                Try
                    productnameentry.Button1.Show()
                    productnameentry.Button3.Show()
                    productnameentry.Button7.Hide()
                    Dim ds As New DataSet
                    Dim ipproduct As String
                    ipproduct = "select * from productname where productname=?"
                    Dim adp As OleDbDataAdapter = New OleDbDataAdapter(ipproduct, cnt)
                    ' OleDb binds parameters by position, so this value fills the single ? and the
                    ' name given to it does not matter.
                    adp.SelectCommand.Parameters.AddWithValue("@productname", DataGridView1.CurrentRow.Cells(0).Value)
                    Dim cmdbl As OleDbCommandBuilder = New OleDbCommandBuilder(adp)
                    adp.Fill(ds, "productname")

                    ' Fields are read by column position in productname, and column 3 is not
                    ' copied to any control.
                    productnameentry.txtserialno.Text = Convert.ToString(ds.Tables(0).Rows(0)(0))
                    productnameentry.cmbgroup.Text = Convert.ToString(ds.Tables(0).Rows(0)(1))
                    productnameentry.cmbproductname.Text = Convert.ToString(ds.Tables(0).Rows(0)(2))
                    productnameentry.txtmfg.Text = Convert.ToString(ds.Tables(0).Rows(0)(4))
                    productnameentry.cmbunit.Text = Convert.ToString(ds.Tables(0).Rows(0)(5))
                    productnameentry.txtpack1.Text = Convert.ToString(ds.Tables(0).Rows(0)(6))
                    productnameentry.txtpack2loose.Text = Convert.ToString(ds.Tables(0).Rows(0)(7))
                    productnameentry.txthsncode.Text = Convert.ToString(ds.Tables(0).Rows(0)(8))
                    productnameentry.cmbpurtax.Text = Convert.ToString(ds.Tables(0).Rows(0)(9))
                    productnameentry.cmbsaletax.Text = Convert.ToString(ds.Tables(0).Rows(0)(10))
                    productnameentry.cmbmedicine.Text = Convert.ToString(ds.Tables(0).Rows(0)(11))
                    productnameentry.cmbdays.Text = Convert.ToString(ds.Tables(0).Rows(0)(12))
                    productnameentry.cmbtime.Text = Convert.ToString(ds.Tables(0).Rows(0)(13))
                    productnameentry.cnbdose.Text = Convert.ToString(ds.Tables(0).Rows(0)(14))
                Catch ex As Exception
                    ' This also catches the case where no row matches the current name, because
                    ' indexing Rows(0) then throws.
                    MsgBox(ex.Message)
                End Try

            End If
        End If

    End Sub

    ''' <summary>
    ''' Reads cell 1 of the current row, which the search query fills with Qty_Loose. If it compares
    ''' greater than "0", it lists the product's batches that have stock into saleentry's batch
    ''' grid. Otherwise it re-enables saleentry, hides that grid and moves focus to the batch number
    ''' box.
    ''' </summary>
    Public Sub productbatchdetails()
        If DataGridView1.CurrentRow.Cells(1).Value > "0" Then
            saleentry.DataGridView1ALLNOBATCH.Rows.Clear()
            ' Filters by the name in saleentry.txtproductname, not by the grid row, and keeps only
            ' batches whose totalstock is above zero.
            cmd = New OleDbCommand("select st.totalstock,st.batchno,st.mrprate,st.salerate,st.purrate,st.scheme,st.disper,st.expirydate,p.saletax from stockentry st,productname p where st.productname=p.productname and st.productname=? and totalstock>0", cnt)
            cmd.Parameters.AddWithValue("@productname", saleentry.txtproductname.Text)
            reader = cmd.ExecuteReader()
            While (reader.Read() = True)
                ' Column 0 is a placeholder that casesprintbatch overwrites, and totalstock goes
                ' last into column 9, which casesprintbatch reads.
                saleentry.DataGridView1ALLNOBATCH.Rows.Add(0, reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), reader(0))
            End While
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
    ''' For each batch row, looks up the product's pack2 and writes a "packs - loose" string into
    ''' column 0, computed from the total stock in column 9.
    ''' </summary>
    Public Sub casesprintbatch()
        Try
            Dim nonpack1 As String
            nonpack1 = ""
            Dim pack As Integer
            Dim cases As String
            Dim nonpack2 As Integer
            Dim nopack1 As Integer, i As Double


            For nopack1 = 0 To saleentry.DataGridView1ALLNOBATCH.Rows.Count - 1
                ' The same product lookup runs again for every row, because it depends only on
                ' saleentry.txtproductname.
                cmd = New OleDbCommand("select 1,pr.pack2 from productname pr where pr.productname=?", cnt)
                cmd.Parameters.AddWithValue("@productname", saleentry.txtproductname.Text)
                reader = cmd.ExecuteReader()
                While (reader.Read() = True)
                    ' A null or zero pack2 means no pack size can be used, so column 0 becomes ""
                    ' when the batch cell is empty and 0 otherwise.
                    If IsDBNull(reader(1)) Then

                        If saleentry.DataGridView1ALLNOBATCH.Rows(nopack1).Cells(1).Value = "" Then
                            saleentry.DataGridView1ALLNOBATCH.Rows(nopack1).Cells(0).Value = ""
                        Else
                            saleentry.DataGridView1ALLNOBATCH.Rows(nopack1).Cells(0).Value = 0
                        End If

                    ElseIf reader(1) = 0 Then

                        If saleentry.DataGridView1ALLNOBATCH.Rows(nopack1).Cells(1).Value = "" Then
                            saleentry.DataGridView1ALLNOBATCH.Rows(nopack1).Cells(0).Value = ""
                        Else
                            saleentry.DataGridView1ALLNOBATCH.Rows(nopack1).Cells(0).Value = 0
                        End If
                    Else
                        cases = ""
                        pack = 0
                        nonpack2 = 0
                        ' Counts units one at a time up to the total stock and rolls every pack2
                        ' units into one pack. With stock 25 and pack2 10, this gives pack 2 and
                        ' nonpack2 5. Val turns non-numeric text into 0, so that case gives "0 -
                        ' 0".
                        For i = 0 To Val(saleentry.DataGridView1ALLNOBATCH.Rows(nopack1).Cells(9).Value) - 1
                            nonpack2 = nonpack2 + 1
                            If nonpack2 = reader(1) Then
                                pack = pack + 1
                                nonpack2 = 0
                            End If
                        Next
                        ' Shows a count such as "2 - 5", meaning two full packs and five loose
                        ' units.
                        cases = "" & pack & " - " & nonpack2 & ""
                        saleentry.DataGridView1ALLNOBATCH.Rows(nopack1).Cells(0).Value = cases
                    End If
                End While
                reader.Close()
            Next
        Catch ex As Exception
            ' Closes the shared reader so that the next ExecuteReader on the connection can run.
            If reader IsNot Nothing Then reader.Close()
            MsgBox(ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Focuses the grid on load so key presses reach the search handlers at once.
    ''' </summary>
    Private Sub inventoryproductlist_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TextBox1.Enabled = False
        DataGridView1.Select()


    End Sub

    Private Sub DataGridView1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DataGridView1.KeyPress

        Try
            ' Because this is set to 1 before the test below, the LIKE search always runs through
            ' the branch that rebinds the grid.
            likeproduct = 1
            ' Control characters other than backspace, such as Enter and Escape, leave the search
            ' text alone and are handled in KeyDown.
            If Char.IsControl(e.KeyChar) AndAlso Asc(e.KeyChar) <> Keys.Back Then
                Exit Sub
            Else
                If Asc(e.KeyChar) = Keys.Back Then
                    If lblsearch.Text <> "" Then
                        ' Drops the last character only when text is present, so pressing
                        ' backspace on an empty search does nothing.
                        lblsearch.Text = lblsearch.Text.Remove(lblsearch.Text.Count - 1, 1)
                    End If
                Else
                    lblsearch.Text = lblsearch.Text + e.KeyChar
                End If
                ' The search runs only while suggest.sign is 0, and it filters only when the
                ' cursor is in column 0, the name column.
                If suggest.sign = 0 Then
                    If DataGridView1.Rows.Count > 0 Then
                        curcell = DataGridView1.CurrentCell.ColumnIndex
                    End If
                    If curcell = 0 Then
                        If likeproduct = 0 Then
                            Dim ds As New DataSet
                            Dim adsearch As String
                            adsearch = "SELECT p.productname,p.Qty_Loose,p.unitname,p.companyname,p.pack1 & '*' &  p.pack2 as pack,p.serialno from productname p where p.productname like ?"

                            Dim adp As OleDbDataAdapter = New OleDbDataAdapter(adsearch, cnt)
                            ' The trailing % makes this a prefix match, so typing "par" lists
                            ' names that begin with "par".
                            adp.SelectCommand.Parameters.AddWithValue("@productname", lblsearch.Text & "%")
                            Dim cmdbl As OleDbCommandBuilder = New OleDbCommandBuilder(adp)
                            adp.Fill(ds, "stockentry")

                            DataGridView1.Columns(0).Width = 500

                            If DataGridView1.Rows.Count > 0 Then
                                DataGridView1.CurrentCell = DataGridView1.Rows(0).Cells(0)
                            End If


                        Else
                            Dim ds As New DataSet
                            Dim adsearch As String
                            ' Column 1 is the loose stock. Pack shows as pack1*pack2; for example,
                            ' 10 and 15 give "10*15".
                            adsearch = "SELECT  p.productname,p.Qty_Loose,p.unitname,p.companyname,p.pack1 & '*' &  p.pack2 as pack,p.serialno from productname p where p.productname like ?"

                            Dim adp As OleDbDataAdapter = New OleDbDataAdapter(adsearch, cnt)
                            adp.SelectCommand.Parameters.AddWithValue("@productname", lblsearch.Text & "%")
                            Dim cmdbl As OleDbCommandBuilder = New OleDbCommandBuilder(adp)
                            adp.Fill(ds, "stockentry")

                            ' Replaces the grid contents with the new result, so each keystroke
                            ' shows only the current matches.
                            DataGridView1.DataSource = ds.Tables(0)

                            DataGridView1.Columns(0).Width = 500



                            ' Puts the cursor on the first match so that Enter in KeyDown picks it
                            ' at once, and this also keeps curcell at 0 for the next key.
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
    ''' Applies the same row highlighting as the cell-click handler after arrow keys or typing move
    ''' the selection.
    ''' </summary>
    Private Sub DataGridView1_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1.KeyUp
        Dim i As Integer
        For i = 0 To DataGridView1.Rows.Count - 1

            If DataGridView1.Rows(i).Cells(0).Selected Or DataGridView1.Rows(i).Cells(1).Selected Or DataGridView1.Rows(i).Cells(2).Selected _
            Or DataGridView1.Rows(i).Cells(3).Selected Or DataGridView1.Rows(i).Cells(4).Selected Or DataGridView1.Rows(i).Cells(5).Selected Then
                DataGridView1.Rows(i).DefaultCellStyle.BackColor = Color.Gray
                DataGridView1.Rows(i).DefaultCellStyle.ForeColor = Color.White
            Else
                DataGridView1.Rows(i).DefaultCellStyle.BackColor = Color.White
                DataGridView1.Rows(i).DefaultCellStyle.ForeColor = Color.Black
            End If

        Next

    End Sub
End Class
