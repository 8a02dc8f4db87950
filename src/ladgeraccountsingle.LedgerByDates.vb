' Builds a one-account ledger for the name in txtname over the datefromsale to datetosale range
' when Button2 is clicked. It first reads the account's address, mobile and signed opening balance
' through the shared connection.cnt. It then runs a fixed sequence of queries over the sale,
' estimate, income/expense, journal, credit-note, purchase and debit-note tables, adding each
' match as a grid row with the debit in cell 3 and the credit in cell 4. Once all rows are in,
' VOUCHER and RECEIPT rows get their other account in cell 10, and the two amount columns are
' totalled into txtdramt and txtcramt with txtbal as the closing balance. Last, cell 0 is turned
' into DateTime values, the grid is sorted and the running balance is written to cell 5.
Imports System.Data.OleDb

Partial Public Class ladgeraccountsingle
    Inherits System.Windows.Forms.Form

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim d As String
        Dim dramt, cramt As Decimal
        Dim i, j, r, c As Integer
        Dim dtpdate As DateTime
        Dim dr As OleDbDataReader

        ' The caption comes from the homepage pickers, but every query below filters on
        ' datefromsale and datetosale, so the caption shows the queried range only when those
        ' controls agree.
        txtdaterange.Text = homepage.DateTimePicker1.Text + " TO " + homepage.DateTimePicker2.Text
        Try

            ' The totals loop further down adds to Val of these boxes, so they must start at zero
            ' on every click or a second click would add onto the first.
            txtopp.Text = 0
            txtdramt.Text = 0
            txtbal.Text = 0
            txtcramt.Text = 0

            DataGridView1.Rows.Clear()
            Dim s As String = ""

            Dim conn As New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\tortanix1.mdb;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD")
            conn.Open()
            ' This lookup runs on connection.cnt, which is not opened here, so that connection
            ' must already be open. If several accounts share the name, the last row read wins.
            connection.cmd = New OleDb.OleDbCommand("select acc.accname,acc.add1,0,acc.mob1,acc.oppdr,acc.oppcr,acc.accgroup,acc.idno,acc.gstin from accountnameentry acc where acc.accname=?", connection.cnt)
            connection.cmd.Parameters.AddWithValue("?", txtname.Text)
            connection.reader = connection.cmd.ExecuteReader
            Do While connection.reader.Read
                ' A DBNull address or mobile fails this assignment, throws, and lands in the
                ' Catch, which leaves the grid empty.
                txtaddress1.Text = connection.reader(1)
                txtpartymob1.Text = connection.reader(3)
                ' The sign of the opening balance depends on the group in TextBox1. COMPANY-SUNDRY
                ' CRE and SUPPLIER-SUNDRY CRE use oppcr - oppdr, and every other group uses oppdr - oppcr.
                If TextBox1.Text = "COMPANY-SUNDRY CRE" Or TextBox1.Text = "SUPPLIER-SUNDRY CRE" Then
                    txtopp.Text = connection.reader(5) - connection.reader(4)
                Else
                    txtopp.Text = connection.reader(4) - connection.reader(5)
                End If
            Loop
            ' The reader is closed before the grid queries start, since every later query reuses
            ' connection.cmd.
            connection.reader.Close()
            DataGridView1.Rows.Clear()
            ' Each period query puts the dates into the SQL as Jet #MM-dd-yyyy# literals, and
            ' BETWEEN includes both end days. Only the account name goes through the positional
            ' "?" parameter.
            connection.cmd = New OleDb.OleDbCommand("select sa.invdate,sa.entrytype,sa.invno,sa.netamt,0,sa.invnotes,sa.vehicalname from saleentry sa where sa.accountname=? and sa.invdate between #" + datefromsale.Value.ToString("MM-dd-yyyy") + "# and #" + datetosale.Value.ToString("MM-dd-yyyy") + "#", conn)
            connection.cmd.Parameters.AddWithValue("?", txtname.Text)
            dr = connection.cmd.ExecuteReader
            Do While dr.Read
                ' Sale rows are laid out as cell 0 date, 1 entry type, 2 invoice number, 3 debit,
                ' 4 credit, 5 running balance (0 for now), 6 notes, 7 a zero and 8 vehicle. Adding
                ' " " to the date makes it text, which is parsed back into a date after the
                ' totals.
                DataGridView1.Rows.Add(dr(0) & " ", dr(1), dr(2), dr(3), dr(4), 0, dr(5), 0, dr(6))
            Loop
            dr.Close()
            ' The money received on a sale becomes its own credit row. For example, an invoice
            ' with net 5000 and receiveamt 2000 gives a 5000 debit row and a 2000 credit row, a
            ' net effect of 3000 on the account.
            connection.cmd = New OleDb.OleDbCommand("select mo.invdate,mo.entrytype,mo.invno,0,mo.receiveamt from saleentry mo where mo.accountname= ? and mo.invdate between #" + datefromsale.Value.ToString("MM-dd-yyyy") + "# and #" + datetosale.Value.ToString("MM-dd-yyyy") + "# and mo.receiveamt>0", conn)
            connection.cmd.Parameters.AddWithValue("?", txtname.Text)
            dr = connection.cmd.ExecuteReader
            Do While dr.Read
                ' The "MRT-" and "ADJNO-" prefixes mean these rows never equal "VOUCHER" or
                ' "RECEIPT" in the cell 10 lookups further down.
                DataGridView1.Rows.Add(dr(0) & " ", "MRT-" & dr(1), "ADJNO-" & dr(2), dr(3), dr(4))
            Loop
            dr.Close()

            connection.cmd = New OleDb.OleDbCommand("select sa.invdate,sa.entrytype,sa.invno,sa.netamt,0,sa.invnotes,sa.vehicalname from saleentryest sa where sa.accountname=? and sa.invdate between #" + datefromsale.Value.ToString("MM-dd-yyyy") + "# and #" + datetosale.Value.ToString("MM-dd-yyyy") + "#", conn)
            connection.cmd.Parameters.AddWithValue("?", txtname.Text)
            dr = connection.cmd.ExecuteReader
            Do While dr.Read
                DataGridView1.Rows.Add(dr(0) & " ", dr(1), dr(2), dr(3), dr(4), 0, dr(5), 0, dr(6))
            Loop
            dr.Close()


            connection.cmd = New OleDb.OleDbCommand("select sa.invdate,sa.entrytype,sa.invno,sa.netamt,0,sa.invnotes,sa.entryno,sa.accountname,sa.vehicalname from saleentrywho sa where sa.accountname=? and sa.invdate between #" + datefromsale.Value.ToString("MM-dd-yyyy") + "# and #" + datetosale.Value.ToString("MM-dd-yyyy") + "#", conn)
            connection.cmd.Parameters.AddWithValue("?", txtname.Text)
            dr = connection.cmd.ExecuteReader
            Do While dr.Read
                ' Rows from saleentrywho put entryno in cell 7, vehicle in 8 and account name in
                ' 9, and prefix the notes with "Dr | ".
                DataGridView1.Rows.Add(dr(0) & " ", dr(1), dr(2), dr(3), dr(4), 0, "Dr | " & dr(5), dr(6), dr(8), dr(7))
            Loop
            dr.Close()
            connection.cmd = New OleDb.OleDbCommand("select mo.invdate,mo.entrytype,mo.invno,0,mo.receiveamt,mo.entryno,mo.accountname,mo.cashreceiveamt,mo.otherreceiveamt from saleentrywho mo where  mo.accountname=? and mo.invdate between #" + datefromsale.Value.ToString("MM-dd-yyyy") + "# and #" + datetosale.Value.ToString("MM-dd-yyyy") + "# and mo.receiveamt>0", conn)
            connection.cmd.Parameters.AddWithValue("?", txtname.Text)
            dr = connection.cmd.ExecuteReader
            Do While dr.Read
                ' Receipt rows give the cash and online split inside the number text, leave cells
                ' 7 to 9 blank and put the account name in cell 10.
                DataGridView1.Rows.Add(dr(0) & " ", "MRT-" & dr(1), "ADJNO-" & dr(2) & " / " & dr(5) & ",[ Cash Rec: " & dr(7) & ",Online Rec:" & dr(8) & " ]", dr(3), dr(4), 0, "Cr | ", " ", " ", " ", dr(6))
            Loop
            dr.Close()
            If txtname.Text = "CASH-IN-HAND" Then
                ' For the cash account this query has no account filter and no parameter. It takes
                ' the cash part of receipts on every account's saleentrywho entries and puts it in
                ' the credit cell.
                connection.cmd = New OleDb.OleDbCommand("select mo.invdate,mo.entrytype,mo.invno,0,mo.cashreceiveamt,mo.entryno,mo.accountname,mo.cashreceiveamt,mo.otherreceiveamt from saleentrywho mo where mo.invdate between #" + datefromsale.Value.ToString("MM-dd-yyyy") + "# and #" + datetosale.Value.ToString("MM-dd-yyyy") + "# and mo.cashreceiveamt>0", conn)
                dr = connection.cmd.ExecuteReader
                Do While dr.Read
                    DataGridView1.Rows.Add(dr(0) & " ", "MRT-" & dr(1), "ADJNO-" & dr(2) & " / " & dr(5) & ",[ Cash Rec: " & dr(7) & ",Online Rec:" & dr(8) & " ]", dr(3), dr(4), 0, "Cr | ", " ", " ", " ", dr(6))
                Loop
                dr.Close()
            End If

            connection.cmd = New OleDb.OleDbCommand("select sa.invdate,sa.entrytype,sa.invno,sa.netamt,0,sa.invnotes,sa.entryno,sa.accountname from saleentryflex sa where sa.accountname=? and sa.invdate between #" + datefromsale.Value.ToString("MM-dd-yyyy") + "# and #" + datetosale.Value.ToString("MM-dd-yyyy") + "#", conn)
            connection.cmd.Parameters.AddWithValue("?", txtname.Text)
            dr = connection.cmd.ExecuteReader
            Do While dr.Read
                ' This call passes 13 values and puts the account name in cell 12, so the grid
                ' must have at least 13 columns or Rows.Add throws.
                DataGridView1.Rows.Add(dr(0) & " ", dr(1), dr(2), dr(3), dr(4), 0, dr(5), dr(6), " ", " ", " ", " ", dr(7))
            Loop
            dr.Close()

            connection.cmd = New OleDb.OleDbCommand("select sa.invdate,sa.entrytype,sa.invno,sa.netamt,0,sa.invnotes,sa.vehicalname,sa.accountname,sa.entryno from saleentrywhoest sa where sa.accountname=? and sa.invdate between #" + datefromsale.Value.ToString("MM-dd-yyyy") + "# and #" + datetosale.Value.ToString("MM-dd-yyyy") + "#", conn)
            connection.cmd.Parameters.AddWithValue("?", txtname.Text)
            dr = connection.cmd.ExecuteReader
            Do While dr.Read
                ' saleentrywhoest selects vehicalname before entryno, so dr(8) (entryno) and dr(6)
                ' (vehicle) are swapped back here to match the saleentrywho layout in cells 7 and
                ' 8.
                DataGridView1.Rows.Add(dr(0) & " ", dr(1), dr(2), dr(3), dr(4), 0, dr(5), dr(8), dr(6), dr(7))
            Loop
            dr.Close()

            connection.cmd = New OleDb.OleDbCommand("select mo.invdate,mo.entrytype,mo.invno,0,mo.receiveamt,mo.entryno,mo.accountname,mo.cashreceiveamt,mo.otherreceiveamt from saleentrywhoest mo where mo.accountname=? and mo.invdate between #" + datefromsale.Value.ToString("MM-dd-yyyy") + "# and #" + datetosale.Value.ToString("MM-dd-yyyy") + "# and mo.receiveamt>0", conn)
            connection.cmd.Parameters.AddWithValue("?", txtname.Text)
            dr = connection.cmd.ExecuteReader
            Do While dr.Read
                DataGridView1.Rows.Add(dr(0) & " ", "MRT-" & dr(1), "ADJNO-" & dr(2) & " / " & dr(5) & ",[ Cash Rec: " & dr(7) & ",Online Rec:" & dr(8) & " ]", dr(3), dr(4), 0, "Cr | ", " ", " ", " ", dr(6))
            Loop
            dr.Close()
            If txtname.Text = "CASH-IN-HAND" Then
                ' This is the same cross-account cash-receipt pull as the one for saleentrywho,
                ' applied to the saleentrywhoest table.
                connection.cmd = New OleDb.OleDbCommand("select mo.invdate,mo.entrytype,mo.invno,0,mo.cashreceiveamt,mo.entryno,mo.accountname,mo.cashreceiveamt,mo.otherreceiveamt from saleentrywhoest mo where mo.invdate between #" + datefromsale.Value.ToString("MM-dd-yyyy") + "# and #" + datetosale.Value.ToString("MM-dd-yyyy") + "# and mo.cashreceiveamt>0", conn)
                dr = connection.cmd.ExecuteReader
                Do While dr.Read
                    DataGridView1.Rows.Add(dr(0) & " ", "MRT-" & dr(1), "ADJNO-" & dr(2) & " / " & dr(5) & ",[ Cash Rec: " & dr(7) & ",Online Rec:" & dr(8) & " ]", dr(3), dr(4), 0, "Cr | ", " ", " ", " ", dr(6))
                Loop
                dr.Close()
            End If

            ' Income entries go in the credit cell. Only rows with a positive incomeamt are taken
            ' here.
            connection.cmd = New OleDb.OleDbCommand("select mo.dateentry,mo.entrytype,mo.billno,0,mo.incomeamt,mo.remarks from incomeexp mo where mo.accountname= ? and mo.dateentry between #" + datefromsale.Value.ToString("MM-dd-yyyy") + "# and #" + datetosale.Value.ToString("MM-dd-yyyy") + "# and mo.incomeamt>0", conn)
            connection.cmd.Parameters.AddWithValue("?", txtname.Text)
            dr = connection.cmd.ExecuteReader
            Do While dr.Read
                DataGridView1.Rows.Add(dr(0) & " ", dr(1), dr(2), dr(3), dr(4), 0, dr(5))
            Loop
            dr.Close()
            ' Cancelled receipts are matched by entry type alone, with no amount test, so they
            ' appear whatever their incomeamt.
            connection.cmd = New OleDb.OleDbCommand("select mo.dateentry,mo.entrytype,mo.billno,0,mo.incomeamt,mo.remarks from incomeexp mo where mo.accountname= ? and mo.dateentry between #" + datefromsale.Value.ToString("MM-dd-yyyy") + "# and #" + datetosale.Value.ToString("MM-dd-yyyy") + "# and entrytype='Cancel(Rec)'", conn)
            connection.cmd.Parameters.AddWithValue("?", txtname.Text)
            dr = connection.cmd.ExecuteReader
            Do While dr.Read
                DataGridView1.Rows.Add(dr(0) & " ", dr(1), dr(2), dr(3), dr(4), 0, dr(5))
            Loop
            dr.Close()
            If DataGridView1.Rows.Count > 0 Then
                ' Fills cell 10 with the other side of each voucher or receipt. A VOUCHER looks up
                ' its 'Dr' line and a RECEIPT its 'Cr' line, both matched on billno.
                For i = 0 To DataGridView1.Rows.Count - 1
                    If DataGridView1.Rows(i).Cells(1).Value = "VOUCHER" Then
                        ' The bill number from cell 2 is written straight into the SQL as an
                        ' unquoted literal, so it must be numeric for the statement to parse. If
                        ' several lines match, the last name read stays.
                        connection.cmd = New OleDb.OleDbCommand("select mo.accountname from incomeexp mo where mo.billno=" & DataGridView1.Rows(i).Cells(2).Value & " and mo.entrytype='VOUCHER' and mo.drcrname='Dr'", conn)
                        dr = connection.cmd.ExecuteReader
                        Do While dr.Read
                            DataGridView1.Rows(i).Cells(10).Value = dr(0)
                        Loop
                        dr.Close()

                    End If
                    If DataGridView1.Rows(i).Cells(1).Value = "RECEIPT" Then
                        connection.cmd = New OleDb.OleDbCommand("select mo.accountname from incomeexp mo where mo.billno=" & DataGridView1.Rows(i).Cells(2).Value & " and mo.entrytype='RECEIPT' and mo.drcrname='Cr'", conn)
                        dr = connection.cmd.ExecuteReader
                        Do While dr.Read
                            DataGridView1.Rows(i).Cells(10).Value = dr(0)
                        Loop
                        dr.Close()

                    End If
                Next i
            End If

            ' Journal lines are split into two queries, credits (cramt > 0) into cell 4 and debits
            ' (dramt > 0) into cell 3. A line with both amounts positive gives two rows.
            connection.cmd = New OleDb.OleDbCommand("select mo.dateentry,mo.entrytype,mo.billno,0,mo.cramt,mo.remarks from journalentry mo where mo.accountname= ?  and mo.dateentry between #" + datefromsale.Value.ToString("MM-dd-yyyy") + "# and #" + datetosale.Value.ToString("MM-dd-yyyy") + "#and mo.cramt>0", conn)
            connection.cmd.Parameters.AddWithValue("?", txtname.Text)
            dr = connection.cmd.ExecuteReader
            Do While dr.Read
                DataGridView1.Rows.Add(dr(0) & " ", dr(1), dr(2), dr(3), dr(4), 0, dr(5))
            Loop
            dr.Close()
            connection.cmd = New OleDb.OleDbCommand("select mo.dateentry,mo.entrytype,mo.billno,mo.dramt,0,mo.remarks from journalentry mo where mo.accountname= ?  and mo.dateentry between #" + datefromsale.Value.ToString("MM-dd-yyyy") + "# and #" + datetosale.Value.ToString("MM-dd-yyyy") + "#and mo.dramt>0", conn)
            connection.cmd.Parameters.AddWithValue("?", txtname.Text)
            dr = connection.cmd.ExecuteReader
            Do While dr.Read
                DataGridView1.Rows.Add(dr(0) & " ", dr(1), dr(2), dr(3), dr(4), 0, dr(5))
            Loop
            dr.Close()


            ' Credit notes put netamt in the credit cell and copy entryno into both cell 2 and
            ' cell 7.
            connection.cmd = New OleDb.OleDbCommand("select sa.invdate,sa.entrytype,sa.entryno,0,sa.netamt,sa.invnotes,sa.vehicalname from creditnoteentry sa where sa.accountname=? and sa.invdate between #" + datefromsale.Value.ToString("MM-dd-yyyy") + "# and #" + datetosale.Value.ToString("MM-dd-yyyy") + "#", conn)
            connection.cmd.Parameters.AddWithValue("?", txtname.Text)
            dr = connection.cmd.ExecuteReader
            Do While dr.Read
                DataGridView1.Rows.Add(dr(0) & " ", dr(1), dr(2), dr(3), dr(4), 0, dr(5), dr(2))
            Loop
            dr.Close()

            connection.cmd = New OleDb.OleDbCommand("select sa.invdate,sa.entrytype,sa.entryno,0,sa.netamt,sa.invnotes,sa.vehicalname from purchaseentry sa where sa.accountname=? and sa.invdate between #" + datefromsale.Value.ToString("MM-dd-yyyy") + "# and #" + datetosale.Value.ToString("MM-dd-yyyy") + "#", conn)
            connection.cmd.Parameters.AddWithValue("?", txtname.Text)
            dr = connection.cmd.ExecuteReader
            Do While dr.Read
                DataGridView1.Rows.Add(dr(0) & " ", dr(1), dr(2), dr(3), dr(4), 0, dr(5), dr(2))
                ' Label12 is rewritten for each row read, using the grid's full row count at that
                ' moment, which includes rows added by the earlier queries.
                Label12.Text = "No Of Pur :" & DataGridView1.Rows.Count
            Loop
            dr.Close()

            connection.cmd = New OleDb.OleDbCommand("select sa.invdate,sa.entrytype,sa.entryno,0,sa.netamt,sa.invnotes,sa.vehicalname from purchaseentryestimate sa where sa.accountname=? and sa.invdate between #" + datefromsale.Value.ToString("MM-dd-yyyy") + "# and #" + datetosale.Value.ToString("MM-dd-yyyy") + "#", conn)
            connection.cmd.Parameters.AddWithValue("?", txtname.Text)
            dr = connection.cmd.ExecuteReader
            Do While dr.Read
                DataGridView1.Rows.Add(dr(0) & " ", dr(1), dr(2), dr(3), dr(4), 0, dr(5), dr(2))
                Label12.Text = "No Of Pur :" & DataGridView1.Rows.Count
            Loop
            dr.Close()

            ' Expense vouchers are debits. These dates get no trailing space, so cell 0 holds a
            ' date value here rather than text, and the conversion loop below handles both.
            connection.cmd = New OleDb.OleDbCommand("select mo.dateentry,mo.entrytype,mo.billno,mo.expamt,0,mo.remarks from incomeexp mo where mo.accountname= ? and mo.dateentry between #" + datefromsale.Value.ToString("MM-dd-yyyy") + "# and #" + datetosale.Value.ToString("MM-dd-yyyy") + "# and mo.mode='VOUCHER' and mo.expamt>0", conn)
            connection.cmd.Parameters.AddWithValue("?", txtname.Text)
            dr = connection.cmd.ExecuteReader
            Do While dr.Read
                DataGridView1.Rows.Add(dr(0), dr(1), dr(2), dr(3), dr(4), 0, dr(5))
            Loop
            dr.Close()
            connection.cmd = New OleDb.OleDbCommand("select mo.dateentry,mo.entrytype,mo.billno,mo.expamt,0,mo.remarks from incomeexp mo where mo.accountname= ? and mo.dateentry between #" + datefromsale.Value.ToString("MM-dd-yyyy") + "# and #" + datetosale.Value.ToString("MM-dd-yyyy") + "# and mo.mode='VOUCHER' and mo.entrytype='Cancel(Vou)'", conn)
            connection.cmd.Parameters.AddWithValue("?", txtname.Text)
            dr = connection.cmd.ExecuteReader
            Do While dr.Read
                DataGridView1.Rows.Add(dr(0), dr(1), dr(2), dr(3), dr(4), 0, dr(5))
            Loop
            dr.Close()
            ' This second pass repeats the cell 10 lookup over the whole grid, rows already filled
            ' included, so the voucher rows added since the first pass also get their other
            ' account.
            If DataGridView1.Rows.Count > 0 Then
                For j = 0 To DataGridView1.Rows.Count - 1
                    If DataGridView1.Rows(j).Cells(1).Value = "VOUCHER" Then
                        connection.cmd = New OleDb.OleDbCommand("select mo.accountname from incomeexp mo where mo.billno=" & DataGridView1.Rows(j).Cells(2).Value & " and mo.entrytype='VOUCHER' and mo.drcrname='Dr'", conn)
                        dr = connection.cmd.ExecuteReader
                        Do While dr.Read
                            DataGridView1.Rows(j).Cells(10).Value = dr(0)
                        Loop
                        dr.Close()

                    End If
                    If DataGridView1.Rows(j).Cells(1).Value = "RECEIPT" Then
                        connection.cmd = New OleDb.OleDbCommand("select mo.accountname from incomeexp mo where mo.billno=" & DataGridView1.Rows(j).Cells(2).Value & " and mo.entrytype='RECEIPT' and mo.drcrname='Cr'", conn)
                        dr = connection.cmd.ExecuteReader
                        Do While dr.Read
                            DataGridView1.Rows(j).Cells(10).Value = dr(0)
                        Loop
                        dr.Close()

                    End If
                Next j
            End If


            ' Payments made against purchases and purchase estimates become debit rows marked
            ' "VOU-". These two queries run on connection.cnt instead of conn.
            connection.cmd = New OleDb.OleDbCommand("select vo.invdate,vo.entrytype,vo.entryno,vo.receiveamt,0,0 from purchaseentry vo where vo.accountname= ? and vo.invdate between #" + datefromsale.Value.ToString("MM-dd-yyyy") + "# and #" + datetosale.Value.ToString("MM-dd-yyyy") + "# and vo.receiveamt>0", connection.cnt)
            connection.cmd.Parameters.AddWithValue("?", txtname.Text)
            dr = connection.cmd.ExecuteReader
            Do While dr.Read
                DataGridView1.Rows.Add(dr(0) & " ", "VOU-" & dr(1), "ADJNO-" & dr(2), dr(3), dr(4), 0, dr(5))
            Loop
            dr.Close()

            connection.cmd = New OleDb.OleDbCommand("select vo.invdate,vo.entrytype,vo.entryno,vo.receiveamt,0,0 from purchaseentryestimate vo where vo.accountname= ? and vo.invdate between #" + datefromsale.Value.ToString("MM-dd-yyyy") + "# and #" + datetosale.Value.ToString("MM-dd-yyyy") + "# and vo.receiveamt>0", connection.cnt)
            connection.cmd.Parameters.AddWithValue("?", txtname.Text)
            dr = connection.cmd.ExecuteReader
            Do While dr.Read
                DataGridView1.Rows.Add(dr(0) & " ", "VOU-" & dr(1), "ADJNO-" & dr(2), dr(3), dr(4), 0, dr(5))
            Loop
            dr.Close()

            ' Debit notes put netamt in the debit cell, the reverse of credit notes.
            connection.cmd = New OleDb.OleDbCommand("select sa.invdate,sa.entrytype,sa.entryno,sa.netamt,0,sa.invnotes,sa.vehicalname from debitnoteentry sa where sa.accountname=? and sa.invdate between #" + datefromsale.Value.ToString("MM-dd-yyyy") + "# and #" + datetosale.Value.ToString("MM-dd-yyyy") + "#", conn)
            connection.cmd.Parameters.AddWithValue("?", txtname.Text)
            dr = connection.cmd.ExecuteReader
            Do While dr.Read
                DataGridView1.Rows.Add(dr(0) & " ", dr(1), dr(2), dr(3), dr(4), 0, dr(5), dr(2))
            Loop
            dr.Close()

            ' Each branch adds the same two cells, so whichever branch runs, txtdramt ends as the
            ' sum of cell 3 and txtcramt as the sum of cell 4 over every row.
            For r = 0 To DataGridView1.Rows.Count - 1
                If TextBox1.Text = "SUPPLIER-SUNDRY CRE" And txtdramt.Text > txtcramt.Text Then
                    txtdramt.Text = Val(txtdramt.Text) + DataGridView1.Rows(r).Cells(3).Value
                    txtcramt.Text = Val(txtcramt.Text) + DataGridView1.Rows(r).Cells(4).Value
                ElseIf TextBox1.Text = "SUPPLIER-SUNDRY CRE" And txtdramt.Text < txtcramt.Text Then
                    txtdramt.Text = Val(txtdramt.Text) + DataGridView1.Rows(r).Cells(3).Value
                    txtcramt.Text = Val(txtcramt.Text) + DataGridView1.Rows(r).Cells(4).Value

                Else
                    txtdramt.Text = Val(txtdramt.Text) + DataGridView1.Rows(r).Cells(3).Value
                    txtcramt.Text = Val(txtcramt.Text) + DataGridView1.Rows(r).Cells(4).Value

                End If
            Next r
            ' Worked example with opening 500, debits 1200 and credits 300: SUPPLIER-SUNDRY CRE
            ' gives 1200 - (300 + 500) = 400, and any other group gives 500 + 1200 - 300 = 1400.
            ' Both are rounded to two decimals.
            If TextBox1.Text = "SUPPLIER-SUNDRY CRE" Then
                txtbal.Text = Math.Round(Val(txtdramt.Text) - Val(Val(txtcramt.Text) + Val(txtopp.Text)), 2)
            Else
                txtbal.Text = Math.Round(Val(txtopp.Text) + Val(txtdramt.Text) - Val(txtcramt.Text), 2)
            End If
            connection.reader.Close()
            ' The totals and closing balance are fixed here, before sorting. Only the running
            ' balance below depends on row order.
            conn.Close()

            DataGridView1.Columns(0).DefaultCellStyle.Format = "dd/MM/yyyy"

            For c = 0 To DataGridView1.Rows.Count - 1
                ' Text dates, and date values turned to text by the assignment to d, are parsed
                ' with the current culture. DateTime.Parse ignores the trailing space, and a value
                ' it cannot read throws into the Catch.
                d = DataGridView1.Rows(c).Cells(0).Value

                dtpdate = DateTime.Parse(d)


                ' Putting real DateTime values back lets the dd/MM/yyyy format apply and lets the
                ' sort compare dates instead of strings.
                DataGridView1.Rows(c).Cells(0).Value = dtpdate

            Next c

            ' Sorting must come after the conversion above and before the running balance loop,
            ' which depends on row order.
            DataGridView1.Sort(Column1, System.ComponentModel.ListSortDirection.Ascending)


            ' The running balance is txtopp, on the side the closing balance takes it, plus
            ' cumulative debit minus cumulative credit in sorted order. For example, with txtopp 0,
            ' rows debiting 1000 and then crediting 400 show 1000 and then 600.
            For n = 0 To DataGridView1.Rows.Count - 1

                ' dramt and cramt start at zero as fresh locals on each click, so the running
                ' totals never carry over between loads.
                dramt = dramt + DataGridView1.Rows(n).Cells(3).Value
                DataGridView1.Rows(n).Cells(5).Value = dramt

                cramt = cramt + DataGridView1.Rows(n).Cells(4).Value

                ' This overwrites the value written after adding the debit, so cell 5 ends as
                ' the opening plus dramt - cramt.
                DataGridView1.Rows(n).Cells(5).Value = If(TextBox1.Text = "SUPPLIER-SUNDRY CRE", -1, 1) * CDec(Val(txtopp.Text)) + dramt - cramt

            Next n
            ' This moves focus to the finished grid. Any exception earlier in the Try skips it and
            ' shows only the message box, while rows already added stay.
            DataGridView1.Select()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        ' This runs whether or not the load succeeded.
        GroupBox4.Hide()
        If TextBox1.Text = "CASH-IN-HAND" Then
            If CheckBox4.Checked = True Then

                ' The cash opening-balance routine runs only for the CASH-IN-HAND group in
                ' TextBox1 with CheckBox4 ticked, and only after this message box is dismissed.
                MsgBox(" CASH-IN-HAND EFFECT ONLY OPPENING ")
                Call oppcashdatewise()

            End If
        End If

    End Sub
End Class
