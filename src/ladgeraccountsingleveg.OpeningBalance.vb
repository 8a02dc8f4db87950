' Works out an account's opening balance as at the day before the sale "from" date, and adds a
' grid toggle and a dues-reminder button. openingbalance takes the stored opening from
' accountnameentry, then fills DataGridView2 with every debit and credit posted to the account
' between DateTimePicker2opp2nd and DateTimePicker2opp1st: daily sale totals, receipts, expense
' headings, journals, purchases and vouchers. Column 3 of the grid holds debits and column 4 holds
' credits. A final pass sums them into txtdropp and txtcropp and combines those with the stored
' opening in txtopp. The queries share connection.cmd and the reader fields rd and
' connection.reader, and they switch between the shared connection.cnt and a local connection.
Imports System.Data.OleDb
Partial Public Class ladgeraccountsingleveg
    Inherits System.Windows.Forms.Form

    Public Sub openingbalance()

        ' The opening accumulators are zeroed so that a repeat call does not carry totals over
        ' from the last account shown.
        opppur = 0
        oppsale = 0
        oppjoucramt = 0
        oppjoudramt = 0
        opprec = 0
        oppvou = 0

        ' txtdropp and txtcropp are running totals in the summing loop below, so they must start
        ' at 0 before any grid row is added to them.
        txtoppmain.Text = 0
        txtdropp.Text = 0
        txtcropp.Text = 0
        txtopp.Text = 0

        ' The opening period ends one day before the sale "from" date, so a from date of 10 April
        ' gives 9 April as the upper bound of every range query below.
        DateTimePicker2opp1st.Text = datefromsale.Value.AddDays(Val(-1))


        Dim A As Decimal
        Dim dateentry As String

        dateentry = ""
        ' Queries against openthead use this local connection, while the rest use connection.cnt,
        ' which must already be open because ExecuteReader fails on a closed connection.
        Dim openthead As OleDbConnection = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\tortanix1.mdb;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD")
        openthead.Open()
        ' The Finally block releases both readers and openthead whether or not a query throws;
        ' connection.cnt is not closed here.
        Try

        ' Column 2 is a constant 0, so reader indexes 4 and 5 are oppdr and oppcr. If no account
        ' has this exact name, the loop does not run and txtoppmain stays 0.
        connection.cmd = New OleDb.OleDbCommand("select acc.accname,acc.add1,0,acc.mob1,acc.oppdr,acc.oppcr,acc.accgroup,acc.idno,acc.gstin from accountnameentry acc where acc.accname=?", connection.cnt)
        connection.cmd.Parameters.AddWithValue("?", txtname.Text)

        connection.reader = connection.cmd.ExecuteReader

        Dim ua, ub As Decimal

        While connection.reader.Read

            ' If several accounts share the name, the last row read sets the address, mobile and
            ' stored opening.
            txtaddress1.Text = connection.reader.Item(1)
            txtpartymob1.Text = connection.reader.Item(3)


            ' A "COMPANY-SUNDRY CRE" or "SUPPLIER-SUNDRY CRE" account keeps its stored opening as
            ' credit minus debit, for example oppcr 2000 and oppdr 500 give 1500. Every other group
            ' uses debit minus credit.
            If TextBox1.Text = "COMPANY-SUNDRY CRE" Or TextBox1.Text = "SUPPLIER-SUNDRY CRE" Then
                txtoppmain.Text = connection.reader.Item(5) - connection.reader.Item(4)
            Else
                txtoppmain.Text = connection.reader.Item(4) - connection.reader.Item(5)
            End If


        End While
        connection.reader.Close()

        ' Clearing first means the grid holds only opening-period rows. Each distinct sale date
        ' becomes one row with the date in column 0 and the other cells empty until the loop below
        ' fills column 3.
        DataGridView2.Rows.Clear()


        ' Jet needs date literals between # signs in month-day-year order, and BETWEEN includes
        ' both end dates.
        connection.cmd = New OleDb.OleDbCommand("select distinct sa.entrydate from salegreenvegdetails sa where sa.entrydate between #" & DateTimePicker2opp2nd.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker2opp1st.Value.ToString("MM-dd-yyyy") & "# and sa.accountname=?", openthead)
        connection.cmd.Parameters.AddWithValue("?", txtname.Text)

        rd = connection.cmd.ExecuteReader

        While rd.Read

            DataGridView2.Rows.Add(rd.Item(0))

        End While
        rd.Close()

        ' For each sale date, column 3 gets that day's detail total plus fare and carrying from
        ' salegreenveg. For example, details of 1000, fare of 50 and carrying of 20 give 1070.
        For i As Integer = 0 To DataGridView2.Rows.Count - 1

            ' Loading the cell into a date picker turns the grid value back into a DateTime, so
            ' both BETWEEN bounds are the same single day.
            DateTimePicker2.Text = DataGridView2.Rows(i).Cells(0).Value
            connection.cmd = New OleDb.OleDbCommand("select sum(sd.totalamtmid) from salegreenvegdetails sd where sd.entrydate between #" & DateTimePicker2.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker2.Value.ToString("MM-dd-yyyy") & "# and sd.accountname=?", connection.cnt)
            connection.cmd.Parameters.AddWithValue("?", txtname.Text)

            rd = connection.cmd.ExecuteReader

            While rd.Read

                ' SUM returns NULL when the day has no matching detail rows, so 0 is stored and
                ' Val reads it as zero in the next query.
                If IsDBNull(rd.Item(0)) = True Then
                    DataGridView2.Rows(i).Cells(3).Value = 0
                Else
                    A = rd.Item(0)
                    DataGridView2.Rows(i).Cells(3).Value = rd.Item(0)
                End If

            End While
            rd.Close()

            DateTimePicker2.Text = DataGridView2.Rows(i).Cells(0).Value
            connection.cmd = New OleDb.OleDbCommand("select sum(sd.fareamt),sum(carringamt) from salegreenveg sd where sd.entrydate between #" & DateTimePicker2.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker2.Value.ToString("MM-dd-yyyy") & "# and sd.accountname=?", connection.cnt)
            connection.cmd.Parameters.AddWithValue("?", txtname.Text)

            rd = connection.cmd.ExecuteReader

            While rd.Read

                ' A NULL fare sum means only the carrying sum is added, or 0 when that is also
                ' NULL.
                If IsDBNull(rd.Item(0)) = True Then
                    DataGridView2.Rows(i).Cells(3).Value = Val(DataGridView2.Rows(i).Cells(3).Value) + If(IsDBNull(rd.Item(1)), 0, rd.Item(1))
                Else
                    DataGridView2.Rows(i).Cells(3).Value = Val(DataGridView2.Rows(i).Cells(3).Value) + rd.Item(0) + rd.Item(1)
                End If

            End While
            rd.Close()

        Next

        ' Receipts booked against the account name go to column 4 as credits. Rows.Add fills the
        ' columns in order: date, type, bill number, debit, credit, 0, remarks. The appended space
        ' stores the date as text.
        connection.cmd = New OleDb.OleDbCommand("select mo.dateentry,mo.entrytype,mo.billno,0,mo.incomeamt,mo.remarks from incomeexp mo where mo.accountname= ? and mo.dateentry between #" & DateTimePicker2opp2nd.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker2opp1st.Value.ToString("MM-dd-yyyy") & "# and mo.entrytype='RECEIPT'", openthead)
        connection.cmd.Parameters.AddWithValue("?", txtname.Text)

        rd = connection.cmd.ExecuteReader

        While rd.Read

            DataGridView2.Rows.Add(rd.Item(0) & " ", rd.Item(1), rd.Item(2), rd.Item(3), rd.Item(4), 0, rd.Item(5))

        End While
        rd.Close()

        ' These heading queries take their range from the opening range pickers.
        connection.cmd = New OleDb.OleDbCommand("select sd.entrydate,sd.entryno,sd.fareamt from salegreenveg sd where sd.fareheadingname=? and sd.entrydate between #" & DateTimePicker2opp2nd.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker2opp1st.Value.ToString("MM-dd-yyyy") & "# and sd.fareamt>0", connection.cnt)
        connection.cmd.Parameters.AddWithValue("?", txtname.Text)

        rd = connection.cmd.ExecuteReader
        While rd.Read

            ' The fare amount lands in column 3, so each fare row adds a debit. Column 1 is fixed
            ' to "Sale-G".
            DataGridView2.Rows.Add(rd.Item(0) & " ", "Sale-G", rd.Item(1), rd.Item(2), 0, 0, 0, 0)
        End While
        rd.Close()


        connection.cmd = New OleDb.OleDbCommand("select sd.entrydate,sd.entryno,sd.carringamt from salegreenveg sd where sd.carringheadingname=? and sd.entrydate between #" & DateTimePicker2opp2nd.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker2opp1st.Value.ToString("MM-dd-yyyy") & "# and sd.carringamt>0", connection.cnt)
        connection.cmd.Parameters.AddWithValue("?", txtname.Text)

        rd = connection.cmd.ExecuteReader
        While rd.Read

            DataGridView2.Rows.Add(rd.Item(0) & " ", "Sale-G", rd.Item(1), rd.Item(2), 0, 0, 0, 0)
        End While
        rd.Close()


        connection.cmd = New OleDb.OleDbCommand("select sd.entrydate,sd.entryno,0,sd.charge,0,0 from salegreenvegdetails sd where sd.gexphead=? and sd.entrydate between #" & DateTimePicker2opp2nd.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker2opp1st.Value.ToString("MM-dd-yyyy") & "# and sd.charge>0", connection.cnt)
        connection.cmd.Parameters.AddWithValue("?", txtname.Text)

        rd = connection.cmd.ExecuteReader

        While rd.Read

            ' The select puts 0 in reader index 2 and the charge in index 3, so the charge lands
            ' in column 4 as a credit.
            DataGridView2.Rows.Add(rd.Item(0) & " ", "Sale-G", rd.Item(1), rd.Item(2), rd.Item(3), rd.Item(4), 0, rd.Item(5))

        End While
        rd.Close()

        connection.cmd = New OleDb.OleDbCommand("select sd.entrydate,sd.entryno,0,sd.labouramt,0,0 from salegreenvegdetails sd where sd.labourhead=? and sd.entrydate between #" & DateTimePicker2opp2nd.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker2opp1st.Value.ToString("MM-dd-yyyy") & "# and sd.labouramt>0", connection.cnt)
        connection.cmd.Parameters.AddWithValue("?", txtname.Text)

        rd = connection.cmd.ExecuteReader

        While rd.Read

            ' As with charges, the labour amount lands in column 4 as a credit.
            DataGridView2.Rows.Add(rd.Item(0) & " ", "Sale-G", rd.Item(1), rd.Item(2), rd.Item(3), rd.Item(4), 0, rd.Item(5))

        End While
        rd.Close()

        ' These receipts match on mo.type rather than accountname, and their income amount goes to
        ' column 3 as a debit, the opposite side from the receipts above.
        connection.cmd = New OleDb.OleDbCommand("select mo.dateentry,mo.entrytype,mo.billno,mo.incomeamt,0,mo.remarks from incomeexp mo where mo.type= ?  and mo.dateentry between #" & DateTimePicker2opp2nd.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker2opp1st.Value.ToString("MM-dd-yyyy") & "# and mo.entrytype='RECEIPT'", openthead)
        connection.cmd.Parameters.AddWithValue("?", txtname.Text)

        rd = connection.cmd.ExecuteReader

        While rd.Read

            DataGridView2.Rows.Add(rd.Item(0) & " ", rd.Item(1), rd.Item(2), rd.Item(3), rd.Item(4), 0, rd.Item(5))

        End While
        rd.Close()

        ' Journal credits go to column 4. The filter cramt>0 keeps lines that carry only a debit
        ' out of this query.
        connection.cmd = New OleDb.OleDbCommand("select mo.dateentry,mo.entrytype,mo.billno,0,mo.cramt,mo.remarks from journalentry mo where mo.accountname= ?  and mo.dateentry between #" & DateTimePicker2opp2nd.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker2opp1st.Value.ToString("MM-dd-yyyy") & "#and mo.cramt>0", openthead)
        connection.cmd.Parameters.AddWithValue("?", txtname.Text)

        rd = connection.cmd.ExecuteReader

        While rd.Read

            DataGridView2.Rows.Add(rd.Item(0) & " ", rd.Item(1), rd.Item(2), rd.Item(3), rd.Item(4), 0, rd.Item(5))

        End While
        rd.Close()

        ' Journal debits go to column 3, so one journal line with both amounts set appears twice,
        ' once on each side.
        connection.cmd = New OleDb.OleDbCommand("select mo.dateentry,mo.entrytype,mo.billno,mo.dramt,0,mo.remarks from journalentry mo where mo.accountname= ?  and mo.dateentry between #" & DateTimePicker2opp2nd.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker2opp1st.Value.ToString("MM-dd-yyyy") & "#and mo.dramt>0", openthead)
        connection.cmd.Parameters.AddWithValue("?", txtname.Text)

        rd = connection.cmd.ExecuteReader

        While rd.Read

            DataGridView2.Rows.Add(rd.Item(0) & " ", rd.Item(1), rd.Item(2), rd.Item(3), rd.Item(4), 0, rd.Item(5))

        End While
        rd.Close()

        ' Purchase net amounts are credits in column 4. Van number and transport name fill columns
        ' 6 and 7.
        connection.cmd = New OleDb.OleDbCommand("select sa.entrydate,sa.entrytype,sa.entryno,0,sa.netamt,sa.vanno,sa.transportname from purchasegreenveg sa where sa.accountname=? and entrydate between #" & DateTimePicker2opp2nd.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker2opp1st.Value.ToString("MM-dd-yyyy") & "#", openthead)
        connection.cmd.Parameters.AddWithValue("?", txtname.Text)

        rd = connection.cmd.ExecuteReader
        While rd.Read

            DataGridView2.Rows.Add(rd.Item(0) & " ", rd.Item(1), rd.Item(2), rd.Item(3), rd.Item(4), 0, rd.Item(5), rd.Item(6))
        End While
        rd.Close()


        ' Vouchers booked against the account name put the expense amount in column 3 as a debit.
        ' Their date is added without the trailing space.
        connection.cmd = New OleDb.OleDbCommand("select mo.dateentry,mo.entrytype,mo.billno,mo.expamt,0,mo.remarks from incomeexp mo where mo.accountname= ? and mo.dateentry between #" & DateTimePicker2opp2nd.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker2opp1st.Value.ToString("MM-dd-yyyy") & "# and mo.entrytype='VOUCHER'", openthead)
        connection.cmd.Parameters.AddWithValue("?", txtname.Text)

        rd = connection.cmd.ExecuteReader
        While rd.Read

            DataGridView2.Rows.Add(rd.Item(0), rd.Item(1), rd.Item(2), rd.Item(3), rd.Item(4), 0, rd.Item(5))

        End While
        rd.Close()

        ' Vouchers matched on mo.type put the expense amount in column 4 instead.
        connection.cmd = New OleDb.OleDbCommand("select mo.dateentry,mo.entrytype,mo.billno,0,mo.expamt,mo.remarks from incomeexp mo where mo.type= ? and mo.dateentry between #" & DateTimePicker2opp2nd.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker2opp1st.Value.ToString("MM-dd-yyyy") & "# and mo.entrytype='VOUCHER'", openthead)
        connection.cmd.Parameters.AddWithValue("?", txtname.Text)

        rd = connection.cmd.ExecuteReader
        While rd.Read

            DataGridView2.Rows.Add(rd.Item(0), rd.Item(1), rd.Item(2), rd.Item(3), rd.Item(4), 0, rd.Item(5))

        End While
        rd.Close()

        ' Each branch adds column 3 to txtdropp and column 4 to txtcropp for every grid row,
        ' including the daily sale rows filled earlier.
        For i As Integer = 0 To DataGridView2.Rows.Count - 1

            If TextBox1.Text = "SUPPLIER-SUNDRY CRE" And txtdropp.Text > txtcropp.Text Then
                txtdropp.Text = Val(txtdropp.Text) + DataGridView2.Rows(i).Cells(3).Value
                txtcropp.Text = Val(txtcropp.Text) + DataGridView2.Rows(i).Cells(4).Value
            ElseIf TextBox1.Text = "SUPPLIER-SUNDRY CRE" And txtdropp.Text < txtcropp.Text Then
                txtdropp.Text = Val(txtdropp.Text) + DataGridView2.Rows(i).Cells(3).Value
                txtcropp.Text = Val(txtcropp.Text) + DataGridView2.Rows(i).Cells(4).Value
            Else
                txtdropp.Text = Val(txtdropp.Text) + DataGridView2.Rows(i).Cells(3).Value
                txtcropp.Text = Val(txtcropp.Text) + DataGridView2.Rows(i).Cells(4).Value
            End If

        Next

        ' A supplier's stored opening is on the credit side, so it is added to credits: an opening
        ' of 1500 with debits of 400 and credits of 1000 gives 400 − 2500 = −2100. Any other group
        ' gives 1500 + 400 − 1000 = 900. Both results are rounded to 2 places.
        If TextBox1.Text = "SUPPLIER-SUNDRY CRE" Then
            txtopp.Text = Math.Round(Val(txtdropp.Text) - Val(Val(txtcropp.Text) + Val(txtoppmain.Text)), 2)
        Else
            txtopp.Text = Math.Round(Val(txtoppmain.Text) + Val(txtdropp.Text) - Val(txtcropp.Text), 2)
        End If


        Finally
            If rd IsNot Nothing Then rd.Close()
            If connection.reader IsNot Nothing Then connection.reader.Close()
            openthead.Close()
        End Try
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub DataGridView1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DataGridView1.KeyPress


    End Sub

    ''' <summary>
    ''' Shows or hides the opening-period working grid so the rows behind the opening figure can be
    ''' checked.
    ''' </summary>
    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        If (CheckBox2.Checked) Then
            DataGridView2.Show()
        Else
            DataGridView2.Hide()
        End If
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click

        Dim messg As String
        Try

            ' The message uses the current txtbal and the company label on the accountwork form,
            ' so it reflects whatever balance was last shown.
            messg = txtname.Text & " , Your Dues Amt : " & txtbal.Text & " /- , Please Payment This Amt And Start Smooth Working. Reguard : " & accountwork.Labelcompany.Text
            ' The mobile number is prefixed with country code 91, and both it and the message are
            ' URL-escaped before the link is opened with the default handler. Any failure, such as
            ' no handler, is shown in a message box instead of being raised.
            Process.Start("https://api.whatsapp.com/send?phone=91" & Uri.EscapeDataString(txtpartymob1.Text.Trim()) & "&text=Hi%20%20%20" & Uri.EscapeDataString(messg) & "%20%F0%9F%91%8B,%20%F0%9F%A5%BC%20+%20%20+%20+%20a%20+%20%F0%9F%92%8A%20+%20:%20+%20+%20%20.%20%20:%20")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
End Class
