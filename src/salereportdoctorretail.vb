' Builds a retail sales report for the doctors checked in a list over a chosen date range, filling
' one grid and several total boxes from the database. A single button handler does all the work:
' it resets the totals, builds a parameter list from the checked doctors, then runs queries in a
' fixed order. The order is sale entries with their detail lines, then estimate sales (only when
' sales are also chosen), then credit notes. The form-level Decimal fields carry the sale and
' estimate sums between these steps until the final totals are written into the text boxes.
Imports System.Drawing.Drawing2D

Partial Public Class salereportdoctorretail
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Estimate-sale sums (the "est" fields plus netestpuramt), reset on every run and added to the
    ''' sale sums when the final totals are written.
    ''' </summary>
    Dim totalamtest, totaldisest, totaltaxest, totaladjest, totalfireght, totalroundest, netestpuramt As Decimal
    ''' <summary>
    ''' Sale-entry sums from the saleentry aggregate query, each kept to two decimals except
    ''' netamtpk, which is rounded only when it is combined with the estimate net.
    ''' </summary>
    Dim totalamtpk, totaldispk, totaltaxpk, totaladjpk, totalfireghtpk, totalroundpk, netamtpk As Decimal
    Dim amt1, amt2 As Decimal

    ''' <summary>
    ''' Runs the whole report, and the grid and totals are rebuilt from scratch on each click. Any
    ''' exception is shown in a message box rather than thrown.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' This tests whether any doctor in the list is checked.
        If chkstep2hqt.CheckedItems.Count = 0 Then
            MsgBox("< Please Select Doctor Name >")
            Exit Sub
        End If
        Try
            Dim i, j, k As Integer
            DataGridView1registrationrpt.Rows.Clear()
            datagrideview1itemname.Show()
            ' Clears every total box up front so that a section whose checkbox is off shows zero
            ' instead of an earlier run's figures.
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



            totalamtest = 0.0
            totaldisest = 0.0
            totaltaxest = 0.0
            totaladjest = 0.0
            totalroundest = 0.0
            totalfireght = 0.0
            totalamtpk = 0.0
            totaldispk = 0.0
            totaltaxpk = 0.0
            totaladjpk = 0.0
            totalroundpk = 0.0
            totalfireghtpk = 0.0
            netestpuramt = 0.0
            netamtpk = 0.0

            amt1 = 0
            amt2 = 0


            Dim ss As String
            Dim drnames As New List(Of String)
            ss = ""
            ' Builds one "?" placeholder per checked doctor and records the names in the same
            ' order. For example, three checked doctors give "?,?,?" and a three-name list, which
            ' the positional OleDb parameters then bind one by one.
            For i = 0 To chkstep2hqt.Items.Count - 1

                Select Case chkstep2hqt.GetItemChecked(i)

                    Case CheckState.Checked, True
                        If ss = "" Then
                            ss = "?"
                        Else
                            ss = ss & "," & "?"
                        End If
                        drnames.Add(CStr(chkstep2hqt.Items(i)))
                End Select
            Next

            If chksale.Checked = True Then
                ' Dates are written as #MM-dd-yyyy# literals so the query reads them month-first
                ' whatever the machine's culture. The IN placeholders are bound right after, and
                ' they must be added in the same order as the "?" marks.
                cmd = New OleDb.OleDbCommand("select invdate,invno,accountname,address1,address2,mobileno,netamt+roundedamt,invnotes,drname,entryno,previesnetamt,invtime,username,totalamt+totaltax,totaldis,netamt+roundedamt,receiveamt,netamt-receiveamt from saleentry where drname in(" & ss & ") and invdate between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "# order by entryno asc", cnt)
                For Each dn As String In drnames
                    cmd.Parameters.AddWithValue("?", dn)
                Next
                reader = cmd.ExecuteReader()
                Do While reader.Read = True
                    ' Grid columns 0-16 are filled from this row: address1 and address2 are
                    ' joined, column 9 tags the row "SALE-R", and column 16 is the unpaid balance
                    ' rounded to two places.
                    DataGridView1registrationrpt.Rows.Add(reader(0), reader(1), reader(2), reader(3) & ", " & reader(4), reader(5), reader(6), reader(10) & "," & reader(7), reader(8), reader(9), "SALE-R", reader(11), reader(12), reader(13), reader(14), reader(15), reader(16), Math.Round(reader(17), 2))

                Loop
                reader.Close()




                ' These sums take the chosen doctors' sales in the date range.
                cmd = New OleDb.OleDbCommand("select sum(totalamt),sum(cashdisamt+totaldis),sum(totaltax),sum(adjamt),sum(frieghtamt),sum(roundedamt),sum(netamt) from saleentry where drname in(" & ss & ") and invdate between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "#", cnt)
                For Each dn As String In drnames
                    cmd.Parameters.AddWithValue("?", dn)
                Next
                reader = cmd.ExecuteReader()
                Do While reader.Read = True
                    ' SUM over no matching rows still returns one row of nulls, so a null first
                    ' column means no sales and all sale totals fall back to zero.
                    If IsDBNull(reader(0)) Then
                        totalamtpk = 0.0
                        totaldispk = 0.0
                        totaltaxpk = 0.0
                        totaladjpk = 0.0
                        totalfireghtpk = 0.0
                        totalroundpk = 0.0
                        netamtpk = 0.0
                    Else
                        totalamtpk = Math.Round(reader(0), 2)
                        totaldispk = Math.Round(reader(1), 2)
                        totaltaxpk = Math.Round(reader(2), 2)
                        totaladjpk = Math.Round(reader(3), 2)
                        totalfireghtpk = Math.Round(reader(4), 2)
                        totalroundpk = Math.Round(reader(5), 2)
                        netamtpk = reader(6)
                    End If
                Loop
                reader.Close()
                Dim sum As Decimal
                Dim sumt As Decimal
                sum = 0.0
                sumt = 0.0
                ' Visits every grid row present at this point, which are only sale rows because
                ' estimates and credit notes are added later. Column 8 holds the entry number used
                ' to look up detail lines.
                For j = 0 To DataGridView1registrationrpt.Rows.Count - 1
                    cmd = New OleDb.OleDbCommand("select productname from saleentrydetail where entryno=" & DataGridView1registrationrpt.Rows(j).Cells(8).Value & "", cnt)
                    reader = cmd.ExecuteReader()
                    Do While reader.Read = True
                        If IsDBNull(reader(0)) Then
                            DataGridView1registrationrpt.Rows(j).Cells(21).Value = 0
                        Else
                            ' Appends each product name of the entry to column 21, separating the
                            ' names with ", ".
                            DataGridView1registrationrpt.Rows(j).Cells(21).Value = DataGridView1registrationrpt.Rows(j).Cells(21).Value & ", " & reader(0)
                        End If
                    Loop
                    reader.Close()
                    ' Detail lines in the RETURN series are left out of the quantity sums. Column
                    ' 17 shows quantity and free quantity as "qty+free", for example "10+2", and
                    ' column 18 the loose total.
                    cmd = New OleDb.OleDbCommand("select sum(saleqty),sum(salefree),sum(totalloose) from saleentrydetail where  entryno=" & Val(DataGridView1registrationrpt.Rows(j).Cells(8).Value) & " and seriesname<>'RETURN'", cnt)
                    reader = cmd.ExecuteReader()
                    Do While reader.Read = True
                        If IsDBNull(reader(0)) Then
                            DataGridView1registrationrpt.Rows(j).Cells(17).Value = 0
                            DataGridView1registrationrpt.Rows(j).Cells(18).Value = 0
                        Else
                            DataGridView1registrationrpt.Rows(j).Cells(17).Value = reader(0) & "+" & reader(1)
                            DataGridView1registrationrpt.Rows(j).Cells(18).Value = reader(2)
                        End If
                    Loop
                    reader.Close()
                    cmd = New OleDb.OleDbCommand("select sum(itemwaiseprofit) from saleentrydetail where  entryno=" & Val(DataGridView1registrationrpt.Rows(j).Cells(8).Value) & " and seriesname<>'RETURN'", cnt)
                    reader = cmd.ExecuteReader()
                    Do While reader.Read = True
                        If IsDBNull(reader(0)) Then
                            DataGridView1registrationrpt.Rows(j).Cells(19).Value = 0
                            DataGridView1registrationrpt.Rows(j).Cells(20).Value = 0
                        Else
                            DataGridView1registrationrpt.Rows(j).Cells(19).Value = reader(0)
                            ' Column 20 is column 14 (net plus rounding) minus the summed item
                            ' profit in column 19. For example, 1000 net with 150 profit gives
                            ' 850.
                            DataGridView1registrationrpt.Rows(j).Cells(20).Value = Val(DataGridView1registrationrpt.Rows(j).Cells(14).Value) - Val(DataGridView1registrationrpt.Rows(j).Cells(19).Value)
                        End If
                    Loop
                    reader.Close()
                Next

                ' Estimate sales are nested inside the sale branch, so they are reported only when
                ' the sale checkbox is ticked as well.
                If chkestimatesale.Checked = True Then

                    cmd = New OleDb.OleDbCommand("select invdate,invno,accountname,address1,address2,mobileno,netamt,invnotes,drname,entryno,previesnetamt,invtime,username from saleentryest where drname in(" & ss & ") and invdate between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "# order by entryno asc", cnt)
                    For Each dn As String In drnames
                        cmd.Parameters.AddWithValue("?", dn)
                    Next
                    reader = cmd.ExecuteReader()
                    Do While reader.Read = True
                        ' Estimate rows fill only columns 0-11 and are tagged "EST-SALE" in column
                        ' 9, which the colouring loop below uses to pick them out.
                        DataGridView1registrationrpt.Rows.Add(reader(0), reader(1), reader(2), reader(3) & ", " & reader(4), reader(5), reader(6), reader(10) & " , " & reader(7), reader(8), reader(9), "EST-SALE", reader(11), reader(12))

                        ' The estimate net is added up row by row here because the aggregate query
                        ' below does not select netamt.
                        netestpuramt = Math.Round(Val(netestpuramt) + Val(reader(6)), 2)

                    Loop
                    reader.Close()
                    cmd = New OleDb.OleDbCommand("select sum(totalamt),sum(cashdisamt+totaldis),sum(totaltax),sum(adjamt),sum(frieghtamt),sum(roundedamt) from saleentryest where drname in(" & ss & ") and invdate between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "#", cnt)
                    For Each dn As String In drnames
                        cmd.Parameters.AddWithValue("?", dn)
                    Next

                    reader = cmd.ExecuteReader()
                    Do While reader.Read = True
                        If IsDBNull(reader(0)) Then
                            totalamtest = 0.0
                            totaldisest = 0.0
                            totaltaxest = 0.0
                            totaladjest = 0.0
                            totalroundest = 0.0
                            totalfireght = 0.0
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
                    ' Checks each estimate against its detail lines. When the sum of onamt+gstamt
                    ' matches the header net in column 5 (for example 500 and 500) the row stays
                    ' white. A mismatch (for example 498 against 500) turns it red, and an entry
                    ' with no detail lines is left uncoloured.
                    For k = 0 To DataGridView1registrationrpt.Rows.Count - 1
                        If CStr(DataGridView1registrationrpt.Rows(k).Cells(9).Value) <> "EST-SALE" Then Continue For
                        cmd = New OleDb.OleDbCommand("select sum(s.onamt+s.gstamt),sum(sd.netamt) from saleentrydetailest s,saleentryest sd where s.entryno=sd.entryno  and sd.entrytype='EST-SALE' and s.entryno=" & Val(DataGridView1registrationrpt.Rows(k).Cells(8).Value) & "", cnt)
                        reader = cmd.ExecuteReader()
                        Do While reader.Read = True
                            If IsDBNull(reader(0)) Then
                            Else
                                If Val(reader(0)) = Val(DataGridView1registrationrpt.Rows(k).Cells(5).Value) Then
                                    DataGridView1registrationrpt.Rows(k).DefaultCellStyle.BackColor = Color.White
                                Else
                                    DataGridView1registrationrpt.Rows(k).DefaultCellStyle.BackColor = Color.Red
                                End If
                            End If
                        Loop
                        reader.Close()
                    Next


                End If

            End If

            ' Credit notes are independent of the sale checkbox and use the same doctor and date
            ' filter.
            If chkcreditnote.Checked = True Then
                cmd = New OleDb.OleDbCommand("select invdate,invno,accountname,address1,address2,mobileno,netamt,invnotes,drname,entryno,previesnetamt,invtime,personname from creditnoteentry where drname in(" & ss & ") and invdate between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "# order by entryno asc", cnt)
                For Each dn As String In drnames
                    cmd.Parameters.AddWithValue("?", dn)
                Next

                reader = cmd.ExecuteReader()
                Do While reader.Read = True
                    ' Prefixes the invoice number with "CN-" and tags column 9 "CN", so credit
                    ' notes can be told apart from sales with the same number.
                    DataGridView1registrationrpt.Rows.Add(reader(0), "CN-" & reader(1), reader(2), reader(3) & ", " & reader(4), reader(5), reader(6), reader(10) & ", " & reader(7), reader(8), reader(9), "CN", reader(11), reader(12))
                    ' The credit-note net is added up from the listed rows rather than taken from
                    ' the aggregate below, which does not select netamt.
                    txtcnnetamt.Text = Math.Round(Val(txtcnnetamt.Text) + Val(reader(6)), 2)
                Loop
                reader.Close()


                cmd = New OleDb.OleDbCommand("select sum(totalamt),sum(cashdisamt+totaldis),sum(totaltax),sum(adjamt),sum(frieghtamt),sum(roundedamt) from creditnoteentry where drname in(" & ss & ") and invdate between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "#", cnt)
                For Each dn As String In drnames
                    cmd.Parameters.AddWithValue("?", dn)
                Next
                reader = cmd.ExecuteReader()
                Do While reader.Read = True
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

            ' Each total is the sale sum plus the estimate sum. Either part is zero when its
            ' section was skipped or found nothing.
            txttotalamt.Text = Math.Round(totalamtpk, 2) + totalamtest
            txttotaldis.Text = Math.Round(totaldispk, 2) + totaldisest
            txttotaltax.Text = Math.Round(totaltaxpk, 2) + totaltaxest
            txttotaladj.Text = Math.Round(totaladjpk, 2) + totaladjest
            txtfrieght.Text = Math.Round(totalfireghtpk, 2) + totalfireght
            txtround.Text = Math.Round(totalroundpk, 2) + totalroundest
            txtcramt.Text = Math.Round(netamtpk + netestpuramt, 2)
            txtnetsaletotal.Text = Val(txtcramt.Text) - Val(txtcnnetamt.Text)
            ' When nothing matched, the result panels are not shown and focus goes back to the
            ' from-date so the user can choose a new range.
            If DataGridView1registrationrpt.Rows.Count = 0 Then
                MsgBox("< ---- Sorry No Any Record ---->")
                DateTimePicker1from.Select()
            Else
                GroupBox2.Show()
                GroupBox3.Show()
                DataGridView1registrationrpt.Show()
                ' The heading shows the chosen range as the two pickers display it, joined by " TO
                ' ".
                Label3.Text = DateTimePicker1from.Text & " TO " & DateTimePicker1to.Text
                GroupBox1.Hide()
                DataGridView1registrationrpt.Select()
            End If
        Catch ex As Exception
            ' Closes a reader left open by a failed query so that the next run can execute
            ' commands on the same connection.
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
