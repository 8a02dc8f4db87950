' Builds one account's ledger when the form loads. It reads the account's opening balance, gathers
' dated debit and credit rows from the sale, purchase, receipt, voucher, journal and charge tables
' into DataGridView1, totals both sides, and writes a closing balance marked Dr or Cr. The first
' pass adds one row per distinct sale date, and its debit is that day's sale-detail total plus
' freight and carrying. Later passes append one row per source record, with the debit in column 3
' and the credit in column 4. The date column is then turned into DateTime values, the grid is
' sorted, and column 5 gets a running balance.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.Data
Imports System.Data.OleDb
Partial Public Class ladgeraccountsingleveg
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every query filters on txtname.Text, and the balance side depends on TextBox1.Text, so both
    ''' must already hold the account name and its group when the form is shown. The commands and
    ''' readers are shared members (connection.cmd, connection.reader, rd), and each reader is
    ''' closed before the next command is executed.
    ''' </summary>
    Private Sub ladgeraccountsingle_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        DataGridView2.Hide()
        GroupBox5.Hide()
        GroupBox4.Hide()
        ' Val(-4) yields -4, so the picker is set to the date four years before today.
        DateTimePicker2opp2nd.Text = Now.Date.AddYears(Val(-4))
        ' This range is for display only; none of the queries below filter by it.
        txtdaterange.Text = homepage.DateTimePicker1.Text + " TO " + homepage.DateTimePicker2.Text
        Dim cnt As OleDbConnection = Nothing
        Try
            ' These totals start at 0 because they are built up later by adding to Val of the
            ' current text.
            txtopp.Text = 0
            txtdramt.Text = 0
            txtbal.Text = 0
            DataGridView1.Rows.Clear()
            Dim bdate As String = ""
            cnt = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\tortanix1.mdb;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD")
            cnt.Open()
            ' Columns 4 and 5 are the account's opening debit and credit; the literal 0 at
            ' position 2 is not read.
            connection.cmd = New OleDbCommand("select acc.accname,acc.add1,0,acc.mob1,acc.oppdr,acc.oppcr,acc.accgroup,acc.idno,acc.gstin from accountnameentry acc where acc.accname=?", connection.cnt)
            connection.cmd.Parameters.AddWithValue("@accname", txtname.Text)
            connection.reader = connection.cmd.ExecuteReader
            While connection.reader.Read = True
                txtaddress1.Text = connection.reader(1)
                txtpartymob1.Text = connection.reader(3)
                ' For the COMPANY-SUNDRY CRE group the opening balance is credit minus debit; for
                ' any other group it is debit minus credit. With oppdr 500 and oppcr 200, other
                ' groups get 300 and the company group gets -300.
                If TextBox1.Text = "COMPANY-SUNDRY CRE" Then
                    txtopp.Text = connection.reader(5) - connection.reader(4)
                Else
                    txtopp.Text = connection.reader(4) - connection.reader(5)
                End If
            End While
            connection.reader.Close()
            DataGridView1.Rows.Clear()
            ' These rows carry only the date in column 0; the loop below fills in the type and the
            ' debit for each one.
            connection.cmd = New OleDbCommand("select distinct sa.entrydate from salegreenvegdetails sa where sa.accountname=?", cnt)
            connection.cmd.Parameters.AddWithValue("@accountname", txtname.Text)
            rd = connection.cmd.ExecuteReader
            While rd.Read
                Me.DataGridView1.Rows.Add(rd(0))
            End While
            rd.Close()

            Dim g As Integer
            ' For each sale date, the range runs from that date to the same date, so only that
            ' day's records are summed. The date is written as a Jet #MM-dd-yyyy# literal.
            For g = 0 To DataGridView1.Rows.Count - 1
                ' Assigning the cell text to the picker parses it, and the picker's Value then
                ' supplies the date used in the SQL literal.
                DateTimePicker1.Text = DataGridView1.Rows.Item(g).Cells(0).Value
                connection.cmd = New OleDbCommand("select sum(sd.totalamtmid) from salegreenvegdetails sd where sd.entrydate between #" & DateTimePicker1.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1.Value.ToString("MM-dd-yyyy") & "# and sd.accountname=?", connection.cnt)
                connection.cmd.Parameters.AddWithValue("@accountname", txtname.Text)
                rd = connection.cmd.ExecuteReader
                While rd.Read
                    ' SUM returns DBNull when no detail rows match, so the debit falls back to 0
                    ' while the row is still labelled Sale.
                    If IsDBNull(rd(0)) = True Then
                        Me.DataGridView1.Rows(g).Cells(3).Value = 0
                        Me.DataGridView1.Rows(g).Cells(1).Value = "Sale"
                    Else
                        Me.DataGridView1.Rows(g).Cells(3).Value = rd(0)
                        Me.DataGridView1.Rows(g).Cells(1).Value = "Sale"
                    End If
                End While
                rd.Close()
                'FREIGHT+CARRING
                DateTimePicker1.Text = DataGridView1.Rows.Item(g).Cells(0).Value
                ' Freight and carrying from the sale header are added to the day's debit. For
                ' example, details of 1000 plus fare 50 plus carrying 20 give 1070. When fareamt
                ' is null, only carrying is added, or 0 if that is null too.
                connection.cmd = New OleDbCommand("select sum(sd.fareamt),sum(carringamt) from salegreenveg sd where sd.entrydate between #" & DateTimePicker1.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1.Value.ToString("MM-dd-yyyy") & "# and sd.accountname=?", connection.cnt)
                connection.cmd.Parameters.AddWithValue("@accountname", txtname.Text)
                rd = connection.cmd.ExecuteReader
                While rd.Read
                    If IsDBNull(rd(0)) = True Then
                        Me.DataGridView1.Rows(g).Cells(3).Value = (Val(Me.DataGridView1.Rows(g).Cells(3).Value)) + If(IsDBNull(rd(1)), 0, rd(1))
                    Else
                        Me.DataGridView1.Rows(g).Cells(3).Value = (Val(Me.DataGridView1.Rows(g).Cells(3).Value)) + rd(0) + rd(1)
                    End If
                End While
                rd.Close()

            Next
            ' Receipts booked against this account by name go to the credit column. The trailing
            ' space makes the date cell a string, which the parse pass below turns back into a
            ' DateTime. Column 5 starts at 0 until the running balance fills it, and column 6
            ' takes the remarks.
            connection.cmd = New OleDbCommand("select mo.dateentry,mo.entrytype,mo.billno,0,mo.incomeamt,mo.remarks from incomeexp mo where mo.accountname= ? and mo.entrytype='RECEIPT'", cnt)
            connection.cmd.Parameters.AddWithValue("@accountname", txtname.Text)
            rd = connection.cmd.ExecuteReader
            While rd.Read
                Me.DataGridView1.Rows.Add(rd(0) & " ", rd(1), rd(2), rd(3), rd(4), 0, rd(5))
            End While
            rd.Close()
            ' Receipts where this account appears as the type are placed on the debit side
            ' instead.
            connection.cmd = New OleDbCommand("select mo.dateentry,mo.entrytype,mo.billno,mo.incomeamt,0,mo.remarks from incomeexp mo where mo.type= ? and mo.entrytype='RECEIPT'", cnt)
            connection.cmd.Parameters.AddWithValue("@type", txtname.Text)
            rd = connection.cmd.ExecuteReader
            While rd.Read
                Me.DataGridView1.Rows.Add(rd(0) & " ", rd(1), rd(2), rd(3), rd(4), 0, rd(5))
            End While
            rd.Close()

            'crmemo 
            connection.cmd = New OleDbCommand("select mo.dateentry,mo.entrytype,mo.billno,0,mo.cramt,mo.remarks from journalentry mo where mo.accountname= ? and mo.cramt>0", cnt)
            connection.cmd.Parameters.AddWithValue("@accountname", txtname.Text)
            rd = connection.cmd.ExecuteReader
            While rd.Read
                Me.DataGridView1.Rows.Add(rd(0) & " ", rd(1), rd(2), rd(3), rd(4), 0, rd(5))
            End While
            rd.Close()
            'dramt
            connection.cmd = New OleDbCommand("select mo.dateentry,mo.entrytype,mo.billno,mo.dramt,0,mo.remarks from journalentry mo where mo.accountname= ? and mo.dramt>0", cnt)
            connection.cmd.Parameters.AddWithValue("@accountname", txtname.Text)
            rd = connection.cmd.ExecuteReader
            While rd.Read
                Me.DataGridView1.Rows.Add(rd(0) & " ", rd(1), rd(2), rd(3), rd(4), 0, rd(5))
            End While
            rd.Close()
            'purchase
            connection.cmd = New OleDbCommand("select sa.entrydate,sa.entrytype,sa.entryno,0,sa.netamt,sa.vanno,sa.transportname from purchasegreenveg sa where sa.accountname=?", cnt)
            connection.cmd.Parameters.AddWithValue("@accountname", txtname.Text)
            rd = connection.cmd.ExecuteReader
            While rd.Read
                Me.DataGridView1.Rows.Add(rd(0) & " ", rd(1), rd(2), rd(3), rd(4), 0, rd(5), rd(6))
            End While
            rd.Close()
            'expence
            connection.cmd = New OleDbCommand("select mo.dateentry,mo.entrytype,mo.billno,mo.expamt,0,mo.remarks from incomeexp mo where mo.accountname= ? and mo.entrytype='VOUCHER'", cnt)
            connection.cmd.Parameters.AddWithValue("@accountname", txtname.Text)
            rd = connection.cmd.ExecuteReader
            While rd.Read
                Me.DataGridView1.Rows.Add(rd(0), rd(1), rd(2), rd(3), rd(4), 0, rd(5))
            End While
            rd.Close()

            connection.cmd = New OleDbCommand("select mo.dateentry,mo.entrytype,mo.billno,0,mo.expamt,mo.remarks from incomeexp mo where mo.type= ? and mo.entrytype='VOUCHER'", cnt)
            connection.cmd.Parameters.AddWithValue("@type", txtname.Text)
            rd = connection.cmd.ExecuteReader
            While rd.Read
                Me.DataGridView1.Rows.Add(rd(0), rd(1), rd(2), rd(3), rd(4), 0, rd(5))
            End While
            rd.Close()
            'freigth
            connection.cmd = New OleDbCommand("select sd.entrydate,sd.entryno,sd.fareamt,0,0,0 from salegreenveg sd where sd.fareheadingname=? and sd.fareamt>0", connection.cnt)
            connection.cmd.Parameters.AddWithValue("@fareheadingname", txtname.Text)
            rd = connection.cmd.ExecuteReader
            While rd.Read
                Me.DataGridView1.Rows.Add(rd(0) & " ", "Sale-G", rd(1), rd(2), rd(3), rd(4), 0, rd(5))
            End While
            rd.Close()
            'carring amt
            connection.cmd = New OleDbCommand("select sd.entrydate,sd.entryno,sd.carringamt,0,0,0 from salegreenveg sd where sd.carringheadingname=? and sd.carringamt>0", connection.cnt)
            connection.cmd.Parameters.AddWithValue("@carringheadingname", txtname.Text)
            rd = connection.cmd.ExecuteReader
            While rd.Read
                Me.DataGridView1.Rows.Add(rd(0) & " ", "Sale-G", rd(1), rd(2), rd(3), rd(4), 0, rd(5))
            End While
            rd.Close()
            'gunny
            connection.cmd = New OleDbCommand("select sd.entrydate,sd.entryno,0,sd.charge,0,0 from salegreenvegdetails sd where sd.gexphead=? and sd.charge>0", connection.cnt)
            connection.cmd.Parameters.AddWithValue("@gexphead", txtname.Text)
            rd = connection.cmd.ExecuteReader
            While rd.Read
                Me.DataGridView1.Rows.Add(rd(0) & " ", "Sale-G", rd(1), rd(2), rd(3), rd(4), 0, rd(5))
            End While
            rd.Close()
            'labour
            connection.cmd = New OleDbCommand("select sd.entrydate,sd.entryno,0,sd.labouramt,0,0 from salegreenvegdetails sd where sd.labourhead=? and sd.labouramt>0", connection.cnt)
            connection.cmd.Parameters.AddWithValue("@labourhead", txtname.Text)
            rd = connection.cmd.ExecuteReader
            While rd.Read
                Me.DataGridView1.Rows.Add(rd(0) & " ", "Sale-G", rd(1), rd(2), rd(3), rd(4), 0, rd(5))
            End While
            rd.Close()
            'discount
            connection.cmd = New OleDbCommand("select sd.entrydate,sd.entryno,sd.disamt,0,0,0 from salegreenvegdetails sd where sd.disamthead=? and sd.disamt<>0", connection.cnt)
            connection.cmd.Parameters.AddWithValue("@disamthead", txtname.Text)
            rd = connection.cmd.ExecuteReader
            While rd.Read
                Me.DataGridView1.Rows.Add(rd(0) & " ", "Sale-G", rd(1), rd(2), rd(3), rd(4), 0, rd(5))
            End While
            rd.Close()
            'sale
            connection.cmd = New OleDbCommand("select sd.entrydate,sd.entryno,sd.totalnetamt,0,0,0 from salegreenveg sd where sd.entrytype=?", connection.cnt)
            connection.cmd.Parameters.AddWithValue("@entrytype", txtname.Text)
            rd = connection.cmd.ExecuteReader
            While rd.Read
                Me.DataGridView1.Rows.Add(rd(0) & " ", "Sale-G", rd(1), rd(2), rd(3), rd(4), 0, rd(5))
            End While
            rd.Close()
            'saleret
            connection.cmd = New OleDbCommand("select sd.entrydate,sd.entryno,0,sd.totalnetamt,0,0 from salegreenvegreturn sd where sd.accountname=?", connection.cnt)
            connection.cmd.Parameters.AddWithValue("@accountname", txtname.Text)
            rd = connection.cmd.ExecuteReader
            While rd.Read
                Me.DataGridView1.Rows.Add(rd(0) & " ", "SaleReturn", rd(1), rd(2), rd(3), rd(4), 0, rd(5))
            End While
            rd.Close()
            'puregveg
            connection.cmd = New OleDbCommand("select sd.entrydate,sd.entryno,0,sd.totalnetamt,0,0 from purgreenveg sd where sd.entrytype=?", connection.cnt)
            connection.cmd.Parameters.AddWithValue("@entrytype", txtname.Text)
            rd = connection.cmd.ExecuteReader
            While rd.Read
                Me.DataGridView1.Rows.Add(rd(0) & " ", "PUR-G", rd(1), rd(2), rd(3), rd(4), 0, rd(5))
            End While
            rd.Close()

            ' Every branch adds column 3 to txtdramt and column 4 to txtcramt, so after the loop
            ' these hold the debit and credit totals of all rows.
            For aaa As Integer = 0 To DataGridView1.Rows.Count - 1
                If TextBox1.Text = "SUPPLIER-SUNDRY CRE" And txtdramt.Text > txtcramt.Text Then
                    txtdramt.Text = Val(txtdramt.Text) + DataGridView1.Rows(aaa).Cells(3).Value
                    txtcramt.Text = Val(txtcramt.Text) + DataGridView1.Rows(aaa).Cells(4).Value
                ElseIf TextBox1.Text = "SUPPLIER-SUNDRY CRE" And txtdramt.Text < txtcramt.Text Then
                    txtdramt.Text = Val(txtdramt.Text) + DataGridView1.Rows(aaa).Cells(3).Value
                    txtcramt.Text = Val(txtcramt.Text) + DataGridView1.Rows(aaa).Cells(4).Value
                Else
                    txtdramt.Text = Val(txtdramt.Text) + DataGridView1.Rows(aaa).Cells(3).Value
                    txtcramt.Text = Val(txtcramt.Text) + DataGridView1.Rows(aaa).Cells(4).Value
                End If
            Next
            If TextBox1.Text = "COMPANY-SUNDRY CRE" Then
                ' The company group adds the opening balance to the credit side; other groups add
                ' it to the debit side. Only the magnitude is kept, rounded to 2 places. For
                ' example, opening 300, debit 1000 and credit 1500 give -200, shown as 200 and
                ' then marked Cr.
                txtbal.Text = Math.Abs(Math.Round(Val(txtdramt.Text) - Val(Val(txtcramt.Text) + Val(txtopp.Text)), 2))
            Else
                txtbal.Text = Math.Abs(Math.Round(Val(txtopp.Text) + Val(txtdramt.Text) - Val(txtcramt.Text), 2))
            End If
            ' txtopp goes on the side matching its sign for the group, so Cr means the credit side
            ' is larger. A tie is marked Dr.
            If (TextBox1.Text = "COMPANY-SUNDRY CRE" And Val(Val(txtcramt.Text) + Val(txtopp.Text)) > Val(txtdramt.Text)) Or (TextBox1.Text <> "COMPANY-SUNDRY CRE" And Val(txtcramt.Text) > Val(Val(txtopp.Text) + Val(txtdramt.Text))) Then
                txtbal.Text = txtbal.Text + "  Cr"
            Else
                txtbal.Text = txtbal.Text + "  Dr"
            End If

            ' Closing connection.reader again here is harmless, because it was already closed
            ' after the account lookup.
            connection.reader.Close()
            cnt.Close()

            ' The dd/MM/yyyy format affects only cells that hold DateTime values, which is why the
            ' loop below converts the text dates.
            DataGridView1.Columns(0).DefaultCellStyle.Format = "dd/MM/yyyy"
            Dim myValue As String
            Dim d As DateTime
            For aaaa As Integer = 0 To DataGridView1.Rows.Count - 1
                myValue = DataGridView1.Rows(aaaa).Cells(0).Value
                ' DateTime.Parse uses the current culture. A value that does not parse throws to
                ' the Catch block, leaving the grid unsorted and without running balances.
                d = DateTime.Parse(myValue)
                DataGridView1.Rows(aaaa).Cells(0).Value = d
            Next
            ' Sorting runs after the conversion, so date cells compare as DateTime values rather
            ' than as text.
            DataGridView1.Sort(Column1, System.ComponentModel.ListSortDirection.Ascending)
            Dim dramnt As Decimal
            Dim cramnt As Decimal
            ' Running balance starts from the opening balance, taken on the side the closing balance
            ' takes it, and keeps its sign, so the last row matches the closing balance (negative is
            ' Cr). Example: opening 300, debit 1000, then credit 1500, shows 1300 then -200.
            For bb As Integer = 0 To DataGridView1.Rows.Count - 1
                dramnt = dramnt + DataGridView1.Rows(bb).Cells(3).Value
                DataGridView1.Rows(bb).Cells(5).Value = dramnt
                cramnt = cramnt + DataGridView1.Rows(bb).Cells(4).Value
                ' This overwrites the value just written to column 5, adding the signed opening
                ' balance to the cumulative debit minus credit.
                DataGridView1.Rows(bb).Cells(5).Value = If(TextBox1.Text = "COMPANY-SUNDRY CRE", -1, 1) * CDec(Val(txtopp.Text)) + dramnt - cramnt

            Next
            DataGridView1.Select()

        Catch ex As Exception
            ' The error is shown, and whichever readers and connection exist are closed. Rows
            ' added before the failure stay in the grid.
            MsgBox(ex.Message)
            If connection.reader IsNot Nothing Then connection.reader.Close()
            If rd IsNot Nothing Then rd.Close()
            If cnt IsNot Nothing Then cnt.Close()
        End Try

    End Sub
End Class
