' Loads one account's bills from a selected ledger table into DataGridView1registrationrpt and
' keeps a running net total in txtnetamt. Button7_Click reads lblbillopentype and calls the
' matching loader. Every loader shown here clears the grid, zeroes the total, queries through the
' shared cnt connection with the class-level cmd and reader, filters on txtaccountname, and adds
' one grid row per record. The sale loaders use cmbshowtype to choose between a date-bounded list,
' newest entry first, and a full list, oldest first, then colour rows whose netamt and
' previesnetamt disagree. The purchase loader instead runs a follow-up query for each row to flag
' amount mismatches and cancelled entries.
Imports System.Data.OleDb
Partial Public Class realtimebillopen
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' With "NO", only bills dated between the two pickers are loaded, newest entry first; with
    ''' "ALL", every bill for the account is loaded, oldest first; any other value leaves the grid
    ''' unchanged. Grid columns follow the SELECT order: 0 invdate, 1 invno, 2 netamt, 3
    ''' accountname, 4 entryno, 5 previesnetamt.
    ''' </summary>
    Sub saleretailpartywiseopen()
        If cmbshowtype.Text = "NO" Then
            Try
                'show in datagrid
                txtnetamt.Text = 0
                DataGridView1registrationrpt.Rows.Clear()
                ' The account name is bound to the positional "?" parameter, while the dates are
                ' written straight into the SQL as Access #MM-dd-yyyy# literals. BETWEEN includes
                ' both end dates.
                cmd = New OleDbCommand("select invdate,invno,netamt,accountname,entryno,previesnetamt from saleentry where accountname=? and invdate between #" & Me.DateTimePicker1start.Value.ToString("MM-dd-yyyy") & "# and #" & Me.DateTimePicker1end.Value.ToString("MM-dd-yyyy") & "# order by entryno desc", cnt)
                cmd.Parameters.AddWithValue("?", txtaccountname.Text)

                reader = cmd.ExecuteReader
                While reader.Read = True
                    DataGridView1registrationrpt.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5))
                    ' The total is rebuilt from the text box on each row and rounded to two
                    ' places, e.g. netamt 100.25 then 49.5 gives 100.25 and then 149.75.
                    txtnetamt.Text = Math.Round(Val(txtnetamt.Text) + reader(2), 2)
                End While

                reader.Close()

            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                ' Closes the reader if an exception left it open, so the next query on cnt does
                ' not start while this reader is still open.
                If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
            End Try

            For i As Integer = 0 To DataGridView1registrationrpt.Rows.Count - 1

                ' A row counts as selected only if one of its first five cells is selected; cell 5
                ' is not checked. Unselected rows are set to white/black, which also resets any
                ' earlier gray shading.
                If DataGridView1registrationrpt.Rows(i).Cells(0).Selected Or DataGridView1registrationrpt.Rows(i).Cells(1).Selected Or DataGridView1registrationrpt.Rows(i).Cells(2).Selected Or DataGridView1registrationrpt.Rows(i).Cells(3).Selected Or DataGridView1registrationrpt.Rows(i).Cells(4).Selected Then
                    DataGridView1registrationrpt.Rows(i).DefaultCellStyle.BackColor = Color.Gray
                    DataGridView1registrationrpt.Rows(i).DefaultCellStyle.ForeColor = Color.White
                Else
                    DataGridView1registrationrpt.Rows(i).DefaultCellStyle.BackColor = Color.White
                    DataGridView1registrationrpt.Rows(i).DefaultCellStyle.ForeColor = Color.Black
                End If

                ' Val turns both cells into numbers before comparing, e.g. netamt 1200 against
                ' previesnetamt 1150 marks both cells red. Cell styles take precedence over the
                ' row default, so the red stays visible on gray rows.
                If Val(DataGridView1registrationrpt.Rows(i).Cells(2).Value) <> Val(DataGridView1registrationrpt.Rows(i).Cells(5).Value) Then
                    DataGridView1registrationrpt.Rows(i).Cells(5).Style.BackColor = Color.Red
                    DataGridView1registrationrpt.Rows(i).Cells(2).Style.BackColor = Color.Red
                End If

            Next
        End If

        '''''''''''''''''''''''''''''''''''''''''''''''''''''''' ALL PARTY OR IV IN RETAIL BILL OPEN

        If Me.cmbshowtype.Text = "ALL" Then
            Try
                txtnetamt.Text = 0
                DataGridView1registrationrpt.Rows.Clear()
                cmd = New OleDbCommand("select invdate,invno,netamt,accountname,entryno,previesnetamt from saleentry where accountname=? order by entryno asc", cnt)
                cmd.Parameters.AddWithValue("?", txtaccountname.Text)

                reader = cmd.ExecuteReader
                While reader.Read = True
                    DataGridView1registrationrpt.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5))

                    txtnetamt.Text = Math.Round(Val(txtnetamt.Text) + reader(2), 2)
                End While

                reader.Close()


            Catch ex As Exception
                ' This branch closes a left-open reader in the Catch block instead of a Finally,
                ' which has the same effect when an error occurs.
                If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
                MsgBox(ex.Message)
            End Try

            For i2 As Integer = 0 To DataGridView1registrationrpt.Rows.Count - 1
                If DataGridView1registrationrpt.Rows(i2).Cells(0).Selected Or DataGridView1registrationrpt.Rows(i2).Cells(1).Selected Or DataGridView1registrationrpt.Rows(i2).Cells(2).Selected Or DataGridView1registrationrpt.Rows(i2).Cells(3).Selected Or DataGridView1registrationrpt.Rows(i2).Cells(4).Selected Then
                    DataGridView1registrationrpt.Rows(i2).DefaultCellStyle.BackColor = Color.Gray
                    DataGridView1registrationrpt.Rows(i2).DefaultCellStyle.ForeColor = Color.White
                Else
                    DataGridView1registrationrpt.Rows(i2).DefaultCellStyle.BackColor = Color.White
                    DataGridView1registrationrpt.Rows(i2).DefaultCellStyle.ForeColor = Color.Black
                End If


                If Val(DataGridView1registrationrpt.Rows(i2).Cells(2).Value) <> Val(DataGridView1registrationrpt.Rows(i2).Cells(5).Value) Then
                    DataGridView1registrationrpt.Rows(i2).Cells(5).Style.BackColor = Color.Red
                    DataGridView1registrationrpt.Rows(i2).Cells(2).Style.BackColor = Color.Red
                End If
            Next
        End If


        ' Gives the grid keyboard focus whatever branch ran, including when cmbshowtype matched
        ' neither value.
        DataGridView1registrationrpt.Select()
    End Sub
    ''' <summary>
    ''' Every If is tested, but lblbillopentype holds a single value, so one loader runs at most. An
    ''' unrecognised value runs none and leaves the previous rows and total on screen.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        If Me.lblbillopentype.Text = "SALEWHO" Then
            Call salewholsalepartybill()
        End If

        If Me.lblbillopentype.Text = "SALEWHOLEST" Then
            Call salewholsaleestparty()
        End If

        If Me.lblbillopentype.Text = "SALERET" Then
            Call saleretailpartywiseopen()
        End If

        If Me.lblbillopentype.Text = "SALERETEST" Then
            Call saleretailestimateparty()
        End If
        If Me.lblbillopentype.Text = "CNRET" Then
            Call cnretailpartywise()
        End If
        If Me.lblbillopentype.Text = "PUR" Then
            Call purbillaccountnamewise()
        End If
        If Me.lblbillopentype.Text = "PUREST" Then
            Call purbillestimateaccountname()
        End If
        If Me.lblbillopentype.Text = "DN" Then
            Call dnpartywiseopen()
        End If

    End Sub

    ''' <summary>
    ''' Debit notes fill only five columns, with no previesnetamt, in ascending entryno order. No
    ''' rows are coloured.
    ''' </summary>
    Sub dnpartywiseopen()
        Try

            txtnetamt.Text = 0
            DataGridView1registrationrpt.Rows.Clear()
            cmd = New OleDbCommand("select invdate,invno,netamt,accountname,entryno from debitnoteentry where accountname=? and invdate between #" & Me.DateTimePicker1start.Value.ToString("MM-dd-yyyy") & "# and #" & Me.DateTimePicker1end.Value.ToString("MM-dd-yyyy") & "# order by entryno asc", cnt)
            cmd.Parameters.AddWithValue("?", txtaccountname.Text)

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
    ''' Same as the debit-note loader, but it reads creditnoteentry.
    ''' </summary>
    Sub cnretailpartywise()
        Try

            txtnetamt.Text = 0
            DataGridView1registrationrpt.Rows.Clear()
            cmd = New OleDbCommand("select invdate,invno,netamt,accountname,entryno from creditnoteentry where accountname=? and invdate between #" & Me.DateTimePicker1start.Value.ToString("MM-dd-yyyy") & "# and #" & Me.DateTimePicker1end.Value.ToString("MM-dd-yyyy") & "# order by entryno asc", cnt)
            cmd.Parameters.AddWithValue("?", txtaccountname.Text)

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
    ''' The "NO" branch loads bills in the date range, newest first, with no colouring. The "ALL"
    ''' branch loads every bill, oldest first, and only marks netamt/previesnetamt mismatches; it
    ''' never applies selection shading.
    ''' </summary>
    Sub saleretailestimateparty()
        If cmbshowtype.Text = "NO" Then
            Try
                'show in datagrid
                txtnetamt.Text = 0
                DataGridView1registrationrpt.Rows.Clear()

                cmd = New OleDbCommand("select invdate,invno,netamt,accountname,entryno,previesnetamt from saleentryest where accountname=? and invdate between #" & Me.DateTimePicker1start.Value.ToString("MM-dd-yyyy") & "# and #" & Me.DateTimePicker1end.Value.ToString("MM-dd-yyyy") & "# order by entryno desc", cnt)
                cmd.Parameters.AddWithValue("?", txtaccountname.Text)

                reader = cmd.ExecuteReader
                While reader.Read = True

                    DataGridView1registrationrpt.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5))

                    txtnetamt.Text = Math.Round(Val(txtnetamt.Text) + reader(2), 2)

                End While

                reader.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If

        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''' IV IN WHOLESALE PARTYEST
        If cmbshowtype.Text = "ALL" Then
            Try
                txtnetamt.Text = 0
                DataGridView1registrationrpt.Rows.Clear()
                cmd = New OleDbCommand("select invdate,invno,netamt,accountname,entryno,previesnetamt from saleentryest where accountname=? order by entryno asc", cnt)
                cmd.Parameters.AddWithValue("?", txtaccountname.Text)

                reader = cmd.ExecuteReader
                While reader.Read = True
                    DataGridView1registrationrpt.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5))
                    txtnetamt.Text = Math.Round(Val(txtnetamt.Text) + reader(2), 2)
                End While

                reader.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

            ' Runs only after the "ALL" load, so mismatches are never highlighted in the
            ' date-bounded view.
            For i2 As Integer = 0 To DataGridView1registrationrpt.Rows.Count - 1

                If Val(DataGridView1registrationrpt.Rows(i2).Cells(2).Value) <> Val(DataGridView1registrationrpt.Rows(i2).Cells(5).Value) Then
                    DataGridView1registrationrpt.Rows(i2).Cells(5).Style.BackColor = Color.Red
                    DataGridView1registrationrpt.Rows(i2).Cells(2).Style.BackColor = Color.Red
                End If
            Next
        End If
        DataGridView1registrationrpt.Select()
    End Sub
    ''' <summary>
    ''' Column 1 holds invseries rather than invno. The list is bounded by the date pickers and
    ''' ordered by ascending entryno. Unlike the other loaders, it does not move focus to the grid
    ''' afterwards.
    ''' </summary>
    Sub purbillestimateaccountname()
        Try
            txtnetamt.Text = 0
            DataGridView1registrationrpt.Rows.Clear()
            cmd = New OleDbCommand("select invdate,invseries,netamt,accountname,entryno from purchaseentryestimate where accountname=? and  invdate between #" & Me.DateTimePicker1start.Value.ToString("MM-dd-yyyy") & "# and #" & Me.DateTimePicker1end.Value.ToString("MM-dd-yyyy") & "# order by entryno asc", cnt)
            cmd.Parameters.AddWithValue("?", txtaccountname.Text)

            reader = cmd.ExecuteReader
            While reader.Read = True
                DataGridView1registrationrpt.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4))
                txtnetamt.Text = Math.Round(Val(txtnetamt.Text) + reader(2), 2)
            End While

            reader.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try


    End Sub
    ''' <summary>
    ''' Loads all of the account's purchase bills with no date filter. It then queries purchaseentry
    ''' once per grid row, twice over, to colour the rows; with many rows, that means two extra
    ''' queries per row.
    ''' </summary>
    Sub purbillaccountnamewise()
        Dim so As Integer
        Dim su As Integer
        Try
            txtnetamt.Text = 0
            DataGridView1registrationrpt.Rows.Clear()
            cmd = New OleDbCommand("select invdate,invseries,netamt,accountname,entryno from purchaseentry where accountname=? order by entryno asc", cnt)
            cmd.Parameters.AddWithValue("?", txtaccountname.Text)

            reader = cmd.ExecuteReader
            While reader.Read = True
                DataGridView1registrationrpt.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4))
                txtnetamt.Text = Math.Round(Val(txtnetamt.Text) + reader(2), 2)
            End While

            reader.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
        End Try
        ' This runs in its own Try, so a database error in these loops shows a message box. One
        ' query runs for each row, keyed on entryno in cell 4.
        Try
        For so = 0 To DataGridView1registrationrpt.Rows.Count - 1
            ' The entryno is inserted as a number via Val, e.g. cell 4 holding 57 gives "where
            ' entryno=57". A blank cell gives 0.
            cmd = New OleDbCommand("select invoiceamt from purchaseentry where entryno=" & Val(Me.DataGridView1registrationrpt.Rows(so).Cells(4).Value) & "", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                ' Compares the net amount shown in cell 2 with the stored invoiceamt. Any
                ' difference turns the whole row's text red, e.g. 980 shown against 1000 stored.
                If Val(Me.DataGridView1registrationrpt.Rows(so).Cells(2).Value) <> reader(0) Then
                    Me.DataGridView1registrationrpt.Rows(so).DefaultCellStyle.ForeColor = Color.Red
                End If
            End While
            reader.Close()
        Next



        For su = 0 To DataGridView1registrationrpt.Rows.Count - 1
            ' The second pass binds the cell 4 entryno as a parameter instead of splicing it into
            ' the SQL text.
            cmd = New OleDbCommand("select entrytype from purchaseentry where entryno=?", cnt)
            cmd.Parameters.AddWithValue("?", Me.DataGridView1registrationrpt.Rows(su).Cells(4).Value)
            reader = cmd.ExecuteReader
            While reader.Read
                ' Only the exact text "Cancel" marks the entry; the invoice series cell then gets
                ' a red background, separate from the red text set by the amount check.
                If reader(0) = "Cancel" Then
                    Me.DataGridView1registrationrpt.Rows(su).Cells(1).Style.BackColor = Color.Red
                End If
            End While
            reader.Close()
        Next
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
        End Try


        ' Moves focus to the grid after both passes, even if one of them failed and showed a
        ' message.
        DataGridView1registrationrpt.Select()
    End Sub
End Class
