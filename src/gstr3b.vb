' Builds a monthly GST return summary from the sales and purchase tables and prints it through the
' printshow form. Load fills the month and year boxes and reads four invoice-type names into
' labels. Button1 runs a series of SUM queries over the chosen date range and fills the text boxes
' and DataGridView1. Sales are split by whether the party's gstin is '0' (unregistered) and
' whether its state equals accountwork.Labelstate (intra-state) or not (IGST). Button2 only
' appears after Button1 has run; it copies those figures into the reporta table for page 1, while
' Button3 writes header-only rows for page 2.
Imports System.Data.OleDb
Imports Excel = Microsoft.Office.Interop.Excel
Public Class gstr3b
    Private Sub Label14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
 Dim i5, i12, i18, i28 As Decimal
    Dim g5, g12, g18, g28 As Decimal
    ''' <summary>
    ''' Sets the month and year boxes to today and hides Button2 until Button1 has produced figures
    ''' to print. It then reads the display name of each of the four invoice types into its label.
    ''' If a type has several rows, each loop overwrites the label, so the last row read wins. Any
    ''' database error stops the remaining lookups and is shown in a message box.
    ''' </summary>
    Private Sub gstr3b_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ComboBox2.Text = Now.ToString("MMM")
        ComboBox1.Text = Now.ToString("yyyy")
        Button2.Hide()
        Try
            ' The same command, reader and connection objects are reused by every query on this
            ' form, so each reader must be closed before the next ExecuteReader on cnt.
            cmd = New OleDbCommand("select invname from inv_type where invtype='TAX INVOICE'", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                Label5REG.Text = reader.Item(0)
            End While
            reader.Close()
            cmd = New OleDbCommand("select invname from inv_type where invtype='TAX INVOICE IGST'", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                Label7igst.Text = reader.Item(0)
            End While
            reader.Close()
            cmd = New OleDbCommand("select invname from inv_type where invtype='RETAIL INVOICE'", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                Label6UNREG.Text = reader.Item(0)
            End While
            reader.Close()
            cmd = New OleDbCommand("select invname from inv_type where invtype='RETAIL INVOICE IGST'", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                Label8UREGIGST.Text = reader.Item(0)
            End While
                reader.Close()
        Catch ex As Exception
MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub GroupBox2_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Empties reporta, then inserts one row per grid row. Each row repeats the company header
        ' and the period summary, and carries that row's four grid cells in r4 to r7. Button1 must
        ' have run first, or the text boxes and grid hold no figures for the period.
        cmd = New OleDbCommand("delete from reporta", cnt)
        cmd.ExecuteNonQuery()
        For i As Integer = 0 To DataGridView1.Rows.Count - 1
            ' OleDb binds "?" placeholders by position, not by name, so the AddWithValue calls
            ' below must stay in the same order as the column list: r1 outward, r2 half tax, r3
            ' nil rated, r4-r7 grid cells, r8 IGST tax, r9 cess, r10 and r11 unregistered
            ' purchases.
            cmd = New OleDbCommand("insert into reporta(companygstin,companyname,partyotherdate,r1,r2,r3,r4,r5,r6,r7,r8,r9,r10,r11) values(?,?,?,?,?,?,?,?,?,?,?,?,?,? )", cnt)
            cmd.Parameters.AddWithValue("?", accountwork.Labelgstno.Text)
            cmd.Parameters.AddWithValue("?", accountwork.Labelcompany.Text)
            cmd.Parameters.AddWithValue("?", datefromgstr1.Text & " To " & datetogstr1.Text)
            cmd.Parameters.AddWithValue("?", txtoutward.Text)
            ' txtcgst holds the combined intra-state tax, so halving it gives the CGST share. For
            ' example, 1234.567 rounds to 1234.57 and halves to 617.285, stored as text.
            cmd.Parameters.AddWithValue("?", CStr(Math.Round(Val(txtcgst.Text), 2) / 2))
            cmd.Parameters.AddWithValue("?", txtnillrates.Text)
            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1.Rows.Item(i).Cells(0).Value))
            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1.Rows.Item(i).Cells(1).Value))
            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1.Rows.Item(i).Cells(2).Value))
            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1.Rows.Item(i).Cells(3).Value))
            cmd.Parameters.AddWithValue("?", txtigsttaxsale.Text)
            cmd.Parameters.AddWithValue("?", txtcesssale.Text)
            cmd.Parameters.AddWithValue("?", txtnongstsuppliespurnillrats.Text)
            cmd.Parameters.AddWithValue("?", txtnonigstsuppliesnillrates.Text)
            cmd.ExecuteNonQuery()

        Next
        ' Tags the print form with the page key for this summary before showing it as a form owned
        ' by this one.
        printshow.Label1printshow.Text = "gstr3b_page1"
        Me.AddOwnedForm(printshow)
        printshow.Show()

    End Sub

    ''' <summary>
    ''' Maps the chosen month to a first-to-last-day range in dd/MM/yyyy form, always in the current
    ''' year. ComboBox1 is reset to that year each time, so the year box does not change the dates.
    ''' The text must match exactly, for example "JULY" rather than "JUL"; any other text leaves the
    ''' dates unchanged.
    ''' </summary>
    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged
        If ComboBox2.Text = "JAN" Then
            datefromgstr1.Text = "01/01/" & Now.ToString("yyyy")
            datetogstr1.Text = "31/01/" & Now.ToString("yyyy")
            ComboBox1.Text = Now.ToString("yyyy")
        ElseIf ComboBox2.Text = "FEB" Then
            datefromgstr1.Text = "01/02/" & Now.ToString("yyyy")
            ' February's last day comes from DaysInMonth, so a leap year such as 2024 gives
            ' 29/02/2024 and a common year gives 28.
            datetogstr1.Text = DateTime.DaysInMonth(Now.Year, 2) & "/02/" & Now.ToString("yyyy")
            ComboBox1.Text = Now.ToString("yyyy")
        ElseIf ComboBox2.Text = "MAR" Then
            datefromgstr1.Text = "01/03/" & Now.ToString("yyyy")
            datetogstr1.Text = "31/03/" & Now.ToString("yyyy")
            ComboBox1.Text = Now.ToString("yyyy")
        ElseIf ComboBox2.Text = "APR" Then
            datefromgstr1.Text = "01/04/" & Now.ToString("yyyy")
            datetogstr1.Text = "30/04/" & Now.ToString("yyyy")
            ComboBox1.Text = Now.ToString("yyyy")
        ElseIf ComboBox2.Text = "MAY" Then
            datefromgstr1.Text = "01/05/" & Now.ToString("yyyy")
            datetogstr1.Text = "31/05/" & Now.ToString("yyyy")
            ComboBox1.Text = Now.ToString("yyyy")
        ElseIf ComboBox2.Text = "JUN" Then
            datefromgstr1.Text = "01/06/" & Now.ToString("yyyy")
            datetogstr1.Text = "30/06/" & Now.ToString("yyyy")
            ComboBox1.Text = Now.ToString("yyyy")
        ElseIf ComboBox2.Text = "JULY" Then
            datefromgstr1.Text = "01/07/" & Now.ToString("yyyy")
            datetogstr1.Text = "31/07/" & Now.ToString("yyyy")
            ComboBox1.Text = Now.ToString("yyyy")
        ElseIf ComboBox2.Text = "AUG" Then
            datefromgstr1.Text = "01/08/" & Now.ToString("yyyy")
            datetogstr1.Text = "31/08/" & Now.ToString("yyyy")
            ComboBox1.Text = Now.ToString("yyyy")
        ElseIf ComboBox2.Text = "SEP" Then
            datefromgstr1.Text = "01/09/" & Now.ToString("yyyy")
            datetogstr1.Text = "30/09/" & Now.ToString("yyyy")
            ComboBox1.Text = Now.ToString("yyyy")
        ElseIf ComboBox2.Text = "OCT" Then
            datefromgstr1.Text = "01/10/" & Now.ToString("yyyy")
            datetogstr1.Text = "31/10/" & Now.ToString("yyyy")
            ComboBox1.Text = Now.ToString("yyyy")
        ElseIf ComboBox2.Text = "NOV" Then
            datefromgstr1.Text = "01/11/" & Now.ToString("yyyy")
            datetogstr1.Text = "30/11/" & Now.ToString("yyyy")
            ComboBox1.Text = Now.ToString("yyyy")
        ElseIf ComboBox2.Text = "DEC" Then
            datefromgstr1.Text = "01/12/" & Now.ToString("yyyy")
            datetogstr1.Text = "31/12/" & Now.ToString("yyyy")
            ComboBox1.Text = Now.ToString("yyyy")
        End If
    End Sub

  
    ''' <summary>
    ''' Period totals filled by Button1's queries and combined at the end of Button1. They keep
    ''' their values between clicks until the next run overwrites them.
    ''' </summary>
    Dim onamtunregigst, taxamtunregigst, disamtunregigst As Decimal
    Dim regbill As Decimal
    Dim unregbill As Decimal
    Dim igstreg As Decimal
    Dim tatreg As Decimal
    Dim tatunreg As Decimal
    Dim taxigst As Decimal
    Dim disamtreg As Decimal
    Dim disamtunreg As Decimal
    Dim disamtigst As Decimal

    Dim nillrates As Decimal
    Dim nongstsuppliespur As Decimal
    Dim nonigstsuppliespur As Decimal

    ''' <summary>
    ''' Computes every figure for the period between datefromgstr1 and datetogstr1. It shows Button2
    ''' first, so printing becomes available even if a query later fails. Each query returns one
    ''' aggregate row; a NULL sum (no matching rows) is turned into 0. The partial totals are
    ''' combined into the summary boxes after the grid is filled.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Button2.Show()
        Try
            ' Zeroes the display boxes first, so that if a later query throws, boxes not yet
            ' reached show 0 rather than figures from an earlier run.
            txtoutward.Text = 0
            txtcgst.Text = 0
            txtsgst.Text = 0
            txtcesssale.Text = 0
            txtnillrates.Text = 0
            txtigstpur.Text = 0
            txtcgstpur.Text = 0
            txtsgstpur.Text = 0
            txtreggst.Text = 0
            txtunreggst.Text = 0
            txtregigst.Text = 0
            txtunregigst.Text = 0

            txtunreggst.Text = 0
            unregbill = 0
            tatunreg = 0
            disamtunreg = 0
            txtcesssale.Text = 0
            txtcesspur.Text = 0

            onamtunregigst = 0
            taxamtunregigst = 0
            disamtunregigst = 0

            tatreg = 0
            txttotalunregtaxigst.Text = 0
            txttotalregtax.Text = 0
            txttotalregtaxigst.Text = 0
            txttotalunregtaxigst.Text = 0

            ' Taxed sales to registered parties (gstin not '0') in the company's own state. Dates
            ' are written as month-first Access-style literals between # marks, so the pickers'
            ' values are formatted MM-dd-yyyy whatever the display format.
            cmd = New OleDbCommand("select sum(sa.onamt),sum(sa.gstamt),sum(sa.totaldis) from salewhosaledetail sa,accountnameentry ac where sa.accountname=ac.accname and ac.gstin<>'0' and ac.statename=? and sa.invdate between #" + datefromgstr1.Value.ToString("MM-dd-yyyy") + "# and #" + datetogstr1.Value.ToString("MM-dd-yyyy") + "# and sa.gstamt>0", cnt)
            cmd.Parameters.AddWithValue("?", accountwork.Labelstate.Text)
            reader = cmd.ExecuteReader
            While reader.Read
                ' SUM over no matching rows still returns one row, holding NULL, so this branch is
                ' what turns an empty period into zeros.
                If IsDBNull(reader.Item(0)) = True Then
                    regbill = 0
                    tatreg = 0
                    disamtreg = 0
                    txtreggst.Text = 0
                    txttotalregtax.Text = 0
                Else
                    regbill = reader.Item(0)
                    tatreg = reader.Item(1)
                    disamtreg = reader.Item(2)
                    txtreggst.Text = reader.Item(0)
                    txttotalregtax.Text = reader.Item(1)
                End If

            End While
            reader.Close()
            ' Same totals for unregistered parties (gstin '0') in the company's own state.
            cmd = New OleDbCommand("select sum(sa.onamt),sum(sa.gstamt),sum(sa.totaldis) from salewhosaledetail sa,accountnameentry ac where sa.accountname=ac.accname and ac.gstin='0' and ac.statename=? and sa.invdate between #" + datefromgstr1.Value.ToString("MM-dd-yyyy") + "# and #" + datetogstr1.Value.ToString("MM-dd-yyyy") + "# and sa.gstamt>0", cnt)
            cmd.Parameters.AddWithValue("?", accountwork.Labelstate.Text)
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader.Item(0)) = True Then
                    unregbill = 0
                    tatunreg = 0
                    disamtunreg = 0
                    txtunreggst.Text = 0
                    txttotalunregtax.Text = 0
                Else
                    unregbill = reader.Item(0)
                    tatunreg = reader.Item(1)
                    disamtunreg = reader.Item(2)
                    txtunreggst.Text = reader.Item(0)
                    txttotalunregtax.Text = reader.Item(1)
                End If
            End While
            reader.Close()

            ' Cess on sales is summed over every sale in the range, with no party, state or tax
            ' filter.
            cmd = New OleDbCommand("select sum(sa.cessamt) from salewhosaledetail sa where sa.invdate between #" + datefromgstr1.Value.ToString("MM-dd-yyyy") + "# and #" + datetogstr1.Value.ToString("MM-dd-yyyy") + "#", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader.Item(0)) = True Then
                    txtcesssale.Text = 0
                Else
                    txtcesssale.Text = reader.Item(0)
                End If
            End While
            reader.Close()


            ' Taxed sales to registered parties in other states. These feed the IGST taxable value
            ' and IGST tax.
            cmd = New OleDbCommand("select sum(sa.onamt),sum(sa.gstamt),sum(sa.totaldis) from salewhosaledetail sa,accountnameentry ac where sa.accountname=ac.accname and ac.gstin<>'0' and ac.statename<>? and sa.invdate between #" + datefromgstr1.Value.ToString("MM-dd-yyyy") + "# and #" + datetogstr1.Value.ToString("MM-dd-yyyy") + "# and sa.gstamt>0", cnt)
            cmd.Parameters.AddWithValue("?", accountwork.Labelstate.Text)
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader.Item(0)) = True Then
                    igstreg = 0
                    taxigst = 0
                    disamtigst = 0
                    txtregigst.Text = 0
                    txttotalregtaxigst.Text = 0
                Else
                    igstreg = reader.Item(0)
                    taxigst = reader.Item(1)
                    disamtigst = reader.Item(2)
                    txtregigst.Text = reader.Item(0)
                    txttotalregtaxigst.Text = reader.Item(1)
                End If
            End While
            reader.Close()

            ' Sales to unregistered parties in other states. Unlike the three queries above, this
            ' one has no gstamt>0 condition, so untaxed sales are included too.
            cmd = New OleDbCommand("select sum(sa.onamt),sum(sa.gstamt),sum(sa.totaldis) from salewhosaledetail sa ,accountnameentry ac where sa.accountname=ac.accname and ac.gstin='0' and ac.statename<>? and sa.invdate between #" + datefromgstr1.Value.ToString("MM-dd-yyyy") + "# and #" + datetogstr1.Value.ToString("MM-dd-yyyy") + "#", cnt)
            cmd.Parameters.AddWithValue("?", accountwork.Labelstate.Text)
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader.Item(0)) = True Then
                    onamtunregigst = 0
                    taxamtunregigst = 0
                    disamtunregigst = 0
                    txtunregigst.Text = 0
                    txttotalunregtaxigst.Text = 0
                Else
                    onamtunregigst = reader.Item(0)
                    taxamtunregigst = reader.Item(1)
                    disamtunregigst = reader.Item(2)
                    txtunregigst.Text = onamtunregigst
                    txttotalunregtaxigst.Text = reader.Item(1)
                End If
            End While
            reader.Close()

            '----------------------------------------------------------

            cmd = New OleDbCommand("select sum(onamt) from salewhosaledetail  where invdate between #" + datefromgstr1.Value.ToString("MM-dd-yyyy") + "# and #" + datetogstr1.Value.ToString("MM-dd-yyyy") + "# and gstamt=0", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader.Item(0)) = True Then
                    nillrates = 0
                Else
                    nillrates = reader.Item(0)
                End If
            End While
            reader.Close()

            ' Net purchase value from unregistered suppliers in the company's own state. It is
            ' shown, rounded, in txtnongstsuppliespurnillrats and sent as r10.
            cmd = New OleDbCommand("select sum(sa.netamt) from purchaseentrydetail sa,accountnameentry ac where sa.accountname=ac.accname and ac.gstin='0' and ac.statename=? and sa.invdate between #" + datefromgstr1.Value.ToString("MM-dd-yyyy") + "# and #" + datetogstr1.Value.ToString("MM-dd-yyyy") + "#", cnt)
            cmd.Parameters.AddWithValue("?", accountwork.Labelstate.Text)
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader.Item(0)) = True Then
                    nongstsuppliespur = 0
                Else
                    nongstsuppliespur = reader.Item(0)
                End If
            End While
            reader.Close()

            ' Net purchase value from unregistered suppliers in other states, sent as r11.
            cmd = New OleDbCommand("select sum(sa.netamt) from purchaseentrydetail sa, accountnameentry ac where sa.accountname=ac.accname and ac.gstin='0' and ac.statename<>? and sa.invdate between #" + datefromgstr1.Value.ToString("MM-dd-yyyy") + "# and #" + datetogstr1.Value.ToString("MM-dd-yyyy") + "#", cnt)
            cmd.Parameters.AddWithValue("?", accountwork.Labelstate.Text)
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader.Item(0)) = True Then
                    nonigstsuppliespur = 0
                Else
                    nonigstsuppliespur = reader.Item(0)
                End If
            End While
            reader.Close()

            ' Tax on purchases from suppliers in other states is shown whole as IGST on purchases.
            cmd = New OleDbCommand("select sum(sa.gstamt) from purchaseentrydetail sa,accountnameentry ac where sa.accountname=ac.accname and ac.statename<>? and sa.invdate between #" + datefromgstr1.Value.ToString("MM-dd-yyyy") + "# and #" + datetogstr1.Value.ToString("MM-dd-yyyy") + "# and sa.gstamt>0", cnt)
            cmd.Parameters.AddWithValue("?", accountwork.Labelstate.Text)
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader.Item(0)) = True Then
                    txtigstpur.Text = 0
                Else
                    txtigstpur.Text = reader.Item(0)
                End If
            End While
            reader.Close()

            ' Purchase cess total for the range, shown in txtcesspur.
            cmd = New OleDbCommand("select sum(sa.cessamt) from purchaseentrydetail sa,accountnameentry ac where sa.invdate between #" + datefromgstr1.Value.ToString("MM-dd-yyyy") + "# and #" + datetogstr1.Value.ToString("MM-dd-yyyy") + "#", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader.Item(0)) = True Then

                    txtcesspur.Text = 0

                Else
                    txtcesspur.Text = reader.Item(0)

                End If
            End While
            reader.Close()

            ' Tax on purchases from suppliers in the company's own state is split equally between
            ' CGST and SGST. For example, 1000 gives 500 in each box.
            cmd = New OleDbCommand("select sum(sa.gstamt) from purchaseentrydetail sa,accountnameentry ac where sa.accountname=ac.accname and ac.statename=? and sa.invdate between #" + datefromgstr1.Value.ToString("MM-dd-yyyy") + "# and #" + datetogstr1.Value.ToString("MM-dd-yyyy") + "# and sa.gstamt>0", cnt)
            cmd.Parameters.AddWithValue("?", accountwork.Labelstate.Text)
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader.Item(0)) = True Then
                    txtcgstpur.Text = 0
                    txtsgstpur.Text = 0
                Else
                    txtcgstpur.Text = reader.Item(0) / 2
                    txtsgstpur.Text = reader.Item(0) / 2
                End If
            End While
            reader.Close()
            ' Rebuilds the grid with one row per distinct state of unregistered sundry-debtor
            ' parties. Cell 1 holds the state, or 0 when the state is NULL.
            DataGridView1.Rows.Clear()
            cmd = New OleDbCommand("select distinct statename from accountnameentry where accgroup='PARTY-SUNDRY DEB' and gstin='0'", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader.Item(0)) = True Then
                    DataGridView1.Rows.Add("supplies made to unregistered persons", 0)
                Else
                    DataGridView1.Rows.Add("supplies made to unregistered persons", reader.Item(0))
                End If

            End While
            reader.Close()

            ' Adds one more row whose state cell is 0, so it is queried with the text "0" in the
            ' loop below.
            DataGridView1.Rows.Add("supplies made to unregistered persons", 0, 0, 0)

            ' For each grid row, sums taxed sales from saleentrywho to parties in that row's
            ' state. Cell 2 gets taxable value (totalamt minus totaldis) and cell 3 gets tax. For
            ' example, totals of 1000 and 50 discount with 95 tax give 950 and 95.
            For i As Integer = 0 To DataGridView1.Rows.Count - 1

                cmd = New OleDbCommand("select sum(s.totalamt-s.totaldis),sum(s.totaltax) from saleentrywho s,accountnameentry ac where s.accountname=ac.accname and ac.statename=? and s.invdate between #" & datefromgstr1.Value.ToString("MM-dd-yyyy") & "# and #" & datetogstr1.Value.ToString("MM-dd-yyyy") & "# and s.totaltax>0", cnt)
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1.Rows.Item(i).Cells(1).Value))
                reader = cmd.ExecuteReader
                While reader.Read
                    If IsDBNull(reader.Item(0)) = True Then
                        DataGridView1.Rows.Item(i).Cells(2).Value = 0
                        DataGridView1.Rows.Item(i).Cells(3).Value = 0
                    Else
                        DataGridView1.Rows.Item(i).Cells(2).Value = reader.Item(0)
                        DataGridView1.Rows.Item(i).Cells(3).Value = reader.Item(1)
                    End If
                End While
                reader.Close()

            Next
            ' Total outward taxable value is the sum of the four party buckets. For example, 1000
            ' + 200 + 300 + 50 gives 1550. Val converts the Decimal sum through its text form to a
            ' Double.
            txtoutward.Text = Val(regbill + unregbill + igstreg + onamtunregigst)
            ' Combined intra-state tax from registered and unregistered parties, rounded to two
            ' places. Button2 later halves it for r2.
            txtcgst.Text = Math.Round(Val(tatreg + tatunreg), 2)
            ' IGST tax on sales, from the two other-state buckets.
            txtigsttaxsale.Text = Val(taxigst + taxamtunregigst)
            ' Total discount across the registered, unregistered and registered-IGST sales
            ' buckets; the unregistered-IGST discount is not added.
            TextBox1.Text = Val(disamtreg + disamtunreg + disamtigst)
            txtnillrates.Text = Math.Round(nillrates, 2)
            txtnongstsuppliespurnillrats.Text = Math.Round(nongstsuppliespur, 2)
            txtnonigstsuppliesnillrates.Text = Math.Round(nonigstsuppliespur, 2)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub txtcgst_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtcgst.TextChanged

    End Sub

    Private Sub txttotalunregtax_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txttotalunregtax.TextChanged

    End Sub

    Private Sub txttotalregtax_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txttotalregtax.TextChanged

    End Sub
    ''' <summary>
    ''' Empties reporta and writes one header-only row per grid row, with company GSTIN, company
    ''' name and period, then opens the print form on the page-2 key. None of the computed figures
    ''' are written here.
    ''' </summary>
    Private Sub Button3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        cmd = New OleDbCommand("delete from reporta", cnt)
        cmd.ExecuteNonQuery()
        For i As Integer = 0 To DataGridView1.Rows.Count - 1
            cmd = New OleDbCommand("insert into reporta(companygstin,companyname,partyotherdate) values(?,?,?)", cnt)
            cmd.Parameters.AddWithValue("?", accountwork.Labelgstno.Text)
            cmd.Parameters.AddWithValue("?", accountwork.Labelcompany.Text)
            cmd.Parameters.AddWithValue("?", datefromgstr1.Text + " To " + datetogstr1.Text)
            cmd.ExecuteNonQuery()

        Next
        printshow.Label1printshow.Text = "gstr3b_page2"
        Me.AddOwnedForm(printshow)
        printshow.Show()

     
    End Sub
End Class
