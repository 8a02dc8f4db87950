Imports System.Data.OleDb
Partial Public Class salereport
    Inherits System.Windows.Forms.Form

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim rowindex As Integer
        Dim rowindex1 As Integer
        Dim totamt1, totamt2 As Decimal

        Try
            ' Clearing the grid first keeps repeated clicks from stacking old results, since every
            ' section below only appends rows.
            DataGridView1registrationrpt.Rows.Clear()
            datagrideview1itemname.Show()

            txtcramt.Text = 0
            txttotalamt.Text = 0
            txttotaldis.Text = 0
            txttotaltax.Text = 0
            txttotaladj.Text = 0
            txtfrieght.Text = 0
            txtround.Text = 0
            txtcnamt.Text = 0
            txtcndisamt.Text = 0
            txtcntaxamt.Text = 0
            txtcnadjamt.Text = 0
            txtcnnetamt.Text = 0
            txtcnfrieght.Text = 0
            txtcnround.Text = 0
            totalamtest = 0
            totaldisest = 0
            totaltaxest = 0
            totaladjest = 0
            totalroundest = 0
            totalfireght = 0
            totalamtpk = 0
            totaldispk = 0
            totaltaxpk = 0
            totaladjpk = 0
            totalroundpk = 0
            totalfireghtpk = 0
            netestpuramt = 0
            netamtpk = 0
            amt1 = 0
            amt2 = 0

            If (chksale.Checked = True) Then


                ' The # delimiters and month-first format form a Jet/Access date literal, and
                ' BETWEEN includes both end dates; the time part of the pickers is dropped by the
                ' format string. netamt+roundedamt is selected twice, at positions 6 and 15.
                cmd = New OleDbCommand("select invdate,invno,accountname,address1,address2,mobileno,netamt+roundedamt,invnotes,drname,entryno,previesnetamt,invtime,username,totalamt+totaltax,totaldis,netamt+roundedamt,receiveamt,netamt-receiveamt from saleentry where invdate between #" + DateTimePicker1from.Value.ToString("MM-dd-yyyy") + "# and #" + DateTimePicker1to.Value.ToString("MM-dd-yyyy") + "# order by entryno asc", cnt)
                reader = cmd.ExecuteReader
                Do While reader.Read
                    ' Cell layout used later: 5 is the rounded net, 8 is entryno (key for detail
                    ' lookups), 9 is the row-type tag, 14 is the rounded net again, and 16 is the
                    ' unpaid balance. Cells 17–20 are left empty here and filled by the loop
                    ' below.
                    DataGridView1registrationrpt.Rows.Add(reader(0), reader(1), reader(2), reader(3) & ", " & reader(4), reader(5), reader(6), reader(10) & "," & reader(7), reader(8), reader(9), "SALE-R", reader(11), reader(12), reader(13), reader(14), reader(15), reader(16), Math.Round(reader(17), 2))
                Loop
                reader.Close()

                ' An aggregate over an empty date range still returns one row, but with NULLs, so
                ' only column 0 is tested to decide whether the whole set of totals is zero.
                cmd = New OleDbCommand("select sum(totalamt),sum(cashdisamt+totaldis),sum(totaltax),sum(adjamt),sum(frieghtamt),sum(roundedamt),sum(netamt) from saleentry where invdate between #" + DateTimePicker1from.Value.ToString("MM-dd-yyyy") + "# and #" + DateTimePicker1to.Value.ToString("MM-dd-yyyy") + "#", cnt)
                reader = cmd.ExecuteReader
                Do While reader.Read
                    If IsDBNull(reader(0)) Then
                        totalamtpk = 0
                        totaldispk = 0
                        totaltaxpk = 0
                        totaladjpk = 0
                        totalfireghtpk = 0
                        totalroundpk = 0
                        netamtpk = 0
                    Else
                        totalamtpk = Math.Round(reader(0), 2)
                        totaldispk = Math.Round(reader(1), 2)
                        totaltaxpk = Math.Round(reader(2), 2)
                        totaladjpk = Math.Round(reader(3), 2)
                        totalfireghtpk = Math.Round(reader(4), 2)
                        totalroundpk = Math.Round(reader(5), 2)
                        ' Unlike the other totals this one is neither rounded nor includes
                        ' roundedamt, so it can differ from the sum of grid cell 5.
                        netamtpk = reader(6)
                    End If
                Loop
                reader.Close()


                totamt1 = 0
                totamt2 = 0
                ' This loop visits every grid row, which is correct only because estimate and
                ' credit-note rows are appended later. Moving those sections above it would run
                ' sale-detail queries against their entry numbers.
                For rowindex = 0 To DataGridView1registrationrpt.Rows.Count - 1
                    ' Val turns the entryno cell into a number for the SQL text. Lines with series
                    ' RETURN are excluded, so quantities count only items actually sold.
                    cmd = New OleDbCommand("select sum(saleqty),sum(salefree),sum(totalloose) from saleentrydetail where  entryno=" & Val(DataGridView1registrationrpt.Rows(rowindex).Cells(8).Value) & " and seriesname<>'RETURN'", cnt)
                    reader = cmd.ExecuteReader

                    Do While reader.Read
                        If IsDBNull(reader(0)) Then
                            DataGridView1registrationrpt.Rows(rowindex).Cells(17).Value = 0
                            DataGridView1registrationrpt.Rows(rowindex).Cells(18).Value = 0

                        Else

                            ' Quantity and free quantity are joined as text, e.g. sums 10 and 2
                            ' display as "10+2"; cell 18 gets the loose count.
                            DataGridView1registrationrpt.Rows(rowindex).Cells(17).Value = reader(0) & "+" & reader(1)
                            DataGridView1registrationrpt.Rows(rowindex).Cells(18).Value = reader(2)
                        End If
                    Loop
                    reader.Close()
                    ' Profit per invoice is summed from item-level profit. Cell 20 is then cell 14
                    ' minus that profit; for example, a rounded net of 1180 with profit 150 gives
                    ' 1030.
                    cmd = New OleDbCommand("select sum(itemwaiseprofit) from saleentrydetail where  entryno=" & Val(DataGridView1registrationrpt.Rows(rowindex).Cells(8).Value) & " and seriesname<>'RETURN'", cnt)
                    reader = cmd.ExecuteReader

                    Do While reader.Read
                        If IsDBNull(reader(0)) Then
                            DataGridView1registrationrpt.Rows(rowindex).Cells(19).Value = 0
                            DataGridView1registrationrpt.Rows(rowindex).Cells(20).Value = 0
                        Else

                            DataGridView1registrationrpt.Rows(rowindex).Cells(19).Value = reader(0)
                            DataGridView1registrationrpt.Rows(rowindex).Cells(20).Value = Val(DataGridView1registrationrpt.Rows(rowindex).Cells(14).Value) - Val(DataGridView1registrationrpt.Rows(rowindex).Cells(19).Value)
                        End If
                    Loop
                    reader.Close()

                    ' The checkbox decides whether tax is part of the expected amount. In
                    ' inclusive mode the header's gross minus discounts is compared with grid cell
                    ' 5. Otherwise tax is added before comparing. A mismatch paints the row red.
                    If (chkinclusivevalue.Checked = True) Then
                        ' Example for inclusive mode: totalamt 1130, totaldis 0 and cashdisamt 0
                        ' give 1130, which matches a cell 5 of 1130, so the row stays white.
                        cmd = New OleDbCommand("select sum(sd.totalamt-sd.totaldis-sd.cashdisamt),sum(sd.netamt) from saleentry sd where sd.entrytype='SALE' and sd.entryno=" & Val(DataGridView1registrationrpt.Rows(rowindex).Cells(8).Value) & "", cnt)
                        reader = cmd.ExecuteReader
                        Do While reader.Read
                            amt1 = reader(0)
                            amt2 = DataGridView1registrationrpt.Rows(rowindex).Cells(5).Value
                            If Val(reader(0)) = Val(DataGridView1registrationrpt.Rows(rowindex).Cells(5).Value) Then
                                DataGridView1registrationrpt.Rows(rowindex).DefaultCellStyle.BackColor = Color.White
                            Else
                                DataGridView1registrationrpt.Rows(rowindex).DefaultCellStyle.BackColor = Color.Red
                            End If
                        Loop
                        reader.Close()
                    Else
                        ' Example for exclusive mode: totalamt 1000, totaldis 50, totaltax 180 and
                        ' cashdisamt 0 give 1130, which is compared with cell 5. Only entries
                        ' whose type is SALE are summed.
                        cmd = New OleDbCommand("select sum(sd.totalamt-sd.totaldis+sd.totaltax-sd.cashdisamt),sum(sd.netamt) from saleentry sd where sd.entrytype='SALE' and sd.entryno=" & Val(DataGridView1registrationrpt.Rows(rowindex).Cells(8).Value) & "", cnt)
                        reader = cmd.ExecuteReader
                        Do While reader.Read
                            amt1 = reader(0)
                            amt2 = DataGridView1registrationrpt.Rows(rowindex).Cells(5).Value
                            If Val(reader(0)) = Val(DataGridView1registrationrpt.Rows(rowindex).Cells(5).Value) Then
                                DataGridView1registrationrpt.Rows(rowindex).DefaultCellStyle.BackColor = Color.White
                            Else
                                DataGridView1registrationrpt.Rows(rowindex).DefaultCellStyle.BackColor = Color.Red
                            End If
                        Loop
                        reader.Close()
                    End If
                Next
            End If

            ' Estimate rows carry only twelve values, so their detail and profit cells stay empty.
            ' Cell 5 here is plain netamt without rounding.
            If (chkestimatesale.Checked = True) Then
                cmd = New OleDbCommand("select invdate,invno,accountname,address1,address2,mobileno,netamt,invnotes,drname,entryno,previesnetamt,invtime,username from saleentryest where invdate between #" + DateTimePicker1from.Value.ToString("MM-dd-yyyy") + "# and #" + DateTimePicker1to.Value.ToString("MM-dd-yyyy") + "# order by entryno asc", cnt)
                reader = cmd.ExecuteReader
                Do While reader.Read
                    DataGridView1registrationrpt.Rows.Add(reader(0), reader(1), reader(2), reader(3) & ", " & reader(4), reader(5), reader(6), reader(10) & " , " & reader(7), reader(8), reader(9), "EST-SALE", reader(11), reader(12))
                    netestpuramt = Math.Round(Val(netestpuramt) + Val(reader(6)), 2)
                Loop
                reader.Close()

                cmd = New OleDbCommand("select sum(totalamt),sum(cashdisamt+totaldis),sum(totaltax),sum(adjamt),sum(frieghtamt),sum(roundedamt) from saleentryest where invdate between #" + DateTimePicker1from.Value.ToString("MM-dd-yyyy") + "# and #" + DateTimePicker1to.Value.ToString("MM-dd-yyyy") + "#", cnt)
                reader = cmd.ExecuteReader
                Do While reader.Read
                    If IsDBNull(reader(0)) Then
                        totalamtest = 0
                        totaldisest = 0
                        totaltaxest = 0
                        totaladjest = 0
                        totalroundest = 0
                        totalfireght = 0
                    Else
                        totalamtest = Math.Round(reader(0), 2)
                        totaldisest = Math.Round(reader(1), 2)
                        totaltaxest = Math.Round(reader(2), 2)
                        totaladjest = Math.Round(reader(3), 2)
                        totalfireght = Math.Round(reader(4), 2)
                        totalroundest = Math.Round(reader(5), 2)
                    End If
                Loop
                reader.Close()


                For rowindex1 = 0 To DataGridView1registrationrpt.Rows.Count - 1
                    ' The grid may already hold sale rows, so only rows tagged EST-SALE are
                    ' checked against the estimate detail tables.
                    If Convert.ToString(DataGridView1registrationrpt.Rows(rowindex1).Cells(9).Value) <> "EST-SALE" Then Continue For

                    If (chkinclusivevalue.Checked = True) Then
                        ' In inclusive mode the detail onamt sum alone must equal the row's net.
                        ' The exclusive branch below adds gstamt. When an estimate has no detail
                        ' lines the sum is NULL and the row's colour is left unchanged.
                        cmd = New OleDbCommand("select sum(s.onamt) from saleentrydetailest s,saleentryest sd where s.entryno=sd.entryno and sd.entrytype='EST-SALE' and s.entryno=" & Val(DataGridView1registrationrpt.Rows(rowindex1).Cells(8).Value) & "", cnt)
                        reader = cmd.ExecuteReader
                        Do While reader.Read
                            If IsDBNull(reader(0)) Then

                            Else
                                If Val(reader(0)) = Val(DataGridView1registrationrpt.Rows(rowindex1).Cells(5).Value) Then
                                    DataGridView1registrationrpt.Rows(rowindex1).DefaultCellStyle.BackColor = Color.White
                                Else
                                    DataGridView1registrationrpt.Rows(rowindex1).DefaultCellStyle.BackColor = Color.Red
                                End If
                            End If
                        Loop
                        reader.Close()
                    Else
                        ' Only column 0 of this result takes part in the comparison; the netamt
                        ' sum is selected but not read.
                        cmd = New OleDbCommand("select sum(s.onamt+s.gstamt),sum(sd.netamt) from saleentrydetailest s,saleentryest sd where s.entryno=sd.entryno  and sd.entrytype='EST-SALE' and s.entryno=" & Val(DataGridView1registrationrpt.Rows(rowindex1).Cells(8).Value) & "", cnt)
                        reader = cmd.ExecuteReader
                        Do While reader.Read
                            If IsDBNull(reader(0)) Then

                            Else
                                If Val(reader(0)) = Val(DataGridView1registrationrpt.Rows(rowindex1).Cells(5).Value) Then
                                    DataGridView1registrationrpt.Rows(rowindex1).DefaultCellStyle.BackColor = Color.White
                                Else
                                    DataGridView1registrationrpt.Rows(rowindex1).DefaultCellStyle.BackColor = Color.Red
                                End If
                            End If
                        Loop
                        reader.Close()

                    End If
                Next rowindex1
            End If

            ' Credit notes are marked by the "CN-" prefix on the invoice number and the CN tag in
            ' cell 9. Cell 11 receives personname rather than a user name.
            If (chkcreditnote.Checked = True) Then
                cmd = New OleDbCommand("select invdate,invno,accountname,address1,address2,mobileno,netamt,invnotes,drname,entryno,previesnetamt,invtime,personname from creditnoteentry where invdate between #" + DateTimePicker1from.Value.ToString("MM-dd-yyyy") + "# and #" + DateTimePicker1to.Value.ToString("MM-dd-yyyy") + "# order by entryno asc", cnt)
                reader = cmd.ExecuteReader
                Do While reader.Read
                    DataGridView1registrationrpt.Rows.Add(reader(0), "CN-" & reader(1), reader(2), reader(3) & ", " & reader(4), reader(5), reader(6), reader(10) & ", " & reader(7), reader(8), reader(9), "CN", reader(11), reader(12))
                    txtcnnetamt.Text = Math.Round(Val(txtcnnetamt.Text) + Val(reader(6)), 2)
                Loop
                reader.Close()
                ' Credit-note component totals go straight to their own boxes and are never merged
                ' with the sale and estimate totals.
                cmd = New OleDbCommand("select sum(totalamt),sum(cashdisamt+totaldis),sum(totaltax),sum(adjamt),sum(frieghtamt),sum(roundedamt) from creditnoteentry where invdate between #" + DateTimePicker1from.Value.ToString("MM-dd-yyyy") + "# and #" + DateTimePicker1to.Value.ToString("MM-dd-yyyy") + "#", cnt)
                reader = cmd.ExecuteReader
                Do While reader.Read
                    If IsDBNull(reader(0)) Then
                        txtcnamt.Text = 0
                        txtcndisamt.Text = 0
                        txtcntaxamt.Text = 0
                        txtcnadjamt.Text = 0
                        txtcnround.Text = 0
                        txtcnfrieght.Text = 0

                    Else
                        txtcnamt.Text = Math.Round(reader(0), 2)
                        txtcndisamt.Text = Math.Round(reader(1), 2)
                        txtcntaxamt.Text = Math.Round(reader(2), 2)
                        txtcnadjamt.Text = Math.Round(reader(3), 2)
                        txtcnfrieght.Text = Math.Round(reader(4), 2)
                        txtcnround.Text = Math.Round(reader(5), 2)
                    End If

                Loop
                reader.Close()
            End If

            ' Combined sale and estimate figures: a section whose checkbox is off contributes the
            ' zeros set at the top. The Decimal sums are converted to text implicitly.
            txttotalamt.Text = Math.Round(totalamtpk, 2) + totalamtest
            txttotaldis.Text = Math.Round(totaldispk, 2) + totaldisest
            txttotaltax.Text = Math.Round(totaltaxpk, 2) + totaltaxest
            txttotaladj.Text = Math.Round(totaladjpk, 2) + totaladjest
            txtfrieght.Text = Math.Round(totalfireghtpk, 2) + totalfireght
            txtround.Text = Math.Round(totalroundpk, 2) + totalroundest
            ' The combined net is the unrounded sale netamt sum plus the estimate net accumulated
            ' from rows.
            txtcramt.Text = Math.Round(netamtpk + netestpuramt, 2)
            ' Net sales equal the combined net minus the credit-note net; for example, 5000 minus
            ' 300 gives 4700.
            txtnetsaletotal.Text = Val(Val(txtcramt.Text)) - Val(txtcnnetamt.Text)


            ' With no rows at all, focus returns to the from-date picker so the range can be
            ' changed. Otherwise the result panels replace the criteria panel and the label shows
            ' the chosen range.
            If DataGridView1registrationrpt.Rows.Count = 0 Then
                MsgBox("< ---- Sorry No Any Record ---->")
                DateTimePicker1from.Select()
            Else

                GroupBox2.Show()
                GroupBox3.Show()
                DataGridView1registrationrpt.Show()
                Label3.Text = DateTimePicker1from.Text & " TO " & DateTimePicker1to.Text
                GroupBox1.Hide()
                DataGridView1registrationrpt.Select()
            End If
        Catch ex As Exception
            ' An open reader occupies the shared connection and would make the next ExecuteReader
            ' on it fail, so it is closed before the error message is shown.
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
