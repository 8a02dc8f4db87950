''' <summary>
''' Runs repair and cleanup commands against an OLE DB database, using a connection cnt, command cmd
''' and reader that live outside this class. Some buttons load rows into grids and write them back.
''' Others remove duplicate rows: they add a temporary autoincrement sno column, keep the lowest sno
''' per group, then drop it. Another replaces nulls in amount columns with zero. Each reader is
''' closed before cmd runs again on cnt, and Button11 must fill DataGridView2 before Button12 writes
''' it back.
''' </summary>
Public Class sampleerrorsetup

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Clearing first stops repeated clicks from appending the same rows again.
        DataGridView1.Rows.Clear()
        cmd = New OleDb.OleDbCommand("select idno,username from sampleentry ", cnt)
        reader = cmd.ExecuteReader
        Do While reader.Read = True
            ' Column 0 holds idno and column 1 username, the order Button2 reads back.
            DataGridView1.Rows.Add(reader.Item(0), reader.Item(1))
        Loop
        ' The reader must be closed before cmd can run another command on cnt.
        reader.Close()


    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Try
            For i As Integer = 0 To DataGridView1.Rows.Count - 1

                ' The positional ? parameters bind in the order added, so username must be added
                ' before idno; each grid row updates every sampledetails row with its idno.
                cmd = New OleDb.OleDbCommand("update sampledetails set username=? where idno=?", cnt)
                cmd.Parameters.AddWithValue("@username", DataGridView1.Rows(i).Cells(1).Value)
                cmd.Parameters.AddWithValue("@idno", DataGridView1.Rows(i).Cells(0).Value)
                cmd.ExecuteNonQuery()
            Next
            ' A failing row jumps to the Catch, leaving earlier rows updated and later ones
            ' skipped.
            MsgBox("Success")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Try
            ' The autoincrement column numbers every existing row, giving otherwise identical
            ' duplicates distinct keys.
            cmd = New OleDb.OleDbCommand("alter table sampleentry add  column sno autoincrement", cnt)
            cmd.ExecuteNonQuery()
            ' Per idno only the smallest sno survives; three rows with idno 5 numbered 2, 7 and 9
            ' keep only sno 2.
            cmd = New OleDb.OleDbCommand("delete from sampleentry where sno not in( SELECT * FROM(select min(sno) from sampleentry group by idno) AS temp_tab)", cnt)
            cmd.ExecuteNonQuery()
            ' If the delete throws, this drop is skipped and sno stays in the table.
            cmd = New OleDb.OleDbCommand("alter table sampleentry drop  column sno", cnt)
            cmd.ExecuteNonQuery()
            MsgBox("<--- Success Dublicate --->")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        ' With nulls turned into 0, later sums and subtractions on these columns work on numbers.
        cmd = New OleDb.OleDbCommand("update sampledetails set receivetestamt=" & 0 & " where receivetestamt is null", cnt)
        cmd.ExecuteNonQuery()
        cmd = New OleDb.OleDbCommand("update sampledetails set drdis=" & 0 & " where drdis is null", cnt)
        cmd.ExecuteNonQuery()
        cmd = New OleDb.OleDbCommand("update sampledetails set centerdis=" & 0 & " where centerdis is null", cnt)
        cmd.ExecuteNonQuery()
        MsgBox("<-- Dbnull Success -->")
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        ' Removes an sno column left behind, for example when Button3 fails after adding it.
        cmd = New OleDb.OleDbCommand("alter table sampleentry drop  column sno", cnt)
        cmd.ExecuteNonQuery()
        MsgBox("< ---- Success ---- >")
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        Try
            ' Each table has its own Try, so a failure on sampleentry still lets sampledetails be
            ' processed.
            cmd = New OleDb.OleDbCommand("delete from sampleentry where sno not in( SELECT * FROM(select min(sno) from sampleentry group by sno) AS temp_tab)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("alter table sampleentry drop  column sno", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        Try
            cmd = New OleDb.OleDbCommand("delete from sampledetails where sno not in( SELECT * FROM(select min(sno) from sampledetails group by sno) AS temp_tab)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("alter table sampledetails drop  column sno", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        ' Shown even when either block reported an error.
        MsgBox("<-- Success -->")
    End Sub


   
    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        ' The totals are reset so each run sums from zero.
        txtdisffamt.Text = 0
        txtsampleamt.Text = 0
        txtsampledetailamt.Text = 0
        DataGridView1testname.Rows.Clear()
        ' Dates are formatted month-first inside # delimiters to form date literals, and between
        ' includes both ends.
        cmd = New OleDb.OleDbCommand("select idno,username,paidamt from sampleentry where  receivedate between #" & DATETIMEPIKER1today.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker3to.Value.ToString("MM-dd-yyyy") & "#", cnt)
        reader = cmd.ExecuteReader
        Do While reader.Read = True
            ' Column 3 starts at 0 so every row shows a received amount.
            DataGridView1testname.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), 0)
        Loop
        reader.Close()
        For x As Integer = 0 To DataGridView1testname.Rows.Count - 1
            ' The aggregate returns one row per idno, DBNull when no detail rows match.
            cmd = New OleDb.OleDbCommand("select sum(receivetestamt) from sampledetails where idno=? and entrydate between #" & DATETIMEPIKER1today.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker3to.Value.ToString("MM-dd-yyyy") & "#", cnt)
            cmd.Parameters.AddWithValue("@idno", DataGridView1testname.Rows(x).Cells(0).Value)
            reader = cmd.ExecuteReader
            Do While reader.Read = True
                If IsDBNull(reader.Item(0)) = True Then
                    ' On null only column 3 is set, so column 4 stays empty for that row.
                    DataGridView1testname.Rows(x).Cells(3).Value = 0
                Else
                    DataGridView1testname.Rows(x).Cells(3).Value = reader.Item(0)
                    ' Paid minus received: paid 500 and received 350 gives 150.
                    DataGridView1testname.Rows(x).Cells(4).Value = Val(DataGridView1testname.Rows(x).Cells(2).Value) - Val(DataGridView1testname.Rows(x).Cells(3).Value)
                End If
                ' The running totals grow once per grid row, and the difference is recomputed as
                ' total paid minus total received.
                txtsampleamt.Text = Val(txtsampleamt.Text) + Val(DataGridView1testname.Rows(x).Cells(2).Value)
                txtsampledetailamt.Text = Val(txtsampledetailamt.Text) + Val(DataGridView1testname.Rows(x).Cells(3).Value)
                txtdisffamt.Text = Val(txtsampleamt.Text) - Val(txtsampledetailamt.Text)

            Loop
            reader.Close()
        Next
    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        ' An owned form stays above this form and closes with it.
        AddOwnedForm(sampleentryreportupdate)
        sampleentryreportupdate.Show()
    End Sub

    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click

    End Sub

    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        Try
            ' Uses the same temporary-sno steps as Button3, keeping the first row of each
            ' testname.
            cmd = New OleDb.OleDbCommand("alter table testname add  column sno autoincrement", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("delete from testname where sno not in( SELECT * FROM(select min(sno) from testname group by testname) AS temp_tab)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("alter table testname drop  column sno", cnt)
            cmd.ExecuteNonQuery()
            MsgBox("<--- Success Dublicate --->")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub sampleerrorsetup_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Button12 stays hidden until Button11 has filled DataGridView2.
        Button12.Hide()
        DataGridView2.Hide()
    End Sub

    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        DataGridView2.Show()
        DataGridView2.Rows.Clear()
        Button12.Show()
        ' Rows are listed oldest receive date first.
        cmd = New OleDb.OleDbCommand("select idno,receivedate from sampleentry order by receivedate asc ", cnt)
        reader = cmd.ExecuteReader
        Do While reader.Read = True
            DataGridView2.Rows.Add(reader.Item(0), reader.Item(1))
        Loop
        reader.Close()
        For x As Integer = 0 To DataGridView2.Rows.Count - 1
            cmd = New OleDb.OleDbCommand("select entrydate from sampledetails where idno=?", cnt)
            cmd.Parameters.AddWithValue("@idno", DataGridView2.Rows(x).Cells(0).Value)
            reader = cmd.ExecuteReader
            ' With several detail rows, the last entrydate read stays in column 2; with none, it
            ' stays blank.
            Do While reader.Read = True
                DataGridView2.Rows(x).Cells(2).Value = reader.Item(0)
            Loop
            reader.Close()
        Next
    End Sub

    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click
        For i As Integer = 0 To DataGridView2.Rows.Count - 1
            ' Column 1's receive date overwrites entrydate for every sampledetails row with that
            ' idno; column 2 is only displayed.
            cmd = New OleDb.OleDbCommand("update sampledetails set entrydate=? where idno=?", cnt)
            cmd.Parameters.AddWithValue("@entrydate", DataGridView2.Rows(i).Cells(1).Value)
            cmd.Parameters.AddWithValue("@idno", DataGridView2.Rows(i).Cells(0).Value)
            ' Without a Try, a failing row stops the loop with earlier rows already updated.
            cmd.ExecuteNonQuery()
        Next
        MsgBox("Success")
    End Sub
End Class
