' Fills the report grid DataGridView1registrationrpt with purchase or wholesale sale entries read
' over OleDb, either within the DateTimePicker1start to DateTimePicker1end range or for all rows,
' chosen by the text in cmbshowtype. Each loader clears the grid, streams rows through the cmd and
' reader members on the cnt connection, and keeps a running net total in txtnetamt. It then walks
' the grid to restyle rows and, in some paths, runs a second query per row to flag amount
' mismatches or cancelled entries. Each reader is closed before the next ExecuteReader, since they
' all share one connection.
Imports System.Data.OleDb
Partial Public Class realtimebillopen
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Loads purchaseentry rows: "NO" filters by the picked dates and "ALL" loads every row, both
    ''' by ascending entryno. Any other text leaves the grid as it was, but the cancel check at the
    ''' end still runs over whatever rows it already holds.
    ''' </summary>
    Public Sub purbilldatewiseshow()
        If cmbshowtype.Text = "NO" Then
            Try
                ' The total restarts at zero and is rebuilt by reading the textbox back with Val
                ' on each row, rounded to two places. For example, rows of 100.10 and 50.25 give
                ' "100.1" and then "150.35".
                txtnetamt.Text = 0
                DataGridView1registrationrpt.Rows.Clear()
                cmd = New OleDbCommand("select invdate,invseries,netamt,accountname,entryno from purchaseentry " _
                & "where invdate between ? and ? order by entryno asc", cnt)
                ' OleDb binds "?" placeholders by position, so the start date must be added before
                ' the end date. Both bounds are midnight of the picked days, and between is
                ' inclusive of them.
                cmd.Parameters.Add("?", OleDbType.Date).Value = DateTimePicker1start.Value.Date
                cmd.Parameters.Add("?", OleDbType.Date).Value = DateTimePicker1end.Value.Date
                reader = cmd.ExecuteReader
                While reader.Read
                    DataGridView1registrationrpt.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4))
                    txtnetamt.Text = Math.Round(Val(txtnetamt.Text) + reader(2), 2)
                End While
                reader.Close()
            Catch ex As Exception
                ' Closing the reader here keeps the next ExecuteReader on cnt from failing while a
                ' reader is still open.
                If reader IsNot Nothing Then reader.Close()
                MsgBox(ex.Message)
            End Try
            ' Recolours each row: gray with white text if any of its five cells is selected,
            ' otherwise white with black text. This resets any red text left from an earlier load
            ' before the mismatch check below.
            For i As Integer = 0 To DataGridView1registrationrpt.Rows.Count - 1
                If DataGridView1registrationrpt.Rows(i).Cells(0).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells(1).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells(2).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells(3).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells(4).Selected = True Then
                    DataGridView1registrationrpt.Rows(i).DefaultCellStyle.BackColor = Color.Gray
                    DataGridView1registrationrpt.Rows(i).DefaultCellStyle.ForeColor = Color.White
                Else
                    DataGridView1registrationrpt.Rows(i).DefaultCellStyle.BackColor = Color.White
                    DataGridView1registrationrpt.Rows(i).DefaultCellStyle.ForeColor = Color.Black
                End If
                ' A second query per row looks up invoiceamt by the entryno held in column 4. If
                ' it differs from the grid's netamt in column 2, the row text turns red, even on a
                ' gray selected row. For example, netamt 500 with invoiceamt 480 is shown in red.
                cmd = New OleDbCommand("select invoiceamt from purchaseentry where entryno=?", cnt)
                cmd.Parameters.AddWithValue("?", Val(DataGridView1registrationrpt.Rows(i).Cells(4).Value))
                reader = cmd.ExecuteReader
                While reader.Read
                    If Val(DataGridView1registrationrpt.Rows(i).Cells(2).Value) <> reader.Item(0) Then
                        DataGridView1registrationrpt.Rows(i).DefaultCellStyle.ForeColor = Color.Red
                    End If
                End While
                reader.Close()
            Next
        End If
        ' Same steps as the "NO" branch, but without the date filter, so every purchase entry is
        ' listed and summed.
        If cmbshowtype.Text = "ALL" Then
            Try
                txtnetamt.Text = 0
                DataGridView1registrationrpt.Rows.Clear()
                cmd = New OleDbCommand("select invdate,invseries,netamt,accountname,entryno from purchaseentry order by entryno asc", cnt)
                reader = cmd.ExecuteReader
                While reader.Read
                    DataGridView1registrationrpt.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4))
                    txtnetamt.Text = Math.Round(Val(txtnetamt.Text) + reader(2), 2)
                End While
                reader.Close()
            Catch ex As Exception
                If reader IsNot Nothing Then reader.Close()
                MsgBox(ex.Message)
            End Try
            ' Same selection colouring and invoiceamt mismatch check as above, now over every
            ' loaded row.
            For i As Integer = 0 To DataGridView1registrationrpt.Rows.Count - 1
                If DataGridView1registrationrpt.Rows(i).Cells(0).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells(1).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells(2).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells(3).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells(4).Selected = True Then
                    DataGridView1registrationrpt.Rows(i).DefaultCellStyle.BackColor = Color.Gray
                    DataGridView1registrationrpt.Rows(i).DefaultCellStyle.ForeColor = Color.White
                Else
                    DataGridView1registrationrpt.Rows(i).DefaultCellStyle.BackColor = Color.White
                    DataGridView1registrationrpt.Rows(i).DefaultCellStyle.ForeColor = Color.Black
                End If
                cmd = New OleDbCommand("select invoiceamt from purchaseentry where entryno=?", cnt)
                cmd.Parameters.AddWithValue("?", Val(DataGridView1registrationrpt.Rows(i).Cells(4).Value))
                reader = cmd.ExecuteReader
                While reader.Read
                    If Val(DataGridView1registrationrpt.Rows(i).Cells(2).Value) <> reader.Item(0) Then
                        DataGridView1registrationrpt.Rows(i).DefaultCellStyle.ForeColor = Color.Red
                    End If
                End While
                reader.Close()
            Next
        End If
        ' Runs after either branch. For each row it looks up entrytype by entryno and paints the
        ' invoice series cell (column 1) red when the value is exactly "Cancel". Other values
        ' leave the cell as it is.
        For i As Integer = 0 To DataGridView1registrationrpt.Rows.Count - 1
            cmd = New OleDbCommand("select entrytype from purchaseentry where entryno=?", cnt)
            cmd.Parameters.AddWithValue("?", DataGridView1registrationrpt.Rows(i).Cells(4).Value)
            reader = cmd.ExecuteReader
            While reader.Read
                If reader.Item(0) = "Cancel" Then
                    DataGridView1registrationrpt.Rows(i).Cells(1).Style.BackColor = Color.Red
                Else
                End If
            End While
            reader.Close()
        Next
        ' Moves focus to the grid so the user can go straight to keyboard navigation.
        DataGridView1registrationrpt.Select()
    End Sub
    ''' <summary>
    ''' Loads estimate sale rows from saleentrywhoest, newest entryno first. Only "ALL" skips the
    ''' date filter; any other text, including empty, filters by the picked dates. No mismatch or
    ''' cancel checks run here, only selection colouring.
    ''' </summary>
    Public Sub salewholsaledatewiseestopen()
        If cmbshowtype.Text = "ALL" Then
            Try
                txtnetamt.Text = 0
                DataGridView1registrationrpt.Rows.Clear()
                cmd = New OleDbCommand("select invdate,invno,netamt,accountname,entryno from saleentrywhoest order by entryno desc", cnt)
                reader = cmd.ExecuteReader
                While reader.Read
                    DataGridView1registrationrpt.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4))
                    ' Same running total as the purchase loader: the value is parsed back from the
                    ' textbox with Val and rounded to two places after each row.
                    txtnetamt.Text = Math.Round(Val(txtnetamt.Text) + reader(2), 2)
                End While
                reader.Close()
            Catch ex As Exception
                If reader IsNot Nothing Then reader.Close()
                MsgBox(ex.Message)
            End Try
        Else
            Try
                txtnetamt.Text = 0
                DataGridView1registrationrpt.Rows.Clear()
                ' The two date parameters are bound in order, start then end, as in the other
                ' date-filtered queries.
                cmd = New OleDbCommand("select invdate,invno,netamt,accountname,entryno from saleentrywhoest where invdate between ? and ? order by entryno desc", cnt)
                cmd.Parameters.Add("?", OleDbType.Date).Value = DateTimePicker1start.Value.Date
                cmd.Parameters.Add("?", OleDbType.Date).Value = DateTimePicker1end.Value.Date
                reader = cmd.ExecuteReader
                While reader.Read
                    DataGridView1registrationrpt.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4))
                    txtnetamt.Text = Math.Round(Val(txtnetamt.Text) + reader(2), 2)
                End While
                reader.Close()
            Catch ex As Exception
                If reader IsNot Nothing Then reader.Close()
                MsgBox(ex.Message)
            End Try
        End If

        ' Restyles each row by selection state: gray with white text when any cell in the row is
        ' selected, otherwise white with black text.
        For i As Integer = 0 To DataGridView1registrationrpt.Rows.Count - 1
            If DataGridView1registrationrpt.Rows(i).Cells(0).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells(1).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells(2).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells(3).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells(4).Selected = True Then
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.BackColor = Color.Gray
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.ForeColor = Color.White
            Else
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.BackColor = Color.White
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.ForeColor = Color.Black

            End If
        Next
        DataGridView1registrationrpt.Select()
    End Sub
    ''' <summary>
    ''' Loads wholesale sale rows from saleentrywho. "NO" uses the date range ordered by descending
    ''' entryno, and "ALL" lists every row in ascending order. Any other text leaves the grid
    ''' unchanged. Cancelled entries are marked only in the "ALL" path.
    ''' </summary>
    Public Sub salewholsaledatewiseopen()
        If cmbshowtype.Text = "NO" Then
            Try
                txtnetamt.Text = 0
                DataGridView1registrationrpt.Rows.Clear()
                cmd = New OleDbCommand("select invdate,invno,netamt,accountname,entryno from saleentrywho where invdate between ? and ? order by entryno desc", cnt)
                cmd.Parameters.Add("?", OleDbType.Date).Value = DateTimePicker1start.Value.Date
                cmd.Parameters.Add("?", OleDbType.Date).Value = DateTimePicker1end.Value.Date
                reader = cmd.ExecuteReader
                While reader.Read
                    DataGridView1registrationrpt.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4))
                    ' The running total is reparsed and rounded on every row, exactly as in the
                    ' other loaders.
                    txtnetamt.Text = Math.Round(Val(txtnetamt.Text) + reader(2), 2)
                End While
                reader.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
            ' Colours rows by whether any of their cells is selected. There is no invoice amount
            ' check for sales.
            For i As Integer = 0 To DataGridView1registrationrpt.Rows.Count - 1
                If DataGridView1registrationrpt.Rows(i).Cells(0).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells(1).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells(2).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells(3).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells(4).Selected = True Then
                    DataGridView1registrationrpt.Rows(i).DefaultCellStyle.BackColor = Color.Gray
                    DataGridView1registrationrpt.Rows(i).DefaultCellStyle.ForeColor = Color.White
                Else
                    DataGridView1registrationrpt.Rows(i).DefaultCellStyle.BackColor = Color.White
                    DataGridView1registrationrpt.Rows(i).DefaultCellStyle.ForeColor = Color.Black

                End If
            Next
        End If
        If cmbshowtype.Text = "ALL" Then
            Try
                txtnetamt.Text = 0
                DataGridView1registrationrpt.Rows.Clear()
                ' Unlike the dated branch above, this listing runs oldest entryno first.
                cmd = New OleDbCommand("select invdate,invno,netamt,accountname,entryno from saleentrywho order by entryno asc", cnt)
                reader = cmd.ExecuteReader
                While reader.Read
                    DataGridView1registrationrpt.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4))
                    txtnetamt.Text = Math.Round(Val(txtnetamt.Text) + reader(2), 2)
                End While
                reader.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
            For i As Integer = 0 To DataGridView1registrationrpt.Rows.Count - 1
                If DataGridView1registrationrpt.Rows(i).Cells(0).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells(1).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells(2).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells(3).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells(4).Selected = True Then
                    DataGridView1registrationrpt.Rows(i).DefaultCellStyle.BackColor = Color.Gray
                    DataGridView1registrationrpt.Rows(i).DefaultCellStyle.ForeColor = Color.White
                Else
                    DataGridView1registrationrpt.Rows(i).DefaultCellStyle.BackColor = Color.White
                    DataGridView1registrationrpt.Rows(i).DefaultCellStyle.ForeColor = Color.Black
                End If
            Next
            ' Marks cancelled sales only in this branch: the invoice number cell turns red when
            ' entrytype equals "Cancel" exactly, found by looking up the row's entryno in column
            ' 4.
            For i As Integer = 0 To DataGridView1registrationrpt.Rows.Count - 1

                cmd = New OleDbCommand("select entrytype from saleentrywho where entryno=?", cnt)
                cmd.Parameters.AddWithValue("?", DataGridView1registrationrpt.Rows(i).Cells(4).Value)
                reader = cmd.ExecuteReader
                While reader.Read
                    If reader.Item(0) = "Cancel" Then
                        DataGridView1registrationrpt.Rows(i).Cells(1).Style.BackColor = Color.Red
                    Else
                    End If
                End While
                reader.Close()
            Next
        End If
        ' Focus goes to the grid for every cmbshowtype value, even when nothing was loaded.
        DataGridView1registrationrpt.Select()
    End Sub
    ''' <summary>
    ''' Pressing Escape on Button3 returns focus to cmbshowtype so another show type can be picked.
    ''' All other keys are ignored.
    ''' </summary>
    Private Sub Button3_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Button3.KeyDown
        If e.KeyCode = Keys.Escape Then
            cmbshowtype.Select()
        Else
        End If
    End Sub
End Class
