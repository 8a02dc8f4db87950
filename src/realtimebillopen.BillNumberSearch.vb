' Looks up bills by the number typed in TextBox1 and lists them in DataGridView1registrationrpt,
' with their net amounts summed into txtnetamt. Button1_Click picks one loader from the text of
' lblbillopentype. Each loader clears the grid, queries one table for date, number (or series),
' netamt, accountname and entryno, and adds a row per match. It then restyles the rows, and some
' loaders run follow-up queries per row keyed by the entryno in column 4. All loaders share the
' form's cmd and reader fields over the cnt connection, so each reader is closed before the next
' command is executed.
Imports System.Data.OleDb
Partial Public Class realtimebillopen
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Looks up wholesale sale bills in saleentrywho, shades selected rows and marks cancelled
    ''' bills.
    ''' </summary>
    Public Sub salewholsalebillopen()
        Try
            ' The total starts at 0 so the running sum below counts only this search; with no
            ' match it stays 0 and the grid stays empty.
            txtnetamt.Text = 0

            DataGridView1registrationrpt.Rows.Clear()
            cmd = New OleDbCommand("select invdate,invno,netamt,accountname,entryno from saleentrywho where invno=?", cnt)
            ' Val turns the typed text into a number, so "105" matches invno 105, text with
            ' leading digits such as "105A" also becomes 105, and non-numeric text becomes 0. The
            ' other loaders pass the raw text instead.
            cmd.Parameters.AddWithValue("?", Val(TextBox1.Text))
            reader = cmd.ExecuteReader
            While reader.Read = True
                DataGridView1registrationrpt.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4))
                ' Running total: Val reads back the current text, this row's netamt is added and
                ' the result is rounded to two decimals, e.g. 100.25 then 49.5 gives 149.75.
                txtnetamt.Text = Math.Round(Val(txtnetamt.Text) + reader(2), 2)
            End While
            reader.Close()
        Catch ex As Exception
            ' The error is only shown; the styling below still runs over whatever rows were added
            ' before it.
            MsgBox(ex.Message)
        End Try


        Dim i As Integer
        ' Rows with any selected cell among the five columns get a gray background and white text;
        ' every other row is reset to white with black text.
        For i = 0 To DataGridView1registrationrpt.Rows.Count - 1
            If DataGridView1registrationrpt.Rows(i).Cells(0).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells(1).Selected = True Or _
               DataGridView1registrationrpt.Rows(i).Cells(2).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells(3).Selected = True Or _
               DataGridView1registrationrpt.Rows(i).Cells(4).Selected = True Then
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.BackColor = Color.Gray
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.ForeColor = Color.White
            Else
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.BackColor = Color.White
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.ForeColor = Color.Black
            End If
        Next
        Dim j As Integer
        For j = 0 To DataGridView1registrationrpt.Rows.Count - 1
            ' One query per grid row, keyed by the entryno held in column 4, reads that bill's
            ' entrytype.
            cmd = New OleDbCommand("select entrytype from saleentrywho where entryno=" & DataGridView1registrationrpt.Rows(j).Cells(4).Value & "", cnt)
            reader = cmd.ExecuteReader
            While reader.Read = True
                ' Only the invno cell gets the red background, so a cancelled bill stays listed
                ' and still counts in the total, but stands out. Rows with any other entrytype
                ' keep the styling set above.
                If reader(0) = "Cancel" Then
                    DataGridView1registrationrpt.Rows(j).Cells(1).Style.BackColor = Color.Red
                Else

                End If
            End While
            reader.Close()
        Next
        ' Focus moves to the grid so the user can step through the results by keyboard.
        DataGridView1registrationrpt.Select()
    End Sub

    Private Sub Button1_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Button1.KeyDown
        ' Escape on the button sends focus back to the bill-number box for a new search.
        If e.KeyCode = Keys.Escape Then
            TextBox1.Select()
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button1.Click
        ' Each label value selects one loader. The values are distinct, so at most one runs, and
        ' any other label text leaves the grid unchanged.
        If lblbillopentype.Text = "SALEWHO" Then
            salewholsalebillopen()
        End If
        If lblbillopentype.Text = "SALEWHOLEST" Then
            salewholsaleestbill()
        End If
        If lblbillopentype.Text = "SALERET" Then
            saleretailbillopen()
        End If

        If lblbillopentype.Text = "SALERETEST" Then
            saleretailestbill()
        End If
        If lblbillopentype.Text = "CNRET" Then
            cnretailpakka()
        End If
        If lblbillopentype.Text = "PUR" Then
            purchasebillshow()
        End If

        If lblbillopentype.Text = "PUREST" Then
            purchasebillestimate()
        End If
        If lblbillopentype.Text = "DN" Then
            dnbillboopen()
        End If
    End Sub


    ''' <summary>
    ''' Lists debit notes from debitnoteentry for the typed number, passed as text. It only fills,
    ''' totals and focuses the grid, with no row styling.
    ''' </summary>
    Public Sub dnbillboopen()
        Try
            txtnetamt.Text = 0
            DataGridView1registrationrpt.Rows.Clear()
            cmd = New OleDbCommand("select invdate,invno,netamt,accountname,entryno from debitnoteentry where invno=?", cnt)
            cmd.Parameters.AddWithValue("?", TextBox1.Text)
            reader = cmd.ExecuteReader
            While reader.Read = True
                DataGridView1registrationrpt.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4))
                txtnetamt.Text = Math.Round(Val(txtnetamt.Text) + reader(2), 2)
            End While
            reader.Close()

            ' The grid and total are reset and the same query runs again, so what stays on screen
            ' comes from this second pass alone.
            txtnetamt.Text = 0
            DataGridView1registrationrpt.Rows.Clear()
            cmd = New OleDbCommand("select invdate,invno,netamt,accountname,entryno from debitnoteentry where invno=?", cnt)
            cmd.Parameters.AddWithValue("?", TextBox1.Text)
            reader = cmd.ExecuteReader
            While reader.Read = True
                DataGridView1registrationrpt.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4))
                txtnetamt.Text = Math.Round(Val(txtnetamt.Text) + reader(2), 2)
            End While
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        DataGridView1registrationrpt.Select()
    End Sub

    ''' <summary>
    ''' Estimate sales from saleentryest, loaded in two identical passes like the debit notes.
    ''' Selection styling follows, but there is no cancelled-bill check.
    ''' </summary>
    Public Sub saleretailestbill()
        Try
            txtnetamt.Text = 0

            DataGridView1registrationrpt.Rows.Clear()
            cmd = New OleDbCommand("select invdate,invno,netamt,accountname,entryno from saleentryest where invno=?", cnt)
            cmd.Parameters.AddWithValue("?", TextBox1.Text)
            reader = cmd.ExecuteReader
            While reader.Read = True
                DataGridView1registrationrpt.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4))
                txtnetamt.Text = Math.Round(Val(txtnetamt.Text) + reader(2), 2)
            End While
            reader.Close()

            txtnetamt.Text = 0
            DataGridView1registrationrpt.Rows.Clear()
            cmd = New OleDbCommand("select invdate,invno,netamt,accountname,entryno from saleentryest where invno=?", cnt)
            cmd.Parameters.AddWithValue("?", TextBox1.Text)
            reader = cmd.ExecuteReader
            While reader.Read = True
                DataGridView1registrationrpt.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4))
                txtnetamt.Text = Math.Round(Val(txtnetamt.Text) + reader(2), 2)
            End While
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        Dim i As Integer
        For i = 0 To DataGridView1registrationrpt.Rows.Count - 1
            If DataGridView1registrationrpt.Rows(i).Cells(0).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells(1).Selected = True Or _
               DataGridView1registrationrpt.Rows(i).Cells(2).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells(3).Selected = True Or _
               DataGridView1registrationrpt.Rows(i).Cells(4).Selected = True Then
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
    ''' Credit notes from creditnoteentry follow the same pattern: two identical passes, selection
    ''' styling and no per-row follow-up queries.
    ''' </summary>
    Public Sub cnretailpakka()
        Try
            txtnetamt.Text = 0

            DataGridView1registrationrpt.Rows.Clear()
            cmd = New OleDbCommand("select invdate,invno,netamt,accountname,entryno from creditnoteentry where invno=?", cnt)
            cmd.Parameters.AddWithValue("?", TextBox1.Text)
            reader = cmd.ExecuteReader
            While reader.Read = True
                DataGridView1registrationrpt.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4))
                txtnetamt.Text = Math.Round(Val(txtnetamt.Text) + reader(2), 2)
            End While
            reader.Close()

            txtnetamt.Text = 0
            DataGridView1registrationrpt.Rows.Clear()
            cmd = New OleDbCommand("select invdate,invno,netamt,accountname,entryno from creditnoteentry where invno=?", cnt)
            cmd.Parameters.AddWithValue("?", TextBox1.Text)
            reader = cmd.ExecuteReader
            While reader.Read = True
                DataGridView1registrationrpt.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4))
                txtnetamt.Text = Math.Round(Val(txtnetamt.Text) + reader(2), 2)
            End While
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        Dim i As Integer
        For i = 0 To DataGridView1registrationrpt.Rows.Count - 1
            If DataGridView1registrationrpt.Rows(i).Cells(0).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells(1).Selected = True Or _
               DataGridView1registrationrpt.Rows(i).Cells(2).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells(3).Selected = True Or _
               DataGridView1registrationrpt.Rows(i).Cells(4).Selected = True Then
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
    ''' Purchases show invseries in the second column while still matching on invno, so the
    ''' displayed value can differ from the number typed.
    ''' </summary>
    Public Sub purchasebillshow()
        Try
            txtnetamt.Text = 0

            DataGridView1registrationrpt.Rows.Clear()
            cmd = New OleDbCommand("select invdate,invseries,netamt,accountname,entryno from purchaseentry where invno=?", cnt)
            cmd.Parameters.AddWithValue("?", TextBox1.Text)
            reader = cmd.ExecuteReader
            While reader.Read = True
                DataGridView1registrationrpt.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4))
                txtnetamt.Text = Math.Round(Val(txtnetamt.Text) + reader(2), 2)
            End While
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        'for checking bill amount different by matrix / detail 
        Dim i As Integer
        For i = 0 To DataGridView1registrationrpt.Rows.Count - 1
            If DataGridView1registrationrpt.Rows(i).Cells(0).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells(1).Selected = True Or _
               DataGridView1registrationrpt.Rows(i).Cells(2).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells(3).Selected = True Or _
               DataGridView1registrationrpt.Rows(i).Cells(4).Selected = True Then
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.BackColor = Color.Gray
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.ForeColor = Color.White
            Else
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.BackColor = Color.White
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.ForeColor = Color.Black
            End If
            ' Val makes the entryno numeric before it is placed into the query text for this row's
            ' invoiceamt lookup.
            cmd = New OleDbCommand("select invoiceamt from purchaseentry where entryno=" & Val(DataGridView1registrationrpt.Rows(i).Cells(4).Value) & "", cnt)
            reader = cmd.ExecuteReader
            While reader.Read = True
                ' The grid's netamt is compared with invoiceamt from the same record. Any
                ' difference, e.g. 1000 against 999.5, turns the whole row's text red, overriding
                ' the white or black text set just above.
                If Val(DataGridView1registrationrpt.Rows(i).Cells(2).Value) <> reader(0) Then
                    DataGridView1registrationrpt.Rows(i).DefaultCellStyle.ForeColor = Color.Red
                End If
            End While
            reader.Close()
        Next
        Dim j As Integer
        For j = 0 To DataGridView1registrationrpt.Rows.Count - 1
            ' This pass is separate from the amount check, so one row can show both red text for
            ' an amount mismatch and a red invno cell for a cancelled bill.
            cmd = New OleDbCommand("select entrytype from purchaseentry where entryno=" & DataGridView1registrationrpt.Rows(j).Cells(4).Value & "", cnt)
            reader = cmd.ExecuteReader
            While reader.Read = True
                If reader(0) = "Cancel" Then
                    DataGridView1registrationrpt.Rows(j).Cells(1).Style.BackColor = Color.Red
                Else

                End If
            End While
            reader.Close()
        Next
        DataGridView1registrationrpt.Select()
    End Sub

    ''' <summary>
    ''' Estimate purchases from purchaseentryestimate get the selection styling and the netamt
    ''' against invoiceamt check, but no cancelled-bill marking.
    ''' </summary>
    Public Sub purchasebillestimate()
        Try
            txtnetamt.Text = 0

            DataGridView1registrationrpt.Rows.Clear()
            cmd = New OleDbCommand("select invdate,invno,netamt,accountname,entryno from purchaseentryestimate where invno=?", cnt)
            cmd.Parameters.AddWithValue("?", TextBox1.Text)
            reader = cmd.ExecuteReader
            While reader.Read = True
                DataGridView1registrationrpt.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4))
                txtnetamt.Text = Math.Round(Val(txtnetamt.Text) + reader(2), 2)
            End While
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        'for checking bill amount different by matrix / detail 
        Dim i As Integer
        For i = 0 To DataGridView1registrationrpt.Rows.Count - 1
            If DataGridView1registrationrpt.Rows(i).Cells(0).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells(1).Selected = True Or _
               DataGridView1registrationrpt.Rows(i).Cells(2).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells(3).Selected = True Or _
               DataGridView1registrationrpt.Rows(i).Cells(4).Selected = True Then
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.BackColor = Color.Gray
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.ForeColor = Color.White
            Else
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.BackColor = Color.White
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.ForeColor = Color.Black
            End If
            ' As with purchases, a row is looked up by its entryno, and each reader is closed
            ' before the next row's query is run.
            cmd = New OleDbCommand("select invoiceamt from purchaseentryestimate where entryno=" & Val(DataGridView1registrationrpt.Rows(i).Cells(4).Value) & "", cnt)
            reader = cmd.ExecuteReader
            While reader.Read = True
                If Val(DataGridView1registrationrpt.Rows(i).Cells(2).Value) <> reader(0) Then
                    DataGridView1registrationrpt.Rows(i).DefaultCellStyle.ForeColor = Color.Red
                End If
            End While
            reader.Close()
        Next
        DataGridView1registrationrpt.Select()
    End Sub

End Class
