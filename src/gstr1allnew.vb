' Builds a state-filtered GSTR-1 sales summary in DataGridView1 and exports it to an Excel
' workbook. Button1 loads one row per sale entry in the chosen date range, then runs per-entry
' queries to fill taxable amounts and split GST for each of four rates. It appends a TOTAL row and
' colours rows red when the account's GSTIN is under 15 characters. Button2 reads that grid back
' and writes either the orange-marked columns or all columns to a workbook on the desktop.
Imports Microsoft.Office.Interop
Partial Public Class gstr1allnew
    Inherits System.Windows.Forms.Form

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Each per-rate pair, such as f11/junk3 for the txt5 rate, holds the current entry's
        ' taxable sum and GST sum. The tot and totgst values, plus junk4, a66 and totlast,
        ' accumulate across all entries for the TOTAL row.
        Dim a1, a33, a66, f, f11, f22, junk1, junk2, junk3, junk4, tot12, tot18, tot28, totgst5, totgst12, totgst18, totgst28, totlast As Decimal
        
        'POPUP SHOW
        PictureBox2.Show()
        Try
            'POPUP SHOW
            PictureBox2.Show()
            ' The grid is cleared first so that repeated clicks do not append a second copy of the
            ' report.
            DataGridView1.Rows.Clear()
            

            ' Hospital mode links sales to the registration table through regbillno. Other modes
            ' link through the account name in accountnameentry. Both keep only accounts whose
            ' state matches accountwork.Labelstate.
            If gstr1hospital.lblsofwaretype.Text = "HOSPITALACC" Then
                ' Dates are inlined as Access-style #MM-dd-yyyy# literals, while the state goes in
                ' as the positional ? parameter. The two zero columns fill grid cells 1 and 2.
                cmd = New OleDb.OleDbCommand("select distinct sa.accountname,0,0,sa.entryno,sa.invdate from saleentry sa,registration ac where sa.regbillno=ac.regbillno and ac.state=? and sa.invdate between #" & datefromgstr1.Value.ToString("MM-dd-yyyy") & "# and #" & datetogstr1.Value.ToString("MM-dd-yyyy") & "# order by sa.entryno asc", cnt)
                cmd.Parameters.AddWithValue("@state", accountwork.Labelstate.Text)
                reader = cmd.ExecuteReader
                While reader.Read = True
                    ' Cell 3 receives the entry number, which every later query uses as its key.
                    ' Prefixing the date with a space stores it as a string rather than a date
                    ' value.
                    DataGridView1.Rows.Add(reader(0), reader(1), reader(2), reader(3), " " & reader(4))
                End While
                reader.Close()
            Else
                cmd = New OleDb.OleDbCommand("select distinct sa.accountname,0,0,sa.entryno,sa.invdate from saleentry sa,accountnameentry ac where sa.accountname=ac.accname and ac.statename=? and sa.invdate between #" & datefromgstr1.Value.ToString("MM-dd-yyyy") & "# and #" & datetogstr1.Value.ToString("MM-dd-yyyy") & "# order by sa.entryno asc", cnt)
                cmd.Parameters.AddWithValue("@state", accountwork.Labelstate.Text)
                reader = cmd.ExecuteReader
                While reader.Read = True
                    DataGridView1.Rows.Add(reader(0), reader(1), reader(2), reader(3), " " & reader(4))
                End While
                reader.Close()
            End If


            ' Each row, which is one sale entry, gets four rate queries, a GST-bearing total and a
            ' stored total tax before its values are added to the running totals.
            For i As Integer = 0 To DataGridView1.Rows.Count - 1
                ' This query uses no GROUP BY, so it returns a single row with NULL sums when the
                ' entry has no lines at this rate. The IsDBNull branch then zeroes the cells and
                ' the per-rate variables, so no value carries over from the previous entry.
                cmd = New OleDb.OleDbCommand("select sum(se.onamt),sum(se.gstamt),sum(se.gstamt) from saleentrydetail se,saleentry sa where sa.entryno=se.entryno and se.entryno=" & DataGridView1.Rows(i).Cells(3).Value & " and se.gstper=?", cnt)
                cmd.Parameters.AddWithValue("@gstper", Val(txt5.Text))
                reader = cmd.ExecuteReader
                While reader.Read = True
                    If IsDBNull(reader(0)) Then
                        DataGridView1.Rows(i).Cells(5).Value = 0
                        DataGridView1.Rows(i).Cells(6).Value = 0
                        DataGridView1.Rows(i).Cells(7).Value = 0
                        f11 = 0
                        junk3 = 0
                    Else
                        DataGridView1.Rows(i).Cells(5).Value = reader(0)
                        ' GST is split evenly into two columns, one per half. For example, a
                        ' summed gstamt of 90 shows as 45 in cell 6 and 45 in cell 7.
                        DataGridView1.Rows(i).Cells(6).Value = reader(1) / 2
                        DataGridView1.Rows(i).Cells(7).Value = reader(2) / 2
                        f11 = reader(0)
                        ' The unhalved GST sum is kept so that the grand total can be halved once
                        ' at the end.
                        junk3 = reader(1)


                    End If
                End While
                reader.Close()

                ' The same query runs again with the txt12 rate and fills cells 8 to 10. Each rate
                ' box is read through Val, so a non-numeric entry becomes rate 0.
                cmd = New OleDb.OleDbCommand("select sum(se.onamt),sum(se.gstamt),sum(se.gstamt) from saleentrydetail se,saleentry sa where sa.entryno=se.entryno and se.entryno=" & DataGridView1.Rows(i).Cells(3).Value & " and se.gstper=?", cnt)
                cmd.Parameters.AddWithValue("@gstper", Val(txt12.Text))
                reader = cmd.ExecuteReader
                While reader.Read = True
                    If IsDBNull(reader(0)) Then
                        DataGridView1.Rows(i).Cells(8).Value = 0
                        DataGridView1.Rows(i).Cells(9).Value = 0
                        DataGridView1.Rows(i).Cells(10).Value = 0
                        f = 0
                        junk2 = 0
                    Else
                        DataGridView1.Rows(i).Cells(8).Value = reader(0)
                        DataGridView1.Rows(i).Cells(9).Value = reader(1) / 2
                        DataGridView1.Rows(i).Cells(10).Value = reader(2) / 2
                        f = reader(0)
                        junk2 = reader(1)

                    End If
                End While
                reader.Close()

                ' The third rate, from txt18, fills cells 11 to 13.
                cmd = New OleDb.OleDbCommand("select sum(se.onamt),sum(se.gstamt),sum(se.gstamt) from saleentrydetail se,saleentry sa where sa.entryno=se.entryno and se.entryno=" & DataGridView1.Rows(i).Cells(3).Value & " and se.gstper=?", cnt)
                cmd.Parameters.AddWithValue("@gstper", Val(txt18.Text))
                reader = cmd.ExecuteReader
                While reader.Read = True
                    If IsDBNull(reader(0)) Then
                        DataGridView1.Rows(i).Cells(11).Value = 0
                        DataGridView1.Rows(i).Cells(12).Value = 0
                        DataGridView1.Rows(i).Cells(13).Value = 0
                        a1 = 0
                        junk1 = 0
                    Else
                        DataGridView1.Rows(i).Cells(11).Value = reader(0)
                        DataGridView1.Rows(i).Cells(12).Value = reader(1) / 2
                        DataGridView1.Rows(i).Cells(13).Value = reader(2) / 2
                        a1 = reader(0)
                        junk1 = reader(1)


                    End If
                End While
                reader.Close()

                ' The fourth rate, from txt28, fills cells 14 to 16.
                cmd = New OleDb.OleDbCommand("select sum(se.onamt),sum(se.gstamt),sum(se.gstamt) from saleentrydetail se,saleentry sa where sa.entryno=se.entryno and se.entryno=" & DataGridView1.Rows(i).Cells(3).Value & " and se.gstper=?", cnt)
                cmd.Parameters.AddWithValue("@gstper", Val(txt28.Text))
                reader = cmd.ExecuteReader
                While reader.Read = True
                    If IsDBNull(reader(0)) Then
                        DataGridView1.Rows(i).Cells(14).Value = 0
                        DataGridView1.Rows(i).Cells(15).Value = 0
                        DataGridView1.Rows(i).Cells(16).Value = 0
                        a33 = 0
                        f22 = 0
                    Else
                        DataGridView1.Rows(i).Cells(14).Value = reader(0)
                        DataGridView1.Rows(i).Cells(15).Value = reader(1) / 2
                        DataGridView1.Rows(i).Cells(16).Value = reader(2) / 2
                        a33 = reader(0)
                        f22 = reader(1)

                    End If
                End While
                reader.Close()

                ' Cells 17 and 18 take the net amount and GST of every line with a positive
                ' gstamt, regardless of rate. Lines with zero GST are left out of both sums.
                cmd = New OleDb.OleDbCommand("select sum(netamt),sum(gstamt) from saleentrydetail sa where sa.entryno=" & DataGridView1.Rows(i).Cells(3).Value & " and sa.gstamt>0", cnt)
                reader = cmd.ExecuteReader
                While reader.Read = True
                    If IsDBNull(reader(0)) Then
                        DataGridView1.Rows(i).Cells(17).Value = 0
                        DataGridView1.Rows(i).Cells(18).Value = 0
                    Else
                        DataGridView1.Rows(i).Cells(17).Value = reader(0)
                        DataGridView1.Rows(i).Cells(18).Value = reader(1)


                    End If
                End While
                reader.Close()

                ' Cell 19 shows the entry's stored totaltax beside the computed figures. It is not
                ' added to the TOTAL row.
                cmd = New OleDb.OleDbCommand("select totaltax from saleentry sa where sa.entryno=" & DataGridView1.Rows(i).Cells(3).Value & "", cnt)
                reader = cmd.ExecuteReader
                While reader.Read = True
                    If IsDBNull(reader(0)) Then
                        DataGridView1.Rows(i).Cells(19).Value = 0
                    Else
                        DataGridView1.Rows(i).Cells(19).Value = reader(0)
                    End If
                End While
                reader.Close()

                ' The per-rate values from this iteration are added to the report-wide totals. A
                ' zeroed rate adds nothing.
                junk4 = junk4 + f11
                totgst5 = totgst5 + junk3
                tot12 = tot12 + f
                totgst12 = totgst12 + junk2
                tot18 = tot18 + a1
                totgst18 = totgst18 + junk1
                tot28 = tot28 + a33
                totgst28 = totgst28 + f22
                ' Cells 17 and 18 are read back through Val instead of kept in variables, so
                ' whatever the cells hold is what gets summed.
                a66 = a66 + Val(DataGridView1.Rows(i).Cells(17).Value)
                totlast = totlast + Val(DataGridView1.Rows(i).Cells(18).Value)
            Next

            ' The TOTAL row halves each GST total the same way the per-entry cells do. For
            ' example, totgst5 = 180 gives 90 in both GST columns. The label goes in cell 4, under
            ' the dates.
            DataGridView1.Rows.Add("", "", "", "", "TOTAL :", junk4, totgst5 / 2, totgst5 / 2, tot12, totgst12 / 2, totgst12 / 2, tot18, totgst18 / 2, totgst18 / 2, tot28, totgst28 / 2, totgst28 / 2, a66, totlast)

            'mark accounts whose GSTIN is shorter than 15 characters
            For i As Integer = 0 To DataGridView1.Rows.Count - 1
                ' The lookup is always made against accountnameentry, even in hospital mode. A row
                ' whose name has no match there returns no records and keeps its current colour.
                ' This includes the TOTAL row, whose name cell is empty.
                cmd = New OleDb.OleDbCommand("select gstin from accountnameentry where accname=?", cnt)
                cmd.Parameters.AddWithValue("@accname", Convert.ToString(DataGridView1.Rows(i).Cells(0).Value))
                reader = cmd.ExecuteReader
                While reader.Read = True
                    ' The length is the character count of the GSTIN text, so an empty or NULL
                    ' GSTIN also counts as under 15 and turns the row red.
                    If reader(0).ToString.Count < 15 Then
                        DataGridView1.Rows(i).DefaultCellStyle.BackColor = Color.Red
                    Else
                        DataGridView1.Rows(i).DefaultCellStyle.BackColor = Color.White
                    End If
                End While
                reader.Close()
            Next
      
            PictureBox2.Hide()
            MsgBox("< ----------- SUCCESS OPEN REPORT ---------- >")
        Catch ex As Exception
            ' The reader is closed on failure so that the next click can run new commands on the
            ' connection.
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
            PictureBox2.Hide()
            MsgBox(ex.Message)
        End Try
    End Sub


    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        ' The progress picture stays visible until the Finally block, whether the export succeeds
        ' or fails.
        PictureBox2.Show()

        Dim exApp As New Excel.Application
        Dim exBook As Excel._Workbook = exApp.Workbooks.Add
        Dim exSheet As Excel._Worksheet = Nothing
        Try
            ' With alerts off, SaveAs overwrites an existing file of the same name without asking.
            exApp.DisplayAlerts = False

            exSheet = exBook.ActiveSheet
            exSheet.Name = "ExportedFromDatGrid"

            Dim iCol As Integer = 1
            Dim iRow As Integer = 1
            Dim stop_if_cell_not_backcolor_red As Integer = 0

            ' The first scan checks only row 0. If any of its cells is orange, the export switches
            ' to orange columns only. Otherwise every column is exported. An empty grid makes
            ' Rows(0) throw, and the error is reported by the Catch block.
            For currentCol = 0 To DataGridView1.Columns.Count - 1


                If DataGridView1.Rows(0).Cells(currentCol).Style.BackColor = System.Drawing.Color.Orange Then
                    stop_if_cell_not_backcolor_red = 1

                End If
            Next

            ' The flag is 1 only when some orange cell exists, so for any one column at most one
            ' of the two blocks below writes a header. Excel columns start at 1, so the header row
            ' is row 1.
            For currentCol = 0 To DataGridView1.Columns.Count - 1

                If DataGridView1.Rows(0).Cells(currentCol).Style.BackColor = Color.Orange Then
                    If iRow = 1 Then
                        exSheet.Cells(iRow, iCol) = DataGridView1.Columns(currentCol).HeaderText
                    End If
                    iCol = iCol + 1


                End If

                If stop_if_cell_not_backcolor_red = 0 Then
                    If iRow = 1 Then
                        exSheet.Cells(iRow, iCol) = DataGridView1.Columns(currentCol).HeaderText
                    End If
                    iCol = iCol + 1
                End If

            Next

            iCol = 1
            iRow = iRow + 1

            For currentRow = 0 To DataGridView1.Rows.Count - 1

                For currentCol = 0 To DataGridView1.Columns.Count - 1

                    ' Column selection always follows row 0's colours, so all rows export the same
                    ' set of columns.
                    If DataGridView1.Rows(0).Cells(currentCol).Style.BackColor = Color.Orange Then

                        ' An empty cell is written as the text "0.00", so missing amounts appear
                        ' as zero in the sheet.
                        If DataGridView1.Rows(currentRow).Cells(currentCol).Value <> Nothing Then

                            exSheet.Cells(iRow, iCol) = DataGridView1.Rows(currentRow).Cells(currentCol).Value.ToString
                            iCol = iCol + 1
                        Else
                            exSheet.Cells(iRow, iCol) = "0.00"
                            iCol = iCol + 1
                        End If
                    End If

                    ' When no orange columns exist, every cell of the row is written in grid
                    ' column order.
                    If stop_if_cell_not_backcolor_red = 0 Then
                        If DataGridView1.Rows(currentRow).Cells(currentCol).Value <> Nothing Then

                            exSheet.Cells(iRow, iCol) = DataGridView1.Rows(currentRow).Cells(currentCol).Value.ToString
                            iCol = iCol + 1
                        Else
                            exSheet.Cells(iRow, iCol) = "0.00"
                            iCol = iCol + 1
                        End If
                    End If

                Next

                ' The output column resets at the end of each grid row so that the next row starts
                ' in column 1.
                iCol = 1
                iRow = iRow + 1
            Next

            ' The workbook is saved to the current user's desktop under a fixed file name, so each
            ' export replaces the last one.
            exBook.SaveAs(Environment.GetFolderPath(Environment.SpecialFolder.Desktop) + "\GSTR-1 CGST SGST_REPORT.xlsx")
            MessageBox.Show("Export Successfull-> GSTR-1 CGST SGST REPORT")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            ' Excel is quit in Finally so that no background instance is left running, even after
            ' a failed save.
            exApp.Quit()

            PictureBox2.Hide()
            exBook = Nothing
            exApp = Nothing
        End Try
    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub
End Class
