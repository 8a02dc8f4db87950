' Builds godown/branch stock and sales reports over an OleDb connection, using the cmd and reader
' variables that every handler reuses; each reader is closed before the next command runs. Button1
' fills DataGridView1 with one row per product, where stock is purchases minus sales minus
' estimates for the chosen godown. Button8 lists sale lines for a date range and then fills each
' row's unit, group and bill-to details with one lookup per row. Button4 writes the sale grid to
' an Excel file on the desktop, and DataGridView1's key-up shows the purchase, sale and estimate
' lines behind the selected product.
Imports System.Data.OleDb
Imports Microsoft.Office.Interop
Public Class godownbranchreport
    Private purqty, purfree, saleqty, salefree As Decimal
    Private saleqtyest, salefreeest As Decimal

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Close()
    End Sub

    Private Sub godownbranchreport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The two detail grids start hidden and are shown only while CheckBox2 is ticked.
        DataGridView2pur.Hide()
        DataGridView2sale.Hide()

        TextBox1.Text = accountwork.Labelcompany.Text
        'godownbranch name--
        cmd = New OleDbCommand("select godownname from godownname", cnt)
        reader = cmd.ExecuteReader
        Do While reader.Read
            cmbgodownbranchname.Items.Add(reader(0))
            ' Both combo boxes get the same godown list, one for the stock report and one for the
            ' sale report.
            ComboBox1.Items.Add(reader(0))
        Loop
        reader.Close()
        ' BATCH-GET
        cmd = New OleDbCommand("select batchname from salessetup", cnt)
        reader = cmd.ExecuteReader
        Do While reader.Read
            ' The loop sets the same header on each read, so column 4 ends up with the batchname
            ' of the last salessetup row, and it keeps its designer text if the table is empty.
            DataGridView1.Columns(4).HeaderText = reader(0)
        Loop
        reader.Close()

    End Sub
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        DataGridView1saleproduct.Rows.Clear()
        ' "ALL" drops the godown filter. The dates are passed as plain dates, so the range is
        ' inclusive of both days as stored by date.
        If ComboBox1.Text = "ALL" Then
            cmd = New OleDbCommand("select productname,godownbranch,batchno,saleqty,purrate,amount,mrprate,saleqty*mrprate,entryno,invdate,accountname from salewhosaledetail  where invdate between ? and ?", cnt)
            cmd.Parameters.AddWithValue("@startdate", DateTimePicker1start.Value.Date)
            cmd.Parameters.AddWithValue("@enddate", DateTimePicker1end.Value.Date)
            reader = cmd.ExecuteReader
            Do While reader.Read
                ' The row layout is: product at 0, unit and group placeholders at 1 and 2, godown
                ' at 3, batch at 4, qty, purrate, amount, mrprate and qty*mrprate at 5 to 9, entry
                ' number at 10, date at 11, account at 12, and address and mobile placeholders at
                ' 13 and 14. The lookups below fill the "." cells.
                DataGridView1saleproduct.Rows.Add(reader(0), ".", ".", reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), reader(9), reader(10), ".", ".")
            Loop
            reader.Close()
        Else
            cmd = New OleDbCommand("select productname,godownbranch,batchno,saleqty,purrate,amount,mrprate,saleqty*mrprate,entryno,invdate,accountname from salewhosaledetail  where godownbranch=? and invdate between ? and ?", cnt)
            cmd.Parameters.AddWithValue("@godownbranch", ComboBox1.Text)
            cmd.Parameters.AddWithValue("@startdate", DateTimePicker1start.Value.Date)
            cmd.Parameters.AddWithValue("@enddate", DateTimePicker1end.Value.Date)
            reader = cmd.ExecuteReader
            Do While reader.Read
                DataGridView1saleproduct.Rows.Add(reader(0), ".", ".", reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), reader(9), reader(10), ".", ".")
            Loop
            reader.Close()
        End If
        ' Each product name and entry number here costs two extra queries, so the time grows with
        ' the number of sale lines.
        For i As Integer = 0 To DataGridView1saleproduct.Rows.Count - 1

            ' GROUP AND UNIT  FETCH----
            cmd = New OleDbCommand("select unitname,groupname from productname where productname=?", cnt)
            cmd.Parameters.AddWithValue("@productname", DataGridView1saleproduct.Rows(i).Cells(0).Value)
            reader = cmd.ExecuteReader
            Do While reader.Read
                ' If the product is missing from productname, the "." placeholders stay. If it
                ' appears twice, the last row read wins.
                DataGridView1saleproduct.Rows(i).Cells(1).Value = reader(0)
                DataGridView1saleproduct.Rows(i).Cells(2).Value = reader(1)
            Loop
            reader.Close()


            'BILL TO BIILL GET
            cmd = New OleDbCommand("select address1,address2,mobileno from saleentrywho where entryno=?", cnt)
            ' Cell 10 holds the entry number that the bill-to address is matched on.
            cmd.Parameters.AddWithValue("@entryno", DataGridView1saleproduct.Rows(i).Cells(10).Value)
            reader = cmd.ExecuteReader
            Do While reader.Read
                ' Both address lines are joined into one cell, such as "Line A, Line B".
                DataGridView1saleproduct.Rows(i).Cells(13).Value = reader(0) & ", " & reader(1)
                DataGridView1saleproduct.Rows(i).Cells(14).Value = reader(2)
            Loop
            reader.Close()

        Next
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        'EXCEL ki coading
        Dim xlApp As New Excel.ApplicationClass
        Dim xlWorkBook As Excel.Workbook = xlApp.Workbooks.Add(System.Type.Missing)
        Dim xlWorkSheet As Excel.Worksheet = Nothing

        Try
            xlWorkSheet = xlWorkBook.ActiveSheet
            xlWorkSheet.Name = "ExportedFromDatGrid"
            Dim rowIndex As Integer = 1
            Dim colIndex As Integer = 1
            ' cFlag becomes 1 when any cell in the first grid row has an orange back colour. In
            ' that case only the orange columns are exported; otherwise every column is.
            Dim cFlag As Integer = 0
            For i = 0 To DataGridView1saleproduct.Columns.Count - 1
                If DataGridView1saleproduct.Rows(0).Cells(i).Style.BackColor = Color.Orange Then
                    cFlag = 1
                End If

            Next
            ' Headers go in sheet row 1. In a given column at most one of the two branches below
            ' writes, because orange columns exist only when cFlag is 1.
            For j = 0 To DataGridView1saleproduct.Columns.Count - 1
                If DataGridView1saleproduct.Rows(0).Cells(j).Style.BackColor = Color.Orange Then
                    If rowIndex = 1 Then
                        xlWorkSheet.Cells(rowIndex, colIndex) = DataGridView1saleproduct.Columns(j).HeaderText
                    End If
                    colIndex = colIndex + 1
                End If
                If cFlag = 0 Then
                    If rowIndex = 1 Then
                        xlWorkSheet.Cells(rowIndex, colIndex) = DataGridView1saleproduct.Columns(j).HeaderText
                    End If
                    colIndex = colIndex + 1
                End If
            Next
            colIndex = 1
            rowIndex = rowIndex + 1
            ' Orange is tested on row 0 only, so one highlighted cell in the first row picks the
            ' whole column for every data row.
            For i = 0 To DataGridView1saleproduct.Rows.Count - 1
                For j = 0 To DataGridView1saleproduct.Columns.Count - 1
                    If DataGridView1saleproduct.Rows(0).Cells(j).Style.BackColor = Color.Orange Then
                        ' Empty cells are written as the text "0.00" so the exported columns keep
                        ' their alignment.
                        If DataGridView1saleproduct.Rows(i).Cells(j).Value <> Nothing Then
                            xlWorkSheet.Cells(rowIndex, colIndex) = DataGridView1saleproduct.Rows(i).Cells(j).Value.ToString()
                            colIndex = colIndex + 1
                        Else
                            xlWorkSheet.Cells(rowIndex, colIndex) = "0.00"
                            colIndex = colIndex + 1
                        End If
                    End If
                    If cFlag = 0 Then
                        If DataGridView1saleproduct.Rows(i).Cells(j).Value <> Nothing Then
                            xlWorkSheet.Cells(rowIndex, colIndex) = DataGridView1saleproduct.Rows(i).Cells(j).Value.ToString()
                            colIndex = colIndex + 1
                        Else
                            xlWorkSheet.Cells(rowIndex, colIndex) = "0.00"
                            colIndex = colIndex + 1
                        End If
                    End If

                Next
                colIndex = 1
                rowIndex = rowIndex + 1
            Next

            ' The file name is fixed, so each export targets the same desktop path.
            xlWorkBook.SaveAs(System.Environment.GetFolderPath(Environment.SpecialFolder.Desktop) & "\" & "Godown-Branch Sale Report" & ".xlsx")
            MessageBox.Show("Export Successfull-> REPORT")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            ' Excel is quit whether or not the save succeeded, so no hidden Excel instance is left
            ' running from this export.
            xlApp.Quit()
            xlWorkBook = Nothing
            xlApp = Nothing
        End Try
    End Sub

    Private Sub cmbshowtype_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbshowtype.SelectedIndexChanged
        If cmbshowtype.Text = "ALL" Then
            Now.AddYears(Val(15))
            ' Choosing "ALL" moves the start date back so the sale report covers everything from
            ' that date onward.
            DateTimePicker1start.Text = "01/01/2020"

        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        DataGridView1.Rows.Clear()
        ' The totals are reset here. Inside the loop each query overwrites them, so no product
        ' inherits the previous product's figures.
        purqty = 0
        purfree = 0

        saleqty = 0
        salefree = 0

        saleqtyest = 0
        salefreeest = 0


        ' "ALL" is not a real godown for stock purposes, so the grid is left empty.
        If cmbgodownbranchname.Text = "ALL" Then
            Exit Sub
        End If


        cmd = New OleDbCommand("select productname,unitname,groupname from productname ", cnt)
        reader = cmd.ExecuteReader
        Do While reader.Read
            ' Columns 3 to 10 start at zero. Only 4 (stock qty) and 5 (stock free) are filled
            ' below.
            DataGridView1.Rows.Add(reader(0), reader(1), reader(2), 0, 0, 0, 0, 0, 0, 0, 0)
        Loop
        reader.Close()

        For i = 0 To DataGridView1.Rows.Count - 1

            'pur item
            cmd = New OleDbCommand("select sum(saleqty),sum(salefree) from purchaseentrydetail  where productname=? and godownbranch=?", cnt)
            cmd.Parameters.AddWithValue("@productname", DataGridView1.Rows(i).Cells(0).Value)
            cmd.Parameters.AddWithValue("@godownbranch", cmbgodownbranchname.Text)
            reader = cmd.ExecuteReader
            Do While reader.Read
                ' SUM over no matching rows returns one row holding DBNull, which is why the null
                ' check stands in for a "no rows" check. Only the qty column is tested, and the
                ' free total is taken on the same basis.
                If IsDBNull(reader(0)) Then
                    purqty = 0
                    purfree = 0
                Else
                    purqty = reader(0)
                    purfree = reader(1)
                End If
            Loop
            reader.Close()

            'sale item
            cmd = New OleDbCommand("select sum(saleqty),sum(salefree) from salewhosaledetail  where productname=? and godownbranch=?", cnt)
            cmd.Parameters.AddWithValue("@productname", DataGridView1.Rows(i).Cells(0).Value)
            cmd.Parameters.AddWithValue("@godownbranch", cmbgodownbranchname.Text)
            reader = cmd.ExecuteReader
            Do While reader.Read
                If IsDBNull(reader(0)) Then
                    saleqty = 0
                    salefree = 0
                Else
                    saleqty = reader(0)
                    salefree = reader(1)
                End If

            Loop
            reader.Close()
            ' estmate be

            cmd = New OleDbCommand("select sum(saleqty),sum(salefree) from salewholsaleestmatedetail  where productname=? and godownbranch=?", cnt)
            cmd.Parameters.AddWithValue("@productname", DataGridView1.Rows(i).Cells(0).Value)
            cmd.Parameters.AddWithValue("@godownbranch", cmbgodownbranchname.Text)
            reader = cmd.ExecuteReader
            Do While reader.Read
                If IsDBNull(reader(0)) Then
                    saleqtyest = 0
                    salefreeest = 0
                Else
                    saleqtyest = reader(0)
                    salefreeest = reader(1)
                End If

            Loop
            reader.Close()

            ' Stock is purchases minus sales minus estimates. For example, 100 purchased, 30 sold
            ' and 20 estimated gives 50; free goods of 10 - (2 + 3) give 5.
            DataGridView1.Rows(i).Cells(4).Value = purqty - Val(saleqty + saleqtyest)
            DataGridView1.Rows(i).Cells(5).Value = purfree - Val(salefree + salefreeest)
        Next

        ' The zero-stock filter runs only on confirmation, after every row has been computed.
        If MsgBox("Do you Want To Remove List Zero Stock", MsgBoxStyle.YesNo + MsgBoxStyle.Information) = MsgBoxResult.Yes Then

            ' Looping from the end means RemoveAt never shifts the index of a row not yet visited.
            For i = DataGridView1.Rows.Count - 1 To 0 Step -1

                ' Only rows where both the qty and the free stock are zero are dropped. A row with
                ' free stock left but no qty stays.
                If Val(DataGridView1.Rows(i).Cells(4).Value) = "0" And Val(DataGridView1.Rows(i).Cells(5).Value) = "0" Then
                    DataGridView1.Rows.RemoveAt(i)
                End If
            Next
        End If

    End Sub

    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        If CheckBox2.Checked = True Then
            DataGridView2sale.Show()
            DataGridView2pur.Show()
        Else
            DataGridView2sale.Hide()
            DataGridView2pur.Hide()
        End If
    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    Private Sub DataGridView1_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1.KeyUp
        ' Details are fetched only while the detail grids are visible, so key-up costs no queries
        ' otherwise.
        If CheckBox2.Checked = True Then
            'Sale Details
            DataGridView2sale.Rows.Clear()
            DataGridView2pur.Rows.Clear()
            ' The grids are cleared before this check, so with no current row they simply stay
            ' empty.
            If DataGridView1.CurrentRow Is Nothing Then Exit Sub


            ' This uses the godown from the stock combo, so the detail rows match the figures
            ' computed by Button1 for that godown.
            cmd = New OleDbCommand("select productname,saleqty,salefree,godownbranch,invdate,entryno from salewhosaledetail where productname=? and godownbranch=? ", cnt)
            cmd.Parameters.AddWithValue("@productname", DataGridView1.CurrentRow.Cells(0).Value)
            cmd.Parameters.AddWithValue("@godownbranch", cmbgodownbranchname.Text)
            reader = cmd.ExecuteReader
            Do While reader.Read
                ' Sale and estimate lines share one grid. The "(sale)" and "(Est)" suffix on the
                ' godown column tells them apart.
                DataGridView2sale.Rows.Add(reader(0), reader(1), reader(2), reader(3) & "(sale)", reader(4), reader(5))
            Loop
            reader.Close()

            'estmate
            cmd = New OleDbCommand("select productname,saleqty,salefree,godownbranch,invdate,entryno from salewholsaleestmatedetail where productname=? and godownbranch=? ", cnt)
            cmd.Parameters.AddWithValue("@productname", DataGridView1.CurrentRow.Cells(0).Value)
            cmd.Parameters.AddWithValue("@godownbranch", cmbgodownbranchname.Text)
            reader = cmd.ExecuteReader
            Do While reader.Read
                DataGridView2sale.Rows.Add(reader(0), reader(1), reader(2), reader(3) & "(Est)", reader(4), reader(5))
            Loop
            reader.Close()
            'Purchase Details
            DataGridView2pur.Rows.Clear()
            ' The purchase rows go to their own grid, tagged "(pur)". Clearing it again here keeps
            ' only the rows from this key-up.
            cmd = New OleDbCommand("select productname,saleqty,salefree,godownbranch,invdate,entryno from purchaseentrydetail where productname=? and godownbranch=? ", cnt)
            cmd.Parameters.AddWithValue("@productname", DataGridView1.CurrentRow.Cells(0).Value)
            cmd.Parameters.AddWithValue("@godownbranch", cmbgodownbranchname.Text)
            reader = cmd.ExecuteReader
            Do While reader.Read
                DataGridView2pur.Rows.Add(reader(0), reader(1), reader(2), reader(3) & "(pur)", reader(4), reader(5))
            Loop
            reader.Close()
        End If
    End Sub
End Class
