' Builds a stock statement for a chosen date range and shows it in a grid. Choosing a month in
' ComboBox2 fills the from and to dates, using the financial year start held on accountwork.
' Pressing Enter moves focus along the filter fields: from date, to date, rate, availability,
' loose quantity, then company. Button4 and companywisereport fill their grids in the same order:
' optionally drop rows, fetch opening, receipt and outgoing figures, then work out closing
' quantity and value per row and total the closing value. currentstockin shows one of these fetch
' steps: it sums period receipts per product from several tables.
Imports System
Imports System.Data
Imports System.Data.Odbc
Imports System.Data.OleDb
Partial Public Class stockstatmentmain2023
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Picking "N" restores the full period from accountwork and unchecks CheckBox1. Any other
    ''' choice checks CheckBox1 and fills a whole month of the financial year shown on accountwork.
    ''' </summary>
    Private Sub cmbmonthselect_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged
        ' Checking CheckBox1 here is what lets the month block further down run. If the text is
        ' neither "N" nor one of the twelve month codes, the box is checked but neither date
        ' changes.
        If ComboBox2.Text <> "N" Then


            CheckBox1.Checked = True
        End If

        ' Unchecking CheckBox1 makes the month block below skip. The full period comes from
        ' DateTimePicker1start and DateTimePicker2end, not from the financial year start picker
        ' that periodyear reads.
        If ComboBox2.Text = "N" Then
            datefromgstr1.Text = accountwork.DateTimePicker1start.Text
            datetogstr1.Text = accountwork.DateTimePicker2end.Text
            CheckBox1.Checked = False

        End If

        If CheckBox1.Checked = True Then
            If ComboBox2.Text = "JAN" Then
                ' The year comes from the financial year's start. A month before the start
                ' month falls in the following calendar year.
                datefromgstr1.Text = "01/01/" + periodyear(1).ToString()
                datetogstr1.Text = "31/01/" + periodyear(1).ToString()
            ElseIf ComboBox2.Text = "FEB" Then
                datefromgstr1.Text = "01/02/" + periodyear(2).ToString()
                ' February is the only month whose last day is computed, so leap years come out
                ' right. With a start in April 2023, FEB maps to 2024, DaysInMonth(2024, 2) gives
                ' 29, and "00" formats it, giving "29/02/2024".
                datetogstr1.Text = DateTime.DaysInMonth(periodyear(2), 2).ToString("00") + "/02/" + periodyear(2).ToString()
            ElseIf ComboBox2.Text = "MAR" Then
                datefromgstr1.Text = "01/03/" + periodyear(3).ToString()
                datetogstr1.Text = "31/03/" + periodyear(3).ToString()
            ElseIf ComboBox2.Text = "APR" Then
                datefromgstr1.Text = "01/04/" + periodyear(4).ToString()
                datetogstr1.Text = "30/04/" + periodyear(4).ToString()
            ElseIf ComboBox2.Text = "MAY" Then
                datefromgstr1.Text = "01/05/" + periodyear(5).ToString()
                datetogstr1.Text = "31/05/" + periodyear(5).ToString()
            ElseIf ComboBox2.Text = "JUN" Then
                datefromgstr1.Text = "01/06/" + periodyear(6).ToString()
                datetogstr1.Text = "30/06/" + periodyear(6).ToString()
            ElseIf ComboBox2.Text = "JUL" Then
                datefromgstr1.Text = "01/07/" + periodyear(7).ToString()
                datetogstr1.Text = "31/07/" + periodyear(7).ToString()
            ElseIf ComboBox2.Text = "AUG" Then
                datefromgstr1.Text = "01/08/" + periodyear(8).ToString()
                datetogstr1.Text = "31/08/" + periodyear(8).ToString()
            ElseIf ComboBox2.Text = "SEP" Then
                datefromgstr1.Text = "01/09/" + periodyear(9).ToString()
                datetogstr1.Text = "30/09/" + periodyear(9).ToString()
            ElseIf ComboBox2.Text = "OCT" Then
                datefromgstr1.Text = "01/10/" + periodyear(10).ToString()
                datetogstr1.Text = "31/10/" + periodyear(10).ToString()
            ElseIf ComboBox2.Text = "NOV" Then
                datefromgstr1.Text = "01/11/" + periodyear(11).ToString()
                datetogstr1.Text = "30/11/" + periodyear(11).ToString()
            ElseIf ComboBox2.Text = "DEC" Then
                datefromgstr1.Text = "01/12/" + periodyear(12).ToString()
                datetogstr1.Text = "31/12/" + periodyear(12).ToString()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Picks the calendar year for a month within the financial year, based on
    ''' DateTimePicker4startfinan. With a start of 01/04/2023, month 1 returns 2024 and months 4 to
    ''' 12 return 2023.
    ''' </summary>
    Private Function periodyear(ByVal month As Integer) As Integer
        Dim periodstart As Date = accountwork.DateTimePicker4startfinan.Value
        ' Only a month strictly before the start month moves to the next year, so the start month
        ' itself stays in the start year.
        If month < periodstart.Month Then
            Return periodstart.Year + 1
        End If
        Return periodstart.Year
    End Function

    ''' <summary>
    ''' In each KeyDown handler here, Escape reselects the same control so focus stays put, and
    ''' Enter moves to the next field in the chain. Other keys do nothing.
    ''' </summary>
    Private Sub DateTimePicker1to_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles datefromgstr1.KeyDown
        If e.KeyCode = Keys.Escape Then
            datefromgstr1.Select()
        ElseIf e.KeyCode = Keys.Enter Then
            datetogstr1.Select()
        Else
        End If
    End Sub


    Private Sub DateTimePicker1to_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles datefromgstr1.ValueChanged

    End Sub

    Private Sub cmbqtyloose_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbqtyloose.KeyDown
        If e.KeyCode = Keys.Escape Then
            cmbqtyloose.Select()
        ElseIf e.KeyCode = Keys.Enter Then
            cmbcompanyname.Select()
        Else
        End If
    End Sub

    Private Sub cmbqtyloose_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbqtyloose.SelectedIndexChanged

    End Sub
    Private Sub ComboBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ComboBox1.KeyDown
        If e.KeyCode = Keys.Escape Then
            ComboBox1.Select()
        ElseIf e.KeyCode = Keys.Enter Then
            cmbqtyloose.Select()
        Else
        End If
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
    End Sub

    Private Sub cmbrate_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbrate.KeyDown
        If e.KeyCode = Keys.Escape Then
            cmbrate.Select()
        ElseIf e.KeyCode = Keys.Enter Then
            ComboBox1.Select()
        Else
        End If
    End Sub
    Private Sub cmbrate_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbrate.SelectedIndexChanged

    End Sub

    Private Sub datetogstr1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles datetogstr1.KeyDown
        If e.KeyCode = Keys.Escape Then
            datetogstr1.Select()
        ElseIf e.KeyCode = Keys.Enter Then
            cmbrate.Select()
        Else
        End If
    End Sub

    Private Sub datetogstr1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles datetogstr1.ValueChanged

    End Sub
    ''' <summary>
    ''' Builds the product-wise statement in DataGridView1registrationrpt. It resets the totals,
    ''' sets the column headers, optionally drops rows, gathers the period figures, then fills the
    ''' closing columns. The rows must already be in the grid before this runs, because every step
    ''' works on the existing rows.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' The total label is named after the chosen rate, for example "TAXABLE_Value :".
        Label32.Text = cmbrate.Text + "_Value :"
        lblpurstock.Text = 0
        lblmrpstock.Text = 0
        lblsalestock.Text = 0
        txtaddress1.Show()
        txtname.Show()
        DataGridView1registrationrpt.Show()
        Button10.Show()
        Button2.Show()
        GroupBox1.Show()
        lblpurstock.Text = 0
        lblmrpstock.Text = 0
        lblsalestock.Text = 0
        ' DateTimePicker3 gets the day before the period starts; a from date of 01/04/2023 gives
        ' 31/03/2023.
        DateTimePicker3.Text = datefromgstr1.Value.AddDays(Val(-1))
        ' Columns 4 to 11 hold pairs of quantity and value for opening, received, outgoing and
        ' closing. The closing loop below reads and writes them by these indexes.
        DataGridView1registrationrpt.Columns(4).HeaderText = "Opp Qty"
        DataGridView1registrationrpt.Columns(5).HeaderText = "Opp Value"
        DataGridView1registrationrpt.Columns(6).HeaderText = "Rec Qty"
        DataGridView1registrationrpt.Columns(7).HeaderText = "Rec Value"
        DataGridView1registrationrpt.Columns(8).HeaderText = "Out Qty"
        DataGridView1registrationrpt.Columns(9).HeaderText = "Out Value"
        DataGridView1registrationrpt.Columns(10).HeaderText = "Closing Qty"
        DataGridView1registrationrpt.Columns(11).HeaderText = "Closing Value"
        ' When "Available" is chosen, rows whose column 5 is "0" or DBNull are removed. After each
        ' removal the loop jumps back to loopback3 and starts again from row 0. This is needed
        ' because RemoveAt shifts the later rows up, and the For bound was fixed when the loop
        ' began.
        If ComboBox1.Text = "Available" Then
