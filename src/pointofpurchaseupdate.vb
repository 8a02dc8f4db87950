' A purchase-entry report form that fills a grid from the purchaseentry table and shows the summed
' net amount and a per-invoice-mode summary. On load it lists the day taken from homepage's date
' picker. Button2 lists every entry or a date range, depending on cmbshowtype, and Button1 looks
' up a single entry number typed into TextBox1. Each query goes through the shared cmd, reader and
' cnt objects, so every reader is closed before the next command runs on the connection. After a
' reload, rows are re-coloured for selection, and entries whose entrytype is "Cancel" get a red
' invoice-number cell.
Partial Public Class pointofpurchaseupdate
    Inherits System.Windows.Forms.Form

    Friend WithEvents DateTimePicker1end As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker1start As System.Windows.Forms.DateTimePicker
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents DataGridView1registrationrpt As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' Holds the running total of netamt for the rows currently in DataGridView1registrationrpt,
    ''' and is reset to 0 before each reload.
    ''' </summary>
    Friend WithEvents txtnetamt As System.Windows.Forms.TextBox
    Friend WithEvents DataGridView2accountname As System.Windows.Forms.DataGridView
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents DataGridView1itemdetails As System.Windows.Forms.DataGridView
    Friend WithEvents Label6 As System.Windows.Forms.Label
    ''' <summary>
    ''' Summary grid with one row per distinct invmode in the picker range: cell 0 is the mode, cell
    ''' 1 the summed netamt and cell 2 the entry count.
    ''' </summary>
    Friend WithEvents DataGridView2invmode As System.Windows.Forms.DataGridView
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cmbshowtype As System.Windows.Forms.ComboBox

    Private Sub purupdale_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The summary grid and Button1 start hidden; invmodeamtshow and the TextBox1 Enter handler
        ' show them again later.
        DataGridView2invmode.Hide()
        DataGridView1itemdetails.Hide()
        GroupBox1.Hide()
        DataGridView2accountname.Hide()
        Button1.Hide()
        Button8.Select()
        Try
            txtnetamt.Text = 0
            DataGridView1registrationrpt.Rows.Clear()
            Dim curdate As DateTime = homepage.DATETIMEPIKER1today.Value
            ' The same date appears at both ends of the Access-style #MM-dd-yyyy# BETWEEN, so only
            ' that one day's entries match. The query returns 13 columns, but address1 and
            ' address2 are joined into one cell, so each row gets 12 values: cell 4 is entryno and
            ' cell 8 is invmode.
            cmd = New OleDb.OleDbCommand("select invdate,invno,netamt,accountname,entryno,mobileno,address1,address2,0,invmode,0,0,0 from purchaseentry where invdate between #" & curdate.ToString("MM-dd-yyyy") & "# and #" & curdate.ToString("MM-dd-yyyy") & "# order by entryno desc", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                With DataGridView1registrationrpt.Rows
                    .Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6) & " , " & reader(7), reader(8), reader(9), reader(10), reader(11), reader(12))
                End With

                ' Val reads the current text as a number, so the box builds a running sum. For
                ' example, "0" plus 150.5 gives "150.5", and plus 49.5 then gives "200".
                txtnetamt.Text = Val(txtnetamt.Text) + (reader(2))
            End While
            reader.Close()

        Catch ex As Exception
            ' Closing the reader here stops an open reader from blocking the later commands on
            ' cnt.
            If reader IsNot Nothing Then reader.Close()
            MsgBox(ex.Message)

        End Try
        paymentdetailstotal()
        ' invmodeamtshow reads DateTimePicker1start and DateTimePicker1end, not the homepage date
        ' used above, so the summary can cover a different range from the grid.
        invmodeamtshow()

        ' Deleting before inserting leaves exactly one 'pointofpur' row, however often the form is
        ' opened. The insert has no column list, so recentfilereport must have exactly one column.
        cmd = New OleDb.OleDbCommand("delete from recentfilereport where filename='pointofpur'", cnt)
        cmd.ExecuteNonQuery()
        cmd = New OleDb.OleDbCommand("insert into recentfilereport values('pointofpur' )", cnt)
        cmd.ExecuteNonQuery()
    End Sub
    ''' <summary>
    ''' Escape closes the form. Enter with an empty box moves focus to the start date, and otherwise
    ''' it reveals Button1 and focuses it, so a further Enter runs the entry-number lookup.
    ''' </summary>
    Private Sub TextBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox1.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
        If e.KeyCode = Keys.Enter Then
            If (TextBox1.Text = "") Then
                DateTimePicker1start.Select()

            Else
                Button1.Show()
                Button1.Select()

            End If

        End If
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged

    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        ' "ALL" ignores the dates, and "NO" filters by the two pickers. With any other text the
        ' grid keeps its current rows, but the colouring, summary and cancel checks below still
        ' run.
        If cmbshowtype.Text = "ALL" Then
            Try
                txtnetamt.Text = 0
                DataGridView1registrationrpt.Rows.Clear()
                cmd = New OleDb.OleDbCommand("select invdate,invno,netamt,accountname,entryno,mobileno,address1,address2,0,invmode,0,0,0 from purchaseentry order by entryno desc", cnt)
                reader = cmd.ExecuteReader
                While reader.Read
                    With DataGridView1registrationrpt.Rows
                        .Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6) & " , " & reader(7), reader(8), reader(9), reader(10), reader(11), reader(12))
                    End With

                    ' Each step is rounded to two decimals, which keeps repeated floating-point
                    ' additions from leaving long fractions in the text box.
                    txtnetamt.Text = Math.Round(Val(txtnetamt.Text) + (reader(2)), 2)
                End While
                reader.Close()

            Catch ex As Exception
                If reader IsNot Nothing Then reader.Close()
                MsgBox(ex.Message)

            End Try
        End If
        If cmbshowtype.Text = "NO" Then
            Try

                txtnetamt.Text = 0
                DataGridView1registrationrpt.Rows.Clear()
                Dim curdate As DateTime = DateTimePicker1start.Value
                ' The brackets escape cdate, which is also the name of a Visual Basic conversion
                ' function, so it can be used as a variable name.
                Dim [cdate] As DateTime = DateTimePicker1end.Value
                cmd = New OleDb.OleDbCommand("select invdate,invno,netamt,accountname,entryno,mobileno,address1,address2,0,invmode,0,0,0 from purchaseentry where invdate between #" & curdate.ToString("MM-dd-yyyy") & "# and #" & [cdate].ToString("MM-dd-yyyy") & "# order by entryno desc", cnt)
                reader = cmd.ExecuteReader
                While reader.Read
                    With DataGridView1registrationrpt.Rows
                        .Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6) & " , " & reader(7), reader(8), reader(9), reader(10), reader(11), reader(12))
                    End With

                    txtnetamt.Text = Math.Round(Val(txtnetamt.Text) + (reader(2)), 2)
                End While
                reader.Close()

            Catch ex As Exception
                If reader IsNot Nothing Then reader.Close()
                MsgBox(ex.Message)

            End Try
        End If

        Dim i As Integer
        ' A row counts as selected only if one of its first five cells is selected; selecting the
        ' later columns leaves the row white and black.
        For i = 0 To DataGridView1registrationrpt.Rows.Count - 1 Step +1

            If DataGridView1registrationrpt.Rows(i).Cells(0).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells(1).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells(2).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells(3).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells(4).Selected = True Then
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.BackColor = Color.Gray
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.ForeColor = Color.White
            Else
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.BackColor = Color.White
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.ForeColor = Color.Black

            End If
        Next
        paymentdetailstotal()
        invmodeamtshow()


        ' Runs one extra query per grid row, keyed by the entryno in cell 4, to read entrytype
        ' without adding it to the main select.
        Dim j As Integer
        For j = 0 To DataGridView1registrationrpt.Rows.Count - 1 Step +1
            cmd = New OleDb.OleDbCommand("select entrytype from purchaseentry where entryno=?", cnt)
            cmd.Parameters.AddWithValue("?", DataGridView1registrationrpt.Rows(j).Cells(4).Value)
            reader = cmd.ExecuteReader
            While reader.Read
                ' The IsDBNull check comes first, so a null entrytype is skipped rather than
                ' compared with "Cancel".
                If Not IsDBNull(reader(0)) AndAlso reader(0) = "Cancel" Then
                    ' Only the invoice-number cell turns red. Its cell style overrides the row's
                    ' DefaultCellStyle, so later selection colouring does not hide it.
                    DataGridView1registrationrpt.Rows(j).Cells(1).Style.BackColor = Color.Red
                End If
            End While
            reader.Close()
        Next

        DataGridView1registrationrpt.Select()
    End Sub
    ''' <summary>
    ''' Has no body, so the calls from Load and Button2 have no effect.
    ''' </summary>
    Sub paymentdetailstotal()
    End Sub
    Sub invmodeamtshow()
        Try

            ' Shows and clears the summary each time, so rows from an earlier range do not build
            ' up.
            DataGridView2invmode.Show()
            DataGridView2invmode.Rows.Clear()
            ' The label is reset to "0.00" here and nothing in this method writes to it
            ' afterwards.
            Label6.Text = "0.00"

            Dim curdate As DateTime = DateTimePicker1start.Value
            Dim [cdate] As DateTime = DateTimePicker1end.Value
            cmd = New OleDb.OleDbCommand("select distinct invmode from purchaseentry where invdate between #" & curdate.ToString("MM-dd-yyyy") & "# and #" & [cdate].ToString("MM-dd-yyyy") & "#", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                With DataGridView2invmode.Rows
                    ' Each mode is added with a zero amount as a placeholder; the loop below
                    ' replaces it and fills the count cell.
                    .Add(reader(0), 0)
                End With

            End While
            reader.Close()
            Dim m As Integer
            For m = 0 To DataGridView2invmode.Rows.Count - 1 Step +1
                ' Runs a sum query for each mode. The mode is passed as a positional ? parameter
                ' while the dates are concatenated, so the date range matches the distinct query
                ' above.
                cmd = New OleDb.OleDbCommand("select sum(netamt) from purchaseentry where invmode=? and  invdate between #" & DateTimePicker1start.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1end.Value.ToString("MM-dd-yyyy") & "#", cnt)
                cmd.Parameters.AddWithValue("?", DataGridView2invmode.Rows(m).Cells(0).Value)
                reader = cmd.ExecuteReader
                While reader.Read
                    ' SUM over no matching rows returns NULL, which would be a DBNull in the cell,
                    ' so it is stored as 0 instead.
                    If IsDBNull(reader(0)) Then
                        DataGridView2invmode.Rows(m).Cells(1).Value = 0
                    Else
                        DataGridView2invmode.Rows(m).Cells(1).Value = reader(0)
                    End If



                End While
                reader.Close()
                ' COUNT never returns NULL, so the IsDBNull branch below always takes the else
                ' path and stores the real count.
                cmd = New OleDb.OleDbCommand("select count(entryno) from purchaseentry where invmode=? and  invdate between #" & DateTimePicker1start.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1end.Value.ToString("MM-dd-yyyy") & "#", cnt)
                cmd.Parameters.AddWithValue("?", DataGridView2invmode.Rows(m).Cells(0).Value)
                reader = cmd.ExecuteReader
                While reader.Read
                    If IsDBNull(reader(0)) Then
                        DataGridView2invmode.Rows(m).Cells(2).Value = 0
                    Else
                        DataGridView2invmode.Rows(m).Cells(2).Value = reader(0)
                    End If



                End While
                reader.Close()

            Next
        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
    End Sub
    Private Sub Button2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Button2.KeyDown

    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            txtnetamt.Text = 0
            DataGridView1registrationrpt.Rows.Clear()
            ' Matches exactly one entryno; the TextBox1 text is sent as a parameter, so no quoting
            ' is needed. If no entry matches, the grid is left empty and the total stays 0.
            cmd = New OleDb.OleDbCommand("select invdate,invno,netamt,accountname,entryno,mobileno,address1,address2,0,invmode,0,0,0 from purchaseentry where entryno=?", cnt)
            cmd.Parameters.AddWithValue("?", TextBox1.Text)
            reader = cmd.ExecuteReader()
            While reader.Read
                With DataGridView1registrationrpt.Rows
                    .Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6) & " , " & reader(7), reader(8), reader(9), reader(10), reader(11), reader(12))
                End With

                txtnetamt.Text = Math.Round(Val(txtnetamt.Text) + (reader(2)), 2)
            End While
            reader.Close()

        Catch ex As Exception
            If reader IsNot Nothing Then reader.Close()
            MsgBox(ex.Message)

        End Try

        Dim i As Integer
        For i = 0 To DataGridView1registrationrpt.Rows.Count - 1 Step +1

            If DataGridView1registrationrpt.Rows(i).Cells(0).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells(1).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells(2).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells(3).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells(4).Selected = True Then
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.BackColor = Color.Gray
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.ForeColor = Color.White
            Else
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.BackColor = Color.White
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.ForeColor = Color.Black

            End If
        Next
        Dim j As Integer
        For j = 0 To DataGridView1registrationrpt.Rows.Count - 1 Step +1
            cmd = New OleDb.OleDbCommand("select entrytype from purchaseentry where entryno=?", cnt)
            cmd.Parameters.AddWithValue("?", DataGridView1registrationrpt.Rows(j).Cells(4).Value)
            reader = cmd.ExecuteReader
            While reader.Read
                ' Unlike the Button2 loop, this check has no IsDBNull guard before the comparison.
                If reader(0) = "Cancel" Then
                    DataGridView1registrationrpt.Rows(j).Cells(1).Style.BackColor = Color.Red
                End If
            End While
            reader.Close()
        Next

        DataGridView1registrationrpt.Select()
    End Sub

    ''' <summary>
    ''' Repaints every row on each click so that only rows selected in their first five cells stay
    ''' grey. Selecting a row never touches the red cancel marks, because those are set on a cell's
    ''' own style.
    ''' </summary>
    Private Sub DataGridView1registrationrpt_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1registrationrpt.CellClick
        Dim i As Integer
        For i = 0 To DataGridView1registrationrpt.Rows.Count - 1 Step +1

            If DataGridView1registrationrpt.Rows(i).Cells(0).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells(1).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells(2).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells(3).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells(4).Selected = True Then
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.BackColor = Color.Gray
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.ForeColor = Color.White
            Else
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.BackColor = Color.White
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.ForeColor = Color.Black

            End If
        Next
    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1registrationrpt.CellContentClick

    End Sub
End Class
