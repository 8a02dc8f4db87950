''' <summary>
''' A product lookup grid: keys typed into DataGridView1 build a search string in lblsearch, which
''' reloads the grid with products whose names start with it. When the realtimestock flag read from
''' salessetup at load is 1, each listed row also gets its summed stock from stockentry. Enter
''' copies the chosen product, its company, pack and batch numbers into producthistory and closes;
''' Escape returns to creditnoteentry and closes. The reads share cmd, reader and the connection
''' cnt, so each reader is closed before the next command runs.
''' </summary>
Public Class inventoryproductlisthistory
    Dim likeproduct As Decimal
    ''' <summary>
    ''' Set to 1 or 0 at load from salessetup; realstockshow fills stock only when it is 1.
    ''' </summary>
    Dim realtimestock As Decimal
    ''' <summary>
    ''' Column of the current cell when a key is typed; searching happens only while it is 0, the
    ''' product name column.
    ''' </summary>
    Dim curcell As Integer
    Dim counter As Integer
    Dim CompanyName As String
    Dim groupname As String
    ''' <summary>
    ''' Paints a row gray on white when any of its first three cells is selected and resets every
    ''' other row to black on white, so only the chosen row stands out.
    ''' </summary>
    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        For index As Integer = 0 To DataGridView1.Rows.Count - 1
            If (DataGridView1.Rows(index).Cells(0).Selected Or DataGridView1.Rows(index).Cells(1).Selected Or DataGridView1.Rows(index).Cells(2).Selected) Then

                DataGridView1.Rows(index).DefaultCellStyle.BackColor = Color.Gray
                DataGridView1.Rows(index).DefaultCellStyle.ForeColor = Color.White
            Else
                DataGridView1.Rows(index).DefaultCellStyle.BackColor = Color.White
                DataGridView1.Rows(index).DefaultCellStyle.ForeColor = Color.Black

            End If
        Next
    End Sub

    Private Sub DataGridView1_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    Private Sub DataGridView1_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1.KeyDown
        ' Escape enables creditnoteentry and paymentreceipt again and gives focus to the credit
        ' note name box before this list closes.
        If e.KeyCode = Keys.Escape Then
            creditnoteentry.Enabled = True
            paymentreceipt.Enabled = True
            creditnoteentry.txtname.Select()
            Me.Close()
        End If
        If e.KeyCode = Keys.Enter Then
            ' With no rows there is no CurrentRow to read, so the message stops here before the
            ' next line would fail.
            If DataGridView1.Rows.Count = 0 Then
                MsgBox("<-- Please Add Product Name --->")
                Exit Sub
            End If
            producthistory.txtname.Text = DataGridView1.CurrentRow.Cells(0).Value

            ' If several productname rows match, the loop keeps the last one's company and pack.
            cmd = New OleDb.OleDbCommand("select companyname,pack2 from productname where productname=?", cnt)
            cmd.Parameters.AddWithValue("?", producthistory.txtname.Text)
            reader = cmd.ExecuteReader
            While reader.Read = True
                producthistory.txtcompanyname.Text = reader(0)
                producthistory.txtpack.Text = reader(1)
            End While
            reader.Close()
            ' The batch list is cleared so batches of an earlier product don't remain; one item is
            ' added per matching stockentry row, so a batch entered twice appears twice.
            producthistory.cmbbatchno.Items.Clear()
            cmd = New OleDb.OleDbCommand("select batchno from stockentry where productname=?", cnt)
            cmd.Parameters.AddWithValue("?", producthistory.txtname.Text)
            reader = cmd.ExecuteReader
            While reader.Read = True
                producthistory.cmbbatchno.Items.Add(reader(0))
            End While
            reader.Close()
            producthistory.txtname.Select()
            Me.Close()
        End If

    End Sub

    Private Sub inventoryaccountlist_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        Try
            ' Only the third column is used; with several salessetup rows the last one decides the
            ' flag, and with none it stays 0.
            cmd = New OleDb.OleDbCommand("select showstocktype,fifobatchsale,realtimestock from salessetup", cnt)
            reader = cmd.ExecuteReader
            While reader.Read = True
                If (reader(2) = 1) Then
                    realtimestock = 1
                Else
                    realtimestock = 0
                End If
            End While
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        DataGridView1.Select()

    End Sub

    Private Sub DataGridView1_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DataGridView1.KeyPress

        Try
            likeproduct = 1
            ' Control characters other than backspace (code 8) leave the search text unchanged but
            ' still reach realstockshow.
            If Char.IsControl(e.KeyChar) AndAlso Asc(e.KeyChar) <> 8 Then

            Else
                ' Backspace drops the last character and does nothing on empty text; any other
                ' character is appended. For example "PAR" then backspace gives "PA", and the LIKE
                ' parameter becomes "PA%".
                If Asc(e.KeyChar) = 8 Then
                    If Not lblsearch.Text = "" Then
                        lblsearch.Text = lblsearch.Text.Remove(lblsearch.Text.Count - 1, 1)
                    End If
                Else
                    lblsearch.Text = lblsearch.Text & e.KeyChar
                End If
                If suggest.sign = 0 Then
                    ' Reading CurrentCell needs at least one row; on an empty grid curcell keeps
                    ' its last value.
                    If DataGridView1.Rows.Count > 0 Then
                        curcell = DataGridView1.CurrentCell.ColumnIndex

                    End If
                    If curcell = 0 Then
                        If (likeproduct = 0) Then
                            Dim dd As DataSet = New DataSet
                            Dim sqlstr As String = "SELECT p.productname,0,p.unitname,p.companyname,p.pack1 & '*' &  p.pack2 as pack,p.serialno from productname p where p.productname like ?"
                            Dim ddataadapter As OleDb.OleDbDataAdapter
                            Dim dcommandbuilder As OleDb.OleDbCommandBuilder
                            ddataadapter = New OleDb.OleDbDataAdapter(sqlstr, cnt)
                            ddataadapter.SelectCommand.Parameters.AddWithValue("?", lblsearch.Text + "%")
                            dcommandbuilder = New OleDb.OleDbCommandBuilder(ddataadapter)
                            ddataadapter.Fill(dd, "stockentry")
                            DataGridView1.Columns(0).Width = 500
                            If DataGridView1.Rows.Count > 0 Then
                                DataGridView1.CurrentCell = DataGridView1.Rows(0).Cells(0)
                            End If
                        Else

                            ' Each search binds the grid to a fresh DataSet, replacing the earlier
                            ' rows; the literal 0 second column is a placeholder that
                            ' realstockshow overwrites.
                            Dim cdd As DataSet = New DataSet
                            Dim csqlstr As String = "SELECT  p.productname,0,p.unitname,p.companyname,p.pack1 & '*' &  p.pack2 as pack,p.serialno from productname p where p.productname like ?"
                            Dim cddataadapter As OleDb.OleDbDataAdapter
                            Dim cdcommandbuilder As OleDb.OleDbCommandBuilder

                            cddataadapter = New OleDb.OleDbDataAdapter(csqlstr, cnt)
                            cddataadapter.SelectCommand.Parameters.AddWithValue("?", lblsearch.Text + "%")
                            cdcommandbuilder = New OleDb.OleDbCommandBuilder(cddataadapter)
                            cddataadapter.Fill(cdd, "stockentry")
                            DataGridView1.DataSource = cdd.Tables(0)
                            DataGridView1.Columns(0).Width = 500
                            ' Moving to the first row's name cell keeps curcell at 0 for the next
                            ' keystroke.
                            If DataGridView1.Rows.Count > 0 Then
                                DataGridView1.CurrentCell = DataGridView1.Rows(0).Cells(0)
                            End If
                        End If
                    End If
                End If
            End If
            realstockshow()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Runs one sum query per grid row and writes the product's total stockentry stock into column
    ''' 1; a product with no stockentry rows gets a null sum, shown as an empty cell.
    ''' </summary>
    Sub realstockshow()
        If DataGridView1.Rows.Count > 0 Then

            If (realtimestock = 1) Then
                For index As Integer = 0 To DataGridView1.Rows.Count - 1
                    cmd = New OleDb.OleDbCommand("select sum(totalstock) from stockentry where productname=?", cnt)
                    cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1.Rows(index).Cells(0).Value))
                    reader = cmd.ExecuteReader()
                    While reader.Read = True
                        DataGridView1.Rows(index).Cells(1).Value = reader(0)
                    End While
                    reader.Close()
                Next index
            End If
        End If
    End Sub

    ''' <summary>
    ''' Repeats the click highlighting so arrow-key moves update the gray row, then refreshes the
    ''' stock column.
    ''' </summary>
    Private Sub DataGridView1_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1.KeyUp
        For index As Integer = 0 To DataGridView1.Rows.Count - 1
            If (DataGridView1.Rows(index).Cells(0).Selected Or DataGridView1.Rows(index).Cells(1).Selected Or DataGridView1.Rows(index).Cells(2).Selected) Then

                DataGridView1.Rows(index).DefaultCellStyle.BackColor = Color.Gray
                DataGridView1.Rows(index).DefaultCellStyle.ForeColor = Color.White
            Else
                DataGridView1.Rows(index).DefaultCellStyle.BackColor = Color.White
                DataGridView1.Rows(index).DefaultCellStyle.ForeColor = Color.Black

            End If
        Next

        realstockshow()
    End Sub
End Class
