' Builds a purchase register for the date range chosen in the two date pickers. Rows come from
' purchaseentry, purchaseentryestimate and debitnoteentry, each included only when its check box
' is ticked, and go into one grid. Net amounts are summed while rows are read, and SUM queries
' fill the total boxes. The form-level cmd, reader and estimate-total fields pass results between
' steps: estimate sums are read first so the purchase sums can be added to them. Debit notes are
' subtracted at the end to give the net figure.
Imports System.Data.OleDb
Partial Public Class purreport
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs the whole report on each click, rebuilding every grid row and total box from the
    ''' database.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            ' Every total box and the grid are cleared first because the loops below add to the
            ' current text with Val rather than assigning.
            txtcramt.Text = 0
            DataGridView1registrationrpt.Rows.Clear()
            txttotalamt.Text = 0
            txttotaldis.Text = 0
            txttotaltax.Text = 0
            txttotaladj.Text = 0
            txtfrieght.Text = 0
            txtround.Text = 0

            'new
            txtcnamt.Text = 0
            txtcndisamt.Text = 0
            txtcntaxamt.Text = 0
            txtcnadjamt.Text = 0
            txtcnround.Text = 0
            txtcnfrieght.Text = 0
            txtcnnetamt.Text = 0
            ' Resets the form-level estimate totals so a previous run's values are not added into
            ' this run's purchase totals.
            totalamtest = Nothing
            totaldisest = Nothing
            totaltaxest = Nothing
            totaladjest = Nothing
            totalroundest = Nothing
            totalfireght = Nothing
            netestpuramt = Nothing
            If chkpur.Checked = True Then
                If CheckBox2.Checked = False Then


                    ' Date bounds are written as #MM-dd-yyyy# literals with the month first, and
                    ' the range includes both end dates.
                    cmd = New OleDbCommand("select invdate,invseries,accountname,address1,address2,mobileno,netamt,invnotes,drname,entryno,entrytype,invtime,personname,invmode from purchaseentry where invdate between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "# order by invdate asc", cnt)
                    reader = cmd.ExecuteReader
                    While reader.Read
                        ' The two address columns are joined with ", " into one grid cell, so each
                        ' row has 13 cells.
                        DataGridView1registrationrpt.Rows.Add(reader(0), reader(1), reader(2), reader(3) & ", " & reader(4), reader(5), reader(6), reader(7), reader(8), reader(9), reader(10), reader(11), reader(12), reader(13))
                        ' Keeps a running sum of netamt, rounded to 2 places after each row. For
                        ' example, rows of 100.25 and 49.5 leave 149.75.
                        txtcramt.Text = Math.Round(Val(txtcramt.Text) + Val(reader(6)), 2)
                    End While
                    reader.Close()
                Else
                    ' When CheckBox2 is ticked, the query adds an invmode filter. The ?
                    ' placeholder is positional, so the parameter name given next has no effect on
                    ' the match.
                    cmd = New OleDbCommand("select invdate,invseries,accountname,address1,address2,mobileno,netamt,invnotes,drname,entryno,entrytype,invtime,personname,invmode from purchaseentry where invmode=? and invdate between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "# order by invdate asc", cnt)
                    cmd.Parameters.AddWithValue("@invmode", cmbinvmode.Text)
                    reader = cmd.ExecuteReader
                    While reader.Read
                        DataGridView1registrationrpt.Rows.Add(reader(0), reader(1), reader(2), reader(3) & ", " & reader(4), reader(5), reader(6), reader(7), reader(8), reader(9), reader(10), reader(11), reader(12), reader(13))
                        txtcramt.Text = Math.Round(Val(txtcramt.Text) + Val(reader(6)), 2)
                    End While
                    reader.Close()
                End If
            End If
            'estimate purchase
            If chkestpur.Checked = True Then
                If CheckBox2.Checked = False Then


                    cmd = New OleDbCommand("select invdate,invseries,accountname,address1,address2,mobileno,netamt,invnotes,drname,entryno,entrytype,invtime,personname,invmode from purchaseentryestimate where invdate between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "# order by invdate asc", cnt)
                    reader = cmd.ExecuteReader
                    While reader.Read
                        ' Estimate rows get an "Est-" prefix on the series so they can be told
                        ' apart from regular purchases in the same grid.
                        DataGridView1registrationrpt.Rows.Add(reader(0), "Est-" & reader(1), reader(2), reader(3) & ", " & reader(4), reader(5), reader(6), reader(7), reader(8), reader(9), reader(10), reader(11), reader(12), reader(13))
                        ' Estimate net amounts are kept in netestpuramt rather than txtcramt and
                        ' are only added to it after all queries finish.
                        netestpuramt = Math.Round(Val(netestpuramt) + Val(reader(6)), 2)
                    End While
                    reader.Close()
                Else
                    cmd = New OleDbCommand("select invdate,invseries,accountname,address1,address2,mobileno,netamt,invnotes,drname,entryno,entrytype,invtime,personname,invmode from purchaseentryestimate where invmode=? and invdate between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "# order by invdate asc", cnt)
                    cmd.Parameters.AddWithValue("@invmode", cmbinvmode.Text)
                    reader = cmd.ExecuteReader
                    While reader.Read
                        DataGridView1registrationrpt.Rows.Add(reader(0), "Est-" & reader(1), reader(2), reader(3) & ", " & reader(4), reader(5), reader(6), reader(7), reader(8), reader(9), reader(10), reader(11), reader(12), reader(13))
                        netestpuramt = Math.Round(Val(netestpuramt) + Val(reader(6)), 2)
                    End While
                    reader.Close()
                End If

            End If

            'new work total deduction
            cmd = New OleDbCommand("select sum(totalamt),sum(totaldis),sum(totaltax),sum(adjamt),sum(frieghtamt),sum(roundedamt) from purchaseentryestimate where invdate between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "#", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                ' A SUM over no matching rows still returns one row of NULLs, so only the first
                ' column is checked before all six are treated as empty.
                If IsDBNull(reader(0)) Then
                    totalamtest = Nothing
                    totaldisest = Nothing
                    totaltaxest = Nothing
                    totaladjest = Nothing
                    totalroundest = Nothing
                    totalfireght = Nothing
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
            'new work total deduction ge
            cmd = New OleDbCommand("select sum(totalamt),sum(totaldis),sum(totaltax),sum(adjamt),sum(frieghtamt),sum(roundedamt) from purchaseentry where invdate between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "#", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader(0)) Then
                    ' With no purchase rows in range, each box shows only the estimate total.
                    ' Decimal.Zero + the field gives a numeric result even when the field was left
                    ' as Nothing.
                    txttotalamt.Text = Decimal.Zero + totalamtest
                    txttotaldis.Text = Decimal.Zero + totaldisest
                    txttotaltax.Text = Decimal.Zero + totaltaxest
                    txttotaladj.Text = Decimal.Zero + totaladjest
                    txtfrieght.Text = Decimal.Zero + totalfireght
                    txtround.Text = Decimal.Zero + totalroundest
                Else
                    ' For example, purchase totalamt 1000 and estimate totalamt 250 put 1250 into
                    ' txttotalamt.
                    txttotalamt.Text = Math.Round(reader(0), 2) + totalamtest
                    txttotaldis.Text = Math.Round(reader(1), 2) + totaldisest
                    txttotaltax.Text = Math.Round(reader(2), 2) + totaltaxest
                    txttotaladj.Text = Math.Round(reader(3), 2) + totaladjest
                    txtfrieght.Text = Math.Round(reader(4), 2) + totalfireght
                    txtround.Text = Math.Round(reader(5), 2) + totalroundest
                End If
            End While
            reader.Close()
            If chkdebitnote.Checked = True Then
                ' Debit notes are ordered by entryno rather than by date and have no invmode
                ' column, so their rows fill only 12 cells.
                cmd = New OleDbCommand("select invdate,invno,accountname,address1,address2,mobileno,netamt,invnotes,drname,entryno,entrytype,invtime,personname from debitnoteentry where invdate between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "# order by entryno asc", cnt)
                reader = cmd.ExecuteReader
                While reader.Read
                    ' Debit note rows are marked with a "DN-" prefix on the invoice number.
                    DataGridView1registrationrpt.Rows.Add(reader(0), "DN-" & reader(1), reader(2), reader(3) & ", " & reader(4), reader(5), reader(6), reader(7), reader(8), reader(9), reader(10), reader(11), reader(12))
                    ' The debit note net sum goes into txtcnnetamt, which is subtracted from the
                    ' purchase total at the end.
                    txtcnnetamt.Text = Math.Round(Val(txtcnnetamt.Text) + Val(reader(6)), 2)
                End While
                reader.Close()

                ' Uses the same date range as the rows above, and the same NULL check for an empty
                ' range.
                cmd = New OleDbCommand("select sum(totalamt),sum(totaldis),sum(totaltax),sum(adjamt),sum(frieghtamt),sum(roundedamt) from debitnoteentry where invdate between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "#", cnt)
                reader = cmd.ExecuteReader
                While reader.Read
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
            ' Estimate net amounts are added to purchases only here, after all row loops. With
            ' 149.75 from purchases and 50 from estimates, txtcramt becomes 199.75.
            txtcramt.Text = Val(txtcramt.Text) + netestpuramt
            ' Net equals purchases plus estimates minus debit notes. Continuing the example, debit
            ' notes of 20 give 179.75.
            txtnetsaletotal.Text = Val(txtcramt.Text) - Val(txtcnnetamt.Text)
            ' An empty grid means no ticked source had rows in range, so the criteria stay visible
            ' and focus returns to the start date.
            If DataGridView1registrationrpt.Rows.Count = 0 Then
                MsgBox("< ---- Sorry No Any Record ---->")
                DateTimePicker1from.Select()
            Else
                GroupBox2.Show()
                GroupBox3.Show()
                DataGridView1registrationrpt.Show()
                ' Label3 shows the range as the pickers display it, not in the query's MM-dd-yyyy
                ' form.
                Label3.Text = DateTimePicker1from.Text + " TO " + DateTimePicker1to.Text
                ' On success, GroupBox1 is hidden and the result groups and grid are shown.
                GroupBox1.Hide()
                DataGridView1registrationrpt.Select()
            End If

        Catch ex As Exception
            ' A failure part-way through can leave the shared reader open. It is closed here so
            ' the next run's ExecuteReader on the same connection is not blocked by it.
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
            MsgBox(ex.Message)
        End Try
    End Sub



End Class
