Imports System.Data.OleDb
Partial Public Class gstr1allnew
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds a return-netted sales report, one grid row per taxed sale entry in the chosen date
    ''' range. For each entry, the amounts at each of four rates (from txt5, txt12, txt18 and txt28)
    ''' have the RETURN-series lines subtracted from the other lines. The tax at each rate is split
    ''' into two equal columns. A totals row follows, then rows are coloured by the account's GSTIN
    ''' length.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Try
            ' Clearing first also removes the totals row left by an earlier click, so rows are
            ' never counted twice.
            DataGridView1.Rows.Clear()
            Dim total9returntax, tottx9, bst9, bsp5, rtntax18, tottx18, bst18, bsp18, rtntax28, tottx28, bst28, bsp28, totrtntaxex18, totacctx18, bst28ex, bsp28ex,
           totamt5, pcrate, skrate, sktax, totamt18, tottax18, totamt28, tottax28, bueamt, buetx, totueamt As Decimal
            ' The row source depends on this label: the hospital mode lists every taxed sale in
            ' range, and the other mode keeps only accounts whose state matches
            ' accountwork.Labelstate.Text.
            If gstr1hospital.lblsofwaretype.Text = "HOSPITALACC" Then
                ' Access date literals are built as #MM-dd-yyyy#, and BETWEEN includes both end
                ' dates. Registration has no join condition, so each sale pairs with every
                ' registration row. DISTINCT collapses those repeats to one row per sale, and an
                ' empty registration table yields no rows.
                cmd = New OleDbCommand("select distinct sa.accountname,0,0,sa.entryno,sa.invdate from saleentry sa,registration ac where sa.invdate between #" & datefromgstr1.Value.ToString("MM-dd-yyyy") & "# and #" & datetogstr1.Value.ToString("MM-dd-yyyy") & "# and sa.totaltax>0 order by sa.entryno asc", cnt)
                reader = cmd.ExecuteReader
                While reader.Read = True
                    ' Columns 1 and 2 are filled with constant zeros. Prefixing the date with a
                    ' space stores column 4 as text rather than a date.
                    DataGridView1.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3), " " & reader.Item(4))
                End While
                reader.Close()
            Else
                ' OleDb binds ? placeholders by position, not by name, so the parameter order must
                ' match the order of the ? marks in the SQL.
                cmd = New OleDbCommand("select sa.accountname,0,0,sa.entryno,sa.invdate from saleentry sa,accountnameentry ac where sa.accountname=ac.accname and ac.statename=? and sa.invdate between #" & datefromgstr1.Value.ToString("MM-dd-yyyy") & "# and #" & datetogstr1.Value.ToString("MM-dd-yyyy") & "# and sa.totaltax>0 order by sa.entryno asc", cnt)
                cmd.Parameters.AddWithValue("@statename", accountwork.Labelstate.Text)
                reader = cmd.ExecuteReader
                While reader.Read = True
                    DataGridView1.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3), " " & reader.Item(4))
                End While
                reader.Close()
            End If
            ' Columns 3 (entry number) and the four rate boxes drive every lookup. The loop bound
            ' is fixed here, before the totals row is added.
            For j = 0 To DataGridView1.Rows.Count - 1
                ' SUM without GROUP BY always returns exactly one row, NULL when nothing matches.
                ' The loop therefore runs once, and the NULL branch resets the return figures for
                ' each entry instead of carrying over the previous entry's values. The second and
                ' third columns are the same sum.
                cmd = New OleDbCommand("select sum(se.onamt),sum(se.gstamt),sum(se.gstamt) from saleentrydetail se,saleentry sa where sa.entryno=se.entryno and seriesname='RETURN' and se.entryno=? and se.gstper=?", cnt)
                cmd.Parameters.AddWithValue("@entryno", DataGridView1.Rows(j).Cells(3).Value)
                ' Val returns 0 for non-numeric text, so a blank rate box matches lines whose
                ' gstper is 0.
                cmd.Parameters.AddWithValue("@gstper", Val(txt5.Text))
                reader = cmd.ExecuteReader
                While reader.Read
                    If IsDBNull(reader.Item(0)) Then
                        total9returntax = 0
                        tottx9 = 0
                    Else
                        total9returntax = reader.Item(0)
                        tottx9 = reader.Item(1)
                    End If
                End While
                reader.Close()
                ' Worked example: sales lines of 1000 with tax 50 and return lines of 200 with tax
                ' 10 give cell 5 = 800, and cells 6 and 7 = 25 − 5 = 20 each.
                cmd = New OleDbCommand("select sum(se.onamt),sum(se.gstamt),sum(se.gstamt) from saleentrydetail se,saleentry sa where sa.entryno=se.entryno and seriesname<>'RETURN' and se.entryno=? and se.gstper=?", cnt)
                cmd.Parameters.AddWithValue("@entryno", DataGridView1.Rows(j).Cells(3).Value)
                cmd.Parameters.AddWithValue("@gstper", Val(txt5.Text))
                reader = cmd.ExecuteReader
                While reader.Read
                    If IsDBNull(reader.Item(0)) Then
                        DataGridView1.Rows(j).Cells(5).Value = 0
                        DataGridView1.Rows(j).Cells(6).Value = 0
                        DataGridView1.Rows(j).Cells(7).Value = 0
                        bst9 = 0
                        bsp5 = 0
                    Else
                        ' Columns 6 and 7 read items 1 and 2, which are the same sum, so the two
                        ' halves are always equal.
                        DataGridView1.Rows(j).Cells(5).Value = reader.Item(0) - total9returntax
                        DataGridView1.Rows(j).Cells(6).Value = (reader.Item(1) / 2) - Val(tottx9 / 2)
                        DataGridView1.Rows(j).Cells(7).Value = (reader.Item(2) / 2) - Val(tottx9 / 2)
                        ' The gross sale and tax are kept apart from the cells so the running
                        ' totals below can subtract returns themselves.
                        bst9 = reader.Item(0)
                        bsp5 = reader.Item(1)
                    End If
                End While
                reader.Close()

                ' Same RETURN lookup repeated for the txt12 rate, and its result feeds columns
                ' 8–10.
                cmd = New OleDbCommand("select sum(se.onamt),sum(se.gstamt),sum(se.gstamt) from saleentrydetail se,saleentry sa where sa.entryno=se.entryno and seriesname='RETURN' and se.entryno=? and se.gstper=?", cnt)
                cmd.Parameters.AddWithValue("@entryno", DataGridView1.Rows(j).Cells(3).Value)
                cmd.Parameters.AddWithValue("@gstper", Val(txt12.Text))
                reader = cmd.ExecuteReader
                While reader.Read
                    If IsDBNull(reader.Item(0)) Then
                        rtntax18 = 0
                        tottx18 = 0
                    Else
                        rtntax18 = reader.Item(0)
                        tottx18 = reader.Item(1)
                    End If
                End While
                reader.Close()

                ' Non-return lines at the txt12 rate, netted against the returns just read.
                cmd = New OleDbCommand("select sum(se.onamt),sum(se.gstamt),sum(se.gstamt) from saleentrydetail se,saleentry sa where sa.entryno=se.entryno and seriesname<>'RETURN' and se.entryno=? and se.gstper=?", cnt)
                cmd.Parameters.AddWithValue("@entryno", DataGridView1.Rows(j).Cells(3).Value)
                cmd.Parameters.AddWithValue("@gstper", Val(txt12.Text))
                reader = cmd.ExecuteReader
                While reader.Read
                    If IsDBNull(reader.Item(0)) Then
                        DataGridView1.Rows(j).Cells(8).Value = 0
                        DataGridView1.Rows(j).Cells(9).Value = 0
                        DataGridView1.Rows(j).Cells(10).Value = 0
                        bst18 = 0
                        bsp18 = 0
                    Else
                        DataGridView1.Rows(j).Cells(8).Value = reader.Item(0) - rtntax18
                        DataGridView1.Rows(j).Cells(9).Value = (reader.Item(1) / 2) - Val(tottx18 / 2)
                        DataGridView1.Rows(j).Cells(10).Value = (reader.Item(2) / 2) - Val(tottx18 / 2)
                        bst18 = reader.Item(0)
                        bsp18 = reader.Item(1)
                    End If
                End While
                reader.Close()

                ' The RETURN lookup for the txt18 rate feeds columns 11–13.
                cmd = New OleDbCommand("select sum(se.onamt),sum(se.gstamt),sum(se.gstamt) from saleentrydetail se,saleentry sa where sa.entryno=se.entryno and seriesname='RETURN' and se.entryno=? and se.gstper=?", cnt)
                cmd.Parameters.AddWithValue("@entryno", DataGridView1.Rows(j).Cells(3).Value)
                cmd.Parameters.AddWithValue("@gstper", Val(txt18.Text))
                reader = cmd.ExecuteReader
                While reader.Read
                    If IsDBNull(reader.Item(0)) Then
                        rtntax28 = 0
                        tottx28 = 0
                    Else
                        rtntax28 = reader.Item(0)
                        tottx28 = reader.Item(1)
                    End If
                End While
                reader.Close()

                cmd = New OleDbCommand("select sum(se.onamt),sum(se.gstamt),sum(se.gstamt) from saleentrydetail se,saleentry sa where sa.entryno=se.entryno and seriesname<>'RETURN' and se.entryno=? and se.gstper=?", cnt)
                cmd.Parameters.AddWithValue("@entryno", DataGridView1.Rows(j).Cells(3).Value)
                cmd.Parameters.AddWithValue("@gstper", Val(txt18.Text))
                reader = cmd.ExecuteReader
                While reader.Read
                    If IsDBNull(reader.Item(0)) Then
                        DataGridView1.Rows(j).Cells(11).Value = 0
                        DataGridView1.Rows(j).Cells(12).Value = 0
                        DataGridView1.Rows(j).Cells(13).Value = 0
                        bst28 = 0
                        bsp28 = 0
                    Else
                        DataGridView1.Rows(j).Cells(11).Value = reader.Item(0) - rtntax28
                        DataGridView1.Rows(j).Cells(12).Value = (reader.Item(1) / 2) - Val(tottx28 / 2)
                        DataGridView1.Rows(j).Cells(13).Value = (reader.Item(2) / 2) - Val(tottx28 / 2)
                        bst28 = reader.Item(0)
                        bsp28 = reader.Item(1)
                    End If
                End While
                reader.Close()

                ' The RETURN lookup for the txt28 rate feeds columns 14–16.
                cmd = New OleDbCommand("select sum(se.onamt),sum(se.gstamt),sum(se.gstamt) from saleentrydetail se,saleentry sa where sa.entryno=se.entryno and seriesname='RETURN' and se.entryno=? and se.gstper=?", cnt)
                cmd.Parameters.AddWithValue("@entryno", DataGridView1.Rows(j).Cells(3).Value)
                cmd.Parameters.AddWithValue("@gstper", Val(txt28.Text))
                reader = cmd.ExecuteReader
                While reader.Read
                    If IsDBNull(reader.Item(0)) Then
                        totrtntaxex18 = 0
                        totacctx18 = 0
                    Else
                        totrtntaxex18 = reader.Item(0)
                        totacctx18 = reader.Item(1)
                    End If
                End While
                reader.Close()

                cmd = New OleDbCommand("select sum(se.onamt),sum(se.gstamt),sum(se.gstamt) from saleentrydetail se,saleentry sa where sa.entryno=se.entryno and seriesname<>'RETURN' and se.entryno=? and se.gstper=?", cnt)
                cmd.Parameters.AddWithValue("@entryno", DataGridView1.Rows(j).Cells(3).Value)
                cmd.Parameters.AddWithValue("@gstper", Val(txt28.Text))
                reader = cmd.ExecuteReader
                While reader.Read
                    If IsDBNull(reader.Item(0)) Then
                        DataGridView1.Rows(j).Cells(14).Value = 0
                        DataGridView1.Rows(j).Cells(15).Value = 0
                        DataGridView1.Rows(j).Cells(16).Value = 0
                        bst28ex = 0
                        bsp28ex = 0
                    Else
                        DataGridView1.Rows(j).Cells(14).Value = reader.Item(0) - totrtntaxex18
                        DataGridView1.Rows(j).Cells(15).Value = (reader.Item(1) / 2) - Val(totacctx18 / 2)
                        DataGridView1.Rows(j).Cells(16).Value = (reader.Item(2) / 2) - Val(totacctx18 / 2)
                        bst28ex = reader.Item(0)
                        bsp28ex = reader.Item(1)
                    End If
                End While
                reader.Close()

                ' Column 17 sums netamt over every non-RETURN line of the entry that carries any
                ' tax, whatever its rate. Returns are not subtracted here.
                cmd = New OleDbCommand("select sum(netamt) from saleentrydetail sa where sa.entryno=? and seriesname<>'RETURN' and sa.gstamt>0", cnt)
                cmd.Parameters.AddWithValue("@entryno", DataGridView1.Rows(j).Cells(3).Value)
                reader = cmd.ExecuteReader
                While reader.Read = True
                    If IsDBNull(reader.Item(0)) Then
                        DataGridView1.Rows(j).Cells(17).Value = 0
                    Else
                        DataGridView1.Rows(j).Cells(17).Value = reader.Item(0)
                    End If
                End While
                reader.Close()

                ' Column 18 is the tax total stored on the sale header itself, not a sum of the
                ' detail lines.
                cmd = New OleDbCommand("select totaltax from saleentry sa where sa.entryno=?", cnt)
                cmd.Parameters.AddWithValue("@entryno", DataGridView1.Rows(j).Cells(3).Value)
                reader = cmd.ExecuteReader
                While reader.Read = True
                    If IsDBNull(reader.Item(0)) Then
                        DataGridView1.Rows(j).Cells(18).Value = 0
                    Else
                        DataGridView1.Rows(j).Cells(18).Value = reader.Item(0)
                    End If
                End While
                reader.Close()
                ' Column 19 adds the four netted taxable amounts (columns 5, 8, 11, 14).
                DataGridView1.Rows(j).Cells(19).Value = Val(DataGridView1.Rows(j).Cells(5).Value) + Val(DataGridView1.Rows(j).Cells(8).Value) + Val(DataGridView1.Rows(j).Cells(11).Value) + Val(DataGridView1.Rows(j).Cells(14).Value)
                ' Each total grows by gross minus returns, which matches the row's taxable cell
                ' whenever non-return lines exist.
                totamt5 = totamt5 + bst9 - Val(total9returntax)
                ' Tax totals are kept whole and halved only when the totals row is written. In the
                ' example above, 50 − 10 = 40 is stored here and shown as 20 and 20.
                pcrate = pcrate + bsp5 - Val(tottx9)
                skrate = skrate + bst18 - Val(rtntax18)
                sktax = sktax + bsp18 - Val(tottx18)
                totamt18 = totamt18 + bst28 - Val(rtntax28)
                tottax18 = tottax18 + bsp28 - Val(tottx28)
                totamt28 = totamt28 + bst28ex - Val(totrtntaxex18)
                tottax28 = tottax28 + bsp28ex - Val(totacctx18)
                bueamt = bueamt + Val(DataGridView1.Rows(j).Cells(17).Value)
                buetx = buetx + Val(DataGridView1.Rows(j).Cells(18).Value)
                totueamt = totueamt + Val(DataGridView1.Rows(j).Cells(19).Value)
            Next
            ' The totals row is added after the loop, so it is never fed back into the sums. Its
            ' label sits in column 4, and its account cell is empty.
            DataGridView1.Rows.Add("", "", "", "", "TOTAL :", totamt5, pcrate / 2, pcrate / 2, skrate, sktax / 2, sktax / 2, totamt18, tottax18 / 2, tottax18 / 2, totamt28, tottax28 / 2, tottax28 / 2, bueamt, buetx, totueamt)
            ' This pass also visits the totals row. Its empty account name finds no GSTIN, so its
            ' colour is left unchanged.
            For k = 0 To DataGridView1.Rows.Count - 1

                ' Rows whose account has no entry in accountnameentry return no rows here and keep
                ' their current colour.
                cmd = New OleDbCommand("select gstin from accountnameentry where accname=?", cnt)
                cmd.Parameters.AddWithValue("@accname", DataGridView1.Rows(k).Cells(0).Value)
                reader = cmd.ExecuteReader
                While reader.Read
                    ' Count is the LINQ character count of the GSTIN string. Anything shorter than
                    ' 15 characters, including an empty GSTIN, turns the row red.
                    If reader.Item(0).ToString.Count < 15 Then
                        DataGridView1.Rows(k).DefaultCellStyle.BackColor = Color.Red
                    Else
                        DataGridView1.Rows(k).DefaultCellStyle.BackColor = Color.White
                    End If
                End While
                reader.Close()
            Next
            ' This message is reached only when every query above succeeded.
            MsgBox("< ----------- SUCCESS OPEN REPORT ---------- >")
        Catch ex As Exception
            ' An exception can leave the shared reader open. Closing it lets later commands run on
            ' the same connection, since OleDb allows only one open reader per connection.
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
            MsgBox(ex.Message)
        End Try

    End Sub
    Public Sub accountinfo()
        ' Moves the focus to the grid.
        DataGridView1.Select()
    End Sub

    ''' <summary>
    ''' Each key release inside the grid calls accountinfo, which keeps the grid selected.
    ''' </summary>
    Private Sub DataGridView1_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1.KeyUp
        accountinfo()
    End Sub
End Class
