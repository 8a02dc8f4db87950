' Refreshes the sales grid from the saleentry table whenever one of three search boxes changes.
' Each search keeps invoices in the picked date range whose address, mobile number or registration
' number contains the typed text. Each handler runs two queries in turn over the shared connection
' and reader. The first lists the matching rows and adds up their net amount in txtcramt; the
' second sums totals, discounts, tax and adjustments into four boxes. The key handlers move focus
' between the pickers, cmbhqtname and Button1, so the form can be driven by Enter and Escape.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.Data.OleDb
Imports System.Math
Partial Public Class areawisesalereport
    Inherits System.Windows.Forms.Form

    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents txtregno As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Searches by address1. Every keystroke reruns both queries, so the grid and totals always
    ''' follow the current text.
    ''' </summary>
    Private Sub TextBox4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox4.TextChanged
        Try
            ' The running total must be reset first, because the loop below adds each row to
            ' whatever txtcramt already holds.
            txtcramt.Text = 0

            DataGridView1registrationrpt.Rows.Clear()
            ' The dates are formatted as MM-dd-yyyy inside # signs, the date-literal form of
            ' Access-style SQL through OleDb. The search text goes in a positional ? parameter.
            ' OleDb binds parameters by order, not by name. Typing "Main" gives the pattern
            ' "%Main%", which matches any address1 containing it. An empty box gives "%%", which
            ' matches every row in range whose address1 is not null.
            cmd = New OleDbCommand("select invdate,invno,accountname,address1,address2,mobileno,netamt,invnotes,drname,entryno from saleentry where invdate between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "# and address1 like ? order by entryno asc", cnt)
            cmd.Parameters.AddWithValue("@address1", "%" & TextBox4.Text & "%")
            reader = cmd.ExecuteReader
            Do While reader.Read
                ' Ten fields fill nine grid columns, because address1 and address2 are joined with
                ' ", " into one cell. The column order here must match the grid's columns.
                DataGridView1registrationrpt.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3) & ", " & reader.Item(4), reader.Item(5), reader.Item(6), reader.Item(7), reader.Item(8), reader.Item(9))
                ' Net amounts are summed through Val and rounded to two places after each row. For
                ' example, rows of 100.5 and 49.25 leave 149.75.
                txtcramt.Text = Math.Round(Val(txtcramt.Text) + Val(reader.Item(6)), 2)
            Loop
            ' The reader has to be closed here, or the second command cannot run on the same
            ' shared connection.
            reader.Close()


            txttotalamt.Text = 0
            txttotaldis.Text = 0
            txttotaltax.Text = 0
            txttotaladj.Text = 0
            ' This query uses the same date and address filter but has no ORDER BY. As an
            ' aggregate it returns one row, and its SUMs are NULL when nothing matches.
            cmd = New OleDbCommand("select sum(totalamt),sum(totaldis),sum(totaltax),sum(adjamt) from saleentry where invdate between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "# and address1 like ?", cnt)
            cmd.Parameters.AddWithValue("@address1", "%" & TextBox4.Text & "%")
            reader = cmd.ExecuteReader
            Do While reader.Read
                ' Only the first sum is tested. A NULL totalamt sum shows all four boxes as 0.
                ' Otherwise, each of the remaining sums is checked for NULL on its own below.
                If IsDBNull(reader.Item(0)) Then
                    txttotalamt.Text = 0
                    txttotaldis.Text = 0
                    txttotaltax.Text = 0
                    txttotaladj.Text = 0

                Else
                    txttotalamt.Text = Math.Round(reader.Item(0), 2)
                    txttotaldis.Text = Math.Round(If(IsDBNull(reader.Item(1)), 0, reader.Item(1)), 2)
                    txttotaltax.Text = Math.Round(If(IsDBNull(reader.Item(2)), 0, reader.Item(2)), 2)
                    txttotaladj.Text = Math.Round(If(IsDBNull(reader.Item(3)), 0, reader.Item(3)), 2)
                End If
            Loop
            reader.Close()
            ' The caption uses the pickers' display text rather than their values, so it follows
            ' each picker's own display format.
            Label3.Text = DateTimePicker1from.Text & " TO " & DateTimePicker1to.Text
        Catch ex As Exception
            ' Closing the shared reader on failure lets the next keystroke's query run instead of
            ' failing on a reader that is still open.
            If reader IsNot Nothing Then reader.Close()
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Works the same as the address search, but matches mobileno. Both queries must keep the same
    ''' filter, or the grid and the totals will disagree.
    ''' </summary>
    Private Sub TextBox5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox5.TextChanged
        Try
            txtcramt.Text = 0

            DataGridView1registrationrpt.Rows.Clear()
            cmd = New OleDbCommand("select invdate,invno,accountname,address1,address2,mobileno,netamt,invnotes,drname,entryno from saleentry where invdate between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "# and mobileno like ? order by entryno asc", cnt)
            cmd.Parameters.AddWithValue("@mobileno", "%" & TextBox5.Text & "%")
            reader = cmd.ExecuteReader
            Do While reader.Read
                DataGridView1registrationrpt.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3) & ", " & reader.Item(4), reader.Item(5), reader.Item(6), reader.Item(7), reader.Item(8), reader.Item(9))
                txtcramt.Text = Math.Round(Val(txtcramt.Text) + Val(reader.Item(6)), 2)
            Loop
            reader.Close()


            txttotalamt.Text = 0
            txttotaldis.Text = 0
            txttotaltax.Text = 0
            txttotaladj.Text = 0
            cmd = New OleDbCommand("select sum(totalamt),sum(totaldis),sum(totaltax),sum(adjamt) from saleentry where invdate between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "# and mobileno like ?", cnt)
            cmd.Parameters.AddWithValue("@mobileno", "%" & TextBox5.Text & "%")
            reader = cmd.ExecuteReader
            Do While reader.Read
                If IsDBNull(reader.Item(0)) Then
                    txttotalamt.Text = 0
                    txttotaldis.Text = 0
                    txttotaltax.Text = 0
                    txttotaladj.Text = 0

                Else
                    txttotalamt.Text = Math.Round(reader.Item(0), 2)
                    txttotaldis.Text = Math.Round(If(IsDBNull(reader.Item(1)), 0, reader.Item(1)), 2)
                    txttotaltax.Text = Math.Round(If(IsDBNull(reader.Item(2)), 0, reader.Item(2)), 2)
                    txttotaladj.Text = Math.Round(If(IsDBNull(reader.Item(3)), 0, reader.Item(3)), 2)
                End If
            Loop
            reader.Close()
            Label3.Text = DateTimePicker1from.Text & " TO " & DateTimePicker1to.Text
        Catch ex As Exception
            If reader IsNot Nothing Then reader.Close()
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Shows RichTextBox1 only while the box is checked.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked Then
            RichTextBox1.Show()
        Else
            RichTextBox1.Hide()
        End If
    End Sub

    ''' <summary>
    ''' Works the same as the other searches, but matches regno. There is no ORDER BY, so rows
    ''' appear in whatever order the provider returns them, not by entryno.
    ''' </summary>
    Private Sub txtregno_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtregno.TextChanged
        Try
            txtcramt.Text = 0

            DataGridView1registrationrpt.Rows.Clear()
            ' Here the regno condition comes before the dates. It is still the only ? placeholder,
            ' so the single parameter below binds to it.
            cmd = New OleDbCommand("select invdate,invno,accountname,address1,address2,mobileno,netamt,invnotes,drname,entryno from saleentry where regno like ? and invdate between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "#", cnt)
            cmd.Parameters.AddWithValue("@regno", "%" & txtregno.Text & "%")
            reader = cmd.ExecuteReader
            Do While reader.Read
                DataGridView1registrationrpt.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3) & ", " & reader.Item(4), reader.Item(5), reader.Item(6), reader.Item(7), reader.Item(8), reader.Item(9))
                txtcramt.Text = Math.Round(Val(txtcramt.Text) + Val(reader.Item(6)), 2)
            Loop
            reader.Close()


            txttotalamt.Text = 0
            txttotaldis.Text = 0
            txttotaltax.Text = 0
            txttotaladj.Text = 0
            ' The totals query repeats the list query's regno and date filter, so the sums cover
            ' exactly the rows shown in the grid.
            cmd = New OleDbCommand("select sum(totalamt),sum(totaldis),sum(totaltax),sum(adjamt) from saleentry where regno like ? and invdate between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "#", cnt)
            cmd.Parameters.AddWithValue("@regno", "%" & txtregno.Text & "%")
            reader = cmd.ExecuteReader
            Do While reader.Read
                If IsDBNull(reader.Item(0)) Then
                    txttotalamt.Text = 0
                    txttotaldis.Text = 0
                    txttotaltax.Text = 0
                    txttotaladj.Text = 0

                Else
                    txttotalamt.Text = Math.Round(reader.Item(0), 2)
                    txttotaldis.Text = Math.Round(If(IsDBNull(reader.Item(1)), 0, reader.Item(1)), 2)
                    txttotaltax.Text = Math.Round(If(IsDBNull(reader.Item(2)), 0, reader.Item(2)), 2)
                    txttotaladj.Text = Math.Round(If(IsDBNull(reader.Item(3)), 0, reader.Item(3)), 2)
                End If
            Loop
            reader.Close()
            Label3.Text = DateTimePicker1from.Text & " TO " & DateTimePicker1to.Text
        Catch ex As Exception
            If reader IsNot Nothing Then reader.Close()
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub GroupBox2_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox2.Enter

    End Sub

    ''' <summary>
    ''' Enter moves on to cmbhqtname and Escape steps back to the from-date picker. This gives a
    ''' keyboard path of from-date, to-date, cmbhqtname, then Button1.
    ''' </summary>
    Private Sub DateTimePicker1to_KeyDown1(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DateTimePicker1to.KeyDown
        If e.KeyCode = Keys.Enter Then
            cmbhqtname.Select()
        ElseIf e.KeyCode = Keys.Escape Then
            DateTimePicker1from.Select()
        End If
    End Sub

    Private Sub DateTimePicker1to_ValueChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker1to.ValueChanged

    End Sub

    ''' <summary>
    ''' Enter sends a Tab, so the next control is whatever comes next in the form's tab order.
    ''' Escape on this first field closes the whole form.
    ''' </summary>
    Private Sub DateTimePicker1from_KeyDown1(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DateTimePicker1from.KeyDown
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
    ''' Enter jumps to Button1 and Escape returns to the to-date picker, mirroring the picker
    ''' handlers above.
    ''' </summary>
    Private Sub cmbhqtname_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbhqtname.KeyDown
        If e.KeyCode = Keys.Enter Then
            Button1.Select()
        ElseIf e.KeyCode = Keys.Escape Then
            DateTimePicker1to.Select()
        End If
    End Sub

    Private Sub cmbhqtname_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbhqtname.SelectedIndexChanged

    End Sub
End Class
