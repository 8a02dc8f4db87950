' Builds a register of wholesale sales to accounts with a GSTIN other than '0' in DataGridView1,
' one row per sale entry in the chosen date range. For each row it sums detail lines at the four
' rates typed in txt5, txt12, txt18 and txt28. Return-series amounts are subtracted from
' non-return amounts, and each rate's tax is split into two equal halves. A TOTAL row is then
' appended and rows are coloured by GSTIN length. Every query runs through the form's shared cmd
' and reader on the connection cnt, which must already be open.
Imports System.Data.OleDb
Partial Public Class gstr1allnew
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rebuilds the whole report on each click; the grid must already define at least 20 columns
    ''' (indices 0 to 19) because cells up to 19 are written and the TOTAL row passes 20 values.
    ''' </summary>
    Private Sub Button11_Click(sender As System.Object, e As System.EventArgs) Handles Button11.Click
        ' Locals of type Decimal start at 0, so the running totals restart on every click; the
        ' per-rate values are overwritten for each entry before they are added in.
        Dim s4s4sold, sampleamt, s4s4tax, sampletax, s8s8sold, preownedamt, s8s8tax, preownedtax, s12s12sold, computeramt, s12s12tax, computertax, refurbsold, sparesamt, refurbtax, sparestax, s4sold, s4tax, s8sold, s8tax, s12sold, s12tax, s28sold, s28tax, sparespartstax, gsttotal, total As Decimal
        Try
            ' Clears earlier results so that repeated clicks do not stack rows or add into the
            ' TOTAL row.
            DataGridView1.Rows.Clear()
            ' Dates are written as #MM-dd-yyyy# literals, so the month always comes first whatever
            ' the machine's regional format is. BETWEEN includes both end dates, and gstin<>'0'
            ' drops accounts stored with a '0' GSTIN. Column 1 is always filled with the constant
            ' 0.
            cmd = New OleDbCommand("select sa.accountname,0,ac.gstin,sa.entryno,sa.invdate from saleentrywho sa,accountnameentry ac where ac.accname=sa.accountname and ac.gstin<>'0' and sa.invdate between #" & datefromgstr1.Value.ToString("MM-dd-yyyy") & "# and #" & datetogstr1.Value.ToString("MM-dd-yyyy") & "# order by sa.entryno asc", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read
                ' Prefixing the invoice date with a space makes the cell hold text rather than a
                ' date value.
                DataGridView1.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3), " " & reader.Item(4))
            Loop
            reader.Close()
            Dim ro As Integer
            ' The upper bound is evaluated once, so this loop covers only the sale rows; the TOTAL
            ' row is added after it ends. Each entry costs ten queries.
            For ro = 0 To DataGridView1.Rows.Count - 1
                ' Sums return-series lines for this entry at the first rate. OleDb binds the ?
                ' markers by position, not by name, so the two AddWithValue calls must stay in
                ' this order.
                cmd = New OleDbCommand("select sum(se.onamt),sum(se.gstamt),sum(se.gstamt) from salewhosaledetail se,saleentrywho sa where sa.entryno=se.entryno and seriesname='RETURN' and se.entryno=? and se.gstper=?", cnt)
                cmd.Parameters.AddWithValue("@entryno", DataGridView1.Rows(ro).Cells(3).Value)
                ' Val of a blank or non-numeric box gives 0, which makes the query match 0% lines.
                cmd.Parameters.AddWithValue("@gstper", Val(txt5.Text))
                reader = cmd.ExecuteReader
                Do While reader.Read
                    ' An aggregate with no GROUP BY always returns exactly one row, and the sums
                    ' are NULL when no line matches. This branch therefore runs once per entry and
                    ' resets the return figures to 0 rather than keeping the previous entry's
                    ' values.
                    If IsDBNull(reader.Item(0)) Then
                        sampleamt = 0
                        sampletax = 0
                    Else
                        sampleamt = reader.Item(0)
                        sampletax = reader.Item(1)
                    End If
                Loop
                reader.Close()
                cmd = New OleDbCommand("select sum(se.onamt),sum(se.gstamt),sum(se.gstamt) from salewhosaledetail se,saleentrywho sa where sa.entryno=se.entryno and seriesname<>'RETURN' and se.entryno=? and se.gstper=?", cnt)
                cmd.Parameters.AddWithValue("@entryno", DataGridView1.Rows(ro).Cells(3).Value)
                cmd.Parameters.AddWithValue("@gstper", Val(txt5.Text))
                reader = cmd.ExecuteReader
                Do While reader.Read
                    If IsDBNull(reader.Item(0)) Then
                        ' With no non-return sales at this rate, the cells show the returns as
                        ' negative amounts.
                        DataGridView1.Rows(ro).Cells(5).Value = 0 - sampleamt
                        DataGridView1.Rows(ro).Cells(6).Value = 0 - Val((sampletax) / 2)
                        DataGridView1.Rows(ro).Cells(7).Value = 0 - Val((sampletax) / 2)
                        ' Assigning Nothing to a Decimal sets it to 0, so the running total
                        ' further down adds no sales for this rate.
                        s4sold = Nothing
                        s4tax = Nothing
                    Else
                        ' Net figures are sales minus returns, with the tax halved into two
                        ' columns. Example: sales 1000 with tax 50 and returns 200 with tax 10
                        ' give 800 in cell 5 and 25 - 5 = 20 in each of cells 6 and 7. The third
                        ' selected column repeats sum(gstamt), so both halves come from the same
                        ' tax total.
                        DataGridView1.Rows(ro).Cells(5).Value = reader.Item(0) - sampleamt
                        DataGridView1.Rows(ro).Cells(6).Value = (reader.Item(1) / 2) - Val((sampletax) / 2)
                        DataGridView1.Rows(ro).Cells(7).Value = (reader.Item(2) / 2) - Val((sampletax) / 2)
                        s4sold = reader.Item(0)
                        s4tax = reader.Item(1)
                    End If
                Loop
                reader.Close()
                ' Same return-then-sales pair as above, here for the rate in txt12, writing cells
                ' 8 to 10.
                cmd = New OleDbCommand("select sum(se.onamt),sum(se.gstamt),sum(se.gstamt) from salewhosaledetail se,saleentrywho sa where sa.entryno=se.entryno and seriesname='RETURN' and se.entryno=? and se.gstper=?", cnt)
                cmd.Parameters.AddWithValue("@entryno", DataGridView1.Rows(ro).Cells(3).Value)
                cmd.Parameters.AddWithValue("@gstper", Val(txt12.Text))
                reader = cmd.ExecuteReader
                Do While reader.Read
                    If IsDBNull(reader.Item(0)) Then
                        preownedamt = 0
                        preownedtax = 0
                    Else
                        preownedamt = reader.Item(0)
                        preownedtax = reader.Item(1)
                    End If
                Loop
                reader.Close()
                cmd = New OleDbCommand("select sum(se.onamt),sum(se.gstamt),sum(se.gstamt) from salewhosaledetail se,saleentrywho sa where sa.entryno=se.entryno and seriesname<>'RETURN' and se.entryno=? and se.gstper=?", cnt)
                cmd.Parameters.AddWithValue("@entryno", DataGridView1.Rows(ro).Cells(3).Value)
                cmd.Parameters.AddWithValue("@gstper", Val(txt12.Text))
                reader = cmd.ExecuteReader
                Do While reader.Read
                    If IsDBNull(reader.Item(0)) Then
                        DataGridView1.Rows(ro).Cells(8).Value = 0 - preownedamt
                        DataGridView1.Rows(ro).Cells(9).Value = 0 - Val((preownedtax) / 2)
                        DataGridView1.Rows(ro).Cells(10).Value = 0 - Val((preownedtax) / 2)
                        s8sold = Nothing
                        s8tax = Nothing
                    Else
                        DataGridView1.Rows(ro).Cells(8).Value = reader.Item(0) - preownedamt
                        DataGridView1.Rows(ro).Cells(9).Value = (reader.Item(1) / 2) - Val((preownedtax) / 2)
                        DataGridView1.Rows(ro).Cells(10).Value = (reader.Item(2) / 2) - Val((preownedtax) / 2)
                        s8sold = reader.Item(0)
                        s8tax = reader.Item(1)
                    End If
                Loop
                reader.Close()
                ' Same pair for the rate in txt18, writing cells 11 to 13.
                cmd = New OleDbCommand("select sum(se.onamt),sum(se.gstamt),sum(se.gstamt) from salewhosaledetail se,saleentrywho sa where sa.entryno=se.entryno and seriesname='RETURN' and se.entryno=? and se.gstper=?", cnt)
                cmd.Parameters.AddWithValue("@entryno", DataGridView1.Rows(ro).Cells(3).Value)
                cmd.Parameters.AddWithValue("@gstper", Val(txt18.Text))
                reader = cmd.ExecuteReader
                Do While reader.Read
                    If IsDBNull(reader.Item(0)) Then
                        computeramt = 0
                        computertax = 0
                    Else
                        computeramt = reader.Item(0)
                        computertax = reader.Item(1)
                    End If
                Loop
                reader.Close()
                cmd = New OleDbCommand("select sum(se.onamt),sum(se.gstamt),sum(se.gstamt) from salewhosaledetail se,saleentrywho sa where sa.entryno=se.entryno and seriesname<>'RETURN' and se.entryno=? and se.gstper=?", cnt)
                cmd.Parameters.AddWithValue("@entryno", DataGridView1.Rows(ro).Cells(3).Value)
                cmd.Parameters.AddWithValue("@gstper", Val(txt18.Text))
                reader = cmd.ExecuteReader
                Do While reader.Read
                    If IsDBNull(reader.Item(0)) Then
                        DataGridView1.Rows(ro).Cells(11).Value = 0 - computeramt
                        DataGridView1.Rows(ro).Cells(12).Value = 0 - Val((computertax) / 2)
                        DataGridView1.Rows(ro).Cells(13).Value = 0 - Val((computertax) / 2)
                        s12sold = Nothing
                        s12tax = Nothing
                    Else
                        DataGridView1.Rows(ro).Cells(11).Value = reader.Item(0) - computeramt
                        DataGridView1.Rows(ro).Cells(12).Value = (reader.Item(1) / 2) - Val((computertax) / 2)
                        DataGridView1.Rows(ro).Cells(13).Value = (reader.Item(2) / 2) - Val((computertax) / 2)
                        s12sold = reader.Item(0)
                        s12tax = reader.Item(1)
                    End If
                Loop
                reader.Close()
                ' Same pair for the rate in txt28, writing cells 14 to 16.
                cmd = New OleDbCommand("select sum(se.onamt),sum(se.gstamt),sum(se.gstamt) from salewhosaledetail se,saleentrywho sa where sa.entryno=se.entryno and seriesname='RETURN' and se.entryno=? and se.gstper=?", cnt)
                cmd.Parameters.AddWithValue("@entryno", DataGridView1.Rows(ro).Cells(3).Value)
                cmd.Parameters.AddWithValue("@gstper", Val(txt28.Text))
                reader = cmd.ExecuteReader
                Do While reader.Read
                    If IsDBNull(reader.Item(0)) Then
                        sparesamt = 0
                        sparestax = 0
                    Else
                        sparesamt = reader.Item(0)
                        sparestax = reader.Item(1)
                    End If
                Loop
                reader.Close()
                cmd = New OleDbCommand("select sum(se.onamt),sum(se.gstamt),sum(se.gstamt) from salewhosaledetail se,saleentrywho sa where sa.entryno=se.entryno and seriesname<>'RETURN' and se.entryno=? and se.gstper=?", cnt)
                cmd.Parameters.AddWithValue("@entryno", DataGridView1.Rows(ro).Cells(3).Value)
                cmd.Parameters.AddWithValue("@gstper", Val(txt28.Text))
                reader = cmd.ExecuteReader
                Do While reader.Read
                    If IsDBNull(reader.Item(0)) Then
                        DataGridView1.Rows(ro).Cells(14).Value = 0 - sparesamt
                        DataGridView1.Rows(ro).Cells(15).Value = 0 - Val((sparestax) / 2)
                        DataGridView1.Rows(ro).Cells(16).Value = 0 - Val((sparestax) / 2)
                        s28sold = Nothing
                        s28tax = Nothing
                    Else
                        DataGridView1.Rows(ro).Cells(14).Value = reader.Item(0) - sparesamt
                        DataGridView1.Rows(ro).Cells(15).Value = (reader.Item(1) / 2) - Val((sparestax) / 2)
                        DataGridView1.Rows(ro).Cells(16).Value = (reader.Item(2) / 2) - Val((sparestax) / 2)
                        s28sold = reader.Item(0)
                        s28tax = reader.Item(1)
                    End If
                Loop
                reader.Close()
                ' Cell 17 sums netamt over every taxed non-return line of the entry, with no rate
                ' filter, so it also covers lines at rates other than the four boxes.
                cmd = New OleDbCommand("select sum(netamt) from salewhosaledetail sa where sa.entryno=? and seriesname<>'RETURN' and sa.gstamt>0", cnt)
                cmd.Parameters.AddWithValue("@entryno", DataGridView1.Rows(ro).Cells(3).Value)
                reader = cmd.ExecuteReader
                Do While reader.Read
                    If IsDBNull(reader.Item(0)) Then
                        DataGridView1.Rows(ro).Cells(17).Value = 0
                    Else
                        DataGridView1.Rows(ro).Cells(17).Value = reader.Item(0)
                    End If
                Loop
                reader.Close()

                ' Cell 18 takes the tax total stored on the sale header, not a figure computed
                ' from the detail lines.
                cmd = New OleDbCommand("select totaltax from saleentrywho sa where sa.entryno=?", cnt)
                cmd.Parameters.AddWithValue("@entryno", DataGridView1.Rows(ro).Cells(3).Value)
                reader = cmd.ExecuteReader
                Do While reader.Read
                    If IsDBNull(reader.Item(0)) Then
                        DataGridView1.Rows(ro).Cells(18).Value = 0
                    Else
                        DataGridView1.Rows(ro).Cells(18).Value = reader.Item(0)
                    End If
                Loop
                reader.Close()
                ' Cell 19 is the entry's total net taxable value across the four rates, using the
                ' return-adjusted amounts already written to the grid.
                DataGridView1.Rows(ro).Cells(19).Value = Val(DataGridView1.Rows(ro).Cells(5).Value) + Val(DataGridView1.Rows(ro).Cells(8).Value) + Val(DataGridView1.Rows(ro).Cells(11).Value) + Val(DataGridView1.Rows(ro).Cells(14).Value)
                ' Each running total adds sales minus returns for one rate, which equals the row's
                ' net amount cell. Tax totals are kept whole here and halved only when the TOTAL
                ' row is built.
                s4s4sold = s4s4sold + s4sold - Val(sampleamt)
                s4s4tax = s4s4tax + s4tax - Val(sampletax)
                s8s8sold = s8s8sold + s8sold - Val(preownedamt)
                s8s8tax = s8s8tax + s8tax - Val(preownedtax)
                s12s12sold = s12s12sold + s12sold - Val(computeramt)
                s12s12tax = s12s12tax + s12tax - Val(computertax)
                refurbsold = refurbsold + s28sold - Val(sparesamt)
                refurbtax = refurbtax + s28tax - Val(sparestax)
                ' Columns 17, 18 and 19 are totalled from the grid cells, so any edit to how those
                ' cells are filled also changes the totals.
                sparespartstax = sparespartstax + Val(DataGridView1.Rows(ro).Cells(17).Value)
                gsttotal = gsttotal + Val(DataGridView1.Rows(ro).Cells(18).Value)
                total = total + Val(DataGridView1.Rows(ro).Cells(19).Value)
            Next
            ' The TOTAL row places each halved tax total in both of that rate's tax columns, the
            ' same way the per-row cells are split.
            DataGridView1.Rows.Add("", "", "", "", "TOTAL :", s4s4sold, s4s4tax / 2, s4s4tax / 2, s8s8sold, s8s8tax / 2, s8s8tax / 2, s12s12sold, s12s12tax / 2, s12s12tax / 2, refurbsold, refurbtax / 2, refurbtax / 2, sparespartstax, gsttotal, total)
            Dim j As Integer
            ' This pass also visits the TOTAL row. Its empty name matches no account unless one is
            ' stored with an empty name, so its colour is normally left unchanged.
            For j = 0 To DataGridView1.Rows.Count - 1
                cmd = New OleDbCommand("select gstin from accountnameentry where accname=?", cnt)
                cmd.Parameters.AddWithValue("@accname", DataGridView1.Rows(j).Cells(0).Value)
                reader = cmd.ExecuteReader
                Do While reader.Read
                    ' String.Count counts characters; a GSTIN shorter than 15 characters turns the
                    ' row red, which also catches values that passed the <>'0' filter but are
                    ' still short.
                    If reader.Item(0).ToString.Count < 15 Then
                        DataGridView1.Rows(j).DefaultCellStyle.BackColor = Color.Red
                    Else
                        DataGridView1.Rows(j).DefaultCellStyle.BackColor = Color.White
                    End If
                Loop
                reader.Close()
            Next
            lblprintnamegst.Text = "REGISTER GSTR 1"
            MsgBox("< ----------- SUCCESS OPEN REPORT ---------- >")
        Catch ex As Exception
            ' A reader left open by a failed step would block later commands on cnt, including the
            ' next click, so it is closed before the error message is shown.
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
