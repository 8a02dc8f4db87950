' Lists vegetable sale-return entries from salegreenvegreturn and totals their net amounts. Rows
' can be filtered by the homepage date on load, by a date range (Button2) or by an exact invoice
' number (Button1). Selecting a grid row loads that entry's item rows from
' salegreenvegdetailsreturn into DataGridView1, keyed on the entry number in column 4. Enter,
' Delete and Button6 copy the selected entry into the salegrennvegreturn or salevegetable forms
' and show them, and Button4 exports the list to Excel. Every query shares connection.cmd,
' connection.reader and connection.cnt, so each handler closes the reader before the next one can
' open it.
Imports System.Data.OleDb
Imports Microsoft.Office.Interop
Public Class saleupdatevegetablereturn

    ''' <summary>
    ''' Hides the invoice search button until an invoice number is entered, puts focus on the
    ''' invoice box, and lists entries for the homepage picker's date. The same date is used at both
    ''' ends of BETWEEN, so only that single day is matched.
    ''' </summary>
    Private Sub purupdale_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Button1.Hide()
        TextBox1.Select()
        Try
            txtnetamt.Text = 0
            DataGridView1registrationrpt.Rows.Clear()
            ' Dates are written as MM-dd-yyyy between # marks, the date literal form the OleDb SQL
            ' dialect reads for this table, so the order does not follow the PC's regional
            ' settings.
            connection.cmd = New OleDb.OleDbCommand("select entrydate,invno,totalnetamt,accountname,entryno from salegreenvegreturn where entrydate between #" & homepage.DATETIMEPIKER1today.Value.ToString("MM-dd-yyyy") & "# and #" & homepage.DATETIMEPIKER1today.Value.ToString("MM-dd-yyyy") & "# order by entryno asc", connection.cnt)
            connection.reader = connection.cmd.ExecuteReader
            While connection.reader.Read = True
                ' Grid columns are entry date, invoice number, net amount, account name and entry
                ' number; the other handlers read the entry number from column 4.
                DataGridView1registrationrpt.Rows.Add(connection.reader(0), connection.reader(1), connection.reader(2), connection.reader(3), connection.reader(4))
                ' Running total: Val reads the current text, and the row's totalnetamt is added to
                ' it, e.g. "120.5" plus 80.25 gives 200.75. Here the total is not rounded, unlike
                ' in the two search handlers.
                txtnetamt.Text = Val(txtnetamt.Text) + connection.reader(2)
            End While
            connection.reader.Close()
        Catch ex As Exception
            ' The reader lives on the shared connection object, so it is closed here as well.
            ' Otherwise the next handler would find it still open when it reuses the reader on the
            ' same connection.
            If connection.reader IsNot Nothing AndAlso Not connection.reader.IsClosed Then connection.reader.Close()
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Escape closes the form. Enter on an empty box moves on to the date range pickers. Enter with
    ''' text reveals Button1 and focuses it, so the next Enter runs the invoice search.
    ''' </summary>
    Private Sub TextBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox1.KeyDown
        If (e.KeyCode = Keys.Escape) Then
            Me.Close()
        End If
        If (e.KeyCode = Keys.Enter) Then
            If TextBox1.Text = "" Then
                DateTimePicker1start.Select()
            Else
                Button1.Show()
                Button1.Select()
            End If
        Else

        End If
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
    End Sub

    ''' <summary>
    ''' Lists entries whose date falls within the two pickers, with both ends included by BETWEEN,
    ''' then recolours rows and hands focus to the grid.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Try
            txtnetamt.Text = 0
            DataGridView1registrationrpt.Rows.Clear()
            connection.cmd = New OleDb.OleDbCommand("select entrydate,invno,totalnetamt,accountname,entryno from salegreenvegreturn where entrydate between #" & DateTimePicker1start.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1end.Value.ToString("MM-dd-yyyy") & "# order by entryno asc", connection.cnt)
            connection.reader = connection.cmd.ExecuteReader
            While connection.reader.Read = True
                DataGridView1registrationrpt.Rows.Add(connection.reader(0), connection.reader(1), connection.reader(2), connection.reader(3), connection.reader(4))
                ' The sum is rounded to two places and written with the invariant culture so the
                ' decimal mark is always a dot, which is the only separator Val reads back on the
                ' next row; e.g. 0.1 + 0.2 would otherwise show 0.30000000000000004 and becomes
                ' 0.3.
                txtnetamt.Text = Convert.ToString(Math.Round(Val(txtnetamt.Text) + connection.reader(2), 2), System.Globalization.CultureInfo.InvariantCulture)
            End While
            connection.reader.Close()
        Catch ex As Exception
            If connection.reader IsNot Nothing AndAlso Not connection.reader.IsClosed Then connection.reader.Close()
            MsgBox(ex.Message)
        End Try
        ' A row counts as selected when any of its five cells is selected; it is painted gray on
        ' white text, and every other row is reset to white with black text. Because each row is
        ' repainted, an old highlight never lingers after the selection moves.
        For i = 0 To DataGridView1registrationrpt.Rows.Count - 1
            If DataGridView1registrationrpt.Rows(i).Cells(0).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells(1).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells(2).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells(3).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells(4).Selected = True Then
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.BackColor = Color.Gray
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.ForeColor = Color.White
            Else
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.BackColor = Color.White
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.ForeColor = Color.Black
            End If
        Next
        ' Focus goes to the grid so that its KeyDown and KeyUp handlers receive the navigation,
        ' Enter and Delete keys that follow.
        DataGridView1registrationrpt.Select()
    End Sub

    Private Sub Button2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Button2.KeyDown
    End Sub

    ''' <summary>
    ''' Lists every entry with exactly the typed invoice number and totals them the same way as the
    ''' date search.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            txtnetamt.Text = 0
            DataGridView1registrationrpt.Rows.Clear()
            ' OleDb parameters are positional: the ? placeholder takes the first added parameter,
            ' and the name given to AddWithValue is not used for matching.
            connection.cmd = New OleDb.OleDbCommand("select entrydate,invno,totalnetamt,accountname,entryno from salegreenvegreturn where invno=?", connection.cnt)
            connection.cmd.Parameters.AddWithValue("@invno", TextBox1.Text)
            connection.reader = connection.cmd.ExecuteReader
            While connection.reader.Read = True
                DataGridView1registrationrpt.Rows.Add(connection.reader(0), connection.reader(1), connection.reader(2), connection.reader(3), connection.reader(4))
                txtnetamt.Text = Convert.ToString(Math.Round(Val(txtnetamt.Text) + connection.reader(2), 2), System.Globalization.CultureInfo.InvariantCulture)
            End While
            connection.reader.Close()
        Catch ex As Exception
            If connection.reader IsNot Nothing AndAlso Not connection.reader.IsClosed Then connection.reader.Close()
            MsgBox(ex.Message)
        End Try
        For i = 0 To DataGridView1registrationrpt.Rows.Count - 1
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
    ''' Recolours the rows for the clicked selection, then loads the clicked entry's item rows into
    ''' DataGridView1.
    ''' </summary>
    Private Sub DataGridView1registrationrpt_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1registrationrpt.CellClick
        For i = 0 To DataGridView1registrationrpt.Rows.Count - 1
            If DataGridView1registrationrpt.Rows(i).Cells(0).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells(1).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells(2).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells(3).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells(4).Selected = True Then
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.BackColor = Color.Gray
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.ForeColor = Color.White
            Else
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.BackColor = Color.White
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.ForeColor = Color.Black
            End If
        Next
        DataGridView1.Rows.Clear()
        ' Val turns the entry number cell into a number, and an empty or non-numeric cell becomes
        ' 0, so the query then looks for entryno 0. The fields read from 0 to 15 need at least 16
        ' columns both in the table and in DataGridView1.
        connection.cmd = New OleDb.OleDbCommand("select * from salegreenvegdetailsreturn where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(4).Value) & "", connection.cnt)
        connection.reader = connection.cmd.ExecuteReader
        While connection.reader.Read = True
            DataGridView1.Rows.Add(connection.reader(0), connection.reader(1), connection.reader(2), connection.reader(3), connection.reader(4), connection.reader(5), connection.reader(6), connection.reader(7), connection.reader(8), connection.reader(9), connection.reader(10), connection.reader(11), connection.reader(12), connection.reader(13), connection.reader(14), connection.reader(15))
        End While
        connection.reader.Close()
    End Sub

    ''' <summary>
    ''' Fires on clicks on cell content as well as CellClick; it repeats only the item load and
    ''' leaves the row colours alone.
    ''' </summary>
    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1registrationrpt.CellContentClick
        DataGridView1.Rows.Clear()
        connection.cmd = New OleDb.OleDbCommand("select * from salegreenvegdetailsreturn where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(4).Value) & "", connection.cnt)
        connection.reader = connection.cmd.ExecuteReader
        While connection.reader.Read = True
            DataGridView1.Rows.Add(connection.reader(0), connection.reader(1), connection.reader(2), connection.reader(3), connection.reader(4), connection.reader(5), connection.reader(6), connection.reader(7), connection.reader(8), connection.reader(9), connection.reader(10), connection.reader(11), connection.reader(12), connection.reader(13), connection.reader(14), connection.reader(15))
        End While
        connection.reader.Close()
    End Sub

    ''' <summary>
    ''' Handles three keys on the entry grid: Escape clears the highlight and returns to the date
    ''' pickers, Enter opens the entry in the return form, and Delete opens it in salevegetable.
    ''' </summary>
    Private Sub DataGridView1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1registrationrpt.KeyDown
        If (e.KeyCode = Keys.Escape) Then
            ' On Escape, selected rows get a white background and black text, and other rows get
            ' only black text.
            For i As Integer = 0 To Me.DataGridView1registrationrpt.Rows.Count - 1
                If DataGridView1registrationrpt.Rows(i).Cells(0).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells(1).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells(2).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells(3).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells(4).Selected = True Then
                    DataGridView1registrationrpt.Rows(i).DefaultCellStyle.BackColor = Color.White
                    DataGridView1registrationrpt.Rows(i).DefaultCellStyle.ForeColor = Color.Black
                Else
                    DataGridView1registrationrpt.Rows(i).DefaultCellStyle.ForeColor = Color.Black
                End If
            Next
            ' Focus returns to the start date so a new range can be keyed in.
            DateTimePicker1start.Select()
        End If
        ' Reads the full header row for the current entry number and copies its fields into
        ' salegrennvegreturn by column position. If no row matches, Rows(0) throws and the Catch
        ' shows the message, so the form is not opened.
        If ((e.KeyCode = Keys.Enter)) Then
            Try
                Dim ds As New DataSet
                Dim sql As String = "select * from salegreenvegreturn where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(4).Value) & ""
                Dim da As New OleDbDataAdapter(sql, connection.cnt)
                Dim cb As New OleDbCommandBuilder(da)
                da.Fill(ds, "salegreenvegreturn")
                ' Positions 0 to 13 map to the invoice, date, party, transport, amounts and tax
                ' fields in this order; positions 14 and 21 to 23 are not copied.
                salegrennvegreturn.txtinvnoauoto.Text = ds.Tables(0).Rows(0).Item(0)
                salegrennvegreturn.txtinvnoauoto.Text = ds.Tables(0).Rows(0).Item(0)
                salegrennvegreturn.DATETIMEPIKERreg.Text = ds.Tables(0).Rows(0).Item(1)
                salegrennvegreturn.txtname.Text = ds.Tables(0).Rows(0).Item(2)
                salegrennvegreturn.txtmobno.Text = ds.Tables(0).Rows(0).Item(3)
                salegrennvegreturn.txtaddress1.Text = ds.Tables(0).Rows(0).Item(4)
                salegrennvegreturn.txtinvnoparty.Text = ds.Tables(0).Rows(0).Item(5)
                salegrennvegreturn.txtvanno.Text = ds.Tables(0).Rows(0).Item(6)
                salegrennvegreturn.txttransportname.Text = ds.Tables(0).Rows(0).Item(7)
                salegrennvegreturn.ComboBox1.Text = ds.Tables(0).Rows(0).Item(8)
                salegrennvegreturn.cmbrefby.Text = ds.Tables(0).Rows(0).Item(9)
                salegrennvegreturn.txtamt.Text = ds.Tables(0).Rows(0).Item(10)
                salegrennvegreturn.txtdis.Text = ds.Tables(0).Rows(0).Item(11)
                salegrennvegreturn.txttax.Text = ds.Tables(0).Rows(0).Item(12)
                salegrennvegreturn.txtnetamt.Text = ds.Tables(0).Rows(0).Item(13)
                ' Positions 15 to 20 hold the transport, carrying, gaddi, labour, other charges
                ' and fare, and position 24 holds the notes.
                salegrennvegreturn.txttransportcharge.Text = ds.Tables(0).Rows(0).Item(15)
                salegrennvegreturn.txtcarringcharge.Text = ds.Tables(0).Rows(0).Item(16)
                salegrennvegreturn.txtgaddicharge.Text = ds.Tables(0).Rows(0).Item(17)
                salegrennvegreturn.txtlabourcharge.Text = ds.Tables(0).Rows(0).Item(18)
                salegrennvegreturn.txtothercharge.Text = ds.Tables(0).Rows(0).Item(19)
                salegrennvegreturn.txtfareamt.Text = ds.Tables(0).Rows(0).Item(20)
                salegrennvegreturn.txtnotes.Text = ds.Tables(0).Rows(0).Item(24)
                ' The total charge is rebuilt from the five charge boxes rather than read from the
                ' table, e.g. 100 + 50 + 0 + 25 + 10 gives 185; Val counts a blank box as 0.
                salegrennvegreturn.txttotalcharge.Text = Val(salegrennvegreturn.txttransportcharge.Text) + Val(salegrennvegreturn.txtcarringcharge.Text) + Val(salegrennvegreturn.txtgaddicharge.Text) + Val(salegrennvegreturn.txtlabourcharge.Text) + Val(salegrennvegreturn.txtothercharge.Text)
                salegrennvegreturn.DataGridView1.Rows.Clear()
                connection.cmd = New OleDb.OleDbCommand("select * from salegreenvegdetailsreturn where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(4).Value) & "", connection.cnt)
                connection.reader = connection.cmd.ExecuteReader
                While connection.reader.Read = True
                    ' The return form's grid gets the first 16 detail fields plus field 20 as its
                    ' seventeenth cell, so it needs at least 17 columns and the table at least 21
                    ' fields.
                    salegrennvegreturn.DataGridView1.Rows.Add(connection.reader(0), connection.reader(1), connection.reader(2), connection.reader(3), connection.reader(4), connection.reader(5), connection.reader(6), connection.reader(7), connection.reader(8), connection.reader(9), connection.reader(10), connection.reader(11), connection.reader(12), connection.reader(13), connection.reader(14), connection.reader(15), connection.reader(20))
                End While
                connection.reader.Close()
                ' The return form becomes owned by this one, so Windows keeps it above this form
                ' and minimizes and closes it along with it.
                Me.AddOwnedForm(salegrennvegreturn)
                salegrennvegreturn.Show()
                ' These settings come after Show, so the shown form's own Load has already run and
                ' cannot overwrite them.
                salegrennvegreturn.Button5.Hide()
                salegrennvegreturn.CheckBox1.Checked = True
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

        End If
        ' Copies header fields 0 to 13 and the return item rows of the current entry into
        ' salevegetable, then shows its btndel. The charge and notes fields are not copied on this
        ' path.
        If (e.KeyCode = Keys.Delete) Then
            Try
                Dim ds As New DataSet
                Dim sql As String = "select * from salegreenvegreturn where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(4).Value) & ""
                Dim da As New OleDbDataAdapter(sql, connection.cnt)
                Dim cb As New OleDbCommandBuilder(da)
                da.Fill(ds, "salegreenvegreturn")
                salevegetable.txtinvnoauoto.Text = ds.Tables(0).Rows(0).Item(0)
                salevegetable.txtinvnoauoto.Text = ds.Tables(0).Rows(0).Item(0)
                salevegetable.DATETIMEPIKERreg.Text = ds.Tables(0).Rows(0).Item(1)
                salevegetable.txtname.Text = ds.Tables(0).Rows(0).Item(2)
                salevegetable.txtmobno.Text = ds.Tables(0).Rows(0).Item(3)
                salevegetable.txtaddress1.Text = ds.Tables(0).Rows(0).Item(4)
                salevegetable.txtinvnoparty.Text = ds.Tables(0).Rows(0).Item(5)
                salevegetable.txtvanno.Text = ds.Tables(0).Rows(0).Item(6)
                salevegetable.txttransportname.Text = ds.Tables(0).Rows(0).Item(7)
                salevegetable.ComboBox1.Text = ds.Tables(0).Rows(0).Item(8)
                salevegetable.cmbrefby.Text = ds.Tables(0).Rows(0).Item(9)
                salevegetable.txtamt.Text = ds.Tables(0).Rows(0).Item(10)
                salevegetable.txtdis.Text = ds.Tables(0).Rows(0).Item(11)
                salevegetable.txttax.Text = ds.Tables(0).Rows(0).Item(12)
                salevegetable.txtnetamt.Text = ds.Tables(0).Rows(0).Item(13)
                salevegetable.DataGridView1.Rows.Clear()
                connection.cmd = New OleDb.OleDbCommand("select * from salegreenvegdetailsreturn where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(4).Value) & "", connection.cnt)
                connection.reader = connection.cmd.ExecuteReader
                While connection.reader.Read = True
                    ' Only the first 16 detail fields are copied here, one fewer cell than the
                    ' Enter path adds.
                    salevegetable.DataGridView1.Rows.Add(connection.reader(0), connection.reader(1), connection.reader(2), connection.reader(3), connection.reader(4), connection.reader(5), connection.reader(6), connection.reader(7), connection.reader(8), connection.reader(9), connection.reader(10), connection.reader(11), connection.reader(12), connection.reader(13), connection.reader(14), connection.reader(15))
                End While
                connection.reader.Close()
                Me.AddOwnedForm(salevegetable)
                salevegetable.Show()
                salevegetable.Button5.Hide()
                salevegetable.chkroundedoff.Checked = True
                salevegetable.btndel.Show()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

        End If

    End Sub

    ''' <summary>
    ''' Empty handler.
    ''' </summary>
    Private Sub Button1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Button1.KeyDown
    End Sub

    ''' <summary>
    ''' Enter moves to the end date, and Escape goes back to the invoice box.
    ''' </summary>
    Private Sub DateTimePicker1start_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DateTimePicker1start.KeyDown
        If (e.KeyCode = Keys.Enter) Then
            DateTimePicker1end.Select()
        ElseIf (e.KeyCode = Keys.Escape) Then
            TextBox1.Select()
        End If
    End Sub

    Private Sub DateTimePicker1start_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker1start.ValueChanged
    End Sub

    ''' <summary>
    ''' Enter moves to the date search button, and Escape jumps straight to the entry grid.
    ''' </summary>
    Private Sub DateTimePicker1end_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DateTimePicker1end.KeyDown
        If (e.KeyCode = Keys.Enter) Then
            Button2.Select()
        End If
        If (e.KeyCode = Keys.Escape) Then
            DataGridView1registrationrpt.Select()
        End If
    End Sub

    Private Sub DateTimePicker1end_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker1end.ValueChanged
    End Sub

    ''' <summary>
    ''' Exports the entry grid to a new Excel workbook through COM interop and saves it on the
    ''' desktop.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim app As New Excel.Application

        Dim book As Excel._Workbook = app.Workbooks.Add(Type.Missing)
        Dim sheet As Excel._Worksheet = Nothing

        Try
            sheet = CType(book.ActiveSheet, Excel._Worksheet)
            sheet.Name = "ExportedFromDatGrid"
            Dim Col As Integer = 1
            Dim Row As Integer = 1
            ' Export mode is decided from row 0 only. If any of its cells has an orange
            ' background, only the orange columns are exported. Otherwise every column is
            ' exported, e.g. with five columns and only column 2 orange, the sheet gets just that
            ' header in A1 and its values below. An empty grid makes Rows(0) throw, and the Catch
            ' reports it.
            Dim HiddenColMode As Integer = 0
            For x As Integer = 0 To DataGridView1registrationrpt.Columns.Count - 1
                If DataGridView1registrationrpt.Rows(0).Cells(x).Style.BackColor = Color.Orange Then HiddenColMode = 1
            Next
            For i As Integer = 0 To DataGridView1registrationrpt.Columns.Count - 1
                If DataGridView1registrationrpt.Rows(0).Cells(i).Style.BackColor = Color.Orange Then
                    If Row = 1 Then
                        ' Row 1 of the sheet holds the headers, and Col moves one step for each
                        ' exported column.
                        sheet.Cells(Row, Col) = DataGridView1registrationrpt.Columns(i).HeaderText
                    End If
                    Col += 1
                End If
                If HiddenColMode = 0 Then
                    If Row = 1 Then
                        sheet.Cells(Row, Col) = DataGridView1registrationrpt.Columns(i).HeaderText
                    End If
                    Col += 1
                End If
            Next
            Col = 1
            Row += 1
            For j As Integer = 0 To DataGridView1registrationrpt.Rows.Count - 1
                For i As Integer = 0 To DataGridView1registrationrpt.Columns.Count - 1
                    If DataGridView1registrationrpt.Rows(0).Cells(i).Style.BackColor = Color.Orange Then
                        ' Data starts on sheet row 2. A cell with no value is written as "0.00" so
                        ' the columns stay aligned, and Col resets to 1 after each grid row.
                        If DataGridView1registrationrpt.Rows(j).Cells(i).Value <> Nothing Then
                            sheet.Cells(Row, Col) = DataGridView1registrationrpt.Rows(j).Cells(i).Value.ToString()
                            Col += 1
                        Else
                            sheet.Cells(Row, Col) = "0.00"
                            Col += 1
                        End If
                    End If
                    If HiddenColMode = 0 Then
                        If DataGridView1registrationrpt.Rows(j).Cells(i).Value <> Nothing Then
                            sheet.Cells(Row, Col) = DataGridView1registrationrpt.Rows(j).Cells(i).Value.ToString()
                            Col += 1
                        Else
                            sheet.Cells(Row, Col) = "0.00"
                            Col += 1
                        End If
                    End If
                Next
                Col = 1
                Row += 1
            Next
            ' The path is the current user's desktop, and the file name is the same on every
            ' export.
            book.SaveAs(Environment.GetFolderPath(Environment.SpecialFolder.Desktop) + "\PUR_REPORT.xlsx", Type.Missing, Type.Missing, Type.Missing, Type.Missing, Type.Missing, Excel.XlSaveAsAccessMode.xlNoChange, Type.Missing, Type.Missing, Type.Missing, Type.Missing, Type.Missing)
            MessageBox.Show("Export Successfull-> PUR REPORT")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            ' Quitting in Finally closes the Excel instance started here even when the export
            ' fails, and the local references are dropped afterwards.
            app.Quit()
            book = Nothing
            app = Nothing
        End Try
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Runs after every key release on the grid, so when arrow keys move the current row, the
    ''' highlight and the item grid follow it.
    ''' </summary>
    Private Sub DataGridView1registrationrpt_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1registrationrpt.KeyUp
        For i = 0 To DataGridView1registrationrpt.Rows.Count - 1
            If DataGridView1registrationrpt.Rows(i).Cells(0).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells(1).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells(2).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells(3).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells(4).Selected = True Then
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.BackColor = Color.Gray
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.ForeColor = Color.White
            Else
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.BackColor = Color.White
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.ForeColor = Color.Black
            End If
        Next
        DataGridView1.Rows.Clear()
        connection.cmd = New OleDb.OleDbCommand("select * from salegreenvegdetailsreturn where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(4).Value) & "", connection.cnt)
        connection.reader = connection.cmd.ExecuteReader
        While connection.reader.Read = True
            DataGridView1.Rows.Add(connection.reader(0), connection.reader(1), connection.reader(2), connection.reader(3), connection.reader(4), connection.reader(5), connection.reader(6), connection.reader(7), connection.reader(8), connection.reader(9), connection.reader(10), connection.reader(11), connection.reader(12), connection.reader(13), connection.reader(14), connection.reader(15))
        End While
        connection.reader.Close()
    End Sub

    ''' <summary>
    ''' Fills salevegetable from the sale tables salegreenveg and salegreenvegdetails, looked up by
    ''' the entry number of the selected return row. It copies the same header fields 0 to 13 and
    ''' the first 16 item fields as the Delete path does, then shows the form with btndel visible.
    ''' If no sale row has that number, Rows(0) throws and the Catch shows the message.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Try
            Dim ds As New DataSet
            Dim sql As String = "select * from salegreenveg where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(4).Value) & ""
            Dim da As New OleDbDataAdapter(sql, connection.cnt)
            Dim cb As New OleDbCommandBuilder(da)
            da.Fill(ds, "salegreenveg")
            salevegetable.txtinvnoauoto.Text = ds.Tables(0).Rows(0).Item(0)
            salevegetable.txtinvnoauoto.Text = ds.Tables(0).Rows(0).Item(0)
            salevegetable.DATETIMEPIKERreg.Text = ds.Tables(0).Rows(0).Item(1)
            salevegetable.txtname.Text = ds.Tables(0).Rows(0).Item(2)
            salevegetable.txtmobno.Text = ds.Tables(0).Rows(0).Item(3)
            salevegetable.txtaddress1.Text = ds.Tables(0).Rows(0).Item(4)
            salevegetable.txtinvnoparty.Text = ds.Tables(0).Rows(0).Item(5)
            salevegetable.txtvanno.Text = ds.Tables(0).Rows(0).Item(6)
            salevegetable.txttransportname.Text = ds.Tables(0).Rows(0).Item(7)
            salevegetable.ComboBox1.Text = ds.Tables(0).Rows(0).Item(8)
            salevegetable.cmbrefby.Text = ds.Tables(0).Rows(0).Item(9)
            salevegetable.txtamt.Text = ds.Tables(0).Rows(0).Item(10)
            salevegetable.txtdis.Text = ds.Tables(0).Rows(0).Item(11)
            salevegetable.txttax.Text = ds.Tables(0).Rows(0).Item(12)
            salevegetable.txtnetamt.Text = ds.Tables(0).Rows(0).Item(13)
            salevegetable.DataGridView1.Rows.Clear()
            connection.cmd = New OleDb.OleDbCommand("select * from salegreenvegdetails where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(4).Value) & "", connection.cnt)
            connection.reader = connection.cmd.ExecuteReader
            While connection.reader.Read = True
                salevegetable.DataGridView1.Rows.Add(connection.reader(0), connection.reader(1), connection.reader(2), connection.reader(3), connection.reader(4), connection.reader(5), connection.reader(6), connection.reader(7), connection.reader(8), connection.reader(9), connection.reader(10), connection.reader(11), connection.reader(12), connection.reader(13), connection.reader(14), connection.reader(15))
            End While
            connection.reader.Close()
            Me.AddOwnedForm(salevegetable)
            salevegetable.Show()
            salevegetable.Button5.Hide()
            salevegetable.chkroundedoff.Checked = True
            salevegetable.btndel.Show()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
