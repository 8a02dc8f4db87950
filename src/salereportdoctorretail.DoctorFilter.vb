' Pressing Enter in the doctor combo box builds a sales report for invoices whose doctor name
' matches, within the two pickers' date range. It fills the grid and a running net total, then
' loads summed totals, discounts, tax and adjustments, and finally looks up the doctor's
' percentage to compute a commission. The three queries run in turn on the shared cnt and reuse
' the shared cmd and reader fields, so each reader is closed before the next ExecuteReader.
Imports System.Data.OleDb

Partial Public Class salereportdoctorretail
    Inherits System.Windows.Forms.Form

    Private Sub cmbrefby_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbrefby.KeyDown
        If e.KeyCode = Windows.Forms.Keys.Enter Then
            Try

                ' The net total restarts at zero and gains each row's netamt, rounded to two
                ' places; for example, 120.5 and 79.25 give 199.75.
                txtcramt.Text = 0
                DataGridView1registrationrpt.Rows.Clear()
                ' Dates go into Access # literals as MM-dd-yyyy, while the doctor name binds to
                ' the positional ? parameter.
                cmd = New OleDbCommand("select invdate,invno,accountname,address1,address2,mobileno,netamt,invnotes,drname,entryno from saleentry where invdate between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "# and drname=? order by entryno asc", cnt)
                cmd.Parameters.AddWithValue("?", cmbrefby.Text)
                reader = cmd.ExecuteReader
                While reader.Read
                    ' The two address columns are merged into one grid cell, separated by a comma.
                    DataGridView1registrationrpt.Rows.Add(reader(0), reader(1), reader(2), reader(3) & ", " & reader(4), reader(5), (reader(6)), (reader(7)), reader(8), reader(9))

                    txtcramt.Text = Math.Round((Val(txtcramt.Text) + Val(reader(6))), 2)

                End While
                reader.Close()

                txttotalamt.Text = 0
                txttotaldis.Text = 0
                txttotaltax.Text = 0
                txttotaladj.Text = 0
                ' With no matching rows, SUM still returns one row of nulls, and only the first
                ' column is tested.
                cmd = New OleDbCommand("select sum(totalamt),sum(totaldis),sum(totaltax),sum(adjamt) from saleentry where invdate between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "# and drname=?", cnt)
                cmd.Parameters.AddWithValue("?", cmbrefby.Text)
                reader = cmd.ExecuteReader
                While reader.Read
                    If IsDBNull(reader(0)) Then
                        txttotalamt.Text = 0
                        txttotaldis.Text = 0
                        txttotaltax.Text = 0
                        txttotaladj.Text = 0
                    Else
                        txttotalamt.Text = Math.Round(reader(0), 2)
                        txttotaldis.Text = Math.Round(reader(1), 2)
                        txttotaltax.Text = Math.Round(reader(2), 2)
                        txttotaladj.Text = Math.Round(reader(3), 2)

                    End If
                End While
                reader.Close()
                Label3.Text = DateTimePicker1from.Text & " TO " & DateTimePicker1to.Text
                lblcommissionper.Text = 0
                ' If no doctor matches, the percentage stays 0; if several match, the last one
                ' read wins.
                cmd = New OleDbCommand("select pecrntage from doctornameentry where doctorname=?", cnt)
                cmd.Parameters.AddWithValue("?", cmbrefby.Text)
                reader = cmd.ExecuteReader
                While reader.Read
                    lblcommissionper.Text = reader(0)
                End While
                reader.Close()
                ' The commission uses txtnetsaletotal, which this handler does not set; for
                ' example, 2000 at 5 percent gives 100.
                lblcommissionamt.Text = Val(txtnetsaletotal.Text) * Val(lblcommissionper.Text) / 100
            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                ' This closes a reader left open by an exception, so the shared field does not
                ' block later commands.
                If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
            End Try
        End If

    End Sub

    Private Sub cmbrefby_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbrefby.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Every item in chkstep2hqt is set to match CheckBox2.
    ''' </summary>
    Private Sub CheckBox2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        If CheckBox2.Checked = True Then
            Dim i As Int32
            For i = 0 To chkstep2hqt.Items.Count - 1
                chkstep2hqt.SetItemChecked(i, True)
            Next
        Else
            Dim i As Int32
            For i = 0 To chkstep2hqt.Items.Count - 1
                chkstep2hqt.SetItemChecked(i, False)
            Next
        End If
    End Sub

End Class
