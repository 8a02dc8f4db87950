' Rebuilds the purchase register grid and its summary boxes each time the supplier filter text
' changes. Every query is limited to the two date pickers and to an accountname LIKE match on the
' typed text. Purchase, estimate and debit-note rows share one grid, with the series column
' prefixed "Est-" or "DN-" so their sources can be told apart. Estimate sums are read into
' module-level fields before the purchase sums, because the purchase step adds them into the
' displayed totals. All queries share connection.cmd, connection.reader and connection.cnt, so
' each reader is closed before the next command is built.
Imports System.Data.OleDb
Partial Public Class purreport
    Inherits System.Windows.Forms.Form

    Private Sub TextBox3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox3.TextChanged
        ' Any failure, such as a non-numeric sum or a reader left open, only shows its message,
        ' and the grid may keep the rows added before the error.
        Try
            ' Every box and accumulator is reset first, because later steps add onto these values
            ' with Val; without the reset, totals from the previous filter text would carry over.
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
                ' The dates are written as #MM-dd-yyyy# literals, and BETWEEN includes both end
                ' dates. The name pattern is passed as the positional "?" parameter, so typing
                ' "ram" matches any accountname containing "ram".
                connection.cmd = New OleDbCommand("select invdate,invseries,accountname,address1,address2,mobileno,netamt,invnotes,drname,entryno from purchaseentry where invdate between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "# and accountname like ? order by entryno asc", connection.cnt)
                connection.cmd.Parameters.AddWithValue("?", "%" & TextBox3.Text & "%")
                connection.reader = connection.cmd.ExecuteReader
                While connection.reader.Read
                    ' Reader columns 3 and 4 (address1, address2) are joined with ", " into one
                    ' cell, so the grid receives nine values per row.
                    DataGridView1registrationrpt.Rows.Add(connection.reader.Item(0), connection.reader.Item(1), connection.reader.Item(2), connection.reader.Item(3) & ", " & connection.reader.Item(4), connection.reader.Item(5), connection.reader.Item(6), connection.reader.Item(7), connection.reader.Item(8), connection.reader.Item(9))
                    ' This keeps a running total of netamt, rounded to 2 places at each step. For
                    ' example, 100.5 then 20.25 gives 120.75.
                    txtcramt.Text = Math.Round(Val(txtcramt.Text) + Val(connection.reader.Item(6)), 2)
                End While
                connection.reader.Close()
            End If
            If chkestpur.Checked = True Then
                connection.cmd = New OleDbCommand("select invdate,invseries,accountname,address1,address2,mobileno,netamt,invnotes,drname,entryno from purchaseentryestimate where invdate between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "# and accountname like ? order by entryno asc", connection.cnt)
                connection.cmd.Parameters.AddWithValue("?", "%" & TextBox3.Text & "%")
                connection.reader = connection.cmd.ExecuteReader
                While connection.reader.Read
                    DataGridView1registrationrpt.Rows.Add(connection.reader.Item(0), "Est-" & connection.reader.Item(1), connection.reader.Item(2), connection.reader.Item(3) & ", " & connection.reader.Item(4), connection.reader.Item(5), connection.reader.Item(6), connection.reader.Item(7), connection.reader.Item(8), connection.reader.Item(9))
                    ' Estimate net amounts are kept apart in netestpuramt and are only added into
                    ' txtcramt near the end.
                    netestpuramt = Math.Round(Val(netestpuramt) + Val(connection.reader.Item(6)), 2)
                End While
                connection.reader.Close()
            End If
            ' This sum runs whether or not chkestpur is checked, so the amount, discount, tax,
            ' adjustment, freight and round boxes always include estimate figures.
            connection.cmd = New OleDbCommand("select sum(totalamt),sum(totaldis),sum(totaltax),sum(adjamt),sum(frieghtamt),sum(roundedamt) from purchaseentryestimate where invdate between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "# and accountname like ?", connection.cnt)
            connection.cmd.Parameters.AddWithValue("?", "%" & TextBox3.Text & "%")
            connection.reader = connection.cmd.ExecuteReader
            While connection.reader.Read
                ' SUM over no matching rows still returns one row, holding DBNull. Only column 0
                ' is tested; when it is not null, the other five sums are rounded as numbers.
                If IsDBNull(connection.reader.Item(0)) = True Then
                    totalamtest = 0
                    totaldisest = 0
                    totaltaxest = 0
                    totaladjest = 0
                    totalroundest = 0
                    totalfireght = 0
                Else
                    totalamtest = Math.Round(connection.reader.Item(0), 2)
                    totaldisest = Math.Round(connection.reader.Item(1), 2)
                    totaltaxest = Math.Round(connection.reader.Item(2), 2)
                    totaladjest = Math.Round(connection.reader.Item(3), 2)
                    totalfireght = Math.Round(connection.reader.Item(4), 2)
                    totalroundest = Math.Round(connection.reader.Item(5), 2)
                End If
            End While
            connection.reader.Close()
            connection.cmd = New OleDbCommand("select sum(totalamt),sum(totaldis),sum(totaltax),sum(adjamt),sum(frieghtamt),sum(roundedamt) from purchaseentry where invdate between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "# and accountname like ?", connection.cnt)
            connection.cmd.Parameters.AddWithValue("?", "%" & TextBox3.Text & "%")
            connection.reader = connection.cmd.ExecuteReader
            While connection.reader.Read
                ' When no purchase rows match, the boxes show the estimate totals alone.
                If IsDBNull(connection.reader.Item(0)) = True Then
                    txttotalamt.Text = 0 + totalamtest
                    txttotaldis.Text = 0 + totaldisest
                    txttotaltax.Text = 0 + totaltaxest
                    txttotaladj.Text = 0 + totaladjest
                    txtfrieght.Text = 0 + totalfireght
                    txtround.Text = 0 + totalroundest
                Else
                    ' Each box holds the purchase sum plus the estimate sum. For example, a
                    ' purchase total of 1000.456 rounds to 1000.46, and adding an estimate total
                    ' of 250 gives 1250.46.
                    txttotalamt.Text = Math.Round(connection.reader.Item(0), 2) + totalamtest
                    txttotaldis.Text = Math.Round(connection.reader.Item(1), 2) + totaldisest
                    txttotaltax.Text = Math.Round(connection.reader.Item(2), 2) + totaltaxest
                    txttotaladj.Text = Math.Round(connection.reader.Item(3), 2) + totaladjest
                    txtfrieght.Text = Math.Round(connection.reader.Item(4), 2) + totalfireght
                    txtround.Text = Math.Round(connection.reader.Item(5), 2) + totalroundest
                End If
            End While
            connection.reader.Close()
            If chkdebitnote.Checked = True Then
                ' Debit notes are listed with a "DN-" prefix, but their netamt is not added to
                ' txtcramt.
                connection.cmd = New OleDbCommand("select invdate,invseries,accountname,address1,address2,mobileno,netamt,invnotes,drname,entryno from debitnoteentry where invdate between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "# and accountname like ? order by entryno asc", connection.cnt)
                connection.cmd.Parameters.AddWithValue("?", "%" & TextBox3.Text & "%")
                connection.reader = connection.cmd.ExecuteReader
                While connection.reader.Read
                    DataGridView1registrationrpt.Rows.Add(connection.reader.Item(0), "DN-" & connection.reader.Item(1), connection.reader.Item(2), connection.reader.Item(3) & ", " & connection.reader.Item(4), connection.reader.Item(5), connection.reader.Item(6), connection.reader.Item(7), connection.reader.Item(8), connection.reader.Item(9))
                End While
                connection.reader.Close()
                ' Debit-note sums go to the separate txtcn* boxes and are never mixed into the
                ' purchase totals.
                connection.cmd = New OleDbCommand("select sum(totalamt),sum(totaldis),sum(totaltax),sum(adjamt),sum(frieghtamt),sum(roundedamt) from debitnoteentry where invdate between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "# and accountname like ?", connection.cnt)
                connection.cmd.Parameters.AddWithValue("?", "%" & TextBox3.Text & "%")
                connection.reader = connection.cmd.ExecuteReader
                While connection.reader.Read
                    ' With no matching debit notes, all six debit-note boxes read 0.
                    If IsDBNull(connection.reader.Item(0)) = True Then
                        txtcnamt.Text = 0
                        txtcndisamt.Text = 0
                        txtcntaxamt.Text = 0
                        txtcnadjamt.Text = 0
                        txtcnround.Text = 0
                        txtcnfrieght.Text = 0
                    Else
                        txtcnamt.Text = Math.Round(connection.reader.Item(0), 2)
                        txtcndisamt.Text = Math.Round(connection.reader.Item(1), 2)
                        txtcntaxamt.Text = Math.Round(connection.reader.Item(2), 2)
                        txtcnadjamt.Text = Math.Round(connection.reader.Item(3), 2)
                        txtcnfrieght.Text = Math.Round(connection.reader.Item(4), 2)
                        txtcnround.Text = Math.Round(connection.reader.Item(5), 2)
                    End If
                End While
                connection.reader.Close()
            End If
            ' The estimate net total is added only here, after every grid row is loaded. For
            ' example, 120.75 in purchases plus 300 in estimates shows 420.75.
            txtcramt.Text = Val(txtcramt.Text) + netestpuramt
            ' The net figure subtracts txtcnnetamt, which this method never sets, so the box's
            ' current text is used. For example, 420.75 minus 20.75 gives 400.
            txtnetsaletotal.Text = Val(txtcramt.Text) - Val(txtcnnetamt.Text)
            ' The caption shows the range in the pickers' own display format, not the MM-dd-yyyy
            ' form used in the queries.
            Label3.Text = DateTimePicker1from.Text & " TO " & DateTimePicker1to.Text
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
