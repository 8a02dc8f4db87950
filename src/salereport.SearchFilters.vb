' Filters a sales report grid by text typed into its search boxes. Each keystroke in the
' account-name, first-address-line, mobile-number or registration-number box reruns two queries on
' saleentry, limited to the range set by the two date pickers. The first query fills the grid row
' by row and adds up net amounts into txtcramt on the client side. The second uses SQL SUM for the
' other totals. All handlers share the form-level cmd, reader and cnt, so each closes its reader
' before the next ExecuteReader, and cnt must already be open.
Imports System.Data.OleDb
Partial Public Class salereport
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The search boxes map to columns as follows: TextBox5 filters on mobileno, TextBox4 on
    ''' address1, TextBox3 on accountname and txtregno on regno.
    ''' </summary>
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Only shows or hides RichTextBox1; it takes no part in the queries.
    ''' </summary>
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents txtregno As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Runs whenever the account-name text changes, so every keystroke rebuilds the grid and totals
    ''' from scratch.
    ''' </summary>
    Private Sub TextBox3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox3.TextChanged
        Try
            ' The running total below is built by adding to the current text, so it must start at
            ' zero or earlier searches would carry over.
            txtcramt.Text = 0
            ' Without clearing, each new search would append its rows under the old ones.
            DataGridView1registrationrpt.Rows.Clear()
            ' The dates are written as MM-dd-yyyy between # marks, the OleDb/Jet date literal
            ' form, and BETWEEN includes both ends. Only the typed text is passed as a parameter.
            cmd = New OleDbCommand("select invdate,invno,accountname,address1,address2,mobileno,netamt,invnotes,drname,entryno from saleentry where invdate between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "# and accountname like ? order by entryno asc", cnt)
            ' OleDb matches ? parameters by position, not name. Wrapping in % gives a contains
            ' match, and an empty box gives "%%", which matches every non-null name.
            cmd.Parameters.AddWithValue("?", "%" & TextBox3.Text & "%")
            reader = cmd.ExecuteReader
            While reader.Read = True
                ' address1 and address2 share one cell joined by ", ", so the grid needs exactly
                ' nine columns in this order.
                DataGridView1registrationrpt.Rows.Add(reader(0), reader(1), reader(2), reader(3) & ", " & reader(4), reader(5), reader(6), reader(7), reader(8), reader(9))
                ' Worked example: txtcramt holds "100.5" and netamt is 20.25, so the box becomes
                ' 120.75. The total is rounded to two places on each row.
                txtcramt.Text = Math.Round(Val(txtcramt.Text) + Val(reader(6)), 2)
            End While
            ' The reader must be closed before cmd is replaced and executed again on the same
            ' connection.
            reader.Close()
            txttotalamt.Text = 0
            txttotaldis.Text = 0
            txttotaltax.Text = 0
            txttotaladj.Text = 0
            ' Uses the same date and name filter as the row query, so the totals match the rows
            ' shown. An aggregate with no GROUP BY returns a single row.
            cmd = New OleDbCommand("select sum(totalamt),sum(totaldis),sum(totaltax),sum(adjamt) from saleentry where invdate between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "# and accountname like ?", cnt)
            cmd.Parameters.AddWithValue("?", "%" & TextBox3.Text & "%")
            reader = cmd.ExecuteReader
            While reader.Read = True
                ' When no rows match, SUM returns NULL, and all four boxes show zero.
                If IsDBNull(reader(0)) = True Then
                    txttotalamt.Text = 0
                    txttotaldis.Text = 0
                    txttotaltax.Text = 0
                    txttotaladj.Text = 0
                Else
                    txttotalamt.Text = Math.Round(reader(0), 2)
                    ' Each remaining sum is checked on its own, because a column can be NULL in
                    ' every matching row even when totalamt is not.
                    txttotaldis.Text = If(IsDBNull(reader(1)), 0, Math.Round(reader(1), 2))
                    txttotaltax.Text = If(IsDBNull(reader(2)), 0, Math.Round(reader(2), 2))
                    txttotaladj.Text = If(IsDBNull(reader(3)), 0, Math.Round(reader(3), 2))
                End If
            End While
            reader.Close()

            ' Shows the chosen range as the report heading, using the pickers' display text.
            Label3.Text = DateTimePicker1from.Text + " TO " + DateTimePicker1to.Text

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' Covers the case where an exception left the reader open, so the next search can
            ' still execute.
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
        End Try
    End Sub

   
    ''' <summary>
    ''' Same flow as the account-name search but matched on address1. Here the reader is closed in
    ''' the Catch block rather than in Finally.
    ''' </summary>
    Private Sub TextBox4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox4.TextChanged
        Try
            txtcramt.Text = 0
            DataGridView1registrationrpt.Rows.Clear()
            cmd = New OleDbCommand("select invdate,invno,accountname,address1,address2,mobileno,netamt,invnotes,drname,entryno from saleentry where invdate between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "# and address1 like ? order by entryno asc", cnt)
            cmd.Parameters.AddWithValue("?", "%" & TextBox4.Text & "%")
            reader = cmd.ExecuteReader
            While reader.Read = True
                DataGridView1registrationrpt.Rows.Add(reader(0), reader(1), reader(2), reader(3) & ", " & reader(4), reader(5), reader(6), reader(7), reader(8), reader(9))
                txtcramt.Text = Math.Round(Val(txtcramt.Text) + Val(reader(6)), 2)
            End While
            reader.Close()

            txttotalamt.Text = 0
            txttotaldis.Text = 0
            txttotaltax.Text = 0
            txttotaladj.Text = 0
            cmd = New OleDbCommand("select sum(totalamt),sum(totaldis),sum(totaltax),sum(adjamt) from saleentry where invdate between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "# and address1 like ?", cnt)
            cmd.Parameters.AddWithValue("?", "%" & TextBox4.Text & "%")
            reader = cmd.ExecuteReader
            While reader.Read = True
                If IsDBNull(reader(0)) = True Then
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

            Label3.Text = DateTimePicker1from.Text + " TO " + DateTimePicker1to.Text

        Catch ex As Exception
            ' After a failure partway through, this leaves the shared reader closed for the next
            ' keystroke's queries.
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
            MsgBox(ex.Message)
        End Try
    End Sub
  
    ''' <summary>
    ''' Same flow again, matched on mobileno, so partial digits anywhere in the number will match.
    ''' </summary>
    Private Sub TextBox5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox5.TextChanged
        Try
            txtcramt.Text = 0
            DataGridView1registrationrpt.Rows.Clear()
            cmd = New OleDbCommand("select invdate,invno,accountname,address1,address2,mobileno,netamt,invnotes,drname,entryno from saleentry where invdate between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "# and mobileno like ? order by entryno asc", cnt)
            cmd.Parameters.AddWithValue("?", "%" & TextBox5.Text & "%")
            reader = cmd.ExecuteReader
            While reader.Read = True
                DataGridView1registrationrpt.Rows.Add(reader(0), reader(1), reader(2), reader(3) & ", " & reader(4), reader(5), reader(6), reader(7), reader(8), reader(9))
                txtcramt.Text = Math.Round(Val(txtcramt.Text) + Val(reader(6)), 2)
            End While
            reader.Close()

            txttotalamt.Text = 0
            txttotaldis.Text = 0
            txttotaltax.Text = 0
            txttotaladj.Text = 0
            cmd = New OleDbCommand("select sum(totalamt),sum(totaldis),sum(totaltax),sum(adjamt) from saleentry where invdate between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "# and mobileno like ?", cnt)
            cmd.Parameters.AddWithValue("?", "%" & TextBox5.Text & "%")
            reader = cmd.ExecuteReader
            While reader.Read = True
                If IsDBNull(reader(0)) = True Then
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

            Label3.Text = DateTimePicker1from.Text + " TO " + DateTimePicker1to.Text

        Catch ex As Exception
            ' Closes the shared reader before the message box so later searches are not blocked.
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
    ''' Matches on regno. The row query has no ORDER BY, so row order is whatever the provider
    ''' returns, unlike the other three searches.
    ''' </summary>
    Private Sub txtregno_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtregno.TextChanged
        Try
            txtcramt.Text = 0
            DataGridView1registrationrpt.Rows.Clear()
            ' The regno parameter comes first in the text, but it is still the only ? because the
            ' dates are literals, so one positional value is enough.
            cmd = New OleDbCommand("select invdate,invno,accountname,address1,address2,mobileno,netamt,invnotes,drname,entryno from saleentry where regno like ? and invdate between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "#", cnt)
            cmd.Parameters.AddWithValue("?", "%" & txtregno.Text & "%")
            reader = cmd.ExecuteReader
            While reader.Read = True
                DataGridView1registrationrpt.Rows.Add(reader(0), reader(1), reader(2), reader(3) & ", " & reader(4), reader(5), reader(6), reader(7), reader(8), reader(9))
                ' Accumulates net amounts the same way as the other searches, so txtcramt and the
                ' grid rows stay in step.
                txtcramt.Text = Math.Round(Val(txtcramt.Text) + Val(reader(6)), 2)
            End While
            reader.Close()
            txttotalamt.Text = 0
            txttotaldis.Text = 0
            txttotaltax.Text = 0
            txttotaladj.Text = 0
            ' Uses the same regno and date filter as the row query so the summary totals cover the
            ' same rows.
            cmd = New OleDbCommand("select sum(totalamt),sum(totaldis),sum(totaltax),sum(adjamt) from saleentry where regno like ? and invdate between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "#", cnt)
            cmd.Parameters.AddWithValue("?", "%" & txtregno.Text & "%")
            reader = cmd.ExecuteReader
            While reader.Read = True
                If IsDBNull(reader(0)) = True Then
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

            Label3.Text = DateTimePicker1from.Text + " TO " + DateTimePicker1to.Text
        Catch ex As Exception
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' An empty handler; entering the group box has no effect.
    ''' </summary>
    Private Sub GroupBox2_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox2.Enter

    End Sub

    ''' <summary>
    ''' Enter sends a Tab keystroke to move focus to the next control. Escape moves focus back to
    ''' the start-date picker.
    ''' </summary>
    Private Sub DateTimePicker1to_KeyDown1(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DateTimePicker1to.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If

        If e.KeyCode = Keys.Escape Then
            DateTimePicker1from.Select()
        End If
    End Sub

    ''' <summary>
    ''' An empty handler; changing the end date does not refresh the grid until a search box
    ''' changes.
    ''' </summary>
    Private Sub DateTimePicker1to_ValueChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker1to.ValueChanged

    End Sub

    ''' <summary>
    ''' Enter moves on as in the end-date picker, but Escape here closes the whole form.
    ''' </summary>
    Private Sub DateTimePicker1from_KeyDown1(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DateTimePicker1from.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If

        If e.KeyCode = Keys.Escape Then
            Close()
        End If
    End Sub

    ''' <summary>
    ''' An empty handler, so a new start date takes effect only on the next search keystroke.
    ''' </summary>
    Private Sub DateTimePicker1from_ValueChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker1from.ValueChanged

    End Sub

    ''' <summary>
    ''' An empty handler for entering the first group box.
    ''' </summary>
    Private Sub GroupBox1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox1.Enter

    End Sub

    ''' <summary>
    ''' Bound to txtfrieght's TextChanged event despite its name, and does nothing.
    ''' </summary>
    Private Sub TextBox7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtfrieght.TextChanged

    End Sub
End Class
