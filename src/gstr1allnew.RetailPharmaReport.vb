' Builds a per-invoice sales report for the chosen date range and splits each invoice's line
' amounts across the four GST rates typed into txt5, txt12, txt18 and txt28. One button handler
' first lists the invoices. Then, for each invoice row, it runs paired sum queries per rate, one
' over the RETURN-series lines and one over all other lines, and writes the difference into the
' grid, with the tax sum halved into two equal columns. Running totals gathered along the way
' become a final TOTAL row, and a last pass colours each row by the length of the account's stored
' GSTIN. Every query shares one command, reader and connection, so each reader is closed before
' the next command runs.
Imports System.Data.OleDb

Partial Public Class gstr1allnew
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills DataGridView1, which needs at least 20 columns: 0 to 4 from the invoice query, 5 to 16
    ''' three cells per rate (net amount, half tax, half tax), 17 the taxed net amount, 18 the
    ''' stored total tax and 19 the sum of the four net amount cells.
    ''' </summary>
    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        Try
            ' Per rate slot (1, 2, 4, 5 for txt5, txt12, txt18, txt28), ssamt and ssamtgt hold the
            ' RETURN sums of amount and tax, and namt and tamt hold the non-return sums, all for
            ' the current invoice.
            Dim ssamt1, ssamtgt1, namt1, tamt1, ssamt2, ssamtgt2, namt2, tamt2, ssamt4, ssamtgt4, namt4, tamt4, ssamt5, ssamtgt5, namt5, tamt5 As Decimal
            ' Report-wide accumulators that keep growing across every invoice row and feed only
            ' the TOTAL row; namt399/namt3699, namt804/namt3804, namt4194/namt43994 and
            ' namt24/namt27 pair amount and tax for the four rates in order.
            Dim namt399, namt3699, namt804, namt3804, namt4194, namt43994, namt24, namt27, ttxmt, ttxgst, toatlfinal As Decimal

            ' Clearing first keeps a rerun from stacking new rows under old ones, including an old
            ' TOTAL row.
            DataGridView1.Rows.Clear()

            ' Dates are written month-first inside # delimiters, the date literal form of
            ' Access-style OleDb SQL, and BETWEEN includes both end dates. The two literal zeros
            ' fill columns 1 and 2.
            cmd = New OleDbCommand("select sa.accountname,0,0,sa.entryno,sa.invdate from saleentry sa where sa.invdate between #" + datefromgstr1.Value.ToString("MM-dd-yyyy") + "# and #" + datetogstr1.Value.ToString("MM-dd-yyyy") + "# order by sa.entryno asc", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read
                ' Column 3 holds the entry number that every later query is keyed on. The leading
                ' space turns the date in column 4 into text.
                DataGridView1.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3), " " & reader.Item(4))
            Loop
            reader.Close()

            ' Runs before the TOTAL row is appended, so only invoice rows are queried here.
            For q = 0 To DataGridView1.Rows.Count - 1

                ' An aggregate without GROUP BY returns exactly one row, so this loop runs once
                ' per invoice and resets ssamt1 and ssamtgt1. The sums come back null when no
                ' lines match, hence the DBNull branch. The entry number is concatenated unquoted,
                ' so it must be numeric.
                cmd = New OleDbCommand("select sum(se.onamt),sum(se.gstamt),sum(se.gstamt) from saleentrydetail se,saleentry sa where sa.entryno=se.entryno and seriesname='RETURN' and se.entryno=" & DataGridView1.Rows(q).Cells(3).Value & " and se.gstper=?", cnt)
                ' Val turns non-numeric text into 0, so a blank rate box matches only lines stored
                ' at 0 percent.
                cmd.Parameters.AddWithValue("?", Val(txt5.Text))
                reader = cmd.ExecuteReader
                Do While reader.Read

                    If IsDBNull(reader.Item(0)) = True Then
                        ssamt1 = 0
                        ssamtgt1 = 0
                    Else
                        ssamt1 = reader.Item(0)
                        ssamtgt1 = reader.Item(1)

                    End If
                Loop
                reader.Close()

                ' This query must follow the RETURN one, because its results subtract ssamt1 and
                ' ssamtgt1 taken there.
                cmd = New OleDbCommand("select sum(se.onamt),sum(se.gstamt),sum(se.gstamt) from saleentrydetail se,saleentry sa where sa.entryno=se.entryno and seriesname<>'RETURN' and se.entryno=" & DataGridView1.Rows(q).Cells(3).Value & " and se.gstper=?", cnt)
                cmd.Parameters.AddWithValue("?", Val(txt5.Text))
                reader = cmd.ExecuteReader
                Do While reader.Read

                    If IsDBNull(reader.Item(0)) = True Then

                        ' With no non-return lines at this rate the row shows zeros for the rate,
                        ' whatever the RETURN sums were.
                        DataGridView1.Rows(q).Cells(5).Value = 0
                        DataGridView1.Rows(q).Cells(6).Value = 0
                        DataGridView1.Rows(q).Cells(7).Value = 0

                        namt1 = 0
                        tamt1 = 0
                    Else


                        ' Returns are netted before the tax is split into halves. With sales of
                        ' 1000 amount and 120 tax and returns of 200 and 24, cell 5 gets 800 and
                        ' cells 6 and 7 each get 60 - 12 = 48.
                        DataGridView1.Rows(q).Cells(5).Value = reader.Item(0) - ssamt1
                        DataGridView1.Rows(q).Cells(6).Value = (reader.Item(1) / 2) - Val((ssamtgt1 / 2))
                        DataGridView1.Rows(q).Cells(7).Value = (reader.Item(2) / 2) - Val((ssamtgt1 / 2))


                        ' The gross non-return sums are kept so the running totals can net the
                        ' returns themselves.
                        namt1 = reader.Item(0)
                        tamt1 = reader.Item(1)
                    End If
                Loop
                reader.Close()

                ' The second rate, from txt12, repeats the RETURN-then-sale pair of queries into
                ' cells 8 to 10.
                cmd = New OleDbCommand("select sum(se.onamt),sum(se.gstamt),sum(se.gstamt) from saleentrydetail se,saleentry sa where sa.entryno=se.entryno and seriesname='RETURN' and se.entryno=" & DataGridView1.Rows(q).Cells(3).Value & " and se.gstper=?", cnt)
                cmd.Parameters.AddWithValue("?", Val(txt12.Text))
                reader = cmd.ExecuteReader
                Do While reader.Read

                    If IsDBNull(reader.Item(0)) = True Then
                        ssamt2 = 0
                        ssamtgt2 = 0
                    Else
                        ssamt2 = reader.Item(0)
                        ssamtgt2 = reader.Item(1)

                    End If
                Loop
                reader.Close()

                cmd = New OleDbCommand("select sum(se.onamt),sum(se.gstamt),sum(se.gstamt) from saleentrydetail se,saleentry sa where sa.entryno=se.entryno and seriesname<>'RETURN' and se.entryno=" & DataGridView1.Rows(q).Cells(3).Value & " and se.gstper=?", cnt)
                cmd.Parameters.AddWithValue("?", Val(txt12.Text))
                reader = cmd.ExecuteReader
                Do While reader.Read

                    If IsDBNull(reader.Item(0)) = True Then

                        DataGridView1.Rows(q).Cells(8).Value = 0
                        DataGridView1.Rows(q).Cells(9).Value = 0
                        DataGridView1.Rows(q).Cells(10).Value = 0

                        namt2 = 0
                        tamt2 = 0
                    Else

                        DataGridView1.Rows(q).Cells(8).Value = reader.Item(0) - ssamt2
                        DataGridView1.Rows(q).Cells(9).Value = (reader.Item(1) / 2) - Val((ssamtgt2 / 2))
                        DataGridView1.Rows(q).Cells(10).Value = (reader.Item(2) / 2) - Val((ssamtgt2 / 2))

                        namt2 = reader.Item(0)
                        tamt2 = reader.Item(1)
                    End If
                Loop
                reader.Close()

                ' The third rate, from txt18, fills cells 11 to 13 the same way.
                cmd = New OleDbCommand("select sum(se.onamt),sum(se.gstamt),sum(se.gstamt) from saleentrydetail se,saleentry sa where sa.entryno=se.entryno and seriesname='RETURN' and se.entryno=" & DataGridView1.Rows(q).Cells(3).Value & " and se.gstper=?", cnt)
                cmd.Parameters.AddWithValue("?", Val(txt18.Text))
                reader = cmd.ExecuteReader
                Do While reader.Read

                    If IsDBNull(reader.Item(0)) = True Then
                        ssamt4 = 0
                        ssamtgt4 = 0
                    Else
                        ssamt4 = reader.Item(0)
                        ssamtgt4 = reader.Item(1)

                    End If
                Loop
                reader.Close()


                cmd = New OleDbCommand("select sum(se.onamt),sum(se.gstamt),sum(se.gstamt) from saleentrydetail se,saleentry sa where sa.entryno=se.entryno and seriesname<>'RETURN' and se.entryno=" & DataGridView1.Rows(q).Cells(3).Value & " and se.gstper=?", cnt)
                cmd.Parameters.AddWithValue("?", Val(txt18.Text))
                reader = cmd.ExecuteReader
                Do While reader.Read

                    If IsDBNull(reader.Item(0)) = True Then

                        DataGridView1.Rows(q).Cells(11).Value = 0
                        DataGridView1.Rows(q).Cells(12).Value = 0
                        DataGridView1.Rows(q).Cells(13).Value = 0

                        namt4 = 0
                        tamt4 = 0
                    Else

                        DataGridView1.Rows(q).Cells(11).Value = reader.Item(0) - ssamt4
                        DataGridView1.Rows(q).Cells(12).Value = (reader.Item(1) / 2) - Val((ssamtgt4 / 2))
                        DataGridView1.Rows(q).Cells(13).Value = (reader.Item(2) / 2) - Val((ssamtgt4 / 2))

                        namt4 = reader.Item(0)
                        tamt4 = reader.Item(1)
                    End If
                Loop
                reader.Close()

                ' The fourth rate, from txt28, fills cells 14 to 16 the same way.
                cmd = New OleDbCommand("select sum(se.onamt),sum(se.gstamt),sum(se.gstamt) from saleentrydetail se,saleentry sa where sa.entryno=se.entryno and seriesname='RETURN' and se.entryno=" & DataGridView1.Rows(q).Cells(3).Value & " and se.gstper=?", cnt)
                cmd.Parameters.AddWithValue("?", Val(txt28.Text))
                reader = cmd.ExecuteReader
                Do While reader.Read

                    If IsDBNull(reader.Item(0)) = True Then
                        ssamt5 = 0
                        ssamtgt5 = 0
                    Else
                        ssamt5 = reader.Item(0)
                        ssamtgt5 = reader.Item(1)

                    End If
                Loop
                reader.Close()

                cmd = New OleDbCommand("select sum(se.onamt),sum(se.gstamt),sum(se.gstamt) from saleentrydetail se,saleentry sa where sa.entryno=se.entryno and seriesname<>'RETURN' and se.entryno=" & DataGridView1.Rows(q).Cells(3).Value & " and se.gstper=?", cnt)
                cmd.Parameters.AddWithValue("?", Val(txt28.Text))
                reader = cmd.ExecuteReader
                Do While reader.Read

                    If IsDBNull(reader.Item(0)) = True Then

                        DataGridView1.Rows(q).Cells(14).Value = 0
                        DataGridView1.Rows(q).Cells(15).Value = 0
                        DataGridView1.Rows(q).Cells(16).Value = 0

                        namt5 = 0
                        tamt5 = 0
                    Else

                        DataGridView1.Rows(q).Cells(14).Value = reader.Item(0) - ssamt5
                        DataGridView1.Rows(q).Cells(15).Value = (reader.Item(1) / 2) - Val((ssamtgt5 / 2))
                        DataGridView1.Rows(q).Cells(16).Value = (reader.Item(2) / 2) - Val((ssamtgt5 / 2))

                        namt5 = reader.Item(0)
                        tamt5 = reader.Item(1)
                    End If
                Loop
                reader.Close()


                ' Net amount of non-RETURN lines that carry any tax, whatever their percentage.
                ' Lines with zero tax are left out.
                cmd = New OleDbCommand("select sum(netamt) from saleentrydetail sa where sa.entryno=" & DataGridView1.Rows(q).Cells(3).Value & " and seriesname<>'RETURN' and sa.gstamt>0", cnt)
                reader = cmd.ExecuteReader
                Do While reader.Read

                    If IsDBNull(reader.Item(0)) = True Then
                        DataGridView1.Rows(q).Cells(17).Value = 0
                    Else
                        DataGridView1.Rows(q).Cells(17).Value = reader.Item(0)
                    End If
                Loop
                reader.Close()

                ' Invoice-level total tax as stored on the header. It is shown beside the computed
                ' per-rate figures and is not derived from them.
                cmd = New OleDbCommand("select totaltax from saleentry sa where sa.entryno=" & DataGridView1.Rows(q).Cells(3).Value & "", cnt)
                reader = cmd.ExecuteReader
                Do While reader.Read

                    If IsDBNull(reader.Item(0)) = True Then
                        DataGridView1.Rows(q).Cells(18).Value = 0
                    Else
                        DataGridView1.Rows(q).Cells(18).Value = reader.Item(0)
                    End If
                Loop
                reader.Close()


                ' Val reads each cell through its text form. Lines at a rate outside the four
                ' boxes never reach this sum.
                DataGridView1.Rows(q).Cells(19).Value = Val(DataGridView1.Rows(q).Cells(5).Value) + Val(DataGridView1.Rows(q).Cells(8).Value) + Val(DataGridView1.Rows(q).Cells(11).Value) + Val(DataGridView1.Rows(q).Cells(14).Value)

                ' Adds gross minus returns per rate. The full tax is summed here and halved only
                ' when the TOTAL row is written, so 120 - 24 = 96 shows as 48 in each half.
                namt399 = namt399 + namt1 - Val(ssamt1)
                namt3699 = namt3699 + tamt1 - Val(ssamtgt1)

                namt804 = namt804 + namt2 - Val(ssamt2)
                namt3804 = namt3804 + tamt2 - Val(ssamtgt2)

                namt4194 = namt4194 + namt4 - Val(ssamt4)
                namt43994 = namt43994 + tamt4 - Val(ssamtgt4)

                namt24 = namt24 + namt5 - Val(ssamt5)
                namt27 = namt27 + tamt5 - Val(ssamtgt5)


                ' These read back cells 17 to 19 just filled, so the TOTAL row matches the visible
                ' values in those columns.
                ttxmt = ttxmt + Val(DataGridView1.Rows(q).Cells(17).Value)

                ttxgst = ttxgst + Val(DataGridView1.Rows(q).Cells(18).Value)

                toatlfinal = toatlfinal + Val(DataGridView1.Rows(q).Cells(19).Value)


            Next


            ' Twenty values line up with columns 0 to 19, with the label placed in the date column
            ' 4.
            DataGridView1.Rows.Add("", "", "", "", "TOTAL :", namt399, namt3699 / 2, namt3699 / 2, namt804, namt3804 / 2, namt3804 / 2, namt4194, namt43994 / 2, namt43994 / 2, namt24, namt27 / 2, namt27 / 2, ttxmt, ttxgst, toatlfinal)




            ' This pass also covers the TOTAL row just added, whose account name is empty.
            For a = 0 To DataGridView1.Rows.Count - 1

                cmd = New OleDbCommand("select gstin from accountnameentry where accname=?", cnt)
                ' Appending "" turns a null account cell into an empty string before it is used as
                ' the lookup key.
                cmd.Parameters.AddWithValue("?", DataGridView1.Rows(a).Cells(0).Value & "")
                reader = cmd.ExecuteReader
                Do While reader.Read

                    ' A GSTIN shorter than 15 characters marks the row red, including a null one,
                    ' because DBNull converts to empty text. Rows with no matching account keep
                    ' their current colour.
                    If reader.Item(0).ToString.Count < 15 Then
                        DataGridView1.Rows(a).DefaultCellStyle.BackColor = Color.Red
                    Else
                        DataGridView1.Rows(a).DefaultCellStyle.BackColor = Color.White
                    End If

                Loop
                reader.Close()
            Next

            MsgBox("< ----------- SUCCESS OPEN REPORT ---------- >")

        Catch ex As Exception
            ' Closing an open reader lets the shared connection run commands again after a
            ' failure. Rows filled before the error stay in the grid.
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
