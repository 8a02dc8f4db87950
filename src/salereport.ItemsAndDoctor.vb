' Fills a sale report form from an OleDb database through the shared cmd, reader and cnt members.
' Pressing Enter in the referrer combo lists that referrer's invoices for the picked date range,
' sums their net amounts, loads summed totals and reads a commission percentage to compute a
' commission amount. purchaseiteminfo then shows the detail lines of the selected invoice, using
' the entry number stored in that listing. Every query reuses the one reader field, so each reader
' is closed before the next command runs.
Imports System.Data.OleDb
Partial Public Class salereport
    Inherits System.Windows.Forms.Form

    Sub purchaseiteminfo()

        datagrideview1itemname.Rows.Clear()
        datagrideview1itemname.Show()
        ' With no selected invoice row the item grid stays cleared but visible.
        If DataGridView1registrationrpt.CurrentRow Is Nothing Then Exit Sub

        ' Cell 8 holds entryno, the ninth value the Enter handler adds per row; Val turns a blank
        ' cell into 0.
        cmd = New OleDbCommand("select * from saleentrydetail where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(8).Value) & "", cnt)
        reader = cmd.ExecuteReader
        While reader.Read = True
            ' Source columns are taken out of order (12 before 9, 26 after 14), so the grid's
            ' column order must follow this list.
            datagrideview1itemname.Rows.Add(reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4), reader.Item(5), reader.Item(6), reader.Item(7), reader.Item(8), reader.Item(12), reader.Item(9), reader.Item(14), reader.Item(26), reader.Item(10), reader.Item(11), reader.Item(13), reader.Item(16), reader.Item(15), reader.Item(17), reader.Item(18), reader.Item(19), reader.Item(20))
        End While
        reader.Close()
    End Sub

    Private Sub TextBox6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub cmbrefby_KeyDown(sender As Object, e As KeyEventArgs) Handles cmbrefby.KeyDown
        Dim aa As Exception
        If e.KeyCode = Keys.Enter Then
            Try


                ' The net total is reset before rows are added to it.
                txtcramt.Text = 0
                DataGridView1registrationrpt.Rows.Clear()

                ' Dates go in # delimiters as month-day-year, and the referrer name is bound
                ' through the positional ? parameter.
                cmd = New OleDbCommand("select invdate,invno,accountname,address1,address2,mobileno,netamt,invnotes,drname,entryno" & _
                                       " from saleentry where invdate between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & _
                                       "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "# and drname=? order by entryno asc", cnt)
                cmd.Parameters.AddWithValue("?", cmbrefby.Text)
                reader = cmd.ExecuteReader
                While (reader.Read())

                    With DataGridView1registrationrpt.Rows
                        ' The two address parts share one cell, which puts entryno in cell 8,
                        ' where purchaseiteminfo reads it.
                        .Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3) & ", " & reader.Item(4), reader.Item(5), reader.Item(6), reader.Item(7), reader.Item(8), _
                             reader.Item(9))

                        ' Running sum of netamt, e.g. 100.25 then 50.5 gives 150.75.
                        txtcramt.Text = Math.Round(Val(txtcramt.Text) + Val(reader.Item(6)), 2)

                    End With
                End While
                reader.Close()
                txttotalamt.Text = 0
                txttotaldis.Text = 0
                txttotaltax.Text = 0
                txttotaladj.Text = 0
                ' Uses the same filter as the listing so the totals cover exactly the listed
                ' invoices.
                cmd = New OleDbCommand("select sum(totalamt),sum(totaldis),sum(totaltax),sum(adjamt) from saleentry where invdate between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & _
                                       "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "# and drname=?", cnt)
                cmd.Parameters.AddWithValue("?", cmbrefby.Text)
                reader = cmd.ExecuteReader
                While reader.Read
                    ' SUM over no matching rows returns one row of nulls, so all four totals fall
                    ' back to 0.
                    If IsDBNull(reader.Item(0)) = True Then
                        txttotalamt.Text = 0
                        txttotaldis.Text = 0
                        txttotaltax.Text = 0
                        txttotaladj.Text = 0

                    Else

                        txttotalamt.Text = Math.Round(reader.Item(0), 2)
                        txttotaldis.Text = If(IsDBNull(reader.Item(1)), 0, Math.Round(reader.Item(1), 2))
                        txttotaltax.Text = If(IsDBNull(reader.Item(2)), 0, Math.Round(reader.Item(2), 2))
                        txttotaladj.Text = If(IsDBNull(reader.Item(3)), 0, Math.Round(reader.Item(3), 2))

                    End If


                End While
                reader.Close()

                Label3.Text = DateTimePicker1from.Text & " TO " & DateTimePicker1to.Text
                lblcommissionper.Text = 0
                ' If no doctor row matches or the value is null, the percentage stays at the 0 set
                ' above.
                cmd = New OleDbCommand("select pecrntage from doctornameentry where doctorname=?", cnt)
                cmd.Parameters.AddWithValue("?", cmbrefby.Text)
                reader = cmd.ExecuteReader
                While reader.Read
                    If Not IsDBNull(reader(0)) Then lblcommissionper.Text = reader(0)
                End While
                reader.Close()

                ' Uses txtnetsaletotal, which this handler does not set; 5000 at 2 percent gives
                ' 100.
                lblcommissionamt.Text = Val(txtnetsaletotal.Text) * Val(lblcommissionper.Text) / 100

            Catch ex As Exception
                ' Closing a reader left open lets later commands on the shared connection run.
                If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
                aa = ex
                MsgBox(aa.Message)
            End Try
        End If
    End Sub

    Private Sub cmbrefby_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbrefby.SelectedIndexChanged

    End Sub
End Class
