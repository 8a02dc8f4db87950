' Builds a purchase register for the date range chosen on the form. It fills one grid from the
' purchase, estimate and debit-note tables over the shared connection cnt, adding up net amounts
' in text boxes and fields as each row is read. It then fetches summed amount, discount, tax,
' adjustment, freight and round-off columns for each table, holds the estimate sums in class
' fields and adds them into the purchase totals. The final net is purchases plus estimates minus
' debit notes. The result panels replace the criteria panel only when at least one row was found.
Imports System.Data.OleDb

Partial Public Class purreport
    Sub purchasereporttoday()
        Try
            ' Clears the grid and the totals before any query, so running the report again with
            ' another range starts from zero instead of adding to the last run.
            txtcramt.Text = 0
            DataGridView1registrationrpt.Rows.Clear()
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
            txtcnround.Text = 0
            txtcnfrieght.Text = 0
            totalamtest = 0
            totaldisest = 0
            totaltaxest = 0
            totaladjest = 0
            totalroundest = 0
            totalfireght = 0
            netestpuramt = 0
            If chkpur.Checked = True Then
                ' Dates go into #-delimited literals formatted month-first, which this SQL syntax
                ' reads whatever the machine's regional settings are; BETWEEN includes both end
                ' dates.
                cmd = New OleDbCommand("select invdate,invseries,accountname,address1,address2,mobileno,netamt,invnotes,drname,entryno,entrytype from purchaseentry where invdate between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "# order by invdate asc", cnt)
                reader = cmd.ExecuteReader
                While (reader.Read = True)
                    ' Address1 and address2 are joined into a single grid column, so each row
                    ' supplies ten cells in the grid's column order.
                    DataGridView1registrationrpt.Rows.Add(reader(0), reader(1), reader(2), reader(3) & ", " & reader(4), reader(5), reader(6), reader(7), reader(8), reader(9), reader(10))
                    ' This is the running purchase net, rounded to two decimals after each
                    ' addition. Estimate nets are kept apart in netestpuramt and only added in
                    ' once all queries have run.
                    txtcramt.Text = Math.Round(Val(txtcramt.Text) + Val(reader(6)), 2)
                End While
                reader.Close()
            End If
            If chkestpur.Checked = True Then
                cmd = New OleDbCommand("select invdate,invseries,accountname,address1,address2,mobileno,netamt,invnotes,drname,entryno,entrytype from purchaseentryestimate where invdate between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "# order by invdate asc", cnt)
                reader = cmd.ExecuteReader
                While (reader.Read = True)
                    ' The Est- prefix on the series marks estimate rows, which share the grid with
                    ' purchase rows.
                    DataGridView1registrationrpt.Rows.Add(reader(0), "Est-" & reader(1), reader(2), reader(3) & ", " & reader(4), reader(5), reader(6), reader(7), reader(8), reader(9), reader(10))
                    netestpuramt = Math.Round(Val(netestpuramt) + Val(reader(6)), 2)
                End While
                reader.Close()
            End If
            ' These estimate sums are read whether or not chkestpur is ticked. They are held in
            ' fields so that the next query can add them to the purchase sums.
            cmd = New OleDbCommand("select sum(totalamt),sum(totaldis),sum(totaltax),sum(adjamt),sum(frieghtamt),sum(roundedamt) from purchaseentryestimate where invdate between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "#", cnt)
            reader = cmd.ExecuteReader
            While (reader.Read = True)
                ' An aggregate over no matching rows still returns one row with NULL sums. Only
                ' the first column is tested, and the other columns are treated as null along with
                ' it.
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
            End While
            reader.Close()
            cmd = New OleDbCommand("select sum(totalamt),sum(totaldis),sum(totaltax),sum(adjamt),sum(frieghtamt),sum(roundedamt) from purchaseentry where invdate between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "#", cnt)
            reader = cmd.ExecuteReader
            While (reader.Read = True)
                If IsDBNull(reader(0)) Then
                    ' With no purchases in range the boxes show only the estimate sums; for
                    ' example, totalamtest of 250.5 shows as 250.5.
                    txttotalamt.Text = 0 + (totalamtest)
                    txttotaldis.Text = 0 + (totaldisest)
                    txttotaltax.Text = 0 + (totaltaxest)
                    txttotaladj.Text = 0 + (totaladjest)
                    txtfrieght.Text = 0 + (totalfireght)
                    txtround.Text = 0 + (totalroundest)
                Else
                    ' For example, a purchase sum of 1000 plus an estimate sum of 250.5 shows
                    ' 1250.5.
                    txttotalamt.Text = Math.Round(reader(0), 2) + (totalamtest)
                    txttotaldis.Text = Math.Round(reader(1), 2) + (totaldisest)
                    txttotaltax.Text = Math.Round(reader(2), 2) + (totaltaxest)
                    txttotaladj.Text = Math.Round(reader(3), 2) + (totaladjest)
                    txtfrieght.Text = Math.Round(reader(4), 2) + (totalfireght)
                    txtround.Text = Math.Round(reader(5), 2) + (totalroundest)
                End If
            End While
            reader.Close()
            If chkdebitnote.Checked = True Then
                cmd = New OleDbCommand("select invdate,invno,accountname,address1,address2,mobileno,netamt,invnotes,drname,entryno,entrytype from debitnoteentry where invdate between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "# order by entryno asc", cnt)
                reader = cmd.ExecuteReader
                While (reader.Read = True)
                    ' DN- marks debit-note rows. They are ordered by entry number rather than by
                    ' date and are appended after the purchase and estimate rows.
                    DataGridView1registrationrpt.Rows.Add(reader(0), "DN-" & reader(1), reader(2), reader(3) & ", " & reader(4), reader(5), reader(6), reader(7), reader(8), reader(9), reader(10))
                    ' The debit-note net is added up separately because it is subtracted from the
                    ' combined total at the end.
                    txtcnnetamt.Text = Math.Round(Val(txtcnnetamt.Text) + Val(reader(6)), 2)
                End While
                reader.Close()
                cmd = New OleDbCommand("select sum(totalamt),sum(totaldis),sum(totaltax),sum(adjamt),sum(frieghtamt),sum(roundedamt) from debitnoteentry where invdate between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "#", cnt)
                reader = cmd.ExecuteReader
                While (reader.Read = True)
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
                End While
                reader.Close()
            End If
            ' Worked example: purchases of 1000 and estimates of 250.5 give 1250.5 here; with
            ' debit notes of 100, the net on the next line is 1150.5.
            txtcramt.Text = Val(txtcramt.Text) + System.Convert.ToDouble(netestpuramt)
            txtnetsaletotal.Text = Val(txtcramt.Text) - Val(txtcnnetamt.Text)
            ' An empty grid leaves the criteria panel in place and returns focus to the start date
            ' instead of showing empty results.
            If DataGridView1registrationrpt.Rows.Count = 0 Then
                MsgBox("< ---- Sorry No Any Record ---->")
                DateTimePicker1from.Select()
                Exit Sub
            Else
                GroupBox2.Show()
                GroupBox3.Show()
                DataGridView1registrationrpt.Show()
                ' The caption shows the range as the two pickers display it.
                Label3.Text = DateTimePicker1from.Text + " TO " & DateTimePicker1to.Text
                GroupBox1.Hide()
                DataGridView1registrationrpt.Select()
            End If
        Catch ex As Exception
            ' Any failure, such as a query or conversion error, is reported in a message box and
            ' the method ends.
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        ' Closes the report form.
        Me.Close()
    End Sub


End Class
