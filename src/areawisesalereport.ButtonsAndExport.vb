' Runs a sales report form. The two filter text boxes reload the grid from saleentry for the
' picked date range, matching on invoice number or account name, and they also fill the total
' boxes and set Label3 to the range text. The Excel export and the print staging both read that
' grid and Label3, so they reflect whichever filter ran last. The filters and the print handler
' share the form-level cmd, reader and cnt, so cnt must already be open before any of them runs.
Imports System.Data
Imports System.Data.OleDb
Partial Public Class areawisesalereport
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label6 As System.Windows.Forms.Label
    ''' <summary>
    ''' WithEvents is what lets the TextBox2 and TextBox3 Handles clauses below attach their
    ''' TextChanged handlers.
    ''' </summary>
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Goes back to the filter step: it hides the result panels and grid, shows the date group and
    ''' puts focus on the from-date picker so a new range can be typed at once.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        GroupBox2.Hide()
        GroupBox3.Hide()
        DataGridView1registrationrpt.Hide()
        GroupBox1.Show()
        DateTimePicker1from.Select()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Close()

    End Sub

    ''' <summary>
    ''' Receipt and voucher share the same paymentreceipt instance; only the entry-type text and
    ''' heading differ, and they are set before Show so the form opens in the chosen mode. As an
    ''' owned form it stays above this one.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        paymentreceipt.cmbentrytype.Text = "RECEIPT"
        paymentreceipt.Label6.Text = "Payment Receipt"
        Me.AddOwnedForm(paymentreceipt)
        paymentreceipt.Show()
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        paymentreceipt.cmbentrytype.Text = "VOUCHER"
        paymentreceipt.Label6.Text = "Payment Voucher"
        Me.AddOwnedForm(paymentreceipt)
        paymentreceipt.Show()
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Me.AddOwnedForm(saleentry)
        saleentry.Show()
    End Sub

    ''' <summary>
    ''' Builds a new workbook and copies the grid into it. If any cell in the first row is orange,
    ''' only orange columns are exported; otherwise every column is. With no rows, reading Rows(0)
    ''' raises an exception, which the Catch shows as a message, and nothing is saved.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim oXL As New Microsoft.Office.Interop.Excel.Application
        Dim oWB As Microsoft.Office.Interop.Excel._Workbook = oXL.Workbooks.Add
        Dim oSheet As Microsoft.Office.Interop.Excel._Worksheet
        Dim i As Integer
        Dim j As Integer
        Dim chkport As Integer
        chkport = 0
        Try
            oSheet = oWB.ActiveSheet
            oSheet.Name = "ExportedFromDatGrid"
            Dim oRow As Integer = 1
            Dim oCol As Integer = 1
            For j = 0 To DataGridView1registrationrpt.Columns.Count - 1
                ' Only the first row's colours decide which columns are marked, and one orange
                ' cell is enough to switch to orange-only mode. Example: 9 columns with columns 1
                ' and 6 orange gives a sheet with 2 columns.
                If DataGridView1registrationrpt.Rows(0).Cells(j).Style.BackColor = Color.Orange Then
                    chkport = 1
                End If
            Next
            ' Header pass. oRow is still 1 here, so each chosen column writes its header. At most
            ' one of the two branches can fire for a column, because chkport is 0 only when no
            ' column is orange.
            For j = 0 To DataGridView1registrationrpt.Columns.Count - 1
                If DataGridView1registrationrpt.Rows(0).Cells(j).Style.BackColor = Color.Orange Then
                    If oRow = 1 Then
                        oSheet.Cells(oRow, oCol) = DataGridView1registrationrpt.Columns(j).HeaderText
                    End If
                    oCol = oCol + 1
                End If
                If chkport = 0 Then
                    If oRow = 1 Then
                        oSheet.Cells(oRow, oCol) = DataGridView1registrationrpt.Columns(j).HeaderText
                    End If
                    oCol = oCol + 1
                End If
            Next

            oCol = 1
            oRow = oRow + 1

            ' Data rows start at sheet row 2 and use the same column test as the headers, so
            ' values stay under their headers. Empty cells are written as "0.00".
            For i = 0 To DataGridView1registrationrpt.Rows.Count - 1
                For j = 0 To DataGridView1registrationrpt.Columns.Count - 1
                    If DataGridView1registrationrpt.Rows(0).Cells(j).Style.BackColor = Color.Orange Then
                        If DataGridView1registrationrpt.Rows(i).Cells(j).Value <> Nothing Then
                            oSheet.Cells(oRow, oCol) = DataGridView1registrationrpt.Rows(i).Cells(j).Value.ToString()
                            oCol = oCol + 1
                        Else
                            oSheet.Cells(oRow, oCol) = "0.00"
                            oCol = oCol + 1
                        End If
                    End If

                    If chkport = 0 Then
                        If DataGridView1registrationrpt.Rows(i).Cells(j).Value <> Nothing Then
                            oSheet.Cells(oRow, oCol) = DataGridView1registrationrpt.Rows(i).Cells(j).Value.ToString()
                            oCol = oCol + 1
                        Else
                            oSheet.Cells(oRow, oCol) = "0.00"
                            oCol = oCol + 1
                        End If
                    End If
                Next
                oCol = 1
                oRow = oRow + 1
            Next
            ' The file name carries Label3's date-range text, so two exports of the same range go
            ' to the same desktop path.
            oWB.SaveAs(Environment.GetFolderPath(Environment.SpecialFolder.Desktop) & "\SALE_REPORT-" & Label3.Text & ".xlsx")
            MessageBox.Show("Export Successfull-> SALE REPORT")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            ' Excel is closed whether the save worked or not, so an error does not leave the Excel
            ' process running.
            oXL.Quit()
            oWB = Nothing
            oXL = Nothing
        End Try
    End Sub

    ''' <summary>
    ''' After each key release, every row is repainted. A row turns gray with white text if any of
    ''' its first five cells is selected, and all other rows go back to white with black text. The
    ''' grid needs at least five columns for this.
    ''' </summary>
    Private Sub DataGridView1registrationrpt_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1registrationrpt.KeyUp
        Dim i As Integer
        For i = 0 To DataGridView1registrationrpt.Rows.Count - 1
            If DataGridView1registrationrpt.Rows(i).Cells(0).Selected Or DataGridView1registrationrpt.Rows(i).Cells(1).Selected Or DataGridView1registrationrpt.Rows(i).Cells(2).Selected Or DataGridView1registrationrpt.Rows(i).Cells(3).Selected Or DataGridView1registrationrpt.Rows(i).Cells(4).Selected Then
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.BackColor = Color.Gray
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.ForeColor = Color.White
            Else
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.BackColor = Color.White
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.ForeColor = Color.Black
            End If
        Next
    End Sub

    ''' <summary>
    ''' Replaces all of reporta with one row per grid row, then opens the print form. Old rows are
    ''' deleted first, so the table only ever holds the latest report.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim i As Integer
        cmd = New OleDbCommand("delete from reporta", cnt)
        cmd.ExecuteNonQuery()
        For i = 0 To DataGridView1registrationrpt.Rows.Count - 1
            ' OleDb "?" parameters bind by position, so the array order must match r1..r27. That
            ' is 3 company header values, grid cells 0 to 7, the Label3 range, and 15 total boxes
            ' (3+8+1+15 = 27). The totals repeat on every row.
            cmd = New OleDbCommand("insert into reporta(r1,r2,r3,r4,r5,r6,r7,r8,r9,r10,r11,r12,r13,r14,r15,r16,r17,r18,r19,r20,r21,r22,r23,r24,r25,r26,r27) values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)", cnt)
            ' Prefixing "" turns an empty cell's Nothing into an empty string, so every element is
            ' a String.
            Dim values() As String = {homepage.Labelcompany.Text, homepage.Labeladd1.Text, homepage.Labeladd2.Text, "" & DataGridView1registrationrpt.Rows(i).Cells(0).Value, "" & DataGridView1registrationrpt.Rows(i).Cells(1).Value, "" & DataGridView1registrationrpt.Rows(i).Cells(2).Value, "" & DataGridView1registrationrpt.Rows(i).Cells(3).Value, "" & DataGridView1registrationrpt.Rows(i).Cells(4).Value, "" & DataGridView1registrationrpt.Rows(i).Cells(5).Value, "" & DataGridView1registrationrpt.Rows(i).Cells(6).Value, "" & DataGridView1registrationrpt.Rows(i).Cells(7).Value, Label3.Text, txttotalamt.Text, txttotaldis.Text, txttotaltax.Text, txttotaladj.Text, txtfrieght.Text, txtround.Text, txtcramt.Text, txtcnamt.Text, txtcndisamt.Text, txtcntaxamt.Text, txtcnadjamt.Text, txtcnfrieght.Text, txtcnround.Text, txtcnnetamt.Text, txtnetsaletotal.Text}
            For Each value As String In values
                cmd.Parameters.AddWithValue("?", value)
            Next
            cmd.ExecuteNonQuery()
        Next
        ' Writes "salereportbillwise" into printshow's label before showing it.
        printshow.Label1printshow.Text = "salereportbillwise"
        Me.AddOwnedForm(printshow)
        printshow.Show()
    End Sub

    ''' <summary>
    ''' Filters by invoice number. The dates go into the SQL as #MM-dd-yyyy# literals, while the
    ''' typed text is bound as a parameter inside % wildcards for a contains match. Empty text
    ''' therefore lists every invoice in the range.
    ''' </summary>
    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged
        Try
            txtcramt.Text = 0
            DataGridView1registrationrpt.Rows.Clear()
            cmd = New OleDbCommand("select invdate,invno,accountname,address1,address2,mobileno,netamt,invnotes,drname,entryno from saleentry where invdate between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "# and invno like ? order by entryno asc", cnt)
            cmd.Parameters.AddWithValue("?", "%" & TextBox2.Text & "%")
            reader = cmd.ExecuteReader
            While reader.Read
                ' address1 and address2 are joined into one cell, so the ten selected fields fill
                ' nine grid columns.
                DataGridView1registrationrpt.Rows.Add(reader(0), reader(1), reader(2), reader(3) & ", " & reader(4), reader(5), reader(6), reader(7), reader(8), reader(9))
                ' txtcramt keeps a running sum of netamt, rounded to two places at each step.
                ' Example: rows of 120.5 and 79.25 take it from 0 to 120.5 to 199.75.
                txtcramt.Text = Math.Round(Val(txtcramt.Text) + Val(reader(6)), 2)
            End While
            reader.Close()

            ' The totals are reset before the second query, so they still read 0 if that query
            ' returns no row.
            txttotalamt.Text = 0
            txttotaldis.Text = 0
            txttotaltax.Text = 0
            txttotaladj.Text = 0
            cmd = New OleDbCommand("select sum(totalamt),sum(totaldis),sum(totaltax),sum(adjamt) from saleentry where invdate between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "# and invno like ?", cnt)
            cmd.Parameters.AddWithValue("?", "%" & TextBox2.Text & "%")
            reader = cmd.ExecuteReader
            While reader.Read
                ' SUM returns a single row, and it is null when no invoice matches. The other sums
                ' can be null on their own, and a null one shows 0.
                If IsDBNull(reader(0)) Then
                    txttotalamt.Text = 0
                    txttotaldis.Text = 0
                    txttotaltax.Text = 0
                    txttotaladj.Text = 0
                Else
                    txttotalamt.Text = Math.Round(reader(0), 2)
                    txttotaldis.Text = Math.Round(If(IsDBNull(reader(1)), 0, reader(1)), 2)
                    txttotaltax.Text = Math.Round(If(IsDBNull(reader(2)), 0, reader(2)), 2)
                    txttotaladj.Text = Math.Round(If(IsDBNull(reader(3)), 0, reader(3)), 2)
                End If
            End While
            reader.Close()

            ' Label3 is updated only after both queries succeed. On an error it keeps the previous
            ' range text.
            Label3.Text = DateTimePicker1from.Text & " TO " & DateTimePicker1to.Text
        Catch ex As Exception
            ' The shared reader is closed on error, because an open reader keeps the connection
            ' busy and would block the next command on cnt.
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same as the invoice-number filter but matches accountname. The two handlers are written out
    ''' separately, so a change to one must be made to the other as well.
    ''' </summary>
    Private Sub TextBox3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox3.TextChanged
        Try
            txtcramt.Text = 0
            DataGridView1registrationrpt.Rows.Clear()
            cmd = New OleDbCommand("select invdate,invno,accountname,address1,address2,mobileno,netamt,invnotes,drname,entryno from saleentry where invdate between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "# and accountname like ? order by entryno asc", cnt)
            cmd.Parameters.AddWithValue("?", "%" & TextBox3.Text & "%")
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
            cmd = New OleDbCommand("select sum(totalamt),sum(totaldis),sum(totaltax),sum(adjamt) from saleentry where invdate between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "# and accountname like ?", cnt)
            cmd.Parameters.AddWithValue("?", "%" & TextBox3.Text & "%")
            reader = cmd.ExecuteReader
            While reader.Read
                ' The same null handling as in the invoice-number filter applies to these sums.
                If IsDBNull(reader(0)) Then
                    txttotalamt.Text = 0
                    txttotaldis.Text = 0
                    txttotaltax.Text = 0
                    txttotaladj.Text = 0
                Else
                    txttotalamt.Text = Math.Round(reader(0), 2)
                    txttotaldis.Text = Math.Round(If(IsDBNull(reader(1)), 0, reader(1)), 2)
                    txttotaltax.Text = Math.Round(If(IsDBNull(reader(2)), 0, reader(2)), 2)
                    txttotaladj.Text = Math.Round(If(IsDBNull(reader(3)), 0, reader(3)), 2)
                End If
            End While
            reader.Close()

            Label3.Text = DateTimePicker1from.Text & " TO " & DateTimePicker1to.Text
        Catch ex As Exception
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
