' Filters the wholesale sale report by address, mobile number or registration number within the
' two date pickers' range, and shows item details for the selected invoice. Each filter handler
' clears the shared result grid, runs a row query that fills it while summing net amounts, then
' runs a sum query that fills the total boxes. All queries reuse the form-level cmd, reader and
' cnt, so each reader must be closed before the next ExecuteReader starts; the catch blocks close
' it for the same reason. purchaseiteminfo reads the grid's current row to choose a detail table
' and entry number.
Imports System.Data.OleDb
Partial Public Class salereportwholsale
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Running total of the netamt column, rebuilt from zero by each filter handler as rows are
    ''' added to the grid.
    ''' </summary>
    Friend WithEvents txtcramt As System.Windows.Forms.TextBox
    Friend WithEvents txttotalamt As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    ''' <summary>
    ''' Result grid shared by all three filters; each filter clears it first, so only the latest
    ''' search's rows remain.
    ''' </summary>
    Friend WithEvents DataGridView1registrationrpt As System.Windows.Forms.DataGridView
    Friend WithEvents txttotaladj As System.Windows.Forms.TextBox
    Friend WithEvents txttotaltax As System.Windows.Forms.TextBox
    Friend WithEvents txttotaldis As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents txtregno As System.Windows.Forms.TextBox
    Friend WithEvents DateTimePicker1to As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker1from As System.Windows.Forms.DateTimePicker
    ''' <summary>
    ''' Item-detail grid filled by purchaseiteminfo from whichever detail table matches the selected
    ''' invoice row.
    ''' </summary>
    Friend WithEvents datagrideview1itemname As System.Windows.Forms.DataGridView

    Private Sub TextBox4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox4.TextChanged
        Try
            ' Reset before the loop below, because the loop adds each row's netamt onto whatever
            ' value this box already holds.
            txtcramt.Text = 0
            DataGridView1registrationrpt.Rows.Clear()
            ' The dates are placed inline as Access # literals in month-day-year order, while the
            ' address pattern goes through a ? parameter. The between range covers both end days,
            ' and rows are ordered by entryno.
            cmd = New OleDb.OleDbCommand("select invdate,invno,accountname,address1,address2,mobileno,netamt,invnotes,drname,entryno from saleentrywho where invdate between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "# and address1 like ? order by entryno asc", cnt)
            ' Wrapping the text in % makes it match anywhere in address1; an empty box gives "%%",
            ' which matches every row whose address1 is not Null.
            cmd.Parameters.AddWithValue("?", "%" & TextBox4.Text & "%")
            reader = cmd.ExecuteReader
            While reader.Read
                ' The two address columns are joined with a comma into one cell, so nine values
                ' fill grid indices 0 to 8 and entryno (reader(9)) lands in index 8, which
                ' purchaseiteminfo reads.
                DataGridView1registrationrpt.Rows.Add(reader(0), reader(1), reader(2), reader(3) & ", " & reader(4), reader(5), reader(6), reader(7), reader(8), reader(9))
                ' The sum is rounded after every addition, for example 0 + 120.456 gives 120.46,
                ' then adding 79.5 gives 199.96.
                txtcramt.Text = Math.Round(Val(txtcramt.Text) + Val(reader(6)), 2)
            End While
            reader.Close()
            txttotalamt.Text = 0
            txttotaldis.Text = 0
            txttotaltax.Text = 0
            txttotaladj.Text = 0
            ' Same date and address filter as the row query but without ordering; with no matching
            ' rows, SQL SUM still returns one row, holding Nulls.
            cmd = New OleDb.OleDbCommand("select sum(totalamt),sum(totaldis),sum(totaltax),sum(adjamt) from saleentrywho where invdate between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "# and address1 like ?", cnt)
            cmd.Parameters.AddWithValue("?", "%" & TextBox4.Text & "%")
            reader = cmd.ExecuteReader
            While reader.Read
                ' A Null first sum means no rows matched, so all four boxes show 0. Otherwise each
                ' of the other sums is still checked for Null on its own.
                If IsDBNull(reader(0)) Then
                    txttotalamt.Text = 0
                    txttotaldis.Text = 0
                    txttotaltax.Text = 0
                    txttotaladj.Text = 0
                Else
                    txttotalamt.Text = Math.Round(reader(0), 2)
                    txttotaldis.Text = If(IsDBNull(reader(1)), 0, Math.Round(reader(1), 2))
                    txttotaltax.Text = If(IsDBNull(reader(2)), 0, Math.Round(reader(2), 2))
                    txttotaladj.Text = If(IsDBNull(reader(3)), 0, Math.Round(reader(3), 2))
                End If
            End While
            reader.Close()
            ' The range label is updated only after both queries succeed; after an exception it
            ' keeps the previous range.
            Label3.Text = DateTimePicker1from.Text & " TO " & DateTimePicker1to.Text
        Catch ex As Exception
            ' Closing a reader left open by the failed query lets later queries on the shared
            ' connection run.
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same two-query flow as the address filter, but it matches mobileno against TextBox5.
    ''' </summary>
    Private Sub TextBox5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox5.TextChanged
        Try
            txtcramt.Text = 0
            DataGridView1registrationrpt.Rows.Clear()
            ' Mobile numbers are matched with LIKE, so a partial number anywhere in the field
            ' matches.
            cmd = New OleDb.OleDbCommand("select invdate,invno,accountname,address1,address2,mobileno,netamt,invnotes,drname,entryno from saleentrywho where invdate between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "# and mobileno like ? order by entryno asc", cnt)
            cmd.Parameters.AddWithValue("?", "%" & TextBox5.Text & "%")
            reader = cmd.ExecuteReader
            While reader.Read
                DataGridView1registrationrpt.Rows.Add(reader(0), reader(1), reader(2), reader(3) & ", " & reader(4), reader(5), reader(6), reader(7), reader(8), reader(9))
                txtcramt.Text = Math.Round(Val(txtcramt.Text) + Val(reader(6)), 2)
            End While
            reader.Close()
            txttotalamt.Text = 0
            txttotaldis.Text = 0
            txttotaltax.Text = 0
            txttotaladj.Text = 0
            cmd = New OleDb.OleDbCommand("select sum(totalamt),sum(totaldis),sum(totaltax),sum(adjamt) from saleentrywho where invdate between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "# and mobileno like ?", cnt)
            cmd.Parameters.AddWithValue("?", "%" & TextBox5.Text & "%")
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader(0)) Then
                    txttotalamt.Text = 0
                    txttotaldis.Text = 0
                    txttotaltax.Text = 0
                    txttotaladj.Text = 0
                Else
                    txttotalamt.Text = Math.Round(reader(0), 2)
                    txttotaldis.Text = If(IsDBNull(reader(1)), 0, Math.Round(reader(1), 2))
                    txttotaltax.Text = If(IsDBNull(reader(2)), 0, Math.Round(reader(2), 2))
                    txttotaladj.Text = If(IsDBNull(reader(3)), 0, Math.Round(reader(3), 2))
                End If
            End While
            reader.Close()
            Label3.Text = DateTimePicker1from.Text & " TO " & DateTimePicker1to.Text
        Catch ex As Exception
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked = True Then
            RichTextBox1.Show()
        Else
            RichTextBox1.Hide()
        End If
    End Sub

    ''' <summary>
    ''' Registration filter: it queries the saleentry table rather than saleentrywho, puts the regno
    ''' condition before the date range, and has no order by, so grid row order is whatever the
    ''' database returns.
    ''' </summary>
    Private Sub txtregno_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtregno.TextChanged
        Try
            txtcramt.Text = 0
            DataGridView1registrationrpt.Rows.Clear()
            ' Fills the grid with the same nine values as the other filters, so entryno again ends
            ' up in index 8.
            cmd = New OleDb.OleDbCommand("select invdate,invno,accountname,address1,address2,mobileno,netamt,invnotes,drname,entryno from saleentry where regno like ? and invdate between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "#", cnt)
            cmd.Parameters.AddWithValue("?", "%" & txtregno.Text & "%")
            reader = cmd.ExecuteReader
            While reader.Read
                DataGridView1registrationrpt.Rows.Add(reader(0), reader(1), reader(2), reader(3) & ", " & reader(4), reader(5), reader(6), reader(7), reader(8), reader(9))
                txtcramt.Text = Math.Round(Val(txtcramt.Text) + Val(reader(6)), 2)
            End While
            reader.Close()
            txttotalamt.Text = 0
            txttotaldis.Text = 0
            txttotaltax.Text = 0
            txttotaladj.Text = 0
            ' Totals use the same regno and date conditions as the row query above, so the total
            ' boxes match the rows shown.
            cmd = New OleDb.OleDbCommand("select sum(totalamt),sum(totaldis),sum(totaltax),sum(adjamt) from saleentry where regno like ? and invdate between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "#", cnt)
            cmd.Parameters.AddWithValue("?", "%" & txtregno.Text & "%")
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader(0)) Then
                    txttotalamt.Text = 0
                    txttotaldis.Text = 0
                    txttotaltax.Text = 0
                    txttotaladj.Text = 0
                Else
                    txttotalamt.Text = Math.Round(reader(0), 2)
                    txttotaldis.Text = If(IsDBNull(reader(1)), 0, Math.Round(reader(1), 2))
                    txttotaltax.Text = If(IsDBNull(reader(2)), 0, Math.Round(reader(2), 2))
                    txttotaladj.Text = If(IsDBNull(reader(3)), 0, Math.Round(reader(3), 2))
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
    ''' Enter moves focus forward as Tab would, and Escape returns focus to the from-date picker
    ''' instead of closing the form.
    ''' </summary>
    Private Sub DateTimePicker1to_KeyDown1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DateTimePicker1to.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
        If e.KeyCode = Keys.Escape Then
            DateTimePicker1from.Select()
        End If
    End Sub

    Private Sub DateTimePicker1to_ValueChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker1to.ValueChanged

    End Sub

    ''' <summary>
    ''' On the from-date picker, Escape closes the form, while Enter advances focus like the to-date
    ''' picker does.
    ''' </summary>
    Private Sub DateTimePicker1from_KeyDown1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DateTimePicker1from.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub

    Private Sub DateTimePicker1from_ValueChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker1from.ValueChanged

    End Sub

    Private Sub GroupBox1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox1.Enter

    End Sub

    Private Sub TextBox7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtfrieght.TextChanged

    End Sub

    ''' <summary>
    ''' The detail grid is cleared and shown before the current-row check, so with no selected row
    ''' the user sees an empty detail grid.
    ''' </summary>
    Public Sub purchaseiteminfo()
        datagrideview1itemname.Rows.Clear()
        datagrideview1itemname.Show()
        If DataGridView1registrationrpt.CurrentRow Is Nothing Then Exit Sub
        ' Index 9 holds the sale type: "SALE-W" reads salewhosaledetail. Val turns index 8 into a
        ' number inline in the query, so non-numeric text becomes 0 and nothing is quoted.
        If DataGridView1registrationrpt.CurrentRow.Cells(9).Value = "SALE-W" Then
            cmd = New OleDb.OleDbCommand("select * from salewhosaledetail where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(8).Value) & "", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                ' Columns are copied by position from select *, in a fixed order that skips index
                ' 0 and takes index 26 out of sequence. Any change to the detail table's column
                ' layout shifts these values.
                datagrideview1itemname.Rows.Add(reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), reader(12), reader(9), reader(14), reader(26), reader(10), reader(11), reader(13), reader(16), reader(15), reader(17), reader(18), reader(19), reader(20))
            End While
            reader.Close()
        End If
        ' This is checked separately rather than with ElseIf; the two codes cannot both match, so
        ' at most one detail query runs.
        If DataGridView1registrationrpt.CurrentRow.Cells(9).Value = "SALE-F" Then
            cmd = New OleDb.OleDbCommand("select * from saleentryflexdetail where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(8).Value) & "", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                ' Uses the same positional column order as the wholesale branch, so
                ' saleentryflexdetail has to share that column layout.
                datagrideview1itemname.Rows.Add(reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), reader(12), reader(9), reader(14), reader(26), reader(10), reader(11), reader(13), reader(16), reader(15), reader(17), reader(18), reader(19), reader(20))
            End While
            reader.Close()
        End If
    End Sub

End Class
