' Two button handlers fill DataGridView1 with report rows for the invoices dated between
' datefromgstr1 and datetogstr1, each ending with a TOTAL row. Button8 lists wholesale invoices
' (saleentrywho) with the party's gstin, then for each invoice sums detail lines at the four rates
' typed into txt5, txt12, txt18 and txt28, nets out RETURN-series lines and splits the tax evenly
' over two columns. Button9 lists saleentry invoices that have rate-0 detail lines. Both then
' colour every grid row by the length of the party's gstin from accountnameentry. They share the
' form's cmd, reader and cnt, so each reader is closed before the next command runs on that
' connection.
Imports System.Data.OleDb
Partial Public Class gstr1allnew
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds the wholesale grid in three passes: list invoices, fill per-rate amounts and running
    ''' totals row by row, then append the TOTAL row and colour rows by gstin.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Try




            ' Per rate, retamt/retgst hold the RETURN sums and gramt/gstamt the other-series sums
            ' for the current invoice, while grtot/gsttot accumulate across invoices; roundoffval,
            ' totsum and taxabletot accumulate columns 17, 18 and 19.
            Dim retamt5, retgst5, gramt5, gstamt5, grtot5, gsttot5, retamt12, retgst12, gramt12, gstamt12, grtot12, gsttot12, retamt18, retgst18, gramt18, gstamt18, grtot18, gsttot18, retamt28, retgst28, gramt28, gstamt28, grtot28, gsttot28, roundoffval, totsum, taxabletot As Decimal


            ' Clearing first keeps rows from an earlier click out of both the loop range and the
            ' totals.
            DataGridView1.Rows.Clear()

            ' The #MM-dd-yyyy# literals use month-first date order, so the range is read the same
            ' whatever the machine's regional format is.
            cmd = New OleDbCommand("select sa.accountname,0,ac.gstin,sa.entryno,sa.invdate from saleentrywho sa,accountnameentry ac where ac.accname=sa.accountname and sa.invdate between #" & datefromgstr1.Value.ToString("MM-dd-yyyy") & "# and #" & datetogstr1.Value.ToString("MM-dd-yyyy") & "# order by sa.entryno asc", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                ' Cells 0 to 4 are account, a constant 0, gstin, entry number and date; the
                ' leading space turns the date into text.
                Me.DataGridView1.Rows.Add(reader(0), reader(1), reader(2), reader(3), " " & reader(4))

            End While
            reader.Close()

            ' The upper bound is fixed before the loop, and the TOTAL row is only added after it,
            ' so only invoice rows are processed. Cell 3, the entry number, keys every query.
            For dc = 0 To DataGridView1.Rows.Count - 1

                'FIVE PER START
                cmd = New OleDbCommand("select sum(se.onamt),sum(se.gstamt),sum(se.gstamt) from salewhosaledetail se,saleentrywho sa where sa.entryno=se.entryno and seriesname='RETURN' and se.entryno=? and se.gstper=?", cnt)
                ' Val turns non-numeric text into 0, so an empty rate box matches lines stored at
                ' rate 0.
                cmd.Parameters.AddWithValue("?", DataGridView1.Rows(dc).Cells(3).Value)
                cmd.Parameters.AddWithValue("?", Val(txt5.Text))
                reader = cmd.ExecuteReader
                While reader.Read
                    ' An aggregate without GROUP BY returns exactly one row, so this block runs
                    ' once per invoice and resets the return sums to 0 when nothing matched,
                    ' keeping an earlier invoice's returns from carrying over.
                    If IsDBNull(reader(0)) Then
                        retamt5 = 0
                        retgst5 = 0
                    Else
                        retamt5 = reader(0)
                        retgst5 = reader(1)
                    End If


                End While
                reader.Close()
                ' Same sums for lines outside the RETURN series; the result is netted against the
                ' return sums just read, so the return query must run first.
                cmd = New OleDbCommand("select sum(se.onamt),sum(se.gstamt),sum(se.gstamt) from salewhosaledetail se,saleentrywho sa where sa.entryno=se.entryno and seriesname<>'RETURN' and se.entryno=? and se.gstper=?", cnt)
                cmd.Parameters.AddWithValue("?", DataGridView1.Rows(dc).Cells(3).Value)
                cmd.Parameters.AddWithValue("?", Val(txt5.Text))
                reader = cmd.ExecuteReader
                While reader.Read
                    If IsDBNull(reader(0)) Then
                        DataGridView1.Rows(dc).Cells(5).Value = 0
                        DataGridView1.Rows(dc).Cells(6).Value = 0
                        DataGridView1.Rows(dc).Cells(7).Value = 0
                        gramt5 = 0
                        gstamt5 = 0
                    Else
                        ' Net taxable value, e.g. sales 1000 minus returns 200 gives 800 in cell
                        ' 5.
                        DataGridView1.Rows(dc).Cells(5).Value = reader(0) - retamt5
                        ' The net tax is split evenly across cells 6 and 7. With tax 50 and
                        ' returned tax 10, each cell gets 25 - 5 = 20. Both SQL tax columns sum
                        ' the same field, so the two cells always match.
                        DataGridView1.Rows(dc).Cells(6).Value = (reader(1) / 2) - Val(retgst5 / 2)
                        DataGridView1.Rows(dc).Cells(7).Value = (reader(2) / 2) - Val(retgst5 / 2)
                        ' The gross values are kept, not the net ones, because the grand totals
                        ' subtract the return sums themselves.
                        gramt5 = reader(0)
                        gstamt5 = reader(1)
                    End If


                End While
                reader.Close()

                'TWELVE PER START
                cmd = New OleDbCommand("select sum(se.onamt),sum(se.gstamt),sum(se.gstamt) from salewhosaledetail se,saleentrywho sa where sa.entryno=se.entryno and seriesname='RETURN' and se.entryno=? and se.gstper=?", cnt)
                cmd.Parameters.AddWithValue("?", DataGridView1.Rows(dc).Cells(3).Value)
                cmd.Parameters.AddWithValue("?", Val(txt12.Text))
                reader = cmd.ExecuteReader
                While reader.Read
                    If IsDBNull(reader(0)) Then
                        retamt12 = 0
                        retgst12 = 0
                    Else
                        retamt12 = reader(0)
                        retgst12 = reader(1)
                    End If

                End While
                reader.Close()
                cmd = New OleDbCommand("select sum(se.onamt),sum(se.gstamt),sum(se.gstamt) from salewhosaledetail se,saleentrywho sa where sa.entryno=se.entryno and seriesname<>'RETURN' and se.entryno=? and se.gstper=?", cnt)
                cmd.Parameters.AddWithValue("?", DataGridView1.Rows(dc).Cells(3).Value)
                cmd.Parameters.AddWithValue("?", Val(txt12.Text))
                reader = cmd.ExecuteReader
                While reader.Read
                    If IsDBNull(reader(0)) Then
                        DataGridView1.Rows(dc).Cells(8).Value = 0
                        DataGridView1.Rows(dc).Cells(9).Value = 0
                        DataGridView1.Rows(dc).Cells(10).Value = 0
                        gramt12 = 0
                        gstamt12 = 0
                    Else
                        DataGridView1.Rows(dc).Cells(8).Value = reader(0) - retamt12
                        DataGridView1.Rows(dc).Cells(9).Value = (reader(1) / 2) - Val(retgst12 / 2)
                        DataGridView1.Rows(dc).Cells(10).Value = (reader(2) / 2) - Val(retgst12 / 2)
                        gramt12 = reader(0)
                        gstamt12 = reader(1)
                    End If

                End While
                reader.Close()

                'EIGHTEEN PER START
                cmd = New OleDbCommand("select sum(se.onamt),sum(se.gstamt),sum(se.gstamt) from salewhosaledetail se,saleentrywho sa where sa.entryno=se.entryno and seriesname='RETURN' and se.entryno=? and se.gstper=?", cnt)
                cmd.Parameters.AddWithValue("?", DataGridView1.Rows(dc).Cells(3).Value)
                cmd.Parameters.AddWithValue("?", Val(txt18.Text))
                reader = cmd.ExecuteReader
                While reader.Read
                    If IsDBNull(reader(0)) Then
                        retamt18 = 0
                        retgst18 = 0
                    Else
                        retamt18 = reader(0)
                        retgst18 = reader(1)
                    End If

                End While
                reader.Close()
                cmd = New OleDbCommand("select sum(se.onamt),sum(se.gstamt),sum(se.gstamt) from salewhosaledetail se,saleentrywho sa where sa.entryno=se.entryno and seriesname<>'RETURN' and se.entryno=? and se.gstper=?", cnt)
                cmd.Parameters.AddWithValue("?", DataGridView1.Rows(dc).Cells(3).Value)
                cmd.Parameters.AddWithValue("?", Val(txt18.Text))
                reader = cmd.ExecuteReader
                While reader.Read
                    If IsDBNull(reader(0)) Then
                        DataGridView1.Rows(dc).Cells(11).Value = 0
                        DataGridView1.Rows(dc).Cells(12).Value = 0
                        DataGridView1.Rows(dc).Cells(13).Value = 0
                        gramt18 = 0
                        gstamt18 = 0
                    Else
                        DataGridView1.Rows(dc).Cells(11).Value = reader(0) - retamt18
                        DataGridView1.Rows(dc).Cells(12).Value = (reader(1) / 2) - Val(retgst18 / 2)
                        DataGridView1.Rows(dc).Cells(13).Value = (reader(2) / 2) - Val(retgst18 / 2)
                        gramt18 = reader(0)
                        gstamt18 = reader(1)
                    End If

                End While
                reader.Close()

                'TWENTY EIGHT PER START
                cmd = New OleDbCommand("select sum(se.onamt),sum(se.gstamt),sum(se.gstamt) from salewhosaledetail se,saleentrywho sa where sa.entryno=se.entryno and seriesname='RETURN' and se.entryno=? and se.gstper=?", cnt)
                cmd.Parameters.AddWithValue("?", DataGridView1.Rows(dc).Cells(3).Value)
                cmd.Parameters.AddWithValue("?", Val(txt28.Text))
                reader = cmd.ExecuteReader
                While reader.Read
                    If IsDBNull(reader(0)) Then
                        retamt28 = 0
                        retgst28 = 0
                    Else
                        retamt28 = reader(0)
                        retgst28 = reader(1)
                    End If

                End While
                reader.Close()
                cmd = New OleDbCommand("select sum(se.onamt),sum(se.gstamt),sum(se.gstamt) from salewhosaledetail se,saleentrywho sa where sa.entryno=se.entryno and seriesname<>'RETURN' and se.entryno=? and se.gstper=?", cnt)
                cmd.Parameters.AddWithValue("?", DataGridView1.Rows(dc).Cells(3).Value)
                cmd.Parameters.AddWithValue("?", Val(txt28.Text))
                reader = cmd.ExecuteReader
                While reader.Read
                    If IsDBNull(reader(0)) Then
                        DataGridView1.Rows(dc).Cells(14).Value = 0
                        DataGridView1.Rows(dc).Cells(15).Value = 0
                        DataGridView1.Rows(dc).Cells(16).Value = 0
                        gramt28 = 0
                        gstamt28 = 0
                    Else
                        DataGridView1.Rows(dc).Cells(14).Value = reader(0) - retamt28
                        DataGridView1.Rows(dc).Cells(15).Value = (reader(1) / 2) - Val(retgst28 / 2)
                        DataGridView1.Rows(dc).Cells(16).Value = (reader(2) / 2) - Val(retgst28 / 2)
                        gramt28 = reader(0)
                        gstamt28 = reader(1)
                    End If

                End While
                reader.Close()
                ' Cell 17 sums netamt over non-return lines that carry tax, whatever their rate.
                cmd = New OleDbCommand("select sum(netamt) from salewhosaledetail sa where sa.entryno=? and seriesname<>'RETURN' and sa.gstamt>0", cnt)
                cmd.Parameters.AddWithValue("?", DataGridView1.Rows(dc).Cells(3).Value)
                reader = cmd.ExecuteReader
                While reader.Read
                    If IsDBNull(reader(0)) Then
                        DataGridView1.Rows(dc).Cells(17).Value = 0
                    Else
                        DataGridView1.Rows(dc).Cells(17).Value = reader(0)
                    End If

                End While
                reader.Close()
                ' Cell 18 takes the invoice header's totaltax as stored, not recomputed from the
                ' lines.
                cmd = New OleDbCommand("select totaltax from saleentrywho sa where sa.entryno=?", cnt)
                cmd.Parameters.AddWithValue("?", DataGridView1.Rows(dc).Cells(3).Value)
                reader = cmd.ExecuteReader
                While reader.Read
                    If IsDBNull(reader(0)) Then
                        DataGridView1.Rows(dc).Cells(18).Value = 0
                    Else
                        DataGridView1.Rows(dc).Cells(18).Value = reader(0)
                    End If

                End While
                reader.Close()
                ' Cell 19 adds the four net taxable cells; Val treats an empty cell as 0.
                DataGridView1.Rows(dc).Cells(19).Value = Val(DataGridView1.Rows(dc).Cells(5).Value) + Val(DataGridView1.Rows(dc).Cells(8).Value) + Val(DataGridView1.Rows(dc).Cells(11).Value) + Val(DataGridView1.Rows(dc).Cells(14).Value)


                ' Each grand total adds this invoice's gross amount and subtracts its returns. For
                ' example, sales of 1000 and returns of 200 at 5% raise grtot5 by 800.
                grtot5 = (grtot5 + gramt5) - Val(retamt5)
                gsttot5 = (gsttot5 + gstamt5) - Val(retgst5)
                grtot12 = (grtot12 + gramt12) - Val(retamt12)
                gsttot12 = (gsttot12 + gstamt12) - Val(retgst12)
                grtot18 = (grtot18 + gramt18) - Val(retamt18)
                gsttot18 = (gsttot18 + gstamt18) - Val(retgst18)
                grtot28 = (grtot28 + gramt28) - Val(retamt28)
                gsttot28 = (gsttot28 + gstamt28) - Val(retgst28)
                ' These totals sum the finished cells, so they repeat each row's own figures.
                roundoffval = roundoffval + Val(DataGridView1.Rows(dc).Cells(17).Value)
                totsum = totsum + Val(DataGridView1.Rows(dc).Cells(18).Value)
                taxabletot = taxabletot + Val(DataGridView1.Rows(dc).Cells(19).Value)

            Next

            ' The tax totals are halved here, once, to fill the paired tax columns the same way
            ' the rows do.
            Me.DataGridView1.Rows.Add("", "", "", "", "TOTAL :", grtot5, gsttot5 / 2, gsttot5 / 2, grtot12, gsttot12 / 2, gsttot12 / 2, grtot18, gsttot18 / 2, gsttot18 / 2, grtot28, gsttot28 / 2, gsttot28 / 2, roundoffval, totsum, taxabletot)

            ' This loop runs over the TOTAL row too; its empty account name is looked up like any
            ' other.
            For D = 0 To DataGridView1.Rows.Count - 1

                cmd = New OleDbCommand("select gstin from accountnameentry where accname=?", cnt)
                cmd.Parameters.AddWithValue("?", "" & DataGridView1.Rows(D).Cells(0).Value)
                reader = cmd.ExecuteReader
                While reader.Read
                    ' A gstin shorter than 15 characters marks the row red. If no account matches,
                    ' no row is read and the row keeps its current colour.
                    If reader(0).ToString.Count < 15 Then
                        DataGridView1.Rows(D).DefaultCellStyle.BackColor = System.Drawing.Color.Red
                    Else
                        DataGridView1.Rows(D).DefaultCellStyle.BackColor = System.Drawing.Color.White
                    End If
                End While
                reader.Close()

            Next

            ' The label names the report for later use. The message box only appears if every
            ' query succeeded.
            lblprintnamegst.Text = "REG-UNREGISTER GSTR 1"
            MsgBox("< ----------- SUCCESS OPEN REPORT ---------- >")
        Catch ex As Exception
            ' Closing a reader left open by a failed step frees the shared connection for the next
            ' click.
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Lists invoices from saleentry that have lines at rate 0, adds a TOTAL row, then colours rows
    ''' by gstin the same way as Button8.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        Try
            ' Decimal locals start at 0 in VB, and these are the values placed in the TOTAL row.
            Dim grtot0, gramt0, gstamt0, roundoffval0, totsum0 As Decimal


            ' Clearing first drops the previous report, including its TOTAL row.
            DataGridView1.Rows.Clear()

            ' Joining to the detail table lists each invoice that has lines at rate 0 once.
            ' Columns 1 and 2 are constant zeros.
            cmd = New OleDbCommand("select distinct sa.accountname,0,0,sa.entryno,sa.invdate from saleentry sa,saleentrydetail s where sa.entryno=s.entryno and sa.invdate between #" & datefromgstr1.Value.ToString("MM-dd-yyyy") & "# and #" & datetogstr1.Value.ToString("MM-dd-yyyy") & "# and s.gstper=" & 0 & " order by sa.entryno asc", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                ' Same five-cell layout as the wholesale listing, with cell 2 holding a constant 0
                ' instead of a gstin.
                Me.DataGridView1.Rows.Add(reader(0), reader(1), reader(2), reader(3), " " & reader(4))

            End While
            reader.Close()

            For dc = 0 To DataGridView1.Rows.Count - 1

            Next

            ' Each total column reuses one of the five locals, so paired tax columns get half of
            ' the same value.
            Me.DataGridView1.Rows.Add("", "", "", "", "TOTAL :", roundoffval0, totsum0 / 2, totsum0 / 2, grtot0, gramt0 / 2, gramt0 / 2, grtot0, gramt0 / 2, gramt0 / 2, grtot0, gramt0 / 2, gramt0 / 2, roundoffval0, totsum0, gstamt0)

            ' The gstin lookup uses the account name in cell 0, since cell 2 here holds no gstin.
            For D = 0 To DataGridView1.Rows.Count - 1

                cmd = New OleDbCommand("select gstin from accountnameentry where accname=?", cnt)
                cmd.Parameters.AddWithValue("?", "" & DataGridView1.Rows(D).Cells(0).Value)
                reader = cmd.ExecuteReader
                While reader.Read
                    If reader(0).ToString.Count < 15 Then
                        DataGridView1.Rows(D).DefaultCellStyle.BackColor = System.Drawing.Color.Red
                    Else
                        DataGridView1.Rows(D).DefaultCellStyle.BackColor = System.Drawing.Color.White
                    End If
                End While
                reader.Close()

            Next

            ' Reached only when the listing and every colour lookup ran without an exception.
            MsgBox("< ----------- SUCCESS OPEN REPORT ---------- >")
        Catch ex As Exception
            ' An open reader would block later commands on the shared connection, so it is closed
            ' before the error is shown.
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
