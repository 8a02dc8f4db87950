' Builds a single-account ledger on this form and opens the payment form from it. Button10 and
' Button11 show GroupBox5 and open the shared paymentreceipt form as an owned window, preset to
' VOUCHER or RECEIPT. Button4 reads the account named in txtname and pulls that account's rows
' from many tables into DataGridView1, with debit amounts in cell 3 and credit amounts in cell 4.
' It then totals both sides, writes a closing balance marked Dr or Cr, turns the date cells into
' real dates, sorts the grid and fills cell 5 with a running balance. GroupBox5 is hidden again
' only at the end of a successful Button4 run.
Imports System.Data.OleDb
Imports excel = Microsoft.Office.Interop.Excel
Partial Public Class ladgeraccountsingle
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Opens paymentreceipt as a payment voucher. AddOwnedForm keeps it above this form and closes
    ''' it along with this form.
    ''' </summary>
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        GroupBox5.Show()
        paymentreceipt.cmbentrytype.Text = "VOUCHER"
        paymentreceipt.Label6.Text = "Payment Voucher"

        Me.AddOwnedForm(paymentreceipt)
        paymentreceipt.Show()
    End Sub

    ''' <summary>
    ''' Same as Button10, but presets paymentreceipt for a receipt.
    ''' </summary>
    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        GroupBox5.Show()
        paymentreceipt.cmbentrytype.Text = "RECEIPT"
        paymentreceipt.Label6.Text = "Payment Receipt"

        Me.AddOwnedForm(paymentreceipt)
        paymentreceipt.Show()

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim totalaccrs As Decimal
        Dim totaladdrs As Decimal
        Dim invdate As String
        Dim dtDate As Date
        Dim rowcount As Integer
        Dim rowcount1 As Integer
        Dim reader1 As OleDbDataReader
        GroupBox4.Hide()
        ' Only labels the period from the homepage pickers. None of the queries below filter by
        ' these dates, so every row for the account is loaded.
        txtdaterange.Text = homepage.DateTimePicker1.Text + " TO " + homepage.DateTimePicker2.Text
        Try
            ' The totals are reset because the loop further down adds to whatever Val reads from
            ' these boxes. Without the reset, a second click would add to the first run's totals.
            txtopp.Text = 0
            txtdramt.Text = 0
            txtcramt.Text = 0

            txtbal.Text = 0
            DataGridView1.Rows.Clear()

            Dim str As String = ""

            ' A second connection, which most of the row queries use. It is closed only on the
            ' success path.
            Dim cnt1 As OleDbConnection = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\tortanix1.mdb;Persist Security Info=True;Jet OLEDB:Database Password=DB_PASSWORD_PLACEHOLDER")
            cnt1.Open()
            ' This query runs on cnt, not cnt1, so cnt must already be open. OleDb binds "?"
            ' parameters by position, so the order of AddWithValue calls matters.
            cmd = New OleDbCommand("select acc.accname,acc.add1,0,acc.mob1,acc.oppdr,acc.oppcr,acc.accgroup,acc.idno,acc.gstin from accountnameentry acc where acc.accname=?", cnt)
            cmd.Parameters.AddWithValue("?", txtname.Text)
            reader = cmd.ExecuteReader
            ' If no account matches, the loop never runs and txtopp stays 0. If several rows
            ' match, the last one read wins.
            While reader.Read
                txtaddress1.Text = reader(1)
                txtpartymob1.Text = reader(3)
                ' For these groups the opening balance is credit minus debit. For example, oppdr 0
                ' and oppcr 500 give 500 instead of -500.
                If TextBox1.Text = "COMPANY-SUNDRY CRE" Or TextBox1.Text = "SUPPLIER-SUNDRY CRE" Then

                    txtopp.Text = reader(5) - reader(4)
                Else
                    txtopp.Text = reader(4) - reader(5)
                End If
            End While
            reader.Close()


            DataGridView1.Rows.Clear()

            ' Sale rows put netamt in the debit cell 3 and 0 in the credit cell 4. Appending " "
            ' turns the date into text, which is parsed back into a Date further down.
            cmd = New OleDbCommand("select sa.invdate,sa.entrytype,sa.invno,sa.netamt,0,sa.invnotes,sa.vehicalname from saleentry sa where sa.accountname=?", cnt1)
            cmd.Parameters.AddWithValue("?", txtname.Text)
            reader1 = cmd.ExecuteReader
            While reader1.Read
                DataGridView1.Rows.Add(reader1(0) & " ", reader1(1), reader1(2), reader1(3), reader1(4), 0, reader1(5), 0, reader1(6))
            End While
            reader1.Close()
            ' Amounts received against the same sales become separate credit rows. The MRT- and
            ' ADJNO- prefixes tell them apart from the sale rows that carry the same invoice
            ' number.
            cmd = New OleDbCommand("select mo.invdate,mo.entrytype,mo.invno,0,mo.receiveamt from saleentry mo where mo.accountname= ? and mo.receiveamt>0", cnt1)
            cmd.Parameters.AddWithValue("?", txtname.Text)
            reader1 = cmd.ExecuteReader
            While reader1.Read
                DataGridView1.Rows.Add(reader1(0) & " ", "MRT-" & reader1(1), "ADJNO-" & reader1(2), reader1(3), reader1(4))
            End While
            reader1.Close()

            cmd = New OleDbCommand("select sa.invdate,sa.entrytype,sa.invno,sa.netamt,0,sa.invnotes,sa.vehicalname from saleentryest sa where sa.accountname=?", cnt1)
            cmd.Parameters.AddWithValue("?", txtname.Text)
            reader1 = cmd.ExecuteReader
            While reader1.Read
                DataGridView1.Rows.Add(reader1(0) & " ", reader1(1), reader1(2), reader1(3), reader1(4), 0, reader1(5), 0, reader1(6))
            End While
            reader1.Close()
            cmd = New OleDbCommand("select mo.invdate,mo.entrytype,mo.invno,0,mo.receiveamt from saleentryest mo where mo.accountname= ? and mo.receiveamt>0", cnt1)
            cmd.Parameters.AddWithValue("?", txtname.Text)
            reader1 = cmd.ExecuteReader
            While reader1.Read
                DataGridView1.Rows.Add(reader1(0) & " ", "MRT-" & reader1(1), "ADJNO-" & reader1(2), reader1(3), reader1(4))
            End While
            reader1.Close()

            '''sale work
            cmd = New OleDbCommand("select sa.invdate,sa.entrytype,sa.invno,sa.netamt,0,sa.invnotes,sa.vehicalname,sa.entryno from saleentrywho sa where sa.accountname=?", cnt1)
            cmd.Parameters.AddWithValue("?", txtname.Text)
            reader1 = cmd.ExecuteReader
            While reader1.Read
                ' Unlike the other sale tables, this one writes entryno into cell 7.
                DataGridView1.Rows.Add(reader1(0) & " ", reader1(1), reader1(2), reader1(3), reader1(4), 0, reader1(5), reader1(7), reader1(6))
            End While
            reader1.Close()
            '''sale work
            '''income
            cmd = New OleDbCommand("select mo.dateentry,mo.entrytype,mo.billno,0,mo.incomeamt,mo.remarks from incomeexp mo where mo.accountname= ? and mo.entrytype='RECEIPT'", cnt1)
            cmd.Parameters.AddWithValue("?", txtname.Text)
            reader1 = cmd.ExecuteReader
            While reader1.Read
                DataGridView1.Rows.Add(reader1(0) & " ", reader1(1), reader1(2), reader1(3), reader1(4), 0, reader1(5))
            End While
            reader1.Close()

            '''income

            cmd = New OleDbCommand("select sa.invdate,sa.entrytype,sa.entryno,0,sa.netamt,sa.invnotes,sa.vehicalname from creditnoteentry sa where sa.accountname=?", cnt1)
            cmd.Parameters.AddWithValue("?", txtname.Text)
            reader1 = cmd.ExecuteReader
            While reader1.Read
                DataGridView1.Rows.Add(reader1(0) & " ", reader1(1), reader1(2), reader1(3), reader1(4), 0, reader1(5), reader1(2))
            End While
            reader1.Close()
            cmd = New OleDbCommand("select sa.invdate,sa.entrytype,sa.entryno,0,sa.netamt,sa.invnotes,sa.vehicalname from purchaseentry sa where sa.accountname=?", cnt1)
            cmd.Parameters.AddWithValue("?", txtname.Text)
            reader1 = cmd.ExecuteReader
            While reader1.Read
                DataGridView1.Rows.Add(reader1(0) & " ", reader1(1), reader1(2), reader1(3), reader1(4), 0, reader1(5), reader1(2))
                ' Rows.Count covers every row added so far, sale rows included, not just the
                ' purchase rows.
                Label12.Text = "No Of Pur :" & DataGridView1.Rows.Count
            End While
            reader1.Close()

            cmd = New OleDbCommand("select sa.invdate,sa.entrytype,sa.entryno,0,sa.netamt,sa.invnotes,sa.vehicalname from purchaseentryestimate sa where sa.accountname=?", cnt1)
            cmd.Parameters.AddWithValue("?", txtname.Text)
            reader1 = cmd.ExecuteReader
            While reader1.Read
                DataGridView1.Rows.Add(reader1(0) & " ", reader1(1), reader1(2), reader1(3), reader1(4), 0, reader1(5), reader1(2))
                Label12.Text = "No Of Pur :" & DataGridView1.Rows.Count
            End While
            reader1.Close()

            '''expenses
            cmd = New OleDbCommand("select mo.dateentry,mo.entrytype,mo.billno,mo.expamt,0,mo.remarks from incomeexp mo where mo.accountname= ? and mo.entrytype='VOUCHER'", cnt1)
            cmd.Parameters.AddWithValue("?", txtname.Text)
            reader1 = cmd.ExecuteReader
            While reader1.Read
                DataGridView1.Rows.Add(reader1(0), reader1(1), reader1(2), reader1(3), reader1(4), 0, reader1(5))
            End While
            reader1.Close()
            '''expenses

            cmd = New OleDbCommand("select mo.entrydate,mo.paymenttype,mo.entryno,mo.expamount,0,mo.remarks from voucherhospital mo where mo.accountname= ?", cnt1)
            cmd.Parameters.AddWithValue("?", txtname.Text)
            reader1 = cmd.ExecuteReader
            While reader1.Read
                DataGridView1.Rows.Add(reader1(0), "Payment-" & reader1(1), reader1(2), reader1(3), reader1(4), 0, reader1(5))
            End While
            reader1.Close()

            ' Runs on cnt like the account query. Amounts paid against purchases are debits here,
            ' with the VOU- and ADJNO- prefixes.
            cmd = New OleDbCommand("select vo.invdate,vo.entrytype,vo.entryno,vo.receiveamt,0,0 from purchaseentry vo where vo.accountname= ? and vo.receiveamt>0", cnt)
            cmd.Parameters.AddWithValue("?", txtname.Text)
            reader1 = cmd.ExecuteReader
            While reader1.Read
                DataGridView1.Rows.Add(reader1(0) & " ", "VOU-" & reader1(1), "ADJNO-" & reader1(2), reader1(3), reader1(4), 0, reader1(5))
            End While
            reader1.Close()

            cmd = New OleDbCommand("select vo.invdate,vo.entrytype,vo.entryno,vo.receiveamt,0,0 from purchaseentryestimate vo where vo.accountname= ? and vo.receiveamt>0", cnt)
            cmd.Parameters.AddWithValue("?", txtname.Text)
            reader1 = cmd.ExecuteReader
            While reader1.Read
                DataGridView1.Rows.Add(reader1(0) & " ", "VOU-" & reader1(1), "ADJNO-" & reader1(2), reader1(3), reader1(4), 0, reader1(5))
            End While
            reader1.Close()

            ' Debit notes post netamt on the debit side.
            cmd = New OleDbCommand("select sa.invdate,sa.entrytype,sa.entryno,sa.netamt,0,sa.invnotes,sa.vehicalname from debitnoteentry sa where sa.accountname=?", cnt1)
            cmd.Parameters.AddWithValue("?", txtname.Text)
            reader1 = cmd.ExecuteReader
            While reader1.Read
                DataGridView1.Rows.Add(reader1(0) & " ", reader1(1), reader1(2), reader1(3), reader1(4), 0, reader1(5), reader1(2))
            End While
            reader1.Close()
            ' Rows are matched on gstper against the account name read as a number. If txtname is
            ' not numeric, CDbl throws and control jumps to the Catch, so no totals or balance are
            ' shown.
            cmd = New OleDbCommand("select sa.invdate,sa.seriesname,sa.entryno,sa.gstamt,0,sa.itemnotes,0 from saleentrydetail sa where sa.gstper=?", cnt1)
            cmd.Parameters.AddWithValue("?", CDbl(txtname.Text))
            reader1 = cmd.ExecuteReader
            While reader1.Read
                DataGridView1.Rows.Add(reader1(0) & " ", reader1(1), reader1(2), reader1(3), reader1(4), 0, reader1(5), 0, reader1(6))
            End While
            reader1.Close()
            ' Every branch does the same thing: it adds cell 3 to the debit total and cell 4 to
            ' the credit total, using Val to read the running text.
            For rowcount = 0 To DataGridView1.Rows.Count - 1
                If TextBox1.Text = "SUPPLIER-SUNDRY CRE" And txtdramt.Text > txtcramt.Text Then
                    txtdramt.Text = Val(txtdramt.Text) + DataGridView1.Rows(rowcount).Cells(3).Value
                    txtcramt.Text = Val(txtcramt.Text) + DataGridView1.Rows(rowcount).Cells(4).Value
                ElseIf TextBox1.Text = "SUPPLIER-SUNDRY CRE" And txtdramt.Text < txtcramt.Text Then
                    txtdramt.Text = Val(txtdramt.Text) + DataGridView1.Rows(rowcount).Cells(3).Value
                    txtcramt.Text = Val(txtcramt.Text) + DataGridView1.Rows(rowcount).Cells(4).Value
                Else
                    txtdramt.Text = Val(txtdramt.Text) + DataGridView1.Rows(rowcount).Cells(3).Value
                    txtcramt.Text = Val(txtcramt.Text) + DataGridView1.Rows(rowcount).Cells(4).Value

                End If
            Next
            ' For example, with a non-supplier account where opening is 200, debit 500 and credit
            ' 300, the balance is 200 + 500 - 300 = 400. For a supplier, the opening balance is
            ' added to the credit side instead. Math.Abs drops the sign, and the Dr/Cr suffix
            ' carries it.
            If TextBox1.Text = "SUPPLIER-SUNDRY CRE" Then
                txtbal.Text = Math.Abs(Math.Round(Val(txtdramt.Text) - Val(Val(txtcramt.Text) + Val(txtopp.Text)), 2))
            Else
                txtbal.Text = Math.Abs(Math.Round(Val(txtopp.Text) + Val(txtdramt.Text) - Val(txtcramt.Text), 2))
            End If

            ' txtopp goes on the side matching its sign for the group, so Cr means the credit side
            ' is larger. A tie is marked Dr.
            If (TextBox1.Text = "SUPPLIER-SUNDRY CRE" And Val(Val(txtcramt.Text) + Val(txtopp.Text)) > Val(txtdramt.Text)) Or (TextBox1.Text <> "SUPPLIER-SUNDRY CRE" And Val(txtcramt.Text) > Val(Val(txtopp.Text) + Val(txtdramt.Text))) Then
                txtbal.Text = txtbal.Text & "  Cr"
            Else
                txtbal.Text = txtbal.Text & "  Dr"
            End If


            reader.Close()

            cnt1.Close()
            ' This format only takes effect on cells that hold Date values, which is why the loop
            ' below replaces the text dates.
            DataGridView1.Columns(0).DefaultCellStyle.Format = "dd/MM/yyyy"

            For rowcount = 0 To DataGridView1.Rows.Count - 1

                invdate = DataGridView1.Rows(rowcount).Cells(0).Value
                ' Date.Parse follows the current culture and ignores the trailing space. A cell
                ' that cannot be parsed throws and ends the run in the Catch.
                dtDate = Date.Parse(invdate)

                DataGridView1.Rows(rowcount).Cells(0).Value = dtDate
            Next

            ' Sorting before the running-balance loop makes cell 5 build up in the sorted order of
            ' Column1.
            DataGridView1.Sort(Column1, System.ComponentModel.ListSortDirection.Ascending)

            ' Cell 5 holds the opening balance, on the side the closing balance takes it, plus the
            ' debits less the credits summed up to that row, so the last row matches the closing
            ' balance. With opening 0, debit 100 followed by credit 130 gives 100, then -30.
            For rowcount1 = 0 To DataGridView1.Rows.Count - 1
                ' Both sums start at 0 because the Decimal locals are never assigned before this
                ' loop.
                totalaccrs = totalaccrs + DataGridView1.Rows(rowcount1).Cells(3).Value
                DataGridView1.Rows(rowcount1).Cells(5).Value = totalaccrs
                totaladdrs = totaladdrs + DataGridView1.Rows(rowcount1).Cells(4).Value
                ' This overwrites the value just written to cell 5. A credit balance shows
                ' negative.
                DataGridView1.Rows(rowcount1).Cells(5).Value = If(TextBox1.Text = "SUPPLIER-SUNDRY CRE", -1, 1) * CDec(Val(txtopp.Text)) + totalaccrs - totaladdrs

            Next
            ' Moves focus to the grid, so its KeyUp handler receives keys straight after loading.
            DataGridView1.Select()
            ' Hides the box that the voucher and receipt buttons show.
            GroupBox5.Hide()

        Catch ex As Exception
            ' Any failing step shows its message here, and every step after it is skipped.
            MsgBox(ex.Message)

        End Try
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Calls iteminfo on each key release in the grid, including arrow keys that move the current
    ''' row.
    ''' </summary>
    Private Sub DataGridView1_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1.KeyUp
        iteminfo()
    End Sub

End Class
