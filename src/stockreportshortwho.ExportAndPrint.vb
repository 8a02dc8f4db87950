' Serves as a stock lookup form. Typing in the item grid builds a prefix in lblsearch and
' requeries matching products. Each row then gets its quantity, chosen rate and value, and the
' values are totalled into txttotalstockvalue. Button4 exports whatever the grid shows to an Excel
' workbook. Button6 copies the grid rows, with shop details and summed stock values, into the
' reporta table and then opens printshow. Both handlers share cmd and reader on cnt and close
' reader after a query before running the next one.
Imports System.Data.OleDb
Imports System.Drawing.Printing

Partial Public Class stockreportshortwho
    Inherits System.Windows.Forms.Form

    Friend WithEvents lblsearch As System.Windows.Forms.Label
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents txttotalstockvalue As System.Windows.Forms.TextBox
    Friend WithEvents cmbrealtimestock As System.Windows.Forms.ComboBox
    Friend WithEvents cmbrate As System.Windows.Forms.ComboBox

    ''' <summary>
    ''' Column index of the grid's current cell from the last keypress. The product requery runs
    ''' only when it is 0. When the grid is empty it keeps its previous value.
    ''' </summary>
    Dim curcell As Integer
    ''' <summary>
    ''' Set to 1 at the start of every keypress, which selects the branch that binds the query
    ''' result to the grid.
    ''' </summary>
    Dim likeproduct As Decimal
    ''' <summary>
    ''' Incremental search. With lblsearch "SU", typing "G" makes it "SUG" and queries productname
    ''' like "SUG%". Backspace then trims it back to "SU" and queries "SU%".
    ''' </summary>
    Private Sub DataGridView1ALLNOBATCH_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles DataGridView1itemlist.KeyPress
        Try
            likeproduct = 1
            ' Control characters other than Backspace add nothing to the search text and skip the
            ' requery. The pass below still runs.
            If Char.IsControl(e.KeyChar) AndAlso Asc(e.KeyChar) <> 8 Then
            Else
                If Asc(e.KeyChar) = 8 Then
                    ' Backspace on an empty search text changes nothing, but the requery below
                    ' still runs with just "%".
                    If (Not lblsearch.Text = "") Then
                        lblsearch.Text = lblsearch.Text.Remove(lblsearch.Text.Count - 1, 1)
                    End If
                Else
                    lblsearch.Text = lblsearch.Text & e.KeyChar
                End If
                ' The requery happens only while sign is 0. Otherwise the typed text is kept but
                ' the grid is not reloaded.
                If sign = 0 Then
                    If DataGridView1itemlist.Rows.Count > 0 Then
                        ' Reading CurrentCell here relies on a current cell existing whenever the
                        ' grid has rows.
                        curcell = DataGridView1itemlist.CurrentCell.ColumnIndex
                    End If
                    If curcell = 0 Then
                        If likeproduct = 0 Then 'BINDING WITHOUT PRODCUT_like
                            Dim ds As New DataSet
                            Dim sql As String
                            ' OleDb parameters are positional, so the single ? takes the first
                            ' added parameter whatever its name. The trailing literal 0 becomes
                            ' column 7, later headed "Value".
                            sql = "SELECT productname,qty,SaleRate,unitname,companyname,serialno,pack2 as packing,0 from productname p where p.productname like ?"
                            Dim da As New OleDbDataAdapter(sql, cnt)
                            da.SelectCommand.Parameters.AddWithValue("@search", lblsearch.Text & "%")
                            Dim cb As New OleDbCommandBuilder(da)
                            da.Fill(ds, "stockentrywho")
                            DataGridView1itemlist.Columns(0).Width = 400
                            If DataGridView1itemlist.Rows.Count > 0 Then
                                DataGridView1itemlist.CurrentCell = DataGridView1itemlist.Rows(0).Cells(0)
                            End If
                        Else
                            Dim ds As New DataSet
                            Dim sql As String
                            ' Select-list order fixes the grid indexes used throughout: 0
                            ' productname, 1 qty, 2 rate, 3 unitname, 4 companyname, 5 serialno, 6
                            ' packing, 7 value.
                            sql = "SELECT productname,qty,SaleRate,unitname,companyname,serialno,pack2 as packing,0 from productname p where p.productname like ?"
                            Dim da As New OleDbDataAdapter(sql, cnt)
                            da.SelectCommand.Parameters.AddWithValue("@search", lblsearch.Text & "%")
                            Dim cb As New OleDbCommandBuilder(da)
                            da.Fill(ds, "stockentrywho")
                            ' A new DataSet is filled on every keypress, so rebinding replaces all
                            ' rows rather than appending.
                            DataGridView1itemlist.DataSource = (ds.Tables(0))
                            DataGridView1itemlist.Columns(0).Width = 400
                            If DataGridView1itemlist.Rows.Count > 0 Then
                                ' Moving to the first cell of column 0 keeps curcell at 0, so the
                                ' next keystroke searches again.
                                DataGridView1itemlist.CurrentCell = DataGridView1itemlist.Rows(0).Cells(0)
                            End If
                        End If
                    End If
                End If
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        ' This pass runs after every keypress with rows present, including ignored control keys
        ' and after a failed requery.
        If DataGridView1itemlist.Rows.Count > 0 Then
            Try
                Dim packtext As String = ""
                ' Only the current row's product is looked up. The loop runs once per productname
                ' row matching it exactly.
                cmd = New OleDbCommand("select 1,pr.packqty from productname pr where pr.productname=?", cnt)
                cmd.Parameters.AddWithValue("@productname", Convert.ToString(DataGridView1itemlist.CurrentRow.Cells(0).Value))
                reader = cmd.ExecuteReader
                Do While reader.Read
                    If IsDBNull(reader(0)) Then
                        If DataGridView1itemlist.CurrentRow.Cells(1).Value = "" Then
                            DataGridView1itemlist.CurrentRow.Cells(0).Value = ""
                        Else
                            DataGridView1itemlist.CurrentRow.Cells(0).Value = 0
                        End If
                    Else
                        If reader(0) = 0 Then
                            If DataGridView1itemlist.CurrentRow.Cells(1).Value = "" Then
                                DataGridView1itemlist.CurrentRow.Cells(0).Value = ""
                            Else
                                DataGridView1itemlist.CurrentRow.Cells(0).Value = 0
                            End If
                        Else
                            Dim unipro As String = ""
                            Dim pbox, ppack As Integer
                            pbox = 0
                            ppack = 0
                            ' Splits the packing count into boxes and loose packs, one pack at a
                            ' time, rolling over every packqty packs. Packing 7 with packqty 3
                            ' gives boxes 2 and packs 1, shown as "2 - 1". A null packqty leaves
                            ' pbox 0, and a non-numeric packing gives "0 - 0".
                            For i As Double = 0 To Val(DataGridView1itemlist.CurrentRow.Cells(6).Value) - 1 'for each pack
                                ppack = ppack + 1
                                If Not IsDBNull(reader(1)) AndAlso ppack = reader(1) Then ' if pack reach sets pack qty and makes ppack to zero
                                    pbox = pbox + 1
                                    ppack = 0
                                End If
                            Next
                            unipro = pbox & " - " & ppack
                            TextBox1.Text = unipro
                        End If
                    End If
                Loop
                reader.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
            ' The rate column's header follows the cmbrate choice, so an export carries the same
            ' label.
            DataGridView1itemlist.Columns(2).HeaderText = cmbrate.Text
            DataGridView1itemlist.Columns(7).HeaderText = "Value"
            ' Real-time mode replaces column 1 with the summed totalstock of all stockentry rows
            ' for the product. A product with no entries sums to null and shows 0.
            If cmbrealtimestock.Text = "Y" Then
                For rowno As Integer = 0 To DataGridView1itemlist.Rows.Count - 1
                    cmd = New OleDbCommand("select sum(totalstock) from stockentry where productname=?", cnt)
                    cmd.Parameters.AddWithValue("@productname", Convert.ToString(DataGridView1itemlist.Rows(rowno).Cells(0).Value))
                    reader = cmd.ExecuteReader
                    Do While reader.Read
                        If IsDBNull(reader(0)) Then
                            DataGridView1itemlist.Rows(rowno).Cells(1).Value = 0
                        Else
                            DataGridView1itemlist.Rows(rowno).Cells(1).Value = reader(0)
                        End If
                    Loop
                    reader.Close()
                Next
            End If
            Try
                txttotalstockvalue.Text = 0
                ' Each row's rate is overwritten from stockentry according to cmbrate. If several
                ' entries match, the last one read wins. If none match, or the text is none of the
                ' four options, the rate from productname stays.
                For i As Integer = 0 To DataGridView1itemlist.Rows.Count - 1 'only for qty column
                    reader.Close()
                    If cmbrate.Text = "PUR" Then
                        cmd = New OleDbCommand("select purrate from stockentry where productname=?", cnt)
                        cmd.Parameters.AddWithValue("@productname", Convert.ToString(DataGridView1itemlist.Rows(i).Cells(0).Value))
                        reader = cmd.ExecuteReader
                        Do While reader.Read
                            DataGridView1itemlist.Rows(i).Cells(2).Value = reader(0)
                        Loop
                        reader.Close()
                    End If
                    If cmbrate.Text = "SALE" Then
                        cmd = New OleDbCommand("select salerate from stockentry where productname=?", cnt)
                        cmd.Parameters.AddWithValue("@productname", Convert.ToString(DataGridView1itemlist.Rows(i).Cells(0).Value))
                        reader = cmd.ExecuteReader
                        Do While reader.Read
                            DataGridView1itemlist.Rows(i).Cells(2).Value = reader(0)
                        Loop
                        reader.Close()
                    End If
                    If cmbrate.Text = "MRP" Then
                        cmd = New OleDbCommand("select mrprate from stockentry where productname=?", cnt)
                        cmd.Parameters.AddWithValue("@productname", Convert.ToString(DataGridView1itemlist.Rows(i).Cells(0).Value))
                        reader = cmd.ExecuteReader
                        Do While reader.Read
                            DataGridView1itemlist.Rows(i).Cells(2).Value = reader(0)
                        Loop
                        reader.Close()
                    End If
                    ' "N.PUR" reads purrate, the same column as "PUR".
                    If cmbrate.Text = "N.PUR" Then
                        cmd = New OleDbCommand("select purrate from stockentry where productname=?", cnt)
                        cmd.Parameters.AddWithValue("@productname", Convert.ToString(DataGridView1itemlist.Rows(i).Cells(0).Value))
                        reader = cmd.ExecuteReader
                        Do While reader.Read
                            DataGridView1itemlist.Rows(i).Cells(2).Value = reader(0)
                        Loop
                        reader.Close()
                    End If
                    ' Value is rate times quantity through Val, so blank or non-numeric cells
                    ' count as 0. For example, rate 12.5 and qty 4 give 50.
                    DataGridView1itemlist.Rows(i).Cells(7).Value = Val(DataGridView1itemlist.Rows(i).Cells(2).Value) * Val(DataGridView1itemlist.Rows(i).Cells(1).Value)
                    ' Adds onto the box's current text. It is set back to 0 before this loop and in Button6.
                    txttotalstockvalue.Text = Val(txttotalstockvalue.Text) + Val(DataGridView1itemlist.Rows(i).Cells(7).Value)
                    ' With colour display on, any non-zero quantity, negatives included, is marked
                    ' green and zero is marked red.
                    If cmbstockcolourshow.Text = "Y" Then
                        If Not Val(DataGridView1itemlist.Rows(i).Cells(1).Value) = 0 Then
                            DataGridView1itemlist.Rows(i).Cells(1).Style.BackColor = Color.PaleGreen
                        Else
                            DataGridView1itemlist.Rows(i).Cells(1).Style.BackColor = Color.Red
                        End If
                    End If
                Next
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
            ' DataGridView2 is emptied after every refresh of the item grid.
            DataGridView2.Rows.Clear()
        End If
    End Sub

    ''' <summary>
    ''' Exports through Excel interop. Excel cells are 1-based, so rowcount and colcount start at 1,
    ''' with row 1 for headers and data from row 2.
    ''' </summary>
    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        Dim xla As Microsoft.Office.Interop.Excel._Application = New Microsoft.Office.Interop.Excel.ApplicationClass
        Dim xlt As Microsoft.Office.Interop.Excel._Workbook
        xlt = xla.Workbooks.Add
        Dim xlws As Microsoft.Office.Interop.Excel._Worksheet = Nothing
        Try
            xlws = xlt.ActiveSheet
            xlws.Name = "ExportedFromDatGrid"
            Dim rowcount, colcount As Integer
            rowcount = 1
            colcount = 1

            ' flagorange becomes 1 if any first-row cell is orange. Then only orange columns are
            ' exported; otherwise every column is. An empty grid makes Rows(0) throw, and the
            ' Catch shows the message.
            Dim flagorange As Integer
            flagorange = 0
            For ib As Integer = 0 To DataGridView1itemlist.Columns.Count - 1
                If DataGridView1itemlist.Rows(0).Cells(ib).Style.BackColor = Color.Orange Then
                    flagorange = 1
                End If
            Next
            'for header row
            For gcolumn As Integer = 0 To DataGridView1itemlist.Columns.Count - 1
                ' Only the first row's colours decide which columns count. With columns 0 and 2
                ' orange, their headers land in A1 and B1.
                If DataGridView1itemlist.Rows(0).Cells(gcolumn).Style.BackColor = Color.Orange Then
                    If rowcount = 1 Then
                        xlws.Cells(rowcount, colcount) = DataGridView1itemlist.Columns(gcolumn).HeaderText
                    End If
                    colcount = colcount + 1
                End If
                If flagorange = 0 Then
                    If rowcount = 1 Then
                        xlws.Cells(rowcount, colcount) = DataGridView1itemlist.Columns(gcolumn).HeaderText
                    End If
                    colcount = colcount + 1
                End If
            Next

            'for data row
            colcount = 1
            rowcount = rowcount + 1
            For i As Integer = 0 To DataGridView1itemlist.Rows.Count - 1
                For j As Integer = 0 To DataGridView1itemlist.Columns.Count - 1
                    If DataGridView1itemlist.Rows(0).Cells(j).Style.BackColor = Color.Orange Then
                        ' Cells with no value are written as "0.00", so every exported row has the
                        ' same column count as the header.
                        If DataGridView1itemlist.Rows(i).Cells(j).Value <> Nothing Then
                            xlws.Cells(rowcount, colcount) = DataGridView1itemlist.Rows(i).Cells(j).Value.ToString()
                            colcount = colcount + 1
                        Else
                            xlws.Cells(rowcount, colcount) = "0.00"
                            colcount = colcount + 1
                        End If
                    End If
                    If flagorange = 0 Then
                        If DataGridView1itemlist.Rows(i).Cells(j).Value <> Nothing Then
                            xlws.Cells(rowcount, colcount) = DataGridView1itemlist.Rows(i).Cells(j).Value.ToString()
                            colcount = colcount + 1
                        Else
                            xlws.Cells(rowcount, colcount) = "0.00"
                            colcount = colcount + 1
                        End If
                    End If
                Next
                ' colcount resets for each grid row so every data row starts in column A.
                colcount = 1
                rowcount = rowcount + 1
            Next
            ' Writes Stock_Report.xlsx to the user's desktop folder.
            xlt.SaveAs(System.Environment.GetFolderPath(Environment.SpecialFolder.Desktop) & "\Stock_Report.xlsx")
            MessageBox.Show("Export Successful")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            ' Runs on success or failure, closing the workbook without a further save and quitting
            ' Excel.
            xlt.Close(False)
            xla.Quit()
            xlws = Nothing
            xlt = Nothing
            xla = Nothing
        End Try
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Me.AddOwnedForm(softwaresetup)
        softwaresetup.Show()
    End Sub

    Private Sub Button5_Click(sender As System.Object, e As System.EventArgs) Handles Button5.Click
        Me.AddOwnedForm(productnameentry)
        productnameentry.Show()
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Rebuilds reporta from the current grid. The table is cleared first so it holds only the rows
    ''' now shown.
    ''' </summary>
    Private Sub Button6_Click(sender As System.Object, e As System.EventArgs) Handles Button6.Click
        Try
            txttotalstockvalue.Text = 0
            cmd = New OleDbCommand("delete from reporta", cnt)
            cmd.ExecuteNonQuery()
            For int As Integer = 0 To DataGridView1itemlist.Rows.Count - 1
                Dim sumstvalue As Decimal
                sumstvalue = 0
                ' The aggregate returns one row, so a single Read suffices. A product with no
                ' stock entries gives null and keeps sumstvalue at 0.
                cmd = New OleDbCommand("select sum(stockvalue) from stockentry where productname=?", cnt)
                cmd.Parameters.AddWithValue("@productname", Convert.ToString(DataGridView1itemlist.Rows(int).Cells(0).Value))
                reader = cmd.ExecuteReader
                reader.Read()
                If IsDBNull(reader(0)) Then
                Else
                    sumstvalue = Val(reader(0))
                End If
                reader.Close()
                cmd = New OleDbCommand("insert into reporta(r1,r2,r3,r4,r5,r6,r7,r8,r9,r10,r11,r12,r13) values(?,?,?,?,?,?,?,?,?,?,?,?,?)", cnt)
                ' r1 to r5 carry the shop header from homepage on every row, and r6 is always "0".
                cmd.Parameters.AddWithValue("@r1", homepage.Label7.Text)
                cmd.Parameters.AddWithValue("@r2", homepage.Labeladd1.Text)
                cmd.Parameters.AddWithValue("@r3", homepage.Labeladd2.Text)
                cmd.Parameters.AddWithValue("@r4", homepage.lblmobileno1.Text)
                cmd.Parameters.AddWithValue("@r5", homepage.lblregno.Text)
                cmd.Parameters.AddWithValue("@r6", "0")
                ' r7 serialno, r8 product, r9 unit, r10 company, r11 rate, r12 quantity. These
                ' follow the grid column order set by the search query.
                cmd.Parameters.AddWithValue("@r7", Convert.ToString(DataGridView1itemlist.Rows(int).Cells(5).Value))
                cmd.Parameters.AddWithValue("@r8", Convert.ToString(DataGridView1itemlist.Rows(int).Cells(0).Value))
                cmd.Parameters.AddWithValue("@r9", Convert.ToString(DataGridView1itemlist.Rows(int).Cells(3).Value))
                cmd.Parameters.AddWithValue("@r10", Convert.ToString(DataGridView1itemlist.Rows(int).Cells(4).Value))
                cmd.Parameters.AddWithValue("@r11", Convert.ToString(DataGridView1itemlist.Rows(int).Cells(2).Value))
                cmd.Parameters.AddWithValue("@r12", Convert.ToString(DataGridView1itemlist.Rows(int).Cells(1).Value))
                cmd.Parameters.AddWithValue("@r13", sumstvalue)
                cmd.ExecuteNonQuery()
                ' This total sums stockvalue from stockentry, not the grid's rate-times-quantity
                ' column, so it can differ from the keypress total.
                txttotalstockvalue.Text = Val(txttotalstockvalue.Text) + Convert.ToDouble(sumstvalue)
            Next
            cmd = New OleDbCommand("select owneremailid from emailsetup", cnt)
            reader = cmd.ExecuteReader
            ' If emailsetup has several rows, the last address read is the one left in the
            ' receiver box.
            Do While reader.Read
                printshow.txtmailidreceiver.Text = reader(0)
            Loop
            reader.Close()
            ' The send name and report key are set on printshow before it is shown.
            printshow.lblemailsendname.Text = "Stockreport(w)" & "_" & accountwork.Labelcompany.Text
            printshow.Label1printshow.Text = "stockreportshort"
            Me.AddOwnedForm(printshow)
            printshow.Show()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Shows PictureBox1 while CheckBox2 is checked and hides it otherwise.
    ''' </summary>
    Private Sub CheckBox2_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBox2.CheckedChanged
        If CheckBox2.Checked Then
            PictureBox1.Show()
        Else
            PictureBox1.Hide()
        End If
    End Sub
   
End Class
