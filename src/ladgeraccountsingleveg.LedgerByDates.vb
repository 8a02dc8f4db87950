' Builds a single-account ledger for the name in txtname over the datefromsale to datetosale range
' when Button2 is clicked. The handler first reads the account's address, mobile and opening
' balance. It then fills DataGridView1 with one summed sale row per sale date, followed by rows
' from fare and carrying headings, expense and labour heads, sale returns, receipts, journal
' entries, purchases and vouchers. Each amount lands in column 3, summed into txtdramt, or column
' 4, summed into txtcramt. Finally it derives the closing balance into txtbal, turns column 0 back
' into dates, sorts by date and writes a running balance into column 5, with signs depending on
' whether TextBox1 holds "COMPANY-SUNDRY CRE".
Imports CrystalDecisions.CrystalReports.Engine
Imports System.Data.OleDb
Imports System.Data
Imports System.Math
Partial Public Class ladgeraccountsingleveg
    Inherits System.Windows.Forms.Form

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim st, Str As String
        Dim i, j As Integer
        Dim dat As Date
        Dim asum, Bsum As Decimal
        Dim agr, bgr As Decimal
        ' The heading shows the range from homepage's two pickers, while every query below filters
        ' on datefromsale and datetosale, so the two only agree when those controls hold the same
        ' dates.
        txtdaterange.Text = homepage.DateTimePicker1.Text & " TO " & homepage.DateTimePicker2.Text
        Dim cnt As OleDbConnection = Nothing
        Try
            ' Totals are reset to 0 so a second click starts a fresh ledger; later steps add to
            ' these boxes through Val.
            txtopp.Text = 0
            txtdramt.Text = 0
            txtbal.Text = 0
            txtcramt.Text = 0
            DataGridView1.Rows.Clear()
            Str = ""
            ' Some queries run on this local connection and the others on connection.cnt; this one
            ' is closed once every query has run.
            cnt = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\tortanix1.mdb;Persist Security Info=True;Jet OLEDB:Database Password=<db-password>")
            cnt.Open()
            ' Only items 1, 3, 4 and 5 are read, and the literal 0 just fills position 2. OleDb
            ' binds ? markers by position, so the parameter name is never matched. If several
            ' accounts share the name, the last row read sets the fields.
            cmd = New OleDbCommand("select acc.accname,acc.add1,0,acc.mob1,acc.oppdr,acc.oppcr,acc.accgroup,acc.idno,acc.gstin from accountnameentry acc where acc.accname=?", connection.cnt)
            cmd.Parameters.AddWithValue("@name", txtname.Text)
            reader = cmd.ExecuteReader()
            While reader.Read
                txtaddress1.Text = reader.Item(1)
                txtpartymob1.Text = reader.Item(3)
                If TextBox1.Text = "COMPANY-SUNDRY CRE" Then
                    ' For this group the opening balance is credit minus debit, otherwise debit
                    ' minus credit; with oppdr 500 and oppcr 200 that gives -300 here and 300 in
                    ' the other branch.
                    txtopp.Text = reader.Item(5) - reader.Item(4)
                Else
                    txtopp.Text = reader.Item(4) - reader.Item(5)
                End If
            End While
            reader.Close()
            DataGridView1.Rows.Clear()
            ' Jet date literals sit between # marks in month-day-year order, so the format must
            ' stay MM-dd-yyyy. Each distinct sale date becomes a row whose other cells are filled
            ' by the loop below.
            cmd = New OleDbCommand("select distinct sa.entrydate from salegreenvegdetails sa where sa.entrydate between #" & datefromsale.Value.ToString("MM-dd-yyyy") & "# and #" & datetosale.Value.ToString("MM-dd-yyyy") & "# and sa.accountname=?", cnt)
            cmd.Parameters.AddWithValue("@name", txtname.Text)
            rd = cmd.ExecuteReader
            While rd.Read()
                DataGridView1.Rows.Add(New Object() {rd.Item(0)})
            End While
            rd.Close()
            For j = 0 To DataGridView1.Rows.Count - 1
                ' Passing the cell through DateTimePicker1 turns it into a Date that can be
                ' formatted for the query; the same date at both ends of BETWEEN limits the sum to
                ' that one day.
                DateTimePicker1.Text = DataGridView1.Rows(j).Cells(0).Value
                cmd = New OleDbCommand("select sum(sd.totalamtmid) from salegreenvegdetails sd where sd.entrydate between #" & DateTimePicker1.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1.Value.ToString("MM-dd-yyyy") & "# and sd.accountname=?", connection.cnt)
                cmd.Parameters.AddWithValue("@name", txtname.Text)
                rd = cmd.ExecuteReader
                While rd.Read()
                    ' A null sum still labels the row as a sale with a debit of 0, so the next
                    ' query has a number to add to.
                    If IsDBNull(rd.Item(0)) = True Then
                        DataGridView1.Rows(j).Cells(3).Value = 0
                        DataGridView1.Rows(j).Cells(1).Value = "Sale"
                    Else
                        agr = rd.Item(0)
                        DataGridView1.Rows(j).Cells(3).Value = rd.Item(0)
                        DataGridView1.Rows(j).Cells(1).Value = "Sale"
                    End If
                End While
                rd.Close()
                DateTimePicker1.Text = DataGridView1.Rows(j).Cells(0).Value
                ' Fare and carrying charges of the same day are added on top of the detail total,
                ' e.g. 1000 from details plus fare 50 and carrying 20 gives 1070 in column 3.
                cmd = New OleDbCommand("select sum(sd.fareamt),sum(carringamt) from salegreenveg sd where sd.entrydate between #" & DateTimePicker1.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1.Value.ToString("MM-dd-yyyy") & "# and sd.accountname=?", connection.cnt)
                cmd.Parameters.AddWithValue("@name", txtname.Text)
                rd = cmd.ExecuteReader
                While rd.Read()
                    If IsDBNull(rd.Item(0)) = True Then
                        ' When there is no fare sum, only the carrying sum is added, with null
                        ' taken as 0.
                        DataGridView1.Rows(j).Cells(3).Value = Val(DataGridView1.Rows(j).Cells(3).Value) + If(IsDBNull(rd.Item(1)), 0, rd.Item(1))
                    Else
                        DataGridView1.Rows(j).Cells(3).Value = Val(DataGridView1.Rows(j).Cells(3).Value) + rd.Item(0) + rd.Item(1)
                    End If
                End While
                rd.Close()
            Next
            ' From here each query appends rows as date, type, bill or entry number, debit in
            ' column 3, credit in column 4, 0 as a placeholder for the running balance in column
            ' 5, then remarks. Dates get a trailing space, so column 0 holds text until it is
            ' parsed back later. Receipts booked to this account go to the credit column.
            cmd = New OleDbCommand("select mo.dateentry,mo.entrytype,mo.billno,0,mo.incomeamt,mo.remarks from incomeexp mo where mo.accountname= ? and mo.dateentry between #" & datefromsale.Value.ToString("MM-dd-yyyy") & "# and #" & datetosale.Value.ToString("MM-dd-yyyy") & "# and mo.entrytype='RECEIPT'", cnt)
            cmd.Parameters.AddWithValue("@name", txtname.Text)
            rd = cmd.ExecuteReader
            While rd.Read()
                DataGridView1.Rows.Add(New Object() {rd.Item(0) & " ", rd.Item(1), rd.Item(2), rd.Item(3), rd.Item(4), 0, rd.Item(5)})
            End While
            rd.Close()
            '--------------------------
            cmd = New OleDbCommand("select sd.entrydate,sd.entryno,sd.fareamt from salegreenveg sd where sd.fareheadingname=? and sd.entrydate between #" & datefromsale.Value.ToString("MM-dd-yyyy") & "# and #" & datetosale.Value.ToString("MM-dd-yyyy") & "# and sd.fareamt>0", connection.cnt)
            cmd.Parameters.AddWithValue("@name", txtname.Text)
            rd = cmd.ExecuteReader()
            While rd.Read()
                DataGridView1.Rows.Add(New Object() {rd.Item(0) & " ", "Sale-G", rd.Item(1), rd.Item(2), 0, 0, 0, 0})
            End While
            rd.Close()
            cmd = New OleDbCommand("select sd.entrydate,sd.entryno,sd.carringamt from salegreenveg sd where sd.carringheadingname=? and sd.entrydate between #" & datefromsale.Value.ToString("MM-dd-yyyy") & "# and #" & datetosale.Value.ToString("MM-dd-yyyy") & "# and sd.carringamt>0", connection.cnt)
            cmd.Parameters.AddWithValue("@name", txtname.Text)
            rd = cmd.ExecuteReader()
            While rd.Read()
                DataGridView1.Rows.Add(New Object() {rd.Item(0) & " ", "Sale-G", rd.Item(1), rd.Item(2), 0, 0, 0, 0})
            End While
            rd.Close()
            ' The select pads with zeros so the items line up: the charge lands in column 4 as a
            ' credit and columns 5 to 7 get 0. Labour on this head follows the same layout.
            cmd = New OleDbCommand("select sd.entrydate,sd.entryno,0,sd.charge,0,0 from salegreenvegdetails sd where sd.gexphead=? and sd.entrydate between #" & datefromsale.Value.ToString("MM-dd-yyyy") & "# and #" & datetosale.Value.ToString("MM-dd-yyyy") & "# and sd.charge>0", connection.cnt)
            cmd.Parameters.AddWithValue("@name", txtname.Text)
            rd = cmd.ExecuteReader()
            While rd.Read()
                DataGridView1.Rows.Add(New Object() {rd.Item(0) & " ", "Sale-G", rd.Item(1), rd.Item(2), rd.Item(3), rd.Item(4), 0, rd.Item(5)})
            End While
            rd.Close()
            cmd = New OleDbCommand("select sd.entrydate,sd.entryno,0,sd.labouramt,0,0 from salegreenvegdetails sd where sd.labourhead=? and sd.entrydate between #" & datefromsale.Value.ToString("MM-dd-yyyy") & "# and #" & datetosale.Value.ToString("MM-dd-yyyy") & "# and sd.labouramt>0", connection.cnt)
            cmd.Parameters.AddWithValue("@name", txtname.Text)
            rd = cmd.ExecuteReader()
            While rd.Read()
                DataGridView1.Rows.Add(New Object() {rd.Item(0) & " ", "Sale-G", rd.Item(1), rd.Item(2), rd.Item(3), rd.Item(4), 0, rd.Item(5)})
            End While
            rd.Close()
            ' Sale returns for the account are credited with their net total in column 4.
            cmd = New OleDbCommand("select sd.entrydate,sd.entryno,0,sd.totalnetamt,0,0 from salegreenvegreturn sd where sd.accountname=? and sd.entrydate between #" & datefromsale.Value.ToString("MM-dd-yyyy") & "# and #" & datetosale.Value.ToString("MM-dd-yyyy") & "#", connection.cnt)
            cmd.Parameters.AddWithValue("@name", txtname.Text)
            rd = cmd.ExecuteReader()
            While rd.Read()
                DataGridView1.Rows.Add(New Object() {rd.Item(0) & " ", "SaleReturn", rd.Item(1), rd.Item(2), rd.Item(3), rd.Item(4), 0, rd.Item(5)})
            End While
            rd.Close()
            ' Receipts whose type field names this account mirror the earlier receipt rows, with
            ' the amount debited in column 3.
            cmd = New OleDbCommand("select mo.dateentry,mo.entrytype,mo.billno,mo.incomeamt,0,mo.remarks from incomeexp mo where mo.type= ?  and mo.dateentry between #" & datefromsale.Value.ToString("MM-dd-yyyy") & "# and #" & datetosale.Value.ToString("MM-dd-yyyy") & "# and mo.entrytype='RECEIPT'", cnt)
            cmd.Parameters.AddWithValue("@name", txtname.Text)
            rd = cmd.ExecuteReader
            While rd.Read()
                DataGridView1.Rows.Add(New Object() {rd.Item(0) & " ", rd.Item(1), rd.Item(2), rd.Item(3), rd.Item(4), 0, rd.Item(5)})
            End While
            rd.Close()
            ' Journal credits and debits are read in two passes, each taking only its positive
            ' side, so an entry with both amounts yields two rows.
            cmd = New OleDbCommand("select mo.dateentry,mo.entrytype,mo.billno,0,mo.cramt,mo.remarks from journalentry mo where mo.accountname= ?  and mo.dateentry between #" & datefromsale.Value.ToString("MM-dd-yyyy") & "# and #" & datetosale.Value.ToString("MM-dd-yyyy") & "#and mo.cramt>0", cnt)
            cmd.Parameters.AddWithValue("@name", txtname.Text)
            rd = cmd.ExecuteReader
            While rd.Read()
                DataGridView1.Rows.Add(New Object() {rd.Item(0) & " ", rd.Item(1), rd.Item(2), rd.Item(3), rd.Item(4), 0, rd.Item(5)})
            End While
            rd.Close()
            cmd = New OleDbCommand("select mo.dateentry,mo.entrytype,mo.billno,mo.dramt,0,mo.remarks from journalentry mo where mo.accountname= ?  and mo.dateentry between #" & datefromsale.Value.ToString("MM-dd-yyyy") & "# and #" & datetosale.Value.ToString("MM-dd-yyyy") & "#and mo.dramt>0", cnt)
            cmd.Parameters.AddWithValue("@name", txtname.Text)
            rd = cmd.ExecuteReader
            While rd.Read()
                DataGridView1.Rows.Add(New Object() {rd.Item(0) & " ", rd.Item(1), rd.Item(2), rd.Item(3), rd.Item(4), 0, rd.Item(5)})
            End While
            rd.Close()
            ' Purchases are credited with their net amount; the van number and transport name fill
            ' columns 6 and 7.
            cmd = New OleDbCommand("select sa.entrydate,sa.entrytype,sa.entryno,0,sa.netamt,sa.vanno,sa.transportname from purchasegreenveg sa where sa.accountname=? and entrydate between #" & datefromsale.Value.ToString("MM-dd-yyyy") & "# and #" & datetosale.Value.ToString("MM-dd-yyyy") & "#", cnt)
            cmd.Parameters.AddWithValue("@name", txtname.Text)
            rd = cmd.ExecuteReader
            While rd.Read()
                DataGridView1.Rows.Add(New Object() {rd.Item(0) & " ", rd.Item(1), rd.Item(2), rd.Item(3), rd.Item(4), 0, rd.Item(5), rd.Item(6)})
            End While
            rd.Close()
            ' Vouchers paid to this account are debited, while the next query credits vouchers
            ' whose type names it; these rows keep the date without a trailing space.
            cmd = New OleDbCommand("select mo.dateentry,mo.entrytype,mo.billno,mo.expamt,0,mo.remarks from incomeexp mo where mo.accountname= ? and mo.dateentry between #" & datefromsale.Value.ToString("MM-dd-yyyy") & "# and #" & datetosale.Value.ToString("MM-dd-yyyy") & "# and mo.entrytype='VOUCHER'", cnt)
            cmd.Parameters.AddWithValue("@name", txtname.Text)
            rd = cmd.ExecuteReader
            While rd.Read()
                DataGridView1.Rows.Add(New Object() {rd.Item(0), rd.Item(1), rd.Item(2), rd.Item(3), rd.Item(4), 0, rd.Item(5)})
            End While
            rd.Close()
            cmd = New OleDbCommand("select mo.dateentry,mo.entrytype,mo.billno,0,mo.expamt,mo.remarks from incomeexp mo where mo.type= ? and mo.dateentry between #" & datefromsale.Value.ToString("MM-dd-yyyy") & "# and #" & datetosale.Value.ToString("MM-dd-yyyy") & "# and mo.entrytype='VOUCHER'", cnt)
            cmd.Parameters.AddWithValue("@name", txtname.Text)
            rd = cmd.ExecuteReader
            While rd.Read()
                DataGridView1.Rows.Add(New Object() {rd.Item(0), rd.Item(1), rd.Item(2), rd.Item(3), rd.Item(4), 0, rd.Item(5)})
            End While
            rd.Close()
            ' Every branch adds column 3 to the debit total and column 4 to the credit total, so
            ' the totals are the same whichever branch runs; Val reads the box text back as a
            ' number on each pass.
            For i = 0 To DataGridView1.Rows.Count - 1
                If TextBox1.Text = "SUPPLIER-SUNDRY CRE" And txtdramt.Text > txtcramt.Text Then
                    txtdramt.Text = Val(txtdramt.Text) + DataGridView1.Rows(i).Cells(3).Value
                    txtcramt.Text = Val(txtcramt.Text) + DataGridView1.Rows(i).Cells(4).Value
                ElseIf TextBox1.Text = "SUPPLIER-SUNDRY CRE" And txtdramt.Text < txtcramt.Text Then
                    txtdramt.Text = Val(txtdramt.Text) + DataGridView1.Rows(i).Cells(3).Value
                    txtcramt.Text = Val(txtcramt.Text) + DataGridView1.Rows(i).Cells(4).Value
                Else
                    txtdramt.Text = Val(txtdramt.Text) + DataGridView1.Rows(i).Cells(3).Value
                    txtcramt.Text = Val(txtcramt.Text) + DataGridView1.Rows(i).Cells(4).Value
                End If
            Next
            Call openingbalance()
            If TextBox1.Text = "COMPANY-SUNDRY CRE" Then
                ' For this group the opening balance counts as a credit: opening 300, debits 1000
                ' and credits 400 give 1000 - 700 = 300, while the other branch gives 300 + 1000 -
                ' 400 = 900.
                txtbal.Text = Round(Val(txtdramt.Text) - Val(Val(txtcramt.Text) + Val(txtopp.Text)), 2)
            Else
                txtbal.Text = Round(Val(txtopp.Text) + Val(txtdramt.Text) - Val(txtcramt.Text), 2)
            End If
            reader.Close()
            ' All queries are done, so the local connection is closed before the grid is reworked.
            cnt.Close()
            DataGridView1.Columns(0).DefaultCellStyle.Format = "dd/MM/yyyy"
            ' Column 0 holds text for most rows. Parsing each value back to a Date makes the sort
            ' below order by date rather than by string and lets the dd/MM/yyyy format apply.
            ' Parse follows the current culture settings.
            For j = 0 To DataGridView1.Rows.Count - 1
                st = DataGridView1.Rows(j).Cells(0).Value
                dat = DateTime.Parse(st)
                DataGridView1.Rows(j).Cells(0).Value = dat
            Next
            '------------------------------------------------------------------------------------------------------------------------------
            DataGridView1.Sort(Column1, System.ComponentModel.ListSortDirection.Ascending)
            ' The running balance is the opening balance, taken on the side the closing balance takes
            ' it, plus cumulative debits minus cumulative credits, so the last row matches the closing
            ' balance. With opening 0, a debit of 100 followed by a credit of 40 shows 100, then 60.
            For j = 0 To DataGridView1.Rows.Count - 1
                ' asum and bgr start at 0 and hold the debits and credits up to and including this
                ' row. For this group the opening balance enters negated, so an opening of 300
                ' followed by a debit of 100 shows -200.
                asum += DataGridView1.Rows(j).Cells(3).Value
                DataGridView1.Rows(j).Cells(5).Value = asum
                bgr = bgr + DataGridView1.Rows(j).Cells(4).Value
                DataGridView1.Rows(j).Cells(5).Value = If(TextBox1.Text = "COMPANY-SUNDRY CRE", -1, 1) * CDec(Val(txtopp.Text)) + asum - bgr
            Next
            ' Moves focus to the grid once it is filled.
            DataGridView1.Select()
        Catch ex As Exception
            ' Any failure, such as date text that cannot be parsed, stops the build and shows the
            ' message; rows already added stay in the grid.
            MsgBox(ex.Message)
        Finally
            ' This also runs on success, when the readers and connection are already closed;
            ' closing a closed reader or connection again has no effect.
            If reader IsNot Nothing Then reader.Close()
            If rd IsNot Nothing Then rd.Close()
            If cnt IsNot Nothing Then cnt.Close()
        End Try
        ' Sits outside the Try, so the group box is hidden after success or failure alike.
        GroupBox4.Hide()
    End Sub
End Class
