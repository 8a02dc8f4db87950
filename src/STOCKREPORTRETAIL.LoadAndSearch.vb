' Builds a stock list of products, showing each product's total stock summed from stock entries
' and a case-and-loose breakdown, and filters that list as the user types. The load handler fills
' the grid, sums stock per row, calls casestockcurrent for the breakdown column, then applies the
' column caption and colouring choice from the sales setup. Key presses on the grid extend or trim
' a search text and rebuild the list with the same steps, while key release refreshes the current
' row's quantity labels. All queries share the form-level cmd and reader over cnt, so each reader
' is closed before the next command runs. Other handlers export the grid to an Excel workbook and
' open related forms.
Imports System.Drawing.Printing
Partial Public Class stockreportretail
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Order matters here: stock totals must be in column 5 before casestockcurrent reads them, and
    ''' the colour setting must be read from salessetup before the colouring loop tests
    ''' cmbcolourstock.
    ''' </summary>
    Private Sub stockreportshort_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Secondary controls start hidden when the form opens.
        GroupBox2.Hide()
        PictureBox1.Hide()
        DataGridView2.Hide()
        Try


            DataGridView1itemlist.Rows.Clear()
            cmd = New OleDb.OleDbCommand("select serialno,productname,companyname,pack1,unitname from productname order by productname asc", cnt)
            reader = cmd.ExecuteReader()
            Do While reader.Read
                ' Column 5 starts at 0 and is overwritten with the stock total in the next loop;
                ' column 6 is left for the case breakdown.
                DataGridView1itemlist.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4), 0)


            Loop
            reader.Close()
            ' Runs one SUM query per listed product name; SUM yields a single row, which is DBNull
            ' when the product has no stock entries, and that case is stored as 0.
            For c As Integer = 0 To DataGridView1itemlist.Rows.Count - 1
                cmd = New OleDb.OleDbCommand("select sum(totalstock) from stockentry where productname =?", cnt)
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1itemlist.Rows(c).Cells(1).Value))
                reader = cmd.ExecuteReader()
                Do While reader.Read
                    If IsDBNull(reader.Item(0)) = True Then
                        DataGridView1itemlist.Rows(c).Cells(5).Value = 0


                    Else

                        DataGridView1itemlist.Rows(c).Cells(5).Value = reader.Item(0)

                    End If
                Loop
                reader.Close()

            Next
        Catch ex As Exception
            ' A failure here only shows its message; the breakdown and settings steps below still
            ' run on whatever rows were loaded.
            MsgBox(ex.Message)
        End Try

        casestockcurrent()

        ' If salessetup holds several rows, the last one read sets both the column 6 caption and
        ' the colour flag.
        cmd = New OleDb.OleDbCommand("select qtyloosename,stockclourshow from salessetup", cnt)
        reader = cmd.ExecuteReader()


        Do While reader.Read
            DataGridView1itemlist.Columns(6).HeaderText = reader.Item(0)
            cmbcolourstock.Text = reader.Item(1)
        Loop
        reader.Close()
        ' Only the text Y turns colouring on; any non-zero total, including a negative one, is
        ' green, and zero is red.
        If cmbcolourstock.Text = "Y" Then
            For c As Integer = 0 To DataGridView1itemlist.Rows.Count - 1
                If Val(DataGridView1itemlist.Rows(c).Cells(5).Value) <> 0 Then
                    DataGridView1itemlist.Rows(c).Cells(5).Style.BackColor = Color.PaleGreen
                Else
                    DataGridView1itemlist.Rows(c).Cells(5).Style.BackColor = Color.Red
                End If

            Next
        End If

    End Sub
    ''' <summary>
    ''' Fills column 6 of every row with a "cases - loose" string built from the stock total in
    ''' column 5 and the product's pack2 size. Because the query's first column is the constant 1,
    ''' each matching product row takes the breakdown branch; a name with no productname row leaves
    ''' column 6 untouched.
    ''' </summary>
    Sub casestockcurrent()
        Try
            Dim LOOSEqty As String = ""
            For c As Integer = 0 To DataGridView1itemlist.Rows.Count - 1


                cmd = New OleDb.OleDbCommand("select 1,pr.pack2 from productname pr where pr.productname=?", cnt)
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1itemlist.Rows(c).Cells(1).Value))
                reader = cmd.ExecuteReader()
                Do While reader.Read

                    If IsDBNull(reader.Item(0)) = True Then
                        If DataGridView1itemlist.Rows(c).Cells(1).Value = "" Then
                            DataGridView1itemlist.Rows(c).Cells(0).Value = ""
                        Else
                            DataGridView1itemlist.Rows(c).Cells(0).Value = 0
                        End If

                    ElseIf reader.Item(0) = 0 Then
                        If DataGridView1itemlist.Rows(c).Cells(1).Value = "" Then
                            DataGridView1itemlist.Rows(c).Cells(0).Value = ""
                        Else
                            DataGridView1itemlist.Rows(c).Cells(0).Value = 0
                        End If

                    Else


                        Dim LOOSEresult As String = ""
                        Dim CaseCount As Integer = 0
                        Dim Pack2 As Integer = 0
                        ' Counts up unit by unit and rolls every pack2 units into a case: with
                        ' stock 25 and pack2 12, Pack2 reaches 12 twice and resets, giving 2 - 1.
                        ' A DBNull or zero pack2 never matches, so stock 25 gives 0 - 25, and a
                        ' total of 0 or less skips the loop, giving 0 - 0.
                        For i As Double = 0 To Val(DataGridView1itemlist.Rows(c).Cells(5).Value) - 1

                            Pack2 += 1


                            If Not IsDBNull(reader.Item(1)) AndAlso Pack2 = reader.Item(1) Then
                                CaseCount += 1

                                Pack2 = 0
                            End If

                        Next

                        LOOSEresult = CaseCount & " - " & Pack2
                        DataGridView1itemlist.Rows(c).Cells(6).Value = LOOSEresult
                    End If

                Loop
                reader.Close()

            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Column 0 holds the serial number; this box only shows or hides it.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked = True Then
            DataGridView1itemlist.Columns(0).Visible = True
        Else
            DataGridView1itemlist.Columns(0).Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Rebuilds the list on each typed character: the search text kept in lblsearch is edited, then
    ''' the list is requeried and its stock totals, breakdown and colours are recomputed the same
    ''' way as on load.
    ''' </summary>
    Private Sub DataGridView1ALLNOBATCH_KeyPress(sender As Object, e As KeyPressEventArgs) Handles DataGridView1itemlist.KeyPress
        ' The like-search setting is reread on every key press, so a change to settingoption
        ' applies from the next key without reopening the form; if there are several rows, the
        ' last one read wins.
        cmd = New OleDb.OleDbCommand("select searchlikeproduct from settingoption", cnt)
        reader = cmd.ExecuteReader()


        Do While reader.Read
            likeproduct = reader.Item(0)
        Loop
        reader.Close()

        ' Control characters other than Backspace and Enter leave the search text and the list
        ' unchanged, while the breakdown and colouring below still run.
        If Char.IsControl(e.KeyChar) AndAlso Asc(e.KeyChar) <> 8 AndAlso Asc(e.KeyChar) <> 13 Then

        Else
            ' Backspace drops the last character and does nothing when the text is already empty;
            ' Enter keeps the text unchanged but still reruns the search.
            If Asc(e.KeyChar) = 8 Then
                If lblsearch.Text <> "" Then
                    lblsearch.Text = lblsearch.Text.Remove(lblsearch.Text.Count - 1, 1)
                End If
            Else
                If Asc(e.KeyChar) <> 13 Then
                    lblsearch.Text = lblsearch.Text & e.KeyChar
                End If
            End If
            ' A setting of 0 matches names that start with the text, so ab finds abc but not cab;
            ' any other value matches the text anywhere in the name.
            If likeproduct = 0 Then
                reader.Close()
                DataGridView1itemlist.Rows.Clear()
                cmd = New OleDb.OleDbCommand("select distinct serialno,productname,companyname,pack1,unitname from productname where productname like ? order by productname asc", cnt)
                cmd.Parameters.AddWithValue("?", lblsearch.Text & "%")
                reader = cmd.ExecuteReader()
                Do While reader.Read
                    DataGridView1itemlist.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4), 0)


                Loop
                reader.Close()

                For c As Integer = 0 To DataGridView1itemlist.Rows.Count - 1
                    cmd = New OleDb.OleDbCommand("select sum(totalstock) from stockentry where productname =?", cnt)
                    cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1itemlist.Rows(c).Cells(1).Value))
                    reader = cmd.ExecuteReader()
                    Do While reader.Read
                        If IsDBNull(reader.Item(0)) = True Then
                            DataGridView1itemlist.Rows(c).Cells(5).Value = 0


                        Else
                            DataGridView1itemlist.Rows(c).Cells(5).Value = reader.Item(0)

                        End If
                    Loop
                    reader.Close()

                Next

            Else


            ' Contains search: the text is wrapped in % on both sides.
            DataGridView1itemlist.Rows.Clear()
            cmd = New OleDb.OleDbCommand("select distinct serialno,productname,companyname,pack1,unitname from productname where productname like ? order by productname asc", cnt)
                cmd.Parameters.AddWithValue("?", "%" & lblsearch.Text & "%")
                reader = cmd.ExecuteReader()
                Do While reader.Read
                    DataGridView1itemlist.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4), 0)


                Loop
                reader.Close()

                For c As Integer = 0 To DataGridView1itemlist.Rows.Count - 1
                    cmd = New OleDb.OleDbCommand("select sum(totalstock) from stockentry where productname =?", cnt)
                    cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1itemlist.Rows(c).Cells(1).Value))
                    reader = cmd.ExecuteReader()
                    Do While reader.Read
                        If IsDBNull(reader.Item(0)) = True Then
                            DataGridView1itemlist.Rows(c).Cells(5).Value = 0


                        Else
                            DataGridView1itemlist.Rows(c).Cells(5).Value = reader.Item(0)

                        End If
                    Loop
                    reader.Close()

                Next

            End If

        End If
        ' Same breakdown as casestockcurrent, repeated inline over the filtered rows; see the
        ' worked example there.
        Try
            Dim LOOSEqty As String = ""
            For c As Integer = 0 To DataGridView1itemlist.Rows.Count - 1


                cmd = New OleDb.OleDbCommand("select 1,pr.pack2 from productname pr where pr.productname=?", cnt)
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1itemlist.Rows(c).Cells(1).Value))
                reader = cmd.ExecuteReader()
                Do While reader.Read

                    If IsDBNull(reader.Item(0)) = True Then
                        If DataGridView1itemlist.Rows(c).Cells(1).Value = "" Then
                            DataGridView1itemlist.Rows(c).Cells(0).Value = ""
                        Else
                            DataGridView1itemlist.Rows(c).Cells(0).Value = 0
                        End If

                    ElseIf reader.Item(0) = 0 Then
                        If DataGridView1itemlist.Rows(c).Cells(1).Value = "" Then
                            DataGridView1itemlist.Rows(c).Cells(0).Value = ""
                        Else
                            DataGridView1itemlist.Rows(c).Cells(0).Value = 0
                        End If

                    Else


                        Dim LOOSEresult As String = ""
                        Dim CaseCount As Integer = 0
                        Dim Pack2 As Integer = 0
                        For i As Double = 0 To Val(DataGridView1itemlist.Rows(c).Cells(5).Value) - 1

                            Pack2 += 1


                            If Not IsDBNull(reader.Item(1)) AndAlso Pack2 = reader.Item(1) Then
                                CaseCount += 1

                                Pack2 = 0
                            End If

                        Next

                        LOOSEresult = CaseCount & " - " & Pack2
                        DataGridView1itemlist.Rows(c).Cells(6).Value = LOOSEresult
                    End If

                Loop
                reader.Close()

            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        ' Colouring uses the flag loaded with the form, since cmbcolourstock is not reread here.
        If cmbcolourstock.Text = "Y" Then
            For c As Integer = 0 To DataGridView1itemlist.Rows.Count - 1
                If Val(DataGridView1itemlist.Rows(c).Cells(5).Value) <> 0 Then
                    DataGridView1itemlist.Rows(c).Cells(5).Style.BackColor = Color.PaleGreen
                Else
                    DataGridView1itemlist.Rows(c).Cells(5).Style.BackColor = Color.Red
                End If

            Next
        End If
    End Sub

    ''' <summary>
    ''' Runs after every key release, including arrow keys that move the current row, so the labels
    ''' follow the selected product.
    ''' </summary>
    Private Sub DataGridView1ALLNOBATCH_KeyUp(sender As Object, e As KeyEventArgs) Handles DataGridView1itemlist.KeyUp
        For c As Integer = 0 To DataGridView1itemlist.Rows.Count - 1
            If cmbcolourstock.Text = "Y" Then
                If Val(DataGridView1itemlist.Rows(c).Cells(5).Value) <> 0 Then
                    DataGridView1itemlist.Rows(c).Cells(5).Style.BackColor = Color.PaleGreen
                Else
                    DataGridView1itemlist.Rows(c).Cells(5).Style.BackColor = Color.Red
                End If
            End If

        Next


        ' The second grid is emptied each time, and the current row's total is then requeried into
        ' lblqtydata.
        DataGridView2.Rows.Clear()
        If DataGridView1itemlist.Rows.Count > 0 Then
            ' Reset so the single SUM row gives the label exactly that total; when the total is
            ' DBNull the label stays 0 and column 5 keeps its old value.
            lblqtydata.Text = 0
            cmd = New OleDb.OleDbCommand("select sum(totalstock) from stockentry  where productname=?", cnt)
            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1itemlist.CurrentRow.Cells(1).Value))
            reader = cmd.ExecuteReader()
            Do While reader.Read
                If IsDBNull(reader.Item(0)) = True Then
                    lblqtydata.Text = Val(lblqtydata.Text) + 0
                Else

                    lblqtydata.Text = Val(lblqtydata.Text) + reader.Item(0)

                    DataGridView1itemlist.CurrentRow.Cells(5).Value = lblqtydata.Text
                End If

            Loop
            reader.Close()


        End If
        ' The breakdown for the current row is computed only when chkqtyloose is ticked; otherwise
        ' lblqtyloose keeps its previous text.
        If chkqtyloose.Checked = True Then
            If DataGridView1itemlist.Rows.Count > 0 Then

                Try
                    Dim LOOSEqty As String = ""

                    cmd = New OleDb.OleDbCommand("select 1,pr.pack2 from productname pr where pr.productname=?", cnt)
                    cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1itemlist.CurrentRow.Cells(1).Value))
                    reader = cmd.ExecuteReader()
                    Do While reader.Read
                        ' The pack size passes through lblconvpack and is read back with Val, so
                        ' an empty pack2 becomes 0 and never matches, leaving every unit loose.
                        lblconvpack.Text = reader.Item(1)
                        If IsDBNull(reader.Item(0)) = True Then
                            If lblqtyloose.Text = "" Then
                                lblqtyloose.Text = ""
                            Else
                                lblqtyloose.Text = 0
                            End If

                        ElseIf reader.Item(0) = 0 Then
                            If lblqtyloose.Text = "" Then
                                lblqtyloose.Text = ""
                            Else
                                lblqtyloose.Text = 0
                            End If

                        Else


                            Dim LOOSEresult As String = ""
                            Dim CaseCount As Integer = 0
                            Dim Pack2 As Integer = 0
                            ' Same counting as casestockcurrent but driven by lblqtydata: a total
                            ' of 30 with pack size 12 gives 2 - 6.
                            For i As Double = 0 To Val(lblqtydata.Text) - 1

                                Pack2 += 1


                                If Pack2 = Val(lblconvpack.Text) Then
                                    CaseCount += 1

                                    Pack2 = 0
                                End If

                            Next

                            LOOSEresult = CaseCount & " - " & Pack2
                            lblqtyloose.Text = LOOSEresult
                        End If

                    Loop
                    reader.Close()

                Catch ex As Exception
                    ' Closes the shared reader so the next command on cnt can open its own.
                    If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
                    MsgBox(ex.Message)
                End Try

            End If
        End If
        ' Called last, once the current row's quantity labels have been set.
        iteminfodetals()
    End Sub

    ''' <summary>
    ''' Writes the grid to a new workbook saved as Stock_Report.xlsx on the user's Desktop: one
    ''' header row of column captions, then one sheet row per grid row.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Dim excel_app As Microsoft.Office.Interop.Excel._Application = New Microsoft.Office.Interop.Excel.ApplicationClass()
        Dim workBook As Microsoft.Office.Interop.Excel._Workbook = excel_app.Workbooks.Add(Type.Missing)
        Dim workSheet As Microsoft.Office.Interop.Excel._Worksheet = Nothing

        Try
            workSheet = workBook.ActiveSheet
            workSheet.Name = "ExportedFromDatGrid"
            Dim cellRowIndex As Integer = 1
            Dim cellColumnIndex As Integer = 1
            Dim HiddenColCount As Integer = 0

            ' Column selection depends on the first row: if any of its cells is orange, only
            ' orange columns are exported; if none are, HiddenColCount stays 0 and every column is
            ' written. An empty grid makes Rows(0) throw, and the Catch reports the message.
            For m As Integer = 0 To DataGridView1itemlist.Columns.Count - 1
                If DataGridView1itemlist.Rows(0).Cells(m).Style.BackColor = Color.Orange Then

                    HiddenColCount = 1

                End If
            Next
            For i As Integer = 0 To DataGridView1itemlist.Columns.Count - 1
                If DataGridView1itemlist.Rows(0).Cells(i).Style.BackColor = Color.Orange Then
                    If cellRowIndex = 1 Then

                        workSheet.Cells(cellRowIndex, cellColumnIndex) = DataGridView1itemlist.Columns(i).HeaderText

                    End If

                    cellColumnIndex += 1
                End If
                If HiddenColCount = 0 Then
                    If cellRowIndex = 1 Then
                        workSheet.Cells(cellRowIndex, cellColumnIndex) = DataGridView1itemlist.Columns(i).HeaderText
                    End If

                    cellColumnIndex += 1
                End If
            Next

            ' The column index returns to 1 and the data starts on sheet row 2, under the
            ' captions.
            cellColumnIndex = 1
            cellRowIndex += 1


            For i As Integer = 0 To DataGridView1itemlist.Rows.Count - 1
                For j As Integer = 0 To DataGridView1itemlist.Columns.Count - 1
                    If DataGridView1itemlist.Rows(0).Cells(j).Style.BackColor = Color.Orange Then
                        ' Empty cells are written as 0.00. Under late-bound comparison, a cell
                        ' holding an empty string or numeric zero also equals Nothing, so those
                        ' cells export as 0.00 too.
                        If DataGridView1itemlist.Rows(i).Cells(j).Value <> Nothing Then

                            workSheet.Cells(cellRowIndex, cellColumnIndex) = DataGridView1itemlist.Rows(i).Cells(j).Value.ToString()


                            cellColumnIndex += 1
                        Else
                            workSheet.Cells(cellRowIndex, cellColumnIndex) = "0.00"


                            cellColumnIndex += 1
                        End If
                    End If
                    If HiddenColCount = 0 Then
                        If DataGridView1itemlist.Rows(i).Cells(j).Value <> Nothing Then

                            workSheet.Cells(cellRowIndex, cellColumnIndex) = DataGridView1itemlist.Rows(i).Cells(j).Value.ToString()


                            cellColumnIndex += 1
                        Else
                            workSheet.Cells(cellRowIndex, cellColumnIndex) = "0.00"


                            cellColumnIndex += 1
                        End If
                    End If
                Next

                cellColumnIndex = 1
                cellRowIndex += 1
            Next


            ' The path is fixed, so each export targets the same Desktop file name.
            workBook.SaveAs(Environment.GetFolderPath(Environment.SpecialFolder.Desktop) & "\Stock_Report.xlsx")

            MessageBox.Show("Export Successful")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            ' Runs on success or failure so that the Excel instance started above is told to quit,
            ' and the references are then dropped.
            excel_app.Quit()
            workBook = Nothing
            excel_app = Nothing
        End Try
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' AddOwnedForm ties the setup form to this one, so it stays above it and closes with it;
        ' My.Forms reuses a single default instance.
        AddOwnedForm(My.Forms.softwaresetup)
        My.Forms.softwaresetup.Show()
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        ' Same owned-form pattern, used here for product entry.
        AddOwnedForm(My.Forms.productnameentry)
        My.Forms.productnameentry.Show()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs)


    End Sub

End Class
