' Filters a date-bounded sales report by address, mobile number or registration number, and
' refills the report grid and totals on every keystroke in a filter box. Each filter handler
' clears the grid and lists the matching saleentry rows in the picked date range, adding each net
' amount into txtcramt. It then runs a second aggregate query with the same filter to fill the
' total, discount, tax and adjustment boxes. All handlers share the cmd, reader and cnt members,
' so cnt must be open and each reader is closed before the next query runs. purchaseiteminfo loads
' the detail lines of the entry selected in the report grid into a second grid.
Imports System.data
Imports System.Data.OleDb
Partial Public Class salereportdoctorretail
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Mobile-number filter box; each change runs the mobileno query pair.
    ''' </summary>
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Address filter box; each change runs the address1 query pair.
    ''' </summary>
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Shows or hides RichTextBox1.
    ''' </summary>
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    ''' <summary>
    ''' Registration-number filter box; each change runs the regno query pair.
    ''' </summary>
    Friend WithEvents txtregno As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Runs on every text change, so each keystroke issues two queries. Empty text becomes the
    ''' pattern "%%", which matches every row in the date range whose address1 is not null. Typing
    ''' "Main" searches "%Main%".
    ''' </summary>
    Private Sub TextBox4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox4.TextChanged
        Try
            txtcramt.Text = Val(0)
            DataGridView1registrationrpt.Rows.Clear()
            ' Dates are written as #MM-dd-yyyy# literals, the month-first form that Jet/ACE SQL
            ' reads, so this format string must stay fixed whatever the user's locale. The search
            ' text goes in as a positional OleDb parameter, where only the order of parameters
            ' counts, not the "?" name.
            cmd = New OleDbCommand("select invdate,invno,accountname,address1,address2,mobileno,netamt,invnotes,drname,entryno from saleentry where invdate between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "# and address1 like ? order by entryno asc", cnt)
            cmd.Parameters.AddWithValue("?", "%" & TextBox4.Text & "%")
            reader = cmd.ExecuteReader()
            While reader.Read = True
                ' The fourth grid column joins address1 and address2 with ", ". entryno lands in
                ' the grid's ninth column (index 8), which purchaseiteminfo reads back through
                ' Cells(8).
                DataGridView1registrationrpt.Rows.Add(reader(0), reader(1), reader(2), reader(3) & ", " & reader(4), reader(5), reader(6), reader(7), reader(8), reader(9))
                ' Reading the box's own text back through Val lets the sum build up row by row.
                ' For example, net amounts 100.5 then 49.25 leave 149.75. The box must therefore
                ' hold only a plain number between rows.
                txtcramt.Text = Math.Round(Val(txtcramt.Text) + Val(reader(6)), 2)
            End While
            reader.Close()
            ' Zeroing first means the boxes show 0, not old totals, if the aggregate query fails.
            txttotalamt.Text = Val(0)
            txttotaldis.Text = Val(0)
            txttotaltax.Text = Val(0)
            txttotaladj.Text = Val(0)
            ' Uses the same date range and LIKE filter as the listing query, so the totals cover
            ' exactly the listed rows. These totals sum totalamt and the other columns, while
            ' txtcramt sums netamt.
            cmd = New OleDbCommand("select sum(totalamt),sum(totaldis),sum(totaltax),sum(adjamt) from saleentry where invdate between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "# and address1 like ?", cnt)
            cmd.Parameters.AddWithValue("?", "%" & TextBox4.Text & "%")
            reader = cmd.ExecuteReader()
            While reader.Read = True
                ' SUM over zero matching rows still returns one row, with NULLs. The first column
                ' decides that case, and the other three are each checked for null on their own.
                If IsDBNull(reader(0)) = True Then
                    txttotalamt.Text = Val(0)
                    txttotaldis.Text = Val(0)
                    txttotaltax.Text = Val(0)
                    txttotaladj.Text = Val(0)
                Else
                    txttotalamt.Text = Math.Round(reader(0), 2)
                    txttotaldis.Text = If(IsDBNull(reader(1)), Val(0), Math.Round(reader(1), 2))
                    txttotaltax.Text = If(IsDBNull(reader(2)), Val(0), Math.Round(reader(2), 2))
                    txttotaladj.Text = If(IsDBNull(reader(3)), Val(0), Math.Round(reader(3), 2))
                End If
            End While
            reader.Close()
            ' Uses the pickers' display text rather than the query's MM-dd-yyyy strings, so the
            ' heading follows the pickers' own format.
            Label3.Text = DateTimePicker1from.Text & " TO " & DateTimePicker1to.Text
        Catch ex As Exception
            ' Closing a reader left open here keeps the shared connection free for the next
            ' keystroke's query.
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
            MsgBox(ex.Message)

        End Try
    End Sub

    ''' <summary>
    ''' Same two-query flow as the address filter, but it matches mobileno.
    ''' </summary>
    Private Sub TextBox5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox5.TextChanged
        Try
            txtcramt.Text = Val(0)
            DataGridView1registrationrpt.Rows.Clear()
            cmd = New OleDbCommand("select invdate,invno,accountname,address1,address2,mobileno,netamt,invnotes,drname,entryno from saleentry where invdate between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "# and mobileno like ? order by entryno asc", cnt)
            cmd.Parameters.AddWithValue("?", "%" & TextBox5.Text & "%")
            reader = cmd.ExecuteReader()
            While reader.Read = True
                DataGridView1registrationrpt.Rows.Add(reader(0), reader(1), reader(2), reader(3) & ", " & reader(4), reader(5), reader(6), reader(7), reader(8), reader(9))
                txtcramt.Text = Math.Round(Val(txtcramt.Text) + Val(reader(6)), 2)
            End While
            reader.Close()
            txttotalamt.Text = Val(0)
            txttotaldis.Text = Val(0)
            txttotaltax.Text = Val(0)
            txttotaladj.Text = Val(0)
            cmd = New OleDbCommand("select sum(totalamt),sum(totaldis),sum(totaltax),sum(adjamt) from saleentry where invdate between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "# and mobileno like ?", cnt)
            cmd.Parameters.AddWithValue("?", "%" & TextBox5.Text & "%")
            reader = cmd.ExecuteReader()
            While reader.Read = True
                If IsDBNull(reader(0)) = True Then
                    txttotalamt.Text = Val(0)
                    txttotaldis.Text = Val(0)
                    txttotaltax.Text = Val(0)
                    txttotaladj.Text = Val(0)
                Else
                    txttotalamt.Text = Math.Round(reader(0), 2)
                    txttotaldis.Text = If(IsDBNull(reader(1)), Val(0), Math.Round(reader(1), 2))
                    txttotaltax.Text = If(IsDBNull(reader(2)), Val(0), Math.Round(reader(2), 2))
                    txttotaladj.Text = If(IsDBNull(reader(3)), Val(0), Math.Round(reader(3), 2))
                End If
            End While
            reader.Close()
            Label3.Text = DateTimePicker1from.Text & " TO " & DateTimePicker1to.Text
        Catch ex As Exception
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
            MsgBox(ex.Message)

        End Try
    End Sub

    ''' <summary>
    ''' Ties RichTextBox1's visibility directly to the check state.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked = True Then
            RichTextBox1.Show()
        Else
            RichTextBox1.Hide()
        End If
    End Sub

    ''' <summary>
    ''' Same flow as the other filters, matching regno. This query has no ORDER BY, so the grid rows
    ''' come in whatever order the database returns, unlike the address and mobile filters.
    ''' </summary>
    Private Sub txtregno_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtregno.TextChanged
        Try
            txtcramt.Text = Val(0)
            DataGridView1registrationrpt.Rows.Clear()
            ' The regno placeholder comes before the date literals in this SQL. It is still the
            ' only parameter, so its position raises no ordering issue.
            cmd = New OleDbCommand("select invdate,invno,accountname,address1,address2,mobileno,netamt,invnotes,drname,entryno from saleentry where regno like ? and invdate between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "#", cnt)
            cmd.Parameters.AddWithValue("?", "%" & txtregno.Text & "%")
            reader = cmd.ExecuteReader()
            While reader.Read = True
                DataGridView1registrationrpt.Rows.Add(reader(0), reader(1), reader(2), reader(3) & ", " & reader(4), reader(5), reader(6), reader(7), reader(8), reader(9))
                txtcramt.Text = Math.Round(Val(txtcramt.Text) + Val(reader(6)), 2)
            End While
            reader.Close()
            txttotalamt.Text = Val(0)
            txttotaldis.Text = Val(0)
            txttotaltax.Text = Val(0)
            txttotaladj.Text = Val(0)
            cmd = New OleDbCommand("select sum(totalamt),sum(totaldis),sum(totaltax),sum(adjamt) from saleentry where regno like ? and invdate between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "#", cnt)
            cmd.Parameters.AddWithValue("?", "%" & txtregno.Text & "%")
            reader = cmd.ExecuteReader()
            While reader.Read = True
                If IsDBNull(reader(0)) = True Then
                    txttotalamt.Text = Val(0)
                    txttotaldis.Text = Val(0)
                    txttotaltax.Text = Val(0)
                    txttotaladj.Text = Val(0)
                Else
                    txttotalamt.Text = Math.Round(reader(0), 2)
                    txttotaldis.Text = If(IsDBNull(reader(1)), Val(0), Math.Round(reader(1), 2))
                    txttotaltax.Text = If(IsDBNull(reader(2)), Val(0), Math.Round(reader(2), 2))
                    txttotaladj.Text = If(IsDBNull(reader(3)), Val(0), Math.Round(reader(3), 2))
                End If
            End While
            reader.Close()
            Label3.Text = DateTimePicker1from.Text & " TO " & DateTimePicker1to.Text
        Catch ex As Exception
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
            MsgBox(ex.Message)

        End Try
    End Sub

    Private Sub GroupBox2_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox2.Enter

    End Sub

    ''' <summary>
    ''' Enter moves focus forward by sending a simulated Tab. Escape here steps back to the
    ''' from-date picker, while Escape on the from-date picker closes the form.
    ''' </summary>
    Private Sub DateTimePicker1to_KeyDown1(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DateTimePicker1to.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
        If e.KeyCode = Keys.Escape Then
            DateTimePicker1from.Select()
        End If
    End Sub

    Private Sub DateTimePicker1to_ValueChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker1to.ValueChanged

    End Sub

    Private Sub DateTimePicker1from_KeyDown1(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DateTimePicker1from.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
        If e.KeyCode = Keys.Escape Then
            Close()
        End If
    End Sub

    Private Sub DateTimePicker1from_ValueChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker1from.ValueChanged

    End Sub

    Private Sub GroupBox1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox1.Enter

    End Sub

    Private Sub TextBox7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtfrieght.TextChanged

    End Sub
    ''' <summary>
    ''' Clears and shows the detail grid before checking for a selected row, so with no current row
    ''' the grid stays visible but empty. The method has no error handling of its own, so failures
    ''' reach the caller.
    ''' </summary>
    Public Sub purchaseiteminfo()
        datagrideview1itemname.Rows.Clear()

        datagrideview1itemname.Show()
        If DataGridView1registrationrpt.CurrentRow Is Nothing Then Exit Sub
        ' Val turns the entryno cell into a number before it is concatenated into the SQL, so an
        ' empty or non-numeric cell asks for entryno 0.
        cmd = New OleDbCommand("select * from saleentrydetail where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(8).Value) & "", cnt)
        reader = cmd.ExecuteReader
        While reader.Read = True
            ' Columns are taken by ordinal position and out of sequence (12 before 9, then 14 and
            ' 26), so this depends on saleentrydetail's physical column order under select *.
            datagrideview1itemname.Rows.Add(reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), reader(12), reader(9), reader(14), reader(26), reader(10), reader(11), reader(13), reader(16), reader(15), reader(17), reader(18), reader(19), reader(20))


        End While
        reader.Close()
    End Sub

    ''' <summary>
    ''' Has no Handles clause, so no event calls this method.
    ''' </summary>
    Private Sub TextBox6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
End Class
