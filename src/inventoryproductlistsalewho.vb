' Builds a product pick list for the sale entry form, with stock and sale rate read from an OLE DB
' database through the shared connection command and reader. Load reads sales setup flags into
' fields and labels, and later handlers check them: lblrealtimestock decides whether per-row stock
' and rate are refreshed, and showstocktype decides how casesprintbatchwho formats quantities.
' Keystrokes on the grid build a prefix search in lblsearch and rebind the grid, and key-up then
' refreshes stock and colours rows that are below their minimum quantity. Every query reuses
' connection.cmd and connection.reader, so the code closes each reader before it issues the next
' command. casesprintbatchwho writes its results straight into saleentrywho's grid.
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions
Imports CrystalDecisions.Shared
Partial Public Class inventoryproductlistsalewho
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Set to 1 on every keypress in the grid, which chooses the branch that binds search results.
    ''' </summary>
    Dim likeproduct As Decimal
    ''' <summary>
    ''' First salessetup column. When it is 0, casesprintbatchwho copies raw quantities instead of
    ''' formatting them as packs and units.
    ''' </summary>
    Dim showstocktype As Decimal
    ''' <summary>
    ''' Second salessetup column, kept as read at load.
    ''' </summary>
    Dim fifobatchsale As Decimal
    ''' <summary>
    ''' Column index of the grid's current cell when a key is pressed. The product search runs only
    ''' when this is 0.
    ''' </summary>
    Dim curcell As Integer

    Friend WithEvents DataGridView1itemlist As System.Windows.Forms.DataGridView
    Friend WithEvents lblsearch As System.Windows.Forms.Label
    Friend WithEvents lblqtydata As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents DataGridView3composition As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents txtcompanyname As System.Windows.Forms.TextBox
    Friend WithEvents txtbatchbarcode As System.Windows.Forms.TextBox
    Friend WithEvents txtpackqty As System.Windows.Forms.TextBox
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents txtbarcodeno As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents cmbproductname As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents txtpack2 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Configures the form from the salessetup table, proposes the next serial and barcode numbers,
    ''' fills the group list, and fills in stock figures when real-time stock is on. Each block has
    ''' its own Try, so a failing query shows a message box and the remaining blocks still run.
    ''' </summary>
    Private Sub inventoryproductlist_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Takes the search type currently set on the sale entry form.
        cmbsearchtype.Text = saleentrywho.lblsearchitemtype.Text
        Label65.Hide()
        GroupBox4.Hide()
        GroupBox1.Hide()
        ' Gives the grid focus so that typing reaches the KeyPress search handler.
        DataGridView1itemlist.Select()

        Try
            ' Every row of salessetup is applied in turn, so if there are several rows the last
            ' one decides.
            connection.cmd = New OleDbCommand("select showstocktype,fifobatchsale,realtimestock,productandaccountdetails from salessetup", connection.cnt)
            connection.reader = connection.cmd.ExecuteReader
            Do While connection.reader.Read
                showstocktype = connection.reader(0)
                fifobatchsale = connection.reader(1)
                ' The real-time flag is kept as text in a label. Later checks compare it with 1
                ' through implicit conversion.
                If connection.reader(2) = 1 Then
                    lblrealtimestock.Text = 1
                Else : lblrealtimestock.Text = 0
                End If
                ' A productandaccountdetails value of 1 shows GroupBox4, and any other value keeps
                ' it hidden.
                If connection.reader(3) = 1 Then
                    GroupBox4.Show()
                Else : GroupBox4.Hide()
                End If
            Loop
            connection.reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        DataGridView3composition.Hide()
        DataGridView2.Hide()
        Button1.Hide()
        Try
            ' Closes a reader that an exception in the previous block may have left open, so the
            ' next command can run on the shared connection.
            connection.reader.Close()
            ' Next serial is the highest existing serialno plus one. On an empty table MAX gives
            ' NULL, and serial and both barcodes start at 1.
            connection.cmd = New OleDbCommand("select max(serialno)+1 from productname", connection.cnt)
            connection.reader = connection.cmd.ExecuteReader
            Do While connection.reader.Read
                If IsDBNull(connection.reader(0)) Then
                    txtserialno.Text = 1
                    txtbarcodeno.Text = 1
                    txtbatchbarcode.Text = 1
                Else : txtserialno.Text = connection.reader(0)
                    ' Barcode is the serial, then "000", then the serial again. For serial 42 this
                    ' gives "4200042".
                    txtbarcodeno.Text = connection.reader(0) & "000" & connection.reader(0)
                    txtbatchbarcode.Text = connection.reader(0) & "000" & connection.reader(0)

                End If

            Loop
            connection.reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        Try
            connection.cmd = New OleDbCommand("select * from productgroup", connection.cnt)
            connection.reader = connection.cmd.ExecuteReader
            Do While connection.reader.Read
                ' Adds the second column of each productgroup row to the group combo box.
                cmbgroup.Items.Add(connection.reader(1))
            Loop
            connection.reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        Try

            connection.cmd = New OleDbCommand("select showsaletype,batchname from salessetup", connection.cnt)
            connection.reader = connection.cmd.ExecuteReader
            Do While connection.reader.Read
                ' A sale type of "W" or "O" uses the txtpackqty entry and hides the pack2 box and
                ' GroupBox2. Any other value shows the pack2 layout instead.
                If connection.reader(0) = "W" Or connection.reader(0) = "O" Then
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
            connection.reader.Close()
            ' The same per-row refresh as realtimestockshow. It runs only when the setup flag is
            ' 1.
            If lblrealtimestock.Text = 1 Then
                If DataGridView1itemlist.Rows.Count > 0 Then
                    For i As Integer = 0 To DataGridView1itemlist.Rows.Count - 1
                        ' Sums totalstock over all stockentry rows for the product in column 0.
                        ' With no matching rows the sum is NULL, and the cell shows "0".
                        connection.cmd = New OleDbCommand("select sum(totalstock) from stockentry where productname=?", connection.cnt)
                        connection.cmd.Parameters.AddWithValue("?", "" & DataGridView1itemlist.Rows(i).Cells(0).Value)
                        connection.reader = connection.cmd.ExecuteReader
                        Do While connection.reader.Read
                            If IsDBNull(connection.reader(0)) Then
                                DataGridView1itemlist.Rows(i).Cells(1).Value = "0"
                            Else DataGridView1itemlist.Rows(i).Cells(1).Value = connection.reader(0)
                            End If
                        Loop
                        connection.reader.Close()
                        ' Reads every matching stockentry row, so the cell ends up with the rate
                        ' from the last row read. With no rows, the cell keeps its previous value.
                        connection.cmd = New OleDbCommand("select salerate from stockentry where productname=?", connection.cnt)
                        connection.cmd.Parameters.AddWithValue("?", "" & DataGridView1itemlist.Rows(i).Cells(0).Value)
                        connection.reader = connection.cmd.ExecuteReader
                        Do While connection.reader.Read
                            If IsDBNull(connection.reader(0)) Then
                                DataGridView1itemlist.Rows(i).Cells(2).Value = "0"
                            Else DataGridView1itemlist.Rows(i).Cells(2).Value = connection.reader(0)

                            End If
                        Loop
                        connection.reader.Close()
                    Next
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Typeahead search. Each key extends or trims lblsearch and then, when the cursor is in the
    ''' product column, requeries and rebinds the grid.
    ''' </summary>
    Private Sub DataGridView1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        likeproduct = 1
        ' Backspace removes the last character if there is one, and any other key is appended. For
        ' example, "pa" followed by "r" becomes "par".
        If Asc(e.KeyChar) = Keys.Back Then
            If Not lblsearch.Text = "" Then lblsearch.Text = lblsearch.Text.Remove(lblsearch.Text.Count - 1, 1)
        Else : lblsearch.Text &= e.KeyChar
        End If
        ' The search runs only while suggest.sign is 0.
        If suggest.sign = 0 Then
            If DataGridView1itemlist.Rows.Count > 0 Then
                ' The current column is read only when rows exist. With an empty grid, curcell
                ' keeps its last value.
                curcell = DataGridView1itemlist.CurrentCell.ColumnIndex
            End If
            If curcell = 0 Then
                If likeproduct = 0 Then

                    Dim ds As New DataSet
                    Dim sql As String = "SELECT p.productname,qty,SaleRate,p.unitname,p.companyname,p.pack2 as pack,p.serialno from productname p where p.productname like ? order by productname asc"
                    Dim adp As New OleDbDataAdapter(sql, connection.cnt)
                    adp.SelectCommand.Parameters.AddWithValue("?", lblsearch.Text & "%")
                    Dim builder As New OleDbCommandBuilder(adp)
                    adp.Fill(ds, "stockentry")
                    DataGridView1itemlist.Columns(0).Width = 400
                    If DataGridView1itemlist.Rows.Count > 0 Then DataGridView1itemlist.CurrentCell = DataGridView1itemlist.Rows(0).Cells(0)

                Else
                    Dim ds As New DataSet
                    ' Prefix match: "%" is appended, so "par" matches every product name starting
                    ' with "par", in ascending order.
                    Dim sql As String = "SELECT p.productname,qty,SaleRate,p.unitname,p.companyname,p.pack2 as pack,p.serialno from productname p where p.productname like ? order by productname asc"
                    Dim adp As New OleDbDataAdapter(sql, connection.cnt)
                    adp.SelectCommand.Parameters.AddWithValue("?", lblsearch.Text & "%")
                    Dim builder As New OleDbCommandBuilder(adp)
                    adp.Fill(ds, "stockentry")
                    ' Replaces the grid's rows with the new result table on each keystroke.
                    DataGridView1itemlist.DataSource = ds.Tables(0)
                    DataGridView1itemlist.Columns(0).Width = 400
                    ' Puts the current cell back on the first row's product cell so that the next
                    ' keystroke again counts as column 0.
                    If DataGridView1itemlist.Rows.Count > 0 Then DataGridView1itemlist.CurrentCell = DataGridView1itemlist.Rows(0).Cells(0)

                End If
            End If
        End If

    End Sub
    Public Sub productsearcherro()

    End Sub
    ''' <summary>
    ''' For every grid row, puts the total stock in column 1 and a stockentry sale rate in column 2,
    ''' and only when lblrealtimestock is 1. Each row issues two queries, so the cost grows with the
    ''' number of listed products.
    ''' </summary>
    Public Sub realtimestockshow()
        If lblrealtimestock.Text = 1 Then
            If DataGridView1itemlist.Rows.Count > 0 Then
                For i As Integer = 0 To DataGridView1itemlist.Rows.Count - 1
                    connection.cmd = New OleDbCommand("select sum(totalstock) from stockentry where productname=?", connection.cnt)
                    connection.cmd.Parameters.AddWithValue("?", "" & DataGridView1itemlist.Rows(i).Cells(0).Value)
                    connection.reader = connection.cmd.ExecuteReader
                    Do While connection.reader.Read
                        If IsDBNull(connection.reader(0)) Then
                            DataGridView1itemlist.Rows(i).Cells(1).Value = "0"
                        Else DataGridView1itemlist.Rows(i).Cells(1).Value = connection.reader(0)
                        End If
                    Loop
                    connection.reader.Close()
                    connection.cmd = New OleDbCommand("select salerate from stockentry where productname=?", connection.cnt)
                    connection.cmd.Parameters.AddWithValue("?", "" & DataGridView1itemlist.Rows(i).Cells(0).Value)
                    connection.reader = connection.cmd.ExecuteReader
                    Do While connection.reader.Read
                        If IsDBNull(connection.reader(0)) Then
                            DataGridView1itemlist.Rows(i).Cells(2).Value = "0"
                        Else DataGridView1itemlist.Rows(i).Cells(2).Value = connection.reader(0)

                        End If
                    Loop
                    connection.reader.Close()
                Next
            End If
        Else
        End If
    End Sub
    ''' <summary>
    ''' After a key is released, refreshes item details and stock, then recolours rows against each
    ''' product's minimum quantity.
    ''' </summary>
    Private Sub DataGridView1_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        iteminfodetals()
        realtimestockshow()
        If lblrealtimestock.Text = 1 Then
            For i As Integer = 0 To DataGridView1itemlist.Rows.Count - 1
                ' Colouring happens only in real-time mode, because it compares minqty with the
                ' stock figure that realtimestockshow just wrote into column 1.
                connection.cmd = New OleDbCommand("select minqty from productname where productname=?", connection.cnt)
                connection.cmd.Parameters.AddWithValue("?", "" & DataGridView1itemlist.Rows(i).Cells(0).Value)
                connection.reader = connection.cmd.ExecuteReader
                Do While connection.reader.Read
                    ' A NULL or non-positive minqty leaves the row's colours unchanged.
                    If Not IsDBNull(connection.reader(0)) AndAlso connection.reader(0) > 0 Then
                        ' Red text marks stock below the minimum. For example, minqty 10 with
                        ' stock "4" gives Val 4, which is below 10, so the row turns red. Stock at
                        ' or above the minimum resets the text to black.
                        If connection.reader(0) > Val(DataGridView1itemlist.Rows(i).Cells(1).Value) Then
                            DataGridView1itemlist.Rows(i).DefaultCellStyle.BackColor = Color.White
                            DataGridView1itemlist.Rows(i).DefaultCellStyle.ForeColor = Color.Red
                        Else
                            DataGridView1itemlist.Rows(i).DefaultCellStyle.BackColor = Color.White
                            DataGridView1itemlist.Rows(i).DefaultCellStyle.ForeColor = Color.Black
                        End If
                    End If
                Loop
                connection.reader.Close()
            Next
        End If
    End Sub


    ''' <summary>
    ''' Fills column 0 of each row of saleentrywho's no-batch grid from the quantity in column 9,
    ''' either copied as is or split into packs and loose units.
    ''' </summary>
    Public Sub casesprintbatchwho() 'to bind case as entrerqty/caqty
        ' With showstocktype 0, column 0 simply mirrors column 9.
        If showstocktype = 0 Then
            For i As Integer = 0 To saleentrywho.DataGridView1ALLNOBATCH.Rows.Count - 1
                saleentrywho.DataGridView1ALLNOBATCH.Rows(i).Cells(0).Value = saleentrywho.DataGridView1ALLNOBATCH.Rows(i).Cells(9).Value
            Next
        Else
            Try
                Dim qtyformat As String = ""

                Dim multiplier As Integer
                Dim remain As Integer
                For i As Integer = 0 To saleentrywho.DataGridView1ALLNOBATCH.Rows.Count - 1
                    ' The pack size comes from the product currently named in
                    ' saleentrywho.txtproductname, and that one product is used for every row.
                    connection.cmd = New OleDbCommand("select 1,pr.pack2 from productname pr where pr.productname=?", connection.cnt)
                    connection.cmd.Parameters.AddWithValue("?", "" & saleentrywho.txtproductname.Text)
                    connection.reader = connection.cmd.ExecuteReader
                    Do While connection.reader.Read
                        ' With no pack size, column 0 is left blank when column 1 is blank, and is
                        ' 0 otherwise.
                        If IsDBNull(connection.reader(1)) Then
                            If saleentrywho.DataGridView1ALLNOBATCH.Rows(i).Cells(1).Value = "" Then
                                saleentrywho.DataGridView1ALLNOBATCH.Rows(i).Cells(0).Value = ""
                            Else
                                saleentrywho.DataGridView1ALLNOBATCH.Rows(i).Cells(0).Value = 0
                            End If
                        Else
                            ' A pack size of 0 is handled the same way as a missing one, which
                            ' also keeps the counting loop below from running with it.
                            If connection.reader(1) = 0 Then
                                If saleentrywho.DataGridView1ALLNOBATCH.Rows(i).Cells(1).Value = "" Then
                                    saleentrywho.DataGridView1ALLNOBATCH.Rows(i).Cells(0).Value = ""
                                Else
                                    saleentrywho.DataGridView1ALLNOBATCH.Rows(i).Cells(0).Value = 0
                                End If

                            Else
                                qtyformat = ""
                                multiplier = 0
                                remain = 0
                                ' Counts the entered quantity one unit at a time and rolls each
                                ' full pack into the pack count. With quantity 27 and pack size 12
                                ' the result is "2 - 3". A pack size of 0 does not reach this
                                ' loop. A fractional quantity loses its fraction, so 2.5
                                ' runs two passes. An empty or non-numeric quantity gives "0 - 0".
                                For qtfi As Double = 0 To (Val(saleentrywho.DataGridView1ALLNOBATCH.Rows(i).Cells(9).Value) - 1)
                                    remain = remain + 1

                                    If remain = connection.reader(1) Then
                                        multiplier = multiplier + 1
                                        remain = 0
                                    End If
                                Next
                                ' Formats as "packs - remainder", for example "2 - 3".
                                qtyformat = multiplier & " - " & remain
                                saleentrywho.DataGridView1ALLNOBATCH.Rows(i).Cells(0).Value = qtyformat
                            End If
                        End If
                    Loop
                    connection.reader.Close()
                Next
            Catch ex As Exception
                ' Closes a reader left open by the exception so that later queries on the shared
                ' connection can run.
                If connection.reader IsNot Nothing AndAlso Not connection.reader.IsClosed Then
                    connection.reader.Close()
                End If
                MsgBox(ex.Message)
            End Try
        End If
    End Sub


    Private Sub DataGridView1_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Shows the total stock of the newly selected product in lblqtydata and copies it into column
    ''' 1 of that row.
    ''' </summary>
    Private Sub DataGridView1_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        If DataGridView1itemlist.Rows.Count > 0 Then
            ' A DBNull product name is replaced with 0 before it is used as the query parameter.
            If IsDBNull(DataGridView1itemlist.CurrentRow.Cells(0).Value) Then DataGridView1itemlist.CurrentRow.Cells(0).Value = 0
        End If

        If DataGridView1itemlist.Rows.Count > 0 Then
            connection.cmd = New OleDbCommand("select sum(totalstock) from stockentry  where productname=?", connection.cnt)
            connection.cmd.Parameters.AddWithValue("?", "" & DataGridView1itemlist.CurrentRow.Cells(0).Value)
            connection.reader = connection.cmd.ExecuteReader
            Do While connection.reader.Read
                ' With no stock rows the label shows 0 but the grid cell keeps its old value.
                ' Otherwise both show Val of the sum.
                If IsDBNull(connection.reader(0)) Then
                    lblqtydata.Text = 0
                Else : lblqtydata.Text = Val(connection.reader(0))

                    DataGridView1itemlist.CurrentRow.Cells(1).Value = lblqtydata.Text
                End If

            Loop
            connection.reader.Close()
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    ''' <summary>
    ''' Enter moves from product name to company name and refuses an empty name. Escape moves back
    ''' to the group box.
    ''' </summary>
    Private Sub cmbproductname_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            If cmbproductname.Text = "" Then
                MsgBox("<-- Please Enter Product Name -->")
                cmbproductname.Select()
            Else
                ' The colour change marks the finished field and the next field to fill in.
                cmbproductname.BackColor = Color.AliceBlue
                txtcompanyname.BackColor = Color.LightGray
                txtcompanyname.Select()
            End If
        ElseIf e.KeyCode = Keys.Escape Then

            cmbgroup.Select()
        Else
        End If
    End Sub

    ''' <summary>
    ''' While CheckBox1 is ticked, each edit of the product name lists every product whose name
    ''' contains the text, together with its serial number.
    ''' </summary>
    Private Sub cmbproductname_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If CheckBox1.Checked = True Then
            Try
                ' Unbinding comes first, because Rows.Clear and Rows.Add are not allowed while the
                ' grid has a DataSource.
                DataGridView1itemlist.DataSource = Nothing
                DataGridView1itemlist.Rows.Clear()
                ' Creates two columns for the name and serial only when the grid has no columns
                ' left after unbinding.
                If DataGridView1itemlist.ColumnCount = 0 Then DataGridView1itemlist.ColumnCount = 2
                connection.cmd = New OleDbCommand("select productname,serialno from productname where productname like ?", connection.cnt)
                ' "%" on both sides gives a contains match. For example, "ol" finds names with
                ' "ol" anywhere in them.
                connection.cmd.Parameters.AddWithValue("?", "%" & cmbproductname.Text & "%")
                connection.reader = connection.cmd.ExecuteReader
                Do While connection.reader.Read
                    DataGridView1itemlist.Rows.Add(connection.reader(0), connection.reader(1))
                Loop
                connection.reader.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub
End Class
