' Lists wholesale-estimate sale entries from saleentrywhoest for a date range, keeps a running
' net-amount total in txtnetamt, and breaks the same range down by invoice mode and by payment
' type. Loading the form shows only the day taken from homepage's picker. Button2 reruns the
' listing for the start and end pickers, then calls invmodeamtshow and paymentdetailstotal, which
' query that same range again. Every query shares the cmd, reader and cnt variables, so each
' reader is closed before the next command runs.
Imports System.Data.OleDb
Imports Excel = Microsoft.Office.Interop.Excel
Partial Public Class estimateoutpointofsaleupdate
    Inherits System.Windows.Forms.Form

    Friend WithEvents DateTimePicker1end As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker1start As System.Windows.Forms.DateTimePicker
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    ''' <summary>
    ''' Main entry grid. Columns in order: date, entry number, net amount, account name, entry
    ''' number again, mobile, address1 and address2 joined by " , ", item count (a literal 0 from
    ''' the query, overwritten by paymentdetailstotal), invoice mode, cash received, other received,
    ''' other receipt type.
    ''' </summary>
    Friend WithEvents DataGridView1registrationrpt As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' Running sum of column 2 (netamt) over the rows currently listed.
    ''' </summary>
    Friend WithEvents txtnetamt As System.Windows.Forms.TextBox
    Friend WithEvents DataGridView2accountname As System.Windows.Forms.DataGridView
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents DataGridView1itemdetails As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' Payment summary with one row per distinct otherrectype (type, summed amount, entry count),
    ''' plus a CASH-IN-HAND row appended last.
    ''' </summary>
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' Total of receiveamt for the range. Both summary methods reset it to "0.00", but only
    ''' paymentdetailstotal fills it.
    ''' </summary>
    Friend WithEvents Label6 As System.Windows.Forms.Label
    ''' <summary>
    ''' Invoice-mode summary: mode, summed netamt, entry count.
    ''' </summary>
    Friend WithEvents DataGridView2invmode As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column17 As System.Windows.Forms.DataGridViewTextBoxColumn

    Private Sub purupdale_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Hides the summary grids and Button1 until they are needed. Button1 is shown later from
        ' TextBox1_KeyDown.
        Me.DataGridView2invmode.Hide()
        Me.DataGridView1itemdetails.Hide()
        Me.GroupBox1.Hide()
        Me.DataGridView2accountname.Hide()
        Me.Button1.Hide()
        Me.Button8.Select()
        Try
            ' Starts the total at 0 so the Val call on the first row adds to zero.
            Me.txtnetamt.Text = 0
            DataGridView1registrationrpt.Rows.Clear()
            ' Both bounds use the same date, so only that one day is listed. Dates go in as
            ' #MM-dd-yyyy# literals, and rows come back highest entry number first.
            cmd = New OleDbCommand("select invdate,entryno,netamt,accountname,entryno,mobileno,address1,address2,0,invmode,cashreceiveamt,otherreceiveamt,otherrectype from saleentrywhoest where invdate between #" & homepage.DATETIMEPIKER1today.Value.ToString("MM-dd-yyyy") & "# and #" & homepage.DATETIMEPIKER1today.Value.ToString("MM-dd-yyyy") & "# order by entryno desc", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read = True
                With DataGridView1registrationrpt
                    .Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6) & " , " & reader(7), reader(8), reader(9), reader(10), reader(11), reader(12))
                    ' Unlike Button2_Click, this sum is not rounded to two decimals on each step.
                    txtnetamt.Text = Val(txtnetamt.Text) + reader(2)
                End With
            Loop
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        ' Deleting before inserting leaves exactly one 'pointofest' row in recentfilereport. This
        ' step sits after the Try block, so it runs even when the listing query fails.
        cmd = New OleDbCommand("delete from recentfilereport where filename='pointofest'", cnt)
        cmd.ExecuteNonQuery()
        cmd = New OleDbCommand("insert into recentfilereport values('pointofest' )", cnt)
        cmd.ExecuteNonQuery()
    End Sub

    ''' <summary>
    ''' Escape closes the form. Enter with empty text moves focus to the start date. Enter with any
    ''' text reveals Button1 and focuses it. Other keys do nothing.
    ''' </summary>
    Private Sub TextBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox1.KeyDown
        If e.KeyCode = Keys.Escape Then Me.Close()
        If e.KeyCode = Keys.Enter Then
            If TextBox1.Text = "" Then
                DateTimePicker1start.Select()
            Else
                Me.Button1.Show()
                Me.Button1.Select()
            End If
        Else

        End If
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Try
            Me.txtnetamt.Text = 0
            DataGridView1registrationrpt.Rows.Clear()
            ' Uses the same column list as the load query so the grid columns line up. Only the
            ' date bounds come from the two pickers.
            cmd = New OleDbCommand("select invdate,entryno,netamt,accountname,entryno,mobileno,address1,address2,0,invmode,cashreceiveamt,otherreceiveamt,otherrectype from saleentrywhoest where invdate between #" & DateTimePicker1start.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1end.Value.ToString("MM-dd-yyyy") & "# order by entryno desc", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read = True
                With DataGridView1registrationrpt
                    .Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6) & " , " & reader(7), reader(8), reader(9), reader(10), reader(11), reader(12))
                    ' Rounds after every addition, keeping two decimals. For example, a "0" total
                    ' plus a netamt of 99.999 becomes 100.
                    txtnetamt.Text = Math.Round(Val(txtnetamt.Text) + reader(2), 2)
                End With
            Loop
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        ' Rows with a selected cell in columns 0 to 4 are drawn gray on white; all other rows are
        ' reset to black on white.
        For t = 0 To DataGridView1registrationrpt.Rows.Count - 1
            If DataGridView1registrationrpt.Rows(t).Cells(0).Selected = True Or DataGridView1registrationrpt.Rows(t).Cells(1).Selected = True Or DataGridView1registrationrpt.Rows(t).Cells(2).Selected = True Or DataGridView1registrationrpt.Rows(t).Cells(3).Selected = True Or DataGridView1registrationrpt.Rows(t).Cells(4).Selected = True Then
                DataGridView1registrationrpt.Rows(t).DefaultCellStyle.BackColor = Color.Gray
                DataGridView1registrationrpt.Rows(t).DefaultCellStyle.ForeColor = Color.White
            Else
                DataGridView1registrationrpt.Rows(t).DefaultCellStyle.BackColor = Color.White
                DataGridView1registrationrpt.Rows(t).DefaultCellStyle.ForeColor = Color.Black
            End If
        Next
        ' Order matters here. Both methods reset Label6 to "0.00", and only paymentdetailstotal
        ' writes the receiveamt total. Calling them the other way round would leave Label6 at
        ' 0.00.
        Call invmodeamtshow()
        Call paymentdetailstotal()
        DataGridView1registrationrpt.Select()
    End Sub
    ''' <summary>
    ''' Fills DataGridView1 per payment type, adds the cash row, sets Label6, then writes each
    ''' entry's detail-line count into column 7 of the main grid. All of it uses the pickers' date
    ''' range.
    ''' </summary>
    Sub paymentdetailstotal()
        Try
            DataGridView1.Show()
            DataGridView1.Rows.Clear()
            Label6.Text = "0.00"
            cmd = New OleDbCommand("select distinct otherrectype from saleentrywhoest where invdate between #" & DateTimePicker1start.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1end.Value.ToString("MM-dd-yyyy") & "#", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read = True
                With DataGridView1
                    ' Adds each type with its amount set to 0. The count cell stays empty until
                    ' the per-type queries below fill it.
                    .Rows.Add(reader(0), 0)
                End With
            Loop
            reader.Close()
            For t = 0 To DataGridView1.Rows.Count - 1
                ' Sums only positive otherreceiveamt, while the count query below counts every
                ' entry of that type. For example, entries of 50 and 0 show a sum of 50 and a
                ' count of 2.
                cmd = New OleDbCommand("select sum(otherreceiveamt) from saleentrywhoest where otherrectype=? and  invdate between #" & DateTimePicker1start.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1end.Value.ToString("MM-dd-yyyy") & "# and otherreceiveamt>0", cnt)
                ' The "" & prefix turns the grid cell's value into a string for the positional ?
                ' parameter.
                cmd.Parameters.AddWithValue("?", "" & DataGridView1.Rows(t).Cells(0).Value)
                reader = cmd.ExecuteReader
                Do While reader.Read = True
                    ' A sum over no matching rows comes back as DBNull, which is shown as 0.
                    ' Continue Do skips the assignment below.
                    If IsDBNull(reader(0)) Then
                        DataGridView1.Rows(t).Cells(1).Value = 0
                        Continue Do
                    End If
                    DataGridView1.Rows(t).Cells(1).Value = reader(0)
                Loop
                reader.Close()
                cmd = New OleDbCommand("select count(entryno) from saleentrywhoest where otherrectype=? and  invdate between #" & DateTimePicker1start.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1end.Value.ToString("MM-dd-yyyy") & "#", cnt)
                cmd.Parameters.AddWithValue("?", "" & DataGridView1.Rows(t).Cells(0).Value)
                reader = cmd.ExecuteReader
                Do While reader.Read = True
                    If IsDBNull(reader(0)) Then
                        DataGridView1.Rows(t).Cells(2).Value = 0
                        Continue Do
                    End If
                    DataGridView1.Rows(t).Cells(2).Value = reader(0)
                Loop
                reader.Close()
            Next
            ' Cash totals count only rows with cashreceiveamt above zero. Amounts of 100, 0 and 40
            ' give a sum of 140 and a count of 2. With no matching rows the sum is DBNull, and the
            ' row shows 0 and 0.
            cmd = New OleDbCommand("select sum(cashreceiveamt),count(cashreceiveamt) from saleentrywhoest where invdate between #" & DateTimePicker1start.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1end.Value.ToString("MM-dd-yyyy") & "# and cashreceiveamt>0", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read = True
                If IsDBNull(reader(0)) Then
                    DataGridView1.Rows.Add("CASH-IN-HAND", 0, 0)
                Else
                    DataGridView1.Rows.Add("CASH-IN-HAND", reader(0), reader(1))
                End If
            Loop
            reader.Close()
            ' Sums receiveamt over every entry in the range, with no positive-amount filter.
            cmd = New OleDbCommand("select sum(receiveamt) from saleentrywhoest where invdate between #" & DateTimePicker1start.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1end.Value.ToString("MM-dd-yyyy") & "#", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read = True
                If IsDBNull(reader(0)) Then
                    Label6.Text = "0.00"
                Else
                    Label6.Text = reader(0)
                End If
            Loop
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        'itemdetailserrectifiaction.................>
        For t = 0 To DataGridView1registrationrpt.Rows.Count - 1
            ' Counts the productname lines in salewholsaleestmatedetail for the entry number in
            ' column 1, within the same date range. This loop is outside the Try block above, so
            ' its errors are not shown by that MsgBox.
            cmd = New OleDbCommand("select count(productname) from salewholsaleestmatedetail where entryno=? and invdate between #" & DateTimePicker1start.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1end.Value.ToString("MM-dd-yyyy") & "#", cnt)
            cmd.Parameters.AddWithValue("?", DataGridView1registrationrpt.Rows(t).Cells(1).Value)
            reader = cmd.ExecuteReader
            Do While reader.Read = True
                If IsDBNull(reader(0)) Then
                    DataGridView1registrationrpt.Rows(t).Cells(7).Value = 0
                    Continue Do
                End If
                ' Replaces the placeholder 0 in column 7 with the actual line count.
                DataGridView1registrationrpt.Rows(t).Cells(7).Value = reader(0)
            Loop
            reader.Close()
        Next
    End Sub
    ''' <summary>
    ''' Builds one DataGridView2invmode row per distinct invmode in the range, then fills in that
    ''' mode's summed netamt and its entry count, one pair of queries per row.
    ''' </summary>
    Sub invmodeamtshow()
        Try
            DataGridView2invmode.Show()
            DataGridView2invmode.Rows.Clear()
            ' Cleared here too, but paymentdetailstotal is what sets the final value after this
            ' method returns.
            Label6.Text = "0.00"
            cmd = New OleDbCommand("select distinct invmode from saleentrywhoest where invdate between #" & DateTimePicker1start.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1end.Value.ToString("MM-dd-yyyy") & "#", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read = True
                With DataGridView2invmode
                    .Rows.Add(reader(0), 0)
                End With
            Loop
            reader.Close()
            For t = 0 To DataGridView2invmode.Rows.Count - 1
                cmd = New OleDbCommand("select sum(netamt) from saleentrywhoest where invmode=? and  invdate between #" & DateTimePicker1start.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1end.Value.ToString("MM-dd-yyyy") & "#", cnt)
                ' The mode text read back from column 0 is the parameter, so each sum and count
                ' matches that row's mode exactly.
                cmd.Parameters.AddWithValue("?", "" & DataGridView2invmode.Rows(t).Cells(0).Value)
                reader = cmd.ExecuteReader
                Do While reader.Read = True
                    ' A sum with no rows for the mode comes back as DBNull and is shown as 0.
                    If IsDBNull(reader(0)) Then
                        DataGridView2invmode.Rows(t).Cells(1).Value = 0
                        Continue Do
                    End If
                    DataGridView2invmode.Rows(t).Cells(1).Value = reader(0)
                Loop
                reader.Close()
                cmd = New OleDbCommand("select count(entryno) from saleentrywhoest where invmode=? and  invdate between #" & DateTimePicker1start.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1end.Value.ToString("MM-dd-yyyy") & "#", cnt)
                cmd.Parameters.AddWithValue("?", "" & DataGridView2invmode.Rows(t).Cells(0).Value)
                reader = cmd.ExecuteReader
                Do While reader.Read = True
                    If IsDBNull(reader(0)) Then
                        DataGridView2invmode.Rows(t).Cells(2).Value = 0
                        Continue Do
                    End If
                    DataGridView2invmode.Rows(t).Cells(2).Value = reader(0)
                Loop
                reader.Close()
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Button2.KeyDown
    End Sub


End Class