loopback3:

            For i As Integer = 0 To DataGridView1registrationrpt.Rows.Count - 1
                If DataGridView1registrationrpt.Rows(i).Cells(5).Value = "0" Then
                    DataGridView1registrationrpt.Rows.RemoveAt(i)
                    GoTo loopback3
                End If
                If (IsDBNull(DataGridView1registrationrpt.Rows(i).Cells(5).Value)) Then

                    DataGridView1registrationrpt.Rows.RemoveAt(i)

                    GoTo loopback3
                End If
            Next
        Else
        End If

        ' Quantities are always gathered; the value steps run only for the "TAXABLE" rate. All of
        ' them must finish before the closing loop, which reads columns 4 to 9.
        openingstock()
        If cmbrate.Text = "TAXABLE" Then
            openingstockvalue()
        End If

        currentstockin()
        If cmbrate.Text = "TAXABLE" Then
            currentinvalue()
        End If
        currentoutqty()
        If cmbrate.Text = "TAXABLE" Then
            currentoutvalue()
        End If

        For i As Integer = 0 To DataGridView1registrationrpt.Rows.Count - 1


            ' Closing qty = opening + received - out. For example, 10 + 5 - 3 gives 12. Val turns
            ' text that does not start with a number into 0, so a blank cell counts as zero.
            DataGridView1registrationrpt.Rows(i).Cells(10).Value = Val(Val(DataGridView1registrationrpt.Rows(i).Cells(4).Value) + Val(DataGridView1registrationrpt.Rows(i).Cells(6).Value)) - Val(DataGridView1registrationrpt.Rows(i).Cells(8).Value)
            ' Closing value uses the same formula on the value columns 5, 7 and 9.
            DataGridView1registrationrpt.Rows(i).Cells(11).Value = Val(Val(DataGridView1registrationrpt.Rows(i).Cells(5).Value) + Val(DataGridView1registrationrpt.Rows(i).Cells(7).Value)) - Val(DataGridView1registrationrpt.Rows(i).Cells(9).Value)
            ' lblpurstock, reset to 0 above, builds up the sum of every row's closing value.
            lblpurstock.Text = Val(lblpurstock.Text) + Val(DataGridView1registrationrpt.Rows(i).Cells(11).Value)
        Next
        ' The loose-quantity step runs only when cmbqtyloose is "Y", and only after the closing
        ' columns are filled.
        If cmbqtyloose.Text = "Y" Then
            qtyloosestockcal()
        End If
        GroupBox3.Hide()
        DataGridView1registrationrpt.Select()
    End Sub
    ''' <summary>
    ''' Follows the same sequence as Button4_Click but on DataGridView1, using the company-suffixed
    ''' helpers. It does not set column headers, so it relies on DataGridView1 using the same column
    ''' layout, 4 to 11.
    ''' </summary>
    Public Sub companywisereport()
        Label32.Text = cmbrate.Text + "_Value :"
        lblpurstock.Text = 0
        lblmrpstock.Text = 0
        lblsalestock.Text = 0
        txtaddress1.Show()
        txtname.Show()
        DataGridView1.Show()
        Button10.Show()
        Button2.Show()
        GroupBox1.Show()
        lblpurstock.Text = 0
        lblmrpstock.Text = 0
        lblsalestock.Text = 0
        DateTimePicker3.Text = datefromgstr1.Value.AddDays(Val(-1))
        If ComboBox1.Text = "Available" Then
' The same restart-after-removal loop as in Button4_Click, with the same reason: row indexes shift
' after each RemoveAt.
loopback3:

            For i As Integer = 0 To DataGridView1.Rows.Count - 1
                If DataGridView1.Rows(i).Cells(5).Value = "0" Then
                    DataGridView1.Rows.RemoveAt(i)
                    GoTo loopback3
                End If
                If (IsDBNull(DataGridView1.Rows(i).Cells(5).Value)) Then

                    DataGridView1.Rows.RemoveAt(i)

                    GoTo loopback3
                End If
            Next
        Else
        End If

        openingstockcomp()
        If cmbrate.Text = "TAXABLE" Then
            openingstockvaluecompany()
        End If

        currentstockincompany()
        If cmbrate.Text = "TAXABLE" Then
            currentinvaluecompany()
        End If
        currentoutqtycompany()
        If cmbrate.Text = "TAXABLE" Then
            currentoutvaluecompany()
        End If

        For i As Integer = 0 To DataGridView1.Rows.Count - 1


            ' Uses the same closing formulas, with the same column indexes, as the product-wise
            ' report.
            DataGridView1.Rows(i).Cells(10).Value = Val(Val(DataGridView1.Rows(i).Cells(4).Value) + Val(DataGridView1.Rows(i).Cells(6).Value)) - Val(DataGridView1.Rows(i).Cells(8).Value)
            DataGridView1.Rows(i).Cells(11).Value = Val(Val(DataGridView1.Rows(i).Cells(5).Value) + Val(DataGridView1.Rows(i).Cells(7).Value)) - Val(DataGridView1.Rows(i).Cells(9).Value)
            lblpurstock.Text = Val(lblpurstock.Text) + Val(DataGridView1.Rows(i).Cells(11).Value)
        Next
        If cmbqtyloose.Text = "Y" Then
            qtyloosestockcalcompany()
        End If
        GroupBox3.Hide()
        DataGridView1.Select()
    End Sub
    ''' <summary>
    ''' For each grid row, sums totalloose for that row's product over the chosen dates across six
    ''' tables. The result goes into column 6, the received quantity. The running figures are shared
    ''' fields on the form, not locals.
    ''' </summary>
    Sub currentstockin()
        currentpurqty = 0
        currentpurestqty = 0
        currentcnqty = 0
        currentcnsaleqty = 0
        currentcnestsaleqty = 0
        For i As Integer = 0 To DataGridView1registrationrpt.Rows.Count - 1
            ' Dates are embedded as #MM-dd-yyyy# literals, the delimiter Access-style SQL uses for
            ' dates. The product name, taken from cell 1, is passed as the "?" parameter. OleDb
            ' matches such parameters by position, not by the "@productname" name.
            cmd = New OleDbCommand("select  sum(pr.totalloose) from purchaseentrydetail pr where pr.invdate between #" + datefromgstr1.Value.ToString("MM-dd-yyyy") + "# and #" + datetogstr1.Value.ToString("MM-dd-yyyy") + "# and pr.productname=?", cnt)
            cmd.Parameters.AddWithValue("@productname", Convert.ToString(DataGridView1registrationrpt.Rows(i).Cells(1).Value))
            reader = cmd.ExecuteReader
            ' A SUM with no GROUP BY returns exactly one row, so this body runs once. SUM gives
            ' DBNull when no line matches, which is stored as 0.
            While reader.Read
                If IsDBNull(reader(0)) Then
                    currentpurqty = 0
                Else
                    currentpurqty = reader(0)
                End If
            End While
            reader.Close()
            cmd = New OleDbCommand("select  sum(pr.totalloose) from purchaseentrydetailest pr where pr.invdate between #" + datefromgstr1.Value.ToString("MM-dd-yyyy") + "# and #" + datetogstr1.Value.ToString("MM-dd-yyyy") + "# and pr.productname=?", cnt)
            cmd.Parameters.AddWithValue("@productname", Convert.ToString(DataGridView1registrationrpt.Rows(i).Cells(1).Value))
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader(0)) Then
                    currentpurestqty = 0
                Else
                    currentpurestqty = reader(0)
                End If
            End While
            reader.Close()
            ' Credit notes count only when returnmode is 'RETURN'.
            cmd = New OleDbCommand("select  sum(pr.totalloose) from creditnotedetail pr where pr.invdate between #" + datefromgstr1.Value.ToString("MM-dd-yyyy") + "# and #" + datetogstr1.Value.ToString("MM-dd-yyyy") + "# and pr.productname=? and returnmode='RETURN'", cnt)
            cmd.Parameters.AddWithValue("@productname", Convert.ToString(DataGridView1registrationrpt.Rows(i).Cells(1).Value))
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader(0)) Then
                    currentcnqty = 0
                Else
                    currentcnqty = reader(0)
                End If
            End While
            reader.Close()
            ' The three sale tables count only lines whose seriesname is 'RETURN', so only
            ' returned goods add to received stock here.
            cmd = New OleDbCommand("select  sum(pr.totalloose) from saleentrydetail pr where pr.invdate between #" + datefromgstr1.Value.ToString("MM-dd-yyyy") + "# and #" + datetogstr1.Value.ToString("MM-dd-yyyy") + "# and pr.productname=? and seriesname='RETURN'", cnt)
            cmd.Parameters.AddWithValue("@productname", Convert.ToString(DataGridView1registrationrpt.Rows(i).Cells(1).Value))
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader(0)) Then
                    currentcnsaleqty = 0
                Else
                    currentcnsaleqty = reader(0)
                End If
            End While
            reader.Close()
            cmd = New OleDbCommand("select  sum(pr.totalloose) from saleentrydetailest pr where pr.invdate between #" + datefromgstr1.Value.ToString("MM-dd-yyyy") + "# and #" + datetogstr1.Value.ToString("MM-dd-yyyy") + "# and pr.productname=? and seriesname='RETURN'", cnt)
            cmd.Parameters.AddWithValue("@productname", Convert.ToString(DataGridView1registrationrpt.Rows(i).Cells(1).Value))
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader(0)) Then
                    currentcnestsaleqty = 0
                Else
                    currentcnestsaleqty = reader(0)
                End If
            End While
            reader.Close()


            cmd = New OleDbCommand("select  sum(pr.totalloose) from salewhosaledetail pr where pr.invdate between #" + datefromgstr1.Value.ToString("MM-dd-yyyy") + "# and #" + datetogstr1.Value.ToString("MM-dd-yyyy") + "# and pr.productname=? and seriesname='RETURN'", cnt)
            cmd.Parameters.AddWithValue("@productname", Convert.ToString(DataGridView1registrationrpt.Rows(i).Cells(1).Value))
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader(0)) Then
                    currentcnwhosaleqty = 0
                Else
                    currentcnwhosaleqty = reader(0)
                End If
            End While
            reader.Close()

            ' Received = purchases + estimate purchases + credit-note returns + the three sale
            ' returns. For example, 20 + 0 + 2 + 1 + 0 + 0 gives 23.
            DataGridView1registrationrpt.Rows(i).Cells(6).Value = currentpurqty + currentpurestqty + currentcnqty + currentcnsaleqty + currentcnestsaleqty + currentcnwhosaleqty
        Next

    End Sub

End Class
