' Provides a product picker for a point-of-sale screen, backed by OleDb queries on the
' productname, stockentry, productgroup and salessetup tables. On load it reads the sales setup
' flags, proposes the next serial number and barcodes, fills the group list, and shows either the
' txtpack2 or the txtpackqty field depending on the sale type. Each key typed into the grid
' extends a search string in lblsearch, and the grid is refilled with a LIKE query chosen by
' cmbsearchtype. KeyUp then refreshes item details, live stock and sale rate, and colors rows that
' are below their minimum quantity. All queries share cmd, reader and cnt, and each closes the
' reader before the next command opens it.
Imports System.Data.OleDb

Partial Public Class inventoryproductlistsaleposother
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Loaded from salessetup on form load. When it is 0, casesprintbatchwho copies the raw
    ''' quantity into the display column; any other value splits the quantity into cases and loose
    ''' units.
    ''' </summary>
    Dim showstocktype As Decimal
    ''' <summary>
    ''' Loaded from the fifobatchsale column of salessetup on form load.
    ''' </summary>
    Dim fifobatchsale As Decimal
    ''' <summary>
    ''' Column index of the grid's current cell, kept between keypresses. When the grid is empty it
    ''' keeps its previous value, starting at 0, so the name search still runs.
    ''' </summary>
    Dim curcell As Integer

    Friend WithEvents txtserialno As System.Windows.Forms.TextBox
    Friend WithEvents cmbgroup As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents lblrealtimestock As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents cmbsearchtype As System.Windows.Forms.ComboBox

    Private Sub inventoryproductlist_Load(sender As Object, e As EventArgs)
        ' Takes the search mode from the saleentrywho form, so this picker searches the same way
        ' as the sale screen.
        cmbsearchtype.Text = saleentrywho.lblsearchitemtype.Text
        Label65.Hide()
        GroupBox4.Hide()
        GroupBox1.Hide()
        ' Puts focus on the grid so that typed characters reach the KeyPress search handler.
        DataGridView1.Select()
        Try
            ' If salessetup holds several rows, each pass overwrites the fields, so the last row
            ' read decides the settings.
            cmd = New OleDbCommand("select showstocktype,fifobatchsale,realtimestock,productandaccountdetails from salessetup", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read = True
                showstocktype = reader.Item(0)
                fifobatchsale = reader.Item(1)
                ' The real-time stock flag is stored as the text "1" or "0" in lblrealtimestock.
                ' Other methods compare this text with 1, so the label works as a shared on/off
                ' switch.
                If reader.Item(2) = 1 Then
                    lblrealtimestock.Text = 1
                Else
                    lblrealtimestock.Text = 0
                End If
                If reader.Item(3) = 1 Then
                    GroupBox4.Show()
                Else
                    GroupBox4.Hide()
                End If
            Loop
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        DataGridView3composition.Hide()
        DataGridView2.Hide()
        Button1.Hide()
        Try
            ' Closes the shared reader in case the previous block ended with an exception before
            ' its own Close ran.
            reader.Close()
            ' max over an empty table gives NULL, and that case sets serial and both barcodes to
            ' 1. Otherwise, with a max of 41, the serial becomes 42 and both barcodes become
            ' "4200042", built from the next serial, "000" and the serial again.
            cmd = New OleDbCommand("select max(serialno)+1 from productname", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read = True
                If IsDBNull(reader.Item(0)) Then
                    txtserialno.Text = 1
                    txtbarcodeno.Text = 1
                    txtbatchbarcode.Text = 1
                Else
                    txtserialno.Text = reader.Item(0)
                    txtbarcodeno.Text = reader.Item(0) & "000" & reader.Item(0)
                    txtbatchbarcode.Text = reader.Item(0) & "000" & reader.Item(0)
                End If
            Loop
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        Try
            cmd = New OleDbCommand("select * from productgroup", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read = True
                ' Adds the second column of every productgroup row to cmbgroup.
                cmbgroup.Items.Add(reader.Item(1))
            Loop
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        Try
            cmd = New OleDbCommand("select showsaletype,batchname from salessetup", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read = True

                ' Sale type "W" or "O" uses the single txtpackqty field and hides GroupBox2; any
                ' other value uses txtpack2 with GroupBox2. Only one of the two is enabled, and
                ' their Enter handlers move focus to different fields.
                If reader.Item(0) = "W" Or reader.Item(0) = "O" Then
                    txtpack2.Hide()
                    txtpack2.Enabled = False

                    txtpackqty.Show()
                    txtpackqty.Enabled = True

                    Label8.Hide()
                    Label40.Show()
                    GroupBox2.Hide()
                Else
                    txtpack2.Show()
                    txtpack2.Enabled = True

                    txtpackqty.Hide()
                    txtpackqty.Enabled = False

                    Label8.Show()
                    Label40.Hide()
                    GroupBox2.Show()
                End If

            Loop
            reader.Close()
            ' Runs the same per-row stock and rate refresh as realtimestockshow, over whatever
            ' rows the grid already holds at load.
            If lblrealtimestock.Text = 1 Then
                If DataGridView1.Rows.Count > 0 Then
                    For a As Integer = 0 To DataGridView1.Rows.Count - 1
                        ' sum over no matching stockentry rows returns NULL, which is shown as
                        ' "0".
                        cmd = New OleDbCommand("select sum(totalstock) from stockentry where productname=?", cnt)
                        cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1.Rows(a).Cells(0).Value))
                        reader = cmd.ExecuteReader
                        Do While reader.Read = True
                            If IsDBNull(reader.Item(0)) Then
                                DataGridView1.Rows(a).Cells(1).Value = "0"
                            Else

                                DataGridView1.Rows(a).Cells(1).Value = reader.Item(0)
                            End If

                        Loop
                        reader.Close()

                        ' Several stock entries can match one product. Each row read overwrites
                        ' column 2, so the last row returned supplies the sale rate.
                        cmd = New OleDbCommand("select salerate from stockentry where productname=?", cnt)
                        cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1.Rows(a).Cells(0).Value))
                        reader = cmd.ExecuteReader
                        Do While reader.Read = True
                            If IsDBNull(reader.Item(0)) Then
                                DataGridView1.Rows(a).Cells(2).Value = "0"
                            Else

                                DataGridView1.Rows(a).Cells(2).Value = reader.Item(0)
                            End If

                        Loop
                        reader.Close()

                    Next

                End If
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub DataGridView1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles DataGridView1.KeyPress
        Try
            ' Column 1 holds qty or the summed stock, so its header is reset to "Stock" on every
            ' keypress.
            DataGridView1.Columns(1).HeaderText = "Stock"
            ' Control characters other than Backspace (8) are ignored, so they never reach the
            ' search text or the LIKE pattern.
            If Char.IsControl(e.KeyChar) AndAlso Asc(e.KeyChar) <> 8 Then
            Else
                If Asc(e.KeyChar) = 8 Then
                    If Not lblsearch.Text = "" Then
                        ' Backspace removes only the last character and does nothing when the
                        ' search text is already empty.
                        lblsearch.Text = lblsearch.Text.Remove(lblsearch.Text.Count - 1, 1)
                    End If
                Else
                    lblsearch.Text = lblsearch.Text + e.KeyChar
                End If
                ' The grid is re-queried only while suggest.sign is 0. Otherwise lblsearch still
                ' changes but the rows stay as they are.
                If suggest.sign = 0 Then
                    If DataGridView1.Rows.Count > 0 Then
                        curcell = DataGridView1.CurrentCell.ColumnIndex
                    End If

                    ' With the current cell in columns 0–3, both branches run the same prefix
                    ' match on productname. Typing "PA" matches "PARACETAMOL" but not "SPAN".
                    If curcell = 0 Or curcell = 1 Or curcell = 2 Or curcell = 3 Then
                        If cmbsearchtype.Text = "PRODUCT+" Then

                            Dim productdatasetwho As New DataSet
                            Dim productsqlwho As String = "SELECT p.productname,p.qty,p.SaleRate,p.unitname,p.companyname,p.pack1 as pack,p.serialno from productname p where p.productname like ? order by productname asc"
                            Dim productaddapterwho As New OleDbDataAdapter(productsqlwho, cnt)
                            productaddapterwho.SelectCommand.Parameters.AddWithValue("?", lblsearch.Text & "%")
                            Dim productcommandwho As New OleDbCommandBuilder(productaddapterwho)
                            productaddapterwho.Fill(productdatasetwho, "product")
                            ' Binding the new table replaces the columns, in the order name, qty,
                            ' SaleRate, unitname, companyname, pack, serialno. The stock refresh
                            ' writes into positions 0, 1 and 2 of this layout.
                            DataGridView1.DataSource = productdatasetwho.Tables(0)
                            DataGridView1.Columns(0).Width = 450
                            If DataGridView1.Rows.Count > 0 Then
                                ' Moves the current cell back to the first row so Enter or KeyUp
                                ' act on the best match.
                                DataGridView1.CurrentCell = DataGridView1.Rows(0).Cells(0)
                            End If
                        Else
                            Dim stockentryiddatasetwho As New DataSet
                            Dim stockentryidsqlwho As String = "SELECT  p.productname,p.qty,p.SaleRate,p.unitname,p.companyname,p.pack1 as pack,p.serialno from productname p where p.productname like ? order by productname asc"
                            Dim stockentryidaddapterwho As New OleDbDataAdapter(stockentryidsqlwho, cnt)
                            stockentryidaddapterwho.SelectCommand.Parameters.AddWithValue("?", lblsearch.Text & "%")
                            Dim stockentryidcommandwho As New OleDbCommandBuilder(stockentryidaddapterwho)
                            stockentryidaddapterwho.Fill(stockentryiddatasetwho, "product")
                            DataGridView1.DataSource = stockentryiddatasetwho.Tables(0)
                            DataGridView1.Columns(0).Width = 450
                            If DataGridView1.Rows.Count > 0 Then
                                DataGridView1.CurrentCell = DataGridView1.Rows(0).Cells(0)
                            End If
                        End If
                    End If
                    ' This check runs after the column check above. For "ANY" in columns 0–3, the
                    ' else branch first loads the prefix results, and this contains match
                    ' ("%text%") then replaces them.
                    If cmbsearchtype.Text = "ANY" Then
                        Dim productdatasetwho As New DataSet
                        Dim productsqlwho As String = "SELECT  p.productname,p.qty,p.SaleRate,p.unitname,p.companyname,p.pack1 as pack,p.serialno from productname p where p.productname like ? order by productname asc"
                        Dim productaddapterwho As New OleDbDataAdapter(productsqlwho, cnt)
                        productaddapterwho.SelectCommand.Parameters.AddWithValue("?", "%" & lblsearch.Text & "%")
                        Dim productcommandwho As New OleDbCommandBuilder(productaddapterwho)
                        productaddapterwho.Fill(productdatasetwho, "stockentrywho")
                        DataGridView1.DataSource = productdatasetwho.Tables(0)

                        DataGridView1.Columns(0).Width = 450
                        If DataGridView1.Rows.Count > 0 Then
                            DataGridView1.CurrentCell = DataGridView1.Rows(0).Cells(0)
                        End If
                    End If
                    ' "BARCODE" matches the typed text anywhere in barcodeno. As with "ANY", when
                    ' the current cell is in columns 0–3 the prefix name query runs first and
                    ' these results replace it.
                    If cmbsearchtype.Text = "BARCODE" Then
                        Dim productdatasetwho As New DataSet
                        Dim productsqlwho As String = "SELECT  p.productname,p.qty,p.SaleRate,p.unitname,p.companyname,p.pack1 as pack,p.serialno from productname p where p.barcodeno like ? order by productname asc"
                        Dim productaddapterwho As New OleDbDataAdapter(productsqlwho, cnt)
                        productaddapterwho.SelectCommand.Parameters.AddWithValue("?", "%" & lblsearch.Text & "%")
                        Dim productcommandwho As New OleDbCommandBuilder(productaddapterwho)
                        productaddapterwho.Fill(productdatasetwho, "stockentrywho")
                        DataGridView1.DataSource = productdatasetwho.Tables(0)

                        DataGridView1.Columns(0).Width = 450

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
    ''' Only when the real-time flag is 1: for each grid row, overwrites column 1 with the summed
    ''' stockentry stock and column 2 with a stockentry sale rate, matched by the product name in
    ''' column 0.
    ''' </summary>
    Sub realtimestockshow()
        If lblrealtimestock.Text = 1 Then
            If DataGridView1.Rows.Count > 0 Then
                For a As Integer = 0 To DataGridView1.Rows.Count - 1
                    cmd = New OleDbCommand("select sum(totalstock) from stockentry where productname=?", cnt)
                    cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1.Rows(a).Cells(0).Value))
                    reader = cmd.ExecuteReader
                    Do While reader.Read = True
                        If IsDBNull(reader.Item(0)) Then
                            ' A product with no stock entries shows "0", so the minimum-quantity
                            ' check in KeyUp compares against zero.
                            DataGridView1.Rows(a).Cells(1).Value = "0"
                        Else

                            DataGridView1.Rows(a).Cells(1).Value = reader.Item(0)
                        End If

                    Loop
                    reader.Close()

                    cmd = New OleDbCommand("select salerate from stockentry where productname=?", cnt)
                    cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1.Rows(a).Cells(0).Value))
                    reader = cmd.ExecuteReader
                    Do While reader.Read = True
                        If IsDBNull(reader.Item(0)) Then
                            DataGridView1.Rows(a).Cells(2).Value = "0"
                        Else

                            DataGridView1.Rows(a).Cells(2).Value = reader.Item(0)
                        End If

                    Loop
                    reader.Close()

                Next

            End If
        End If
    End Sub
    ''' <summary>
    ''' The order matters here: item details first, then the stock refresh, so that the
    ''' minimum-quantity coloring compares against the stock just written into column 1.
    ''' </summary>
    Private Sub DataGridView1_KeyUp(sender As Object, e As KeyEventArgs) Handles DataGridView1.KeyUp
        iteminfodetals()
        realtimestockshow()
        If lblrealtimestock.Text = 1 Then
            For a As Integer = 0 To DataGridView1.Rows.Count - 1
                cmd = New OleDbCommand("select minqty from productname where productname=?", cnt)
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1.Rows(a).Cells(0).Value))
                reader = cmd.ExecuteReader

                Do While reader.Read = True
                    ' Rows whose minqty is NULL or 0 keep their current colors. With minqty 10, a
                    ' stock of 4 turns the row red, and a stock of exactly 10 shows black because
                    ' the test is strictly greater.
                    If Not IsDBNull(reader.Item(0)) AndAlso reader.Item(0) > 0 Then
                        ' Val turns the cell text into a number, so "0" or a blank cell counts as
                        ' 0.
                        If reader.Item(0) > Val(DataGridView1.Rows(a).Cells(1).Value) Then
                            DataGridView1.Rows(a).DefaultCellStyle.BackColor = Color.White
                            DataGridView1.Rows(a).DefaultCellStyle.ForeColor = Color.Red
                        Else
                            DataGridView1.Rows(a).DefaultCellStyle.BackColor = Color.White
                            DataGridView1.Rows(a).DefaultCellStyle.ForeColor = Color.Black
                        End If
                    End If
                Loop
                reader.Close()
            Next
        End If
    End Sub
    ''' <summary>
    ''' Fills column 0 of every row in the saleposouick grid with the quantity from column 9, either
    ''' as it stands or as cases and loose units.
    ''' </summary>
    Sub casesprintbatchwho()

        ' Stock type 0 shows the plain quantity from column 9 without any case split.
        If showstocktype = 0 Then
            For a As Integer = 0 To saleposouick.DataGridView1ALLNOBATCH.Rows.Count - 1
                saleposouick.DataGridView1ALLNOBATCH.Rows(a).Cells(0).Value = saleposouick.DataGridView1ALLNOBATCH.Rows(a).Cells(9).Value
            Next
        Else
            Try
                Dim caseval As String
                caseval = ""
                For a As Integer = 0 To saleposouick.DataGridView1ALLNOBATCH.Rows.Count - 1
                    ' pack2 is the number of units per case, looked up by the product name in
                    ' saleposouick.txtproductname.
                    cmd = New OleDbCommand("select 1,pr.pack2 from productname pr where pr.productname=?", cnt)
                    cmd.Parameters.AddWithValue("?", saleposouick.txtproductname.Text)
                    reader = cmd.ExecuteReader

                    Do While reader.Read = True

                        ' With no case size, the column shows blank for a row whose column 1 is
                        ' empty, and 0 otherwise.
                        If IsDBNull(reader.Item(1)) Then
                            If saleposouick.DataGridView1ALLNOBATCH.Rows(a).Cells(1).Value = "" Then
                                saleposouick.DataGridView1ALLNOBATCH.Rows(a).Cells(0).Value = ""
                            Else
                                saleposouick.DataGridView1ALLNOBATCH.Rows(a).Cells(0).Value = 0
                            End If

                        ElseIf reader.Item(1) = 0 Then
                            If saleposouick.DataGridView1ALLNOBATCH.Rows(a).Cells(1).Value = "" Then
                                saleposouick.DataGridView1ALLNOBATCH.Rows(a).Cells(0).Value = ""
                            Else
                                saleposouick.DataGridView1ALLNOBATCH.Rows(a).Cells(0).Value = 0

                            End If

                        Else
                            Dim caseval1 As String
                            caseval1 = ""
                            Dim q As Integer = 0
                            Dim asig As Integer = 0
                            ' Splits the quantity in column 9 into cases and loose units: asig
                            ' counts units up, and each time it reaches pack2 a case is added to q
                            ' and asig starts over. So q is quantity \ pack2 and asig is the
                            ' remainder. For example, 25 units with pack2 = 12 shows "2 - 1". A
                            ' blank or zero quantity skips the loop and shows "0 - 0". A pack2 of
                            ' 0 or NULL is handled above and never reaches this loop.
                            For i As Double = 0 To Val(saleposouick.DataGridView1ALLNOBATCH.Rows(a).Cells(9).Value) - 1
                                asig = asig + 1
                                ' The comparison uses the current pack2 value on each step. A
                                ' fractional pack2 such as 2.5 never equals the integer asig, so q
                                ' stays 0 and asig ends at the full quantity.
                                If asig = reader.Item(1) Then
                                    q = q + 1
                                    asig = 0
                                End If
                            Next
                            caseval1 = q & " - " & asig
                            saleposouick.DataGridView1ALLNOBATCH.Rows(a).Cells(0).Value = caseval1
                        End If

                    Loop
                    reader.Close()
                Next
            Catch ex As Exception
                ' Closes the shared reader before the message box so that later queries can open
                ' it again.
                If reader IsNot Nothing AndAlso Not reader.IsClosed Then
                    reader.Close()
                End If
                MsgBox(ex.Message)
            End Try
        End If

    End Sub

    Private Sub DataGridView1_MouseHover(sender As Object, e As EventArgs) Handles DataGridView1.MouseHover

    End Sub

    ''' <summary>
    ''' Shows the live stock of the newly selected product in lblqtydata.
    ''' </summary>
    Private Sub DataGridView1_SelectionChanged(sender As Object, e As EventArgs) Handles DataGridView1.SelectionChanged
        If DataGridView1.Rows.Count > 0 Then
            ' A NULL product name is replaced with 0, so the stock query below receives the string
            ' "0" as its name.
            If IsDBNull(DataGridView1.CurrentRow.Cells(0).Value) Then
                DataGridView1.CurrentRow.Cells(0).Value = 0
            End If
        End If

        If DataGridView1.Rows.Count > 0 Then
            ' A NULL sum sets the label to 0 but leaves the grid's column 1 unchanged. Column 1 is
            ' written only when a real total exists.
            cmd = New OleDbCommand("select sum(totalstock) from stockentry  where productname=?", cnt)
            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1.CurrentRow.Cells(0).Value))
            reader = cmd.ExecuteReader
            Do While reader.Read = True
                If IsDBNull(reader.Item(0)) Then
                    lblqtydata.Text = 0
                Else
                    ' Val turns the numeric total into a number before it is shown as text.
                    lblqtydata.Text = Val(reader.Item(0))
                    DataGridView1.CurrentRow.Cells(1).Value = lblqtydata.Text
                End If
            Loop
            reader.Close()
        End If

    End Sub

    ''' <summary>
    ''' Button1 is hidden on load, so this close runs only if something shows the button again.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Enter on an empty name shows a prompt and keeps focus here. Otherwise the field turns
    ''' AliceBlue as done, and the company name field turns LightGray as next and takes focus.
    ''' </summary>
    Private Sub cmbproductname_KeyDown(sender As Object, e As KeyEventArgs) Handles cmbproductname.KeyDown
        If e.KeyCode = Keys.Enter Then
            If cmbproductname.Text = "" Then
                MsgBox("<-- Please Enter Product Name -->")
                cmbproductname.Select()

            Else
                cmbproductname.BackColor = Color.AliceBlue
                txtcompanyname.BackColor = Color.LightGray
                txtcompanyname.Select()
            End If
        ElseIf e.KeyCode = Keys.Escape Then
            cmbproductname.Select()
        End If
    End Sub

    ''' <summary>
    ''' In CheckBox1 mode the grid is unbound and rebuilt on each text change with name and serial
    ''' number, matching the text anywhere in the name.
    ''' </summary>
    Private Sub cmbproductname_TextChanged(sender As Object, e As EventArgs) Handles cmbproductname.TextChanged
        If CheckBox1.Checked = True Then
            Try
                ' The data source must be cleared first, because Rows.Clear fails on a data-bound
                ' grid. Unbinding also drops the generated columns, so two columns are recreated
                ' when none remain.
                DataGridView1.DataSource = Nothing
                DataGridView1.Rows.Clear()
                If DataGridView1.ColumnCount = 0 Then DataGridView1.ColumnCount = 2
                cmd = New OleDbCommand("select productname,serialno from productname where productname like ?", cnt)
                cmd.Parameters.AddWithValue("?", "%" & cmbproductname.Text & "%")
                reader = cmd.ExecuteReader
                Do While reader.Read = True
                    DataGridView1.Rows.Add(reader.Item(0), reader.Item(1))
                Loop
                reader.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Grays a row that has a selected cell in columns 0–5 and resets every other row to white on
    ''' black. The reset also removes any red minimum-stock coloring until the next KeyUp.
    ''' </summary>
    Private Sub DataGridView1_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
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

    ''' <summary>
    ''' Enter rejects a blank or single-space tax. Otherwise it marks this field done, highlights
    ''' the sale tax box as next, and moves on with a Tab keystroke.
    ''' </summary>
    Private Sub cmbpurtax_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbpurtax.KeyDown
        If e.KeyCode = Keys.Enter Then
            If cmbpurtax.Text = "" Or cmbpurtax.Text = " " Then
                MsgBox("<-- Please Select Purchase Tax -->")
                cmbpurtax.Select()
            Else
                cmbpurtax.BackColor = Color.AliceBlue
                cmbsaletax.BackColor = Color.LightGray
                SendKeys.Send("{tab}")
            End If
        End If
    End Sub

    ''' <summary>
    ''' After the sale tax is accepted, focus goes straight to the barcode field.
    ''' </summary>
    Private Sub cmbsaletax_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbsaletax.KeyDown
        If e.KeyCode = Keys.Enter Then
            If cmbsaletax.Text = "" Or cmbsaletax.Text = " " Then
                MsgBox("<-- Please Select Purchase Tax -->")
                cmbsaletax.Select()
            Else
                cmbsaletax.BackColor = Color.AliceBlue
                txtbarcodeno.BackColor = Color.LightGray
                txtbarcodeno.Select()
            End If
        End If
    End Sub

    ''' <summary>
    ''' HSN code can be left empty; Enter just marks it and tabs on to the purchase tax box.
    ''' </summary>
    Private Sub txthsncode_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txthsncode.KeyDown
        If e.KeyCode = Keys.Enter Then
            txthsncode.BackColor = Color.AliceBlue
            cmbpurtax.BackColor = Color.LightGray
            SendKeys.Send("{tab}")
        End If
    End Sub

    ''' <summary>
    ''' Enter jumps from minimum quantity to the HSN code field.
    ''' </summary>
    Private Sub txtminqty_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtminqty.KeyDown
        If e.KeyCode = Keys.Enter Then
            txthsncode.Select()
        End If
    End Sub

    ''' <summary>
    ''' A 0 or empty case size becomes 1, so the field is never left at 0 or blank. Enter then moves
    ''' on to minimum quantity.
    ''' </summary>
    Private Sub txtpack2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtpack2.KeyDown
        If e.KeyCode = Keys.Enter Then
            If txtpack2.Text = "0" Or txtpack2.Text = "" Then
                txtpack2.Text = 1
            End If
            txtpack2.BackColor = Color.AliceBlue
            txtminqty.BackColor = Color.LightGray
            txtminqty.Select()
        End If
    End Sub

    ''' <summary>
    ''' Same default of 1 as txtpack2. This field, used for sale types W and O, skips minimum
    ''' quantity and goes straight to the HSN code.
    ''' </summary>
    Private Sub txtpackqty_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtpackqty.KeyDown
        If e.KeyCode = Keys.Enter Then
            If txtpackqty.Text = "0" Or txtpackqty.Text = "" Then
                txtpackqty.Text = 1
            End If
            txtpackqty.BackColor = Color.AliceBlue
            txthsncode.BackColor = Color.LightGray
            txthsncode.Select()
        End If
    End Sub

End Class
