' Builds a GST sales report for the grid from wholesale sale entries whose account has a GSTIN
' stored as '0', within the two chosen invoice dates. For each invoice and each of the four rates
' typed in txt5, txt12, txt18 and txt28, it computes taxable value and two equal tax halves as
' non-return lines minus RETURN lines. It then fills net amount, total tax and taxable total, and
' appends a TOTAL row. A second pass rewrites each row's GSTIN and colours the row. All queries
' run one after another on the shared cnt connection through the shared cmd and reader fields, so
' each reader is closed before the next command runs.
Partial Public Class gstr1allnew
    Inherits System.Windows.Forms.Form

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        Try
            DataGridView1.Rows.Clear()
            ' Dates are placed between # signs in month-first form because that is how the
            ' Access/Jet SQL dialect reads date literals. Column 1 is filled with the literal 0,
            ' and column 3 holds the entry number that every later lookup keys on.
            cmd = New OleDb.OleDbCommand("select sa.accountname,0,ac.gstin,sa.entryno,sa.invdate from saleentrywho sa,accountnameentry ac where ac.accname=sa.accountname and ac.gstin='0' and sa.invdate between #" & datefromgstr1.Value.ToString("MM-dd-yyyy") & "# and #" & datetogstr1.Value.ToString("MM-dd-yyyy") & "# order by sa.entryno asc", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read = True
                ' Putting a space before invdate turns the cell value into a string rather than a
                ' date.
                DataGridView1.Rows.Add(reader(0), reader(1), reader(2), reader(3), " " & reader(4))
            Loop
            reader.Close()
            ' These totals are declared once, outside the row loop, so they build up across
            ' invoices. The per-rate return values (v5, sss and the like) are overwritten on each
            ' pass.
            Dim v5, v12, v18, c, v28 As Decimal
            Dim sss, sss1, sss2, sss01, sss02 As Decimal
            Dim v012, v112, c12, v312 As Decimal
            Dim v018, v118, c18, v318 As Decimal
            Dim v028, v128, c28, v328 As Decimal

            Dim v05, v15 As Decimal
            Dim totalgstamt As Decimal
            Dim totaltaxval As Decimal
            Dim totalallamt As Decimal
            ' This loop runs only over invoice rows, because the TOTAL row is added after it ends.
            For i As Integer = 0 To DataGridView1.Rows.Count - 1
                cmd = New OleDb.OleDbCommand("select sum(se.onamt),sum(se.gstamt),sum(se.gstamt) from salewhosaledetail se,saleentrywho sa where sa.entryno=se.entryno and seriesname='RETURN' and se.entryno=? and se.gstper=?", cnt)
                ' OleDb binds ? placeholders by position, not by name, so entryno must be added
                ' before gstper to match the order in the SQL.
                cmd.Parameters.AddWithValue("@entryno", DataGridView1.Rows(i).Cells(3).Value)
                cmd.Parameters.AddWithValue("@gstper", Val(txt5.Text))
                reader = cmd.ExecuteReader
                Do While reader.Read = True
                    ' A SUM with no GROUP BY returns one row even when no lines match, and the
                    ' value is then DBNull. So this branch runs once per query and resets the
                    ' return figures to 0 instead of carrying over the previous invoice's values.
                    If IsDBNull(reader(0)) = True Then
                        v5 = 0
                        sss = 0

                    Else
                        v5 = reader(0)
                        sss = reader(1)
                    End If
                Loop
                reader.Close()
                ' This is the same query with the series filter flipped to non-return lines. Its
                ' result is netted against the return figures just read.
                cmd = New OleDb.OleDbCommand("select sum(se.onamt),sum(se.gstamt),sum(se.gstamt) from salewhosaledetail se,saleentrywho sa where sa.entryno=se.entryno and seriesname<>'RETURN' and se.entryno=? and se.gstper=?", cnt)
                cmd.Parameters.AddWithValue("@entryno", DataGridView1.Rows(i).Cells(3).Value)
                cmd.Parameters.AddWithValue("@gstper", Val(txt5.Text))
                reader = cmd.ExecuteReader
                Do While reader.Read = True
                    If IsDBNull(reader(0)) = True Then
                        ' When there are no sales lines at this rate, the cells show only the
                        ' negated return. For example, a return of 200 with tax 10 gives -200, -5
                        ' and -5.
                        DataGridView1.Rows(i).Cells(5).Value = -v5
                        DataGridView1.Rows(i).Cells(6).Value = -Val(sss / 2)
                        DataGridView1.Rows(i).Cells(7).Value = -Val(sss / 2)
                        v05 = 0
                        v15 = 0
                    Else
                        ' Tax is split evenly into two columns. For example, sales of 1000 with
                        ' tax 50 and a return of 200 with tax 10 give 800 in column 5 and 20 in
                        ' each of columns 6 and 7.
                        DataGridView1.Rows(i).Cells(5).Value = reader(0) - v5
                        DataGridView1.Rows(i).Cells(6).Value = (reader(1) / 2) - Val(sss / 2)
                        DataGridView1.Rows(i).Cells(7).Value = (reader(2) / 2) - Val(sss / 2)
                        ' The raw non-return sums are kept so the running totals can subtract the
                        ' returns themselves, matching the per-row cells.
                        v05 = reader(0)
                        v15 = reader(1)
                    End If
                Loop
                reader.Close()
                ' The same return-then-sales pair is repeated for the 12, 18 and 28 rate boxes,
                ' writing to columns 8–10, 11–13 and 14–16.
                cmd = New OleDb.OleDbCommand("select sum(se.onamt),sum(se.gstamt),sum(se.gstamt) from salewhosaledetail se,saleentrywho sa where sa.entryno=se.entryno and seriesname='RETURN' and se.entryno=? and se.gstper=?", cnt)
                cmd.Parameters.AddWithValue("@entryno", DataGridView1.Rows(i).Cells(3).Value)
                cmd.Parameters.AddWithValue("@gstper", Val(txt12.Text))
                reader = cmd.ExecuteReader
                Do While reader.Read = True
                    If IsDBNull(reader(0)) = True Then
                        v12 = 0
                        sss1 = 0
                    Else
                        v12 = reader(0)
                        sss1 = reader(1)
                    End If
                Loop
                reader.Close()
                cmd = New OleDb.OleDbCommand("select sum(se.onamt),sum(se.gstamt),sum(se.gstamt) from salewhosaledetail se,saleentrywho sa where sa.entryno=se.entryno and seriesname<>'RETURN' and se.entryno=? and se.gstper=?", cnt)
                cmd.Parameters.AddWithValue("@entryno", DataGridView1.Rows(i).Cells(3).Value)
                cmd.Parameters.AddWithValue("@gstper", Val(txt12.Text))
                reader = cmd.ExecuteReader
                Do While reader.Read = True
                    If IsDBNull(reader(0)) = True Then
                        DataGridView1.Rows(i).Cells(8).Value = -v12
                        DataGridView1.Rows(i).Cells(9).Value = -Val(sss1 / 2)
                        DataGridView1.Rows(i).Cells(10).Value = -Val(sss1 / 2)
                        v012 = 0
                        v112 = 0
                    Else

                        DataGridView1.Rows(i).Cells(8).Value = reader(0) - v12
                        DataGridView1.Rows(i).Cells(9).Value = (reader(1) / 2) - Val(sss1 / 2)
                        DataGridView1.Rows(i).Cells(10).Value = (reader(2) / 2) - Val(sss1 / 2)
                        v012 = reader(0)
                        v112 = reader(1)
                    End If
                Loop
                reader.Close()
                cmd = New OleDb.OleDbCommand("select sum(se.onamt),sum(se.gstamt),sum(se.gstamt) from salewhosaledetail se,saleentrywho sa where sa.entryno=se.entryno and seriesname='RETURN' and se.entryno=? and se.gstper=?", cnt)
                cmd.Parameters.AddWithValue("@entryno", DataGridView1.Rows(i).Cells(3).Value)
                cmd.Parameters.AddWithValue("@gstper", Val(txt18.Text))
                reader = cmd.ExecuteReader
                Do While reader.Read = True
                    If IsDBNull(reader(0)) = True Then
                        v18 = 0
                        sss2 = 0
                    Else
                        v18 = reader(0)
                        sss2 = reader(1)
                    End If
                Loop
                reader.Close()
                cmd = New OleDb.OleDbCommand("select sum(se.onamt),sum(se.gstamt),sum(se.gstamt) from salewhosaledetail se,saleentrywho sa where sa.entryno=se.entryno and seriesname<>'RETURN' and se.entryno=? and se.gstper=?", cnt)
                cmd.Parameters.AddWithValue("@entryno", DataGridView1.Rows(i).Cells(3).Value)
                cmd.Parameters.AddWithValue("@gstper", Val(txt18.Text))
                reader = cmd.ExecuteReader
                Do While reader.Read = True
                    If IsDBNull(reader(0)) = True Then
                        DataGridView1.Rows(i).Cells(11).Value = -v18
                        DataGridView1.Rows(i).Cells(12).Value = -Val(sss2 / 2)
                        DataGridView1.Rows(i).Cells(13).Value = -Val(sss2 / 2)
                        v018 = 0
                        v118 = 0
                    Else

                        DataGridView1.Rows(i).Cells(11).Value = reader(0) - v18
                        DataGridView1.Rows(i).Cells(12).Value = (reader(1) / 2) - Val(sss2 / 2)
                        DataGridView1.Rows(i).Cells(13).Value = (reader(2) / 2) - Val(sss2 / 2)
                        v018 = reader(0)
                        v118 = reader(1)
                    End If
                Loop
                reader.Close()
                cmd = New OleDb.OleDbCommand("select sum(se.onamt),sum(se.gstamt),sum(se.gstamt) from salewhosaledetail se,saleentrywho sa where sa.entryno=se.entryno and seriesname='RETURN' and se.entryno=? and se.gstper=?", cnt)
                cmd.Parameters.AddWithValue("@entryno", DataGridView1.Rows(i).Cells(3).Value)
                cmd.Parameters.AddWithValue("@gstper", Val(txt28.Text))
                reader = cmd.ExecuteReader
                Do While reader.Read = True
                    If IsDBNull(reader(0)) = True Then
                        v28 = 0
                        sss01 = 0
                    Else
                        v28 = reader(0)
                        sss01 = reader(1)
                    End If
                Loop
                reader.Close()
                cmd = New OleDb.OleDbCommand("select sum(se.onamt),sum(se.gstamt),sum(se.gstamt) from salewhosaledetail se,saleentrywho sa where sa.entryno=se.entryno and seriesname<>'RETURN' and se.entryno=? and se.gstper=?", cnt)
                cmd.Parameters.AddWithValue("@entryno", DataGridView1.Rows(i).Cells(3).Value)
                cmd.Parameters.AddWithValue("@gstper", Val(txt28.Text))
                reader = cmd.ExecuteReader
                Do While reader.Read = True
                    If IsDBNull(reader(0)) = True Then
                        DataGridView1.Rows(i).Cells(14).Value = -v28
                        DataGridView1.Rows(i).Cells(15).Value = -Val(sss01 / 2)
                        DataGridView1.Rows(i).Cells(16).Value = -Val(sss01 / 2)
                        v028 = 0
                        v128 = 0
                    Else

                        DataGridView1.Rows(i).Cells(14).Value = reader(0) - v28
                        DataGridView1.Rows(i).Cells(15).Value = (reader(1) / 2) - Val(sss01 / 2)
                        DataGridView1.Rows(i).Cells(16).Value = (reader(2) / 2) - Val(sss01 / 2)
                        v028 = reader(0)
                        v128 = reader(1)
                    End If
                Loop
                reader.Close()
                ' Column 17 sums netamt over non-return lines that carry any tax, regardless of
                ' rate. Returns are not deducted here.
                cmd = New OleDb.OleDbCommand("select sum(netamt) from salewhosaledetail sa where sa.entryno=? and seriesname<>'RETURN' and sa.gstamt>0", cnt)
                cmd.Parameters.AddWithValue("@entryno", DataGridView1.Rows(i).Cells(3).Value)
                reader = cmd.ExecuteReader
                Do While reader.Read = True
                    If IsDBNull(reader(0)) = True Then
                        DataGridView1.Rows(i).Cells(17).Value = 0
                    Else
                        DataGridView1.Rows(i).Cells(17).Value = reader(0)
                    End If
                Loop
                reader.Close()
                ' Column 18 copies the invoice header's stored totaltax rather than summing the
                ' rate columns.
                cmd = New OleDb.OleDbCommand("select totaltax from saleentrywho sa where sa.entryno=?", cnt)
                cmd.Parameters.AddWithValue("@entryno", DataGridView1.Rows(i).Cells(3).Value)
                reader = cmd.ExecuteReader
                Do While reader.Read = True
                    If IsDBNull(reader(0)) = True Then
                        DataGridView1.Rows(i).Cells(18).Value = 0
                    Else
                        DataGridView1.Rows(i).Cells(18).Value = reader(0)
                    End If
                Loop
                reader.Close()


                ' Column 19 adds the four net taxable-value columns. Val reads each cell back as a
                ' number, and a blank cell counts as 0.
                DataGridView1.Rows(i).Cells(19).Value = Val(DataGridView1.Rows(i).Cells(5).Value) + Val(DataGridView1.Rows(i).Cells(8).Value) + Val(DataGridView1.Rows(i).Cells(11).Value) + Val(DataGridView1.Rows(i).Cells(14).Value)
                ' Each total grows by sales minus returns for the row, and the tax totals are
                ' halved only when the TOTAL row is written. For example, 1000−200 and 500−0
                ' across two invoices give c = 1300.
                c = c + v05 - Val(v5)
                sss02 = sss02 + v15 - Val(sss)
                c12 = c12 + v012 - Val(v12)
                v312 = v312 + v112 - Val(sss1)
                c18 = c18 + v018 - Val(v18)
                v318 = v318 + v118 - Val(sss2)
                c28 = c28 + v028 - Val(v28)
                v328 = v328 + v128 - Val(sss01)
                totaltaxval = totaltaxval + Val(DataGridView1.Rows(i).Cells(17).Value)
                totalgstamt = totalgstamt + Val(DataGridView1.Rows(i).Cells(18).Value)
                totalallamt = totalallamt + Val(DataGridView1.Rows(i).Cells(19).Value)
            Next
            ' The TOTAL row's columns line up with the per-row columns 0–19, with the label placed
            ' in the date column.
            DataGridView1.Rows.Add("", "", "", "", "TOTAL :", c, sss02 / 2, sss02 / 2, c12, v312 / 2, v312 / 2, c18, v318 / 2, v318 / 2, c28, v328 / 2, v328 / 2, totaltaxval, totalgstamt, totalallamt)
            ' This pass also visits the TOTAL row. Its account name is blank, so its GSTIN and
            ' colour change only if an account with that name exists.
            For i As Integer = 0 To DataGridView1.Rows.Count - 1
                cmd = New OleDb.OleDbCommand("select gstin from accountnameentry where accname=?", cnt)
                cmd.Parameters.AddWithValue("@accname", DataGridView1.Rows(i).Cells(0).Value)
                reader = cmd.ExecuteReader
                Do While reader.Read = True
                    DataGridView1.Rows(i).Cells(2).Value = reader(0)
                    ' A GSTIN shorter than 15 characters turns the row red. The rows chosen by the
                    ' first query have '0', which is one character long. If several accounts share
                    ' a name, the last one read decides the value and the colour.
                    If reader(0).ToString.Count < 15 Then
                        DataGridView1.Rows(i).DefaultCellStyle.BackColor = Color.Red
                    Else
                        DataGridView1.Rows(i).DefaultCellStyle.BackColor = Color.White
                    End If

                Loop
                reader.Close()
            Next
            ' The label text is set only after every query has succeeded. Any exception skips it
            ' and the success message.
            lblprintnamegst.Text = "UNREGISTER GSTR 1"
            MsgBox("< ----------- SUCCESS OPEN REPORT ---------- >")
        Catch ex As Exception
            ' Any open reader is closed here so the shared reader field does not keep the
            ' connection busy for the next report.
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
