' Fills one results grid with bill rows read through an OleDb connection and keeps a running
' net-amount total in a text box. The button handler picks one loader by a label's text. Each
' loader clears the grid and total, runs a query bounded by the two date pickers (or unbounded
' when the combo reads "ALL"), adds one row per record and adds netamt to the total. Most loaders
' then recolor rows by cell selection, and two also flag rows whose amount disagrees with a second
' stored amount. All loaders share the form-level cmd and reader fields and the cnt connection, so
' each reader is closed before the next command runs on it.
Imports System.Data.OleDb
Partial Public Class realtimebillopen
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Loads retail sale bills, keeping a sixth column for the stored previesnetamt. Only the exact
    ''' texts "NO" (date range, newest entry first) and "ALL" (every row, oldest first) load
    ''' anything; any other combo text leaves the grid as it was and only refocuses it.
    ''' </summary>
    Public Sub saleretaildatewiseopen()
        If cmbshowtype.Text = "NO" Then

            Try
                ' The total restarts at 0 so that the Val call in the loop sums only this query's
                ' rows.
                txtnetamt.Text = 0
                DataGridView1registrationrpt.Rows.Clear()


                ' OleDb binds "?" markers by position, not by name, so the first parameter added
                ' fills the first marker (start date) and the second fills the end date.
                cmd = New OleDbCommand("select invdate,invno,netamt,accountname,entryno,previesnetamt from saleentry where invdate between ? and ? order by entryno desc", cnt)
                ' Date drops the time of day, so both bounds are midnight of the chosen days.
                cmd.Parameters.Add("?", OleDbType.Date).Value = DateTimePicker1start.Value.Date
                cmd.Parameters.Add("?", OleDbType.Date).Value = DateTimePicker1end.Value.Date
                reader = cmd.ExecuteReader

                While reader.Read

                    DataGridView1registrationrpt.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4), reader.Item(5))
                    ' Val reads the current text back as a number, adds this row's netamt and
                    ' rounds to two places, so the text box carries the running total between
                    ' iterations; rows 100.5 and 20.25 give "100.5" then "120.75".
                    txtnetamt.Text = Math.Round(Val(txtnetamt.Text) + reader.Item(2), 2)
                End While
                reader.Close()

            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                ' The reader is closed in the Try on success, so this guard only acts when an
                ' exception left it open.
                If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
            End Try
            Dim i, count As Integer
            ' With an empty grid, count is -1 and the loop body never runs.
            count = DataGridView1registrationrpt.Rows.Count - 1

            For i = 0 To count
                ' A row counts as selected when any of its first five cells is selected; the sixth
                ' column is not checked.
                If DataGridView1registrationrpt.Rows(i).Cells(0).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells(1).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells(2).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells(3).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells(4).Selected = True Then

                    DataGridView1registrationrpt.Rows(i).DefaultCellStyle.BackColor = Color.Gray
                    DataGridView1registrationrpt.Rows(i).DefaultCellStyle.ForeColor = Color.White
                Else

                    DataGridView1registrationrpt.Rows(i).DefaultCellStyle.BackColor = Color.White
                    DataGridView1registrationrpt.Rows(i).DefaultCellStyle.ForeColor = Color.Black

                End If
                'MAKE CHANGE COMPARE PREVIE AMT
                If Val(DataGridView1registrationrpt.Rows(i).Cells(2).Value) <> Val(DataGridView1registrationrpt.Rows(i).Cells(5).Value) Then

                    ' Rows whose netamt and previesnetamt differ by value get both cells painted
                    ' red, e.g. 1500 against 1450; equal amounts leave the cell styles untouched.
                    ' The rows are new after the earlier Clear, so no red carries over from a
                    ' previous load.
                    DataGridView1registrationrpt.Rows(i).Cells(5).Style.BackColor = Color.Red
                    DataGridView1registrationrpt.Rows(i).Cells(2).Style.BackColor = Color.Red

                End If


            Next
        End If
        ' The dateless branch ignores both pickers and sorts ascending, unlike the descending
        ' date-range branch above.
        If cmbshowtype.Text = "ALL" Then


            Try
                txtnetamt.Text = 0
                DataGridView1registrationrpt.Rows.Clear()


                cmd = New OleDbCommand("select invdate,invno,netamt,accountname,entryno,previesnetamt from saleentry order by entryno asc", cnt)
                reader = cmd.ExecuteReader

                While reader.Read

                    DataGridView1registrationrpt.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4), reader.Item(5))
                    txtnetamt.Text = Math.Round(Val(txtnetamt.Text) + reader.Item(2), 2)
                End While
                reader.Close()

            Catch ex As Exception
                ' Here the reader is closed inside the Catch rather than in a Finally block; on
                ' success it was already closed in the Try.
                If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
                MsgBox(ex.Message)
            End Try
            Dim i, count As Integer
            count = DataGridView1registrationrpt.Rows.Count - 1

            For i = 0 To count
                If DataGridView1registrationrpt.Rows(i).Cells(0).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells(1).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells(2).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells(3).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells(4).Selected = True Then

                    DataGridView1registrationrpt.Rows(i).DefaultCellStyle.BackColor = Color.Gray
                    DataGridView1registrationrpt.Rows(i).DefaultCellStyle.ForeColor = Color.White
                Else

                    DataGridView1registrationrpt.Rows(i).DefaultCellStyle.BackColor = Color.White
                    DataGridView1registrationrpt.Rows(i).DefaultCellStyle.ForeColor = Color.Black

                End If
                'MAKE CHANGE COMPARE PREVIE AMT
                If Val(DataGridView1registrationrpt.Rows(i).Cells(2).Value) <> Val(DataGridView1registrationrpt.Rows(i).Cells(5).Value) Then

                    DataGridView1registrationrpt.Rows(i).Cells(5).Style.BackColor = Color.Red
                    DataGridView1registrationrpt.Rows(i).Cells(2).Style.BackColor = Color.Red

                End If


            Next

        End If
        ' Moves keyboard focus to the grid once loading and coloring are done.
        DataGridView1registrationrpt.Select()
    End Sub


    ''' <summary>
    ''' Dispatches on exact, case-sensitive label text. A label value that matches none of these
    ''' strings does nothing, and only one branch can match because the texts differ.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If lblbillopentype.Text = "SALEWHO" Then
            salewholsaledatewiseopen()
        End If
        If lblbillopentype.Text = "SALEWHOLEST" Then
            salewholsaledatewiseestopen()
        End If
        If lblbillopentype.Text = "SALERET" Then
            saleretaildatewiseopen()
        End If
        If lblbillopentype.Text = "SALERETEST" Then
            saleretailestdatewise()
        End If
        If lblbillopentype.Text = "CNRET" Then
            cnretaildatewiseopen()
        End If
        If lblbillopentype.Text = "PUR" Then
            purbilldatewiseshow()
        End If
        If lblbillopentype.Text = "PUREST" Then
            purestbilldatewaiseopen()
        End If
        If lblbillopentype.Text = "DN" Then
            dndatewiseopen()
        End If
    End Sub
    ''' <summary>
    ''' Loads debit notes in the date range, oldest entry first, with five columns and no
    ''' recoloring.
    ''' </summary>
    Public Sub dndatewiseopen()

        Try
            txtnetamt.Text = 0
            DataGridView1registrationrpt.Rows.Clear()


            cmd = New OleDbCommand("select invdate,invno,netamt,accountname,entryno from debitnoteentry where invdate between ? and ? order by entryno asc", cnt)
            cmd.Parameters.Add("?", OleDbType.Date).Value = DateTimePicker1start.Value.Date
            cmd.Parameters.Add("?", OleDbType.Date).Value = DateTimePicker1end.Value.Date
            reader = cmd.ExecuteReader

            While reader.Read

                DataGridView1registrationrpt.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4))
                ' Same running-total step as the sale loader: the text box value plus this row's
                ' netamt, rounded to two places.
                txtnetamt.Text = Math.Round(Val(txtnetamt.Text) + reader.Item(2), 2)
            End While
            reader.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        DataGridView1registrationrpt.Select()
    End Sub

    ''' <summary>
    ''' Loads estimate retail sales in the date range, then colors rows by selection only; no second
    ''' amount is compared.
    ''' </summary>
    Public Sub saleretailestdatewise()


        Try
            txtnetamt.Text = 0
            DataGridView1registrationrpt.Rows.Clear()


            cmd = New OleDbCommand("select invdate,invno,netamt,accountname,entryno from saleentryest where invdate between ? and ? order by entryno asc", cnt)
            cmd.Parameters.Add("?", OleDbType.Date).Value = DateTimePicker1start.Value.Date
            cmd.Parameters.Add("?", OleDbType.Date).Value = DateTimePicker1end.Value.Date
            reader = cmd.ExecuteReader

            While reader.Read

                DataGridView1registrationrpt.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4))
                txtnetamt.Text = Math.Round(Val(txtnetamt.Text) + reader.Item(2), 2)
            End While
            reader.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        ' Rows with any of the first five cells selected become gray with white text; all others
        ' become white with black text.
        Dim i, count As Integer
        count = DataGridView1registrationrpt.Rows.Count - 1

        For i = 0 To count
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
    ''' Loads credit notes in the date range with the same column layout, total and selection
    ''' coloring as the estimate loader.
    ''' </summary>
    Public Sub cnretaildatewiseopen()


        Try
            txtnetamt.Text = 0
            DataGridView1registrationrpt.Rows.Clear()


            cmd = New OleDbCommand("select invdate,invno,netamt,accountname,entryno from creditnoteentry where invdate between ? and ? order by entryno asc", cnt)
            cmd.Parameters.Add("?", OleDbType.Date).Value = DateTimePicker1start.Value.Date
            cmd.Parameters.Add("?", OleDbType.Date).Value = DateTimePicker1end.Value.Date
            reader = cmd.ExecuteReader

            While reader.Read

                DataGridView1registrationrpt.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4))
                txtnetamt.Text = Math.Round(Val(txtnetamt.Text) + reader.Item(2), 2)
            End While
            reader.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        Dim i, count As Integer
        count = DataGridView1registrationrpt.Rows.Count - 1

        For i = 0 To count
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
    ''' Loads purchase estimates, showing invseries in the second column instead of invno. It then
    ''' looks up each row's stored invoiceamt and turns the row text red when it differs from
    ''' netamt.
    ''' </summary>
    Public Sub purestbilldatewaiseopen()
        If cmbshowtype.Text = "NO" Then

            Try
                txtnetamt.Text = 0
                DataGridView1registrationrpt.Rows.Clear()


                cmd = New OleDbCommand("select invdate,invseries,netamt,accountname,entryno from purchaseentryestimate where invdate between ? and ? order by entryno asc", cnt)
                cmd.Parameters.Add("?", OleDbType.Date).Value = DateTimePicker1start.Value.Date
                cmd.Parameters.Add("?", OleDbType.Date).Value = DateTimePicker1end.Value.Date
                reader = cmd.ExecuteReader

                While reader.Read

                    DataGridView1registrationrpt.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4))
                    txtnetamt.Text = Math.Round(Val(txtnetamt.Text) + reader.Item(2), 2)
                End While
                reader.Close()

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
        ' As in the sale loader, "ALL" drops the date filter, but this branch keeps ascending
        ' order.
        If cmbshowtype.Text = "ALL" Then

            Try
                txtnetamt.Text = 0
                DataGridView1registrationrpt.Rows.Clear()


                cmd = New OleDbCommand("select invdate,invseries,netamt,accountname,entryno from purchaseentryestimate order by entryno asc", cnt)
                reader = cmd.ExecuteReader

                While reader.Read

                    DataGridView1registrationrpt.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4))
                    txtnetamt.Text = Math.Round(Val(txtnetamt.Text) + reader.Item(2), 2)
                End While
                reader.Close()

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
        ' This loop runs whatever the combo text is, so with a text other than "NO" or "ALL" it
        ' recolors and rechecks the rows left in the grid from an earlier load.
        Dim i, count As Integer
        count = DataGridView1registrationrpt.Rows.Count - 1

        For i = 0 To count
            If DataGridView1registrationrpt.Rows(i).Cells(0).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells(1).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells(2).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells(3).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells(4).Selected = True Then

                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.BackColor = Color.Gray
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.ForeColor = Color.White
            Else

                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.BackColor = Color.White
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.ForeColor = Color.Black

            End If
            ' Runs one extra query per grid row, keyed by the entryno held in cell 4. That cell is
            ' converted with Val, so AddWithValue sends a Double.
            cmd = New OleDbCommand("select invoiceamt from purchaseentryestimate where entryno=?", cnt)
            cmd.Parameters.AddWithValue("?", Val(DataGridView1registrationrpt.Rows(i).Cells(4).Value))
            reader = cmd.ExecuteReader
            While reader.Read
                ' The IsDBNull check skips rows with no stored invoiceamt. Otherwise, a netamt of
                ' 980 against an invoiceamt of 1000 marks the row.
                If Not IsDBNull(reader.Item(0)) AndAlso Val(DataGridView1registrationrpt.Rows(i).Cells(2).Value) <> reader.Item(0) Then

                    ' The red text replaces the black or white text set just above, but the
                    ' background from the selection check stays.
                    DataGridView1registrationrpt.Rows(i).DefaultCellStyle.ForeColor = Color.Red
                End If

            End While

            ' The reader must be closed before the next iteration reuses cmd and reader. This part
            ' is outside any Try, so a failure here goes to the caller without the message box.
            reader.Close()

        Next
        ' Focus returns to the grid after the per-row checks, the same as in the other loaders.
        DataGridView1registrationrpt.Select()
    End Sub

End Class
