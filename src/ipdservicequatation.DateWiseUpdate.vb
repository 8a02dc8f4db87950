' Renumbers the quotation service rows of one bill by service date and writes the numbers back to
' ipdbillquatation. Toggling CheckBox2 shows or hides the test-wise grid, reloads DataGridView1ipd
' in date order, numbers the rows in column 12 and stores each number as ascno, then calls
' ipdserviceedit. Button10 repeats only the write-back, from whatever the grid currently holds,
' after a Yes answer. Both handlers share cmd, reader and cnt, which must be open.
Partial Public Class ipdservicequatation
    Inherits System.Windows.Forms.Form

    Private Sub CheckBox2_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        If CheckBox2.Checked = True Then
            DataGridView3testwise.Show()
        Else
            DataGridView3testwise.Hide()
        End If
        DataGridView1ipd.Rows.Clear() 'TO CLEAR THE ENTIRE ROW 
        cmd = New OleDb.OleDbCommand("select * from ipdbillquatation where regbillno=? order by servicedate asc ", cnt)
        cmd.Parameters.AddWithValue("?", Val(txtregmaxbillno.Text))
        reader = cmd.ExecuteReader
        While reader.Read = True
            ' Cells take reader fields by position: column 0 is later matched against servicename
            ' and column 7 is read back as the service date.
            DataGridView1ipd.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(9), reader(10), reader(13), reader(17), reader(19), reader(20), reader(21))
            ipdamt += reader(4)
            ipdreceamt += reader(13)
            txtipdno.Text = reader(6)
        End While
        reader.Close()
        For scc As Integer = 0 To DataGridView1ipd.Rows.Count - 1
            ' Because the query sorts by servicedate, three rows dated in ascending order get 1, 2
            ' and 3.
            Me.DataGridView1ipd.Rows(scc).Cells(12).Value = scc + 1
        Next
        For sc As Integer = 0 To DataGridView1ipd.Rows.Count - 1
            ' The cell text goes through the picker to become a date; passing the same Value.Date
            ' as both bounds limits the match to that one date.
            datetimepickerservicedt.Text = DataGridView1ipd.Rows(sc).Cells(7).Value
            cmd = New OleDb.OleDbCommand("update ipdbillquatation set ascno=? where servicename=? and servicedate between ? and ? and regbillno=?", cnt)
            ' Appending "" turns an empty cell into an empty string rather than Nothing.
            cmd.Parameters.AddWithValue("?", DataGridView1ipd.Rows(sc).Cells(12).Value & "")
            cmd.Parameters.AddWithValue("?", DataGridView1ipd.Rows(sc).Cells(0).Value & "")
            cmd.Parameters.AddWithValue("?", datetimepickerservicedt.Value.Date)
            cmd.Parameters.AddWithValue("?", datetimepickerservicedt.Value.Date)
            cmd.Parameters.AddWithValue("?", Val(txtregmaxbillno.Text))
            cmd.ExecuteNonQuery()
        Next
        ipdserviceedit()
        MsgBox("<  Date Wise Update Success >")
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        If MsgBox("DO YOU WANT TO UPDATE GROUP REG NO:-" & cmbrednoedit.Text, vbYesNo + vbInformation) = vbYes Then
            ' Numbers already in column 12 are saved as they stand, so the rows are not renumbered
            ' here.
            For sc As Integer = 0 To DataGridView1ipd.Rows.Count - 1
                datetimepickerservicedt.Text = DataGridView1ipd.Rows(sc).Cells(7).Value
                cmd = New OleDb.OleDbCommand("update ipdbillquatation set ascno=? where servicename=? and servicedate between ? and ? and regbillno=?", cnt)
                cmd.Parameters.AddWithValue("?", DataGridView1ipd.Rows(sc).Cells(12).Value & "")
                cmd.Parameters.AddWithValue("?", DataGridView1ipd.Rows(sc).Cells(0).Value & "")
                cmd.Parameters.AddWithValue("?", datetimepickerservicedt.Value.Date)
                cmd.Parameters.AddWithValue("?", datetimepickerservicedt.Value.Date)
                cmd.Parameters.AddWithValue("?", Val(txtregmaxbillno.Text))
                cmd.ExecuteNonQuery()
            Next
            ipdserviceedit()
        End If
    End Sub

End Class
