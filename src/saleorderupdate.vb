' Lists sale orders from the saleorderquick table in a five-column grid. The grid can be loaded
' for one day on load, for a date range, or for a single entry number. Arrow keys, clicks and
' searches repaint the selected row in gray. Enter, Delete or Button6 on a row reads the matching
' saleentrywho header and salewhosaledetail lines into the saleentrywho form, opened in update or
' delete mode. Button4 copies the grid into an Excel workbook on the desktop. All queries go
' through the shared cmd and reader variables and the cnt connection, so each reader is closed
' before the next command runs.
Imports System.Data.OleDb
Imports Microsoft.Office.Interop

Public Class saleorderupdate

    ''' <summary>
    ''' On load, Button1 is hidden and the caret is put in TextBox1. The grid is then filled with
    ''' the orders whose entrydate falls on the date held by homepage.DATETIMEPIKER1today.
    ''' </summary>
    Private Sub purupdale_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Button1.Hide()
        TextBox1.Select()

        Try
            ' The total box is reset first, so the running sum below starts from zero.
            txtnetamt.Text = 0
            DataGridView1registrationrpt.Rows.Clear()
            ' The same date is used for both ends of BETWEEN, which is inclusive, so only that one
            ' day matches. The dates go inside # delimiters in month-day-year order, which is how
            ' Access-style SQL reads date literals. The query selects entryno twice. The second
            ' copy becomes grid column 4, which the row-opening handlers read as the key.
            cmd = New OleDbCommand("select distinct entrydate,entryno,0,customername,customermob,entryno from saleorderquick where entrydate between #" & homepage.DATETIMEPIKER1today.Value.ToString("MM-dd-yyyy") & "# and #" & homepage.DATETIMEPIKER1today.Value.ToString("MM-dd-yyyy") & "# order by entryno asc", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                ' Grid columns are entrydate, entryno, the literal 0, "customername - customermob"
                ' and entryno. The highlight loops index Cells(0) to Cells(4) and depend on this
                ' five-column layout.
                Dim row As Object() = New Object() {reader(0), reader(1), reader(2), reader.Item(3) & " - " & reader.Item(4), reader(5)}
                DataGridView1registrationrpt.Rows.Add(row)
                ' reader(2) is the constant 0 column of the query, so every addition here adds
                ' zero to the total.
                txtnetamt.Text = Val(txtnetamt.Text) + reader(2)
            End While
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Drives keyboard navigation from the entry-number box. Escape closes the form. Enter on an
    ''' empty box moves on to the date range.
    ''' </summary>
    Private Sub TextBox1_KeyDown(sender As Object, e As KeyEventArgs) Handles TextBox1.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
        ' With text present, Enter reveals and focuses Button1, so the next Enter runs the
        ' single-entry search in Button1_Click.
        If e.KeyCode = Keys.Enter Then
            If TextBox1.Text = "" Then
                DateTimePicker1start.Select()
            Else
                Button1.Show()
                Button1.Select()
            End If
        End If
    End Sub

    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged

    End Sub

    ''' <summary>
    ''' Date-range search. It refills the grid for the two pickers, repaints the selection, then
    ''' moves focus into the grid so arrow keys and Enter work at once.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Try
            txtnetamt.Text = 0
            DataGridView1registrationrpt.Rows.Clear()
            ' Same query as on load, but the range runs from DateTimePicker1start to
            ' DateTimePicker1end, both days included. If start is later than end, BETWEEN matches
            ' nothing and the grid stays empty.
            cmd = New OleDbCommand("select distinct entrydate,entryno,0,customername,customermob,entryno from saleorderquick where entrydate between #" & DateTimePicker1start.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1end.Value.ToString("MM-dd-yyyy") & "# order by entryno asc", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                Dim row As Object() = New Object() {reader(0), reader(1), reader(2), reader.Item(3) & " - " & reader.Item(4), reader(5)}
                DataGridView1registrationrpt.Rows.Add(row)
                ' Here the total is rounded to two places after each addition. The load and
                ' entry-number paths do not round.
                txtnetamt.Text = Math.Round(Val(txtnetamt.Text) + reader(2), 2)
            End While
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        ' Repaints every row: gray on white if any of its five cells is selected, white on black
        ' otherwise. The same loop runs after clicks and key releases, so the colour tracks the
        ' current row.
        For kk As Integer = 0 To DataGridView1registrationrpt.Rows.Count - 1


            If (DataGridView1registrationrpt.Rows(kk).Cells(0).Selected = True Or DataGridView1registrationrpt.Rows(kk).Cells(1).Selected = True Or DataGridView1registrationrpt.Rows(kk).Cells(2).Selected = True Or DataGridView1registrationrpt.Rows(kk).Cells(3).Selected = True Or DataGridView1registrationrpt.Rows(kk).Cells(4).Selected) Then
                DataGridView1registrationrpt.Rows(kk).DefaultCellStyle.BackColor = Color.Gray
                DataGridView1registrationrpt.Rows(kk).DefaultCellStyle.ForeColor = Color.White
            Else
                DataGridView1registrationrpt.Rows(kk).DefaultCellStyle.BackColor = Color.White
                DataGridView1registrationrpt.Rows(kk).DefaultCellStyle.ForeColor = Color.Black
            End If
        Next
        DataGridView1registrationrpt.Select()
    End Sub

    Private Sub Button2_KeyDown(sender As Object, e As KeyEventArgs) Handles Button2.KeyDown




    End Sub

    ''' <summary>
    ''' Single-entry search. The button hides itself and the caret goes back to TextBox1 before
    ''' querying, ready for the next number.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Button1.Hide()
        TextBox1.Select()
        Try
            txtnetamt.Text = 0
            DataGridView1registrationrpt.Rows.Clear()
            ' This is the only query in the form that uses a parameter. OleDb matches "?"
            ' placeholders by position, not by name, so the "@entryno" name below is only a label.
            cmd = New OleDbCommand("select distinct entrydate,entryno,0,customername,customermob,entryno from saleorderquick where entryno=?", cnt)
            ' Val keeps only the leading number of the text. For example, "12ab" searches entry
            ' 12, and text with no leading digits searches entry 0.
            cmd.Parameters.AddWithValue("@entryno", Val(TextBox1.Text))
            reader = cmd.ExecuteReader
            While reader.Read
                Dim row As Object() = New Object() {reader(0), reader(1), reader(2), reader.Item(3) & " - " & reader.Item(4), reader(5)}
                DataGridView1registrationrpt.Rows.Add(row)
                ' As on load, the summed column is the literal 0.
                txtnetamt.Text = Val(txtnetamt.Text) + reader(2)
            End While
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        For kk As Integer = 0 To DataGridView1registrationrpt.Rows.Count - 1


            If (DataGridView1registrationrpt.Rows(kk).Cells(0).Selected = True Or DataGridView1registrationrpt.Rows(kk).Cells(1).Selected = True Or DataGridView1registrationrpt.Rows(kk).Cells(2).Selected = True Or DataGridView1registrationrpt.Rows(kk).Cells(3).Selected = True Or DataGridView1registrationrpt.Rows(kk).Cells(4).Selected) Then
                DataGridView1registrationrpt.Rows(kk).DefaultCellStyle.BackColor = Color.Gray
                DataGridView1registrationrpt.Rows(kk).DefaultCellStyle.ForeColor = Color.White
            Else
                DataGridView1registrationrpt.Rows(kk).DefaultCellStyle.BackColor = Color.White
                DataGridView1registrationrpt.Rows(kk).DefaultCellStyle.ForeColor = Color.Black
            End If
        Next
        DataGridView1registrationrpt.Select()
    End Sub

    ''' <summary>
    ''' After a mouse click changes the selection, this repaints the rows with the same
    ''' gray-or-white rule used after a search.
    ''' </summary>
    Private Sub DataGridView1registrationrpt_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1registrationrpt.CellClick
        For kk As Integer = 0 To DataGridView1registrationrpt.Rows.Count - 1


            If (DataGridView1registrationrpt.Rows(kk).Cells(0).Selected = True Or DataGridView1registrationrpt.Rows(kk).Cells(1).Selected = True Or DataGridView1registrationrpt.Rows(kk).Cells(2).Selected = True Or DataGridView1registrationrpt.Rows(kk).Cells(3).Selected = True Or DataGridView1registrationrpt.Rows(kk).Cells(4).Selected) Then
                DataGridView1registrationrpt.Rows(kk).DefaultCellStyle.BackColor = Color.Gray
                DataGridView1registrationrpt.Rows(kk).DefaultCellStyle.ForeColor = Color.White
            Else
                DataGridView1registrationrpt.Rows(kk).DefaultCellStyle.BackColor = Color.White
                DataGridView1registrationrpt.Rows(kk).DefaultCellStyle.ForeColor = Color.Black
            End If
        Next
    End Sub

    Private Sub DataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1registrationrpt.CellContentClick

    End Sub

    ''' <summary>
    ''' Keyboard actions on the grid. Escape recolours rows and hands focus to the start date. Enter
    ''' opens the current order for update. Delete opens it in delete mode.
    ''' </summary>
    Private Sub DataGridView1_KeyDown(sender As Object, e As KeyEventArgs) Handles DataGridView1registrationrpt.KeyDown

        ' On Escape, selected rows get a white background and unselected rows get black text.
        ' Focus then returns to the date range, continuing the navigation chain backwards.
        If e.KeyCode = Keys.Escape Then
            For kk As Integer = 0 To DataGridView1registrationrpt.Rows.Count - 1
                If (DataGridView1registrationrpt.Rows(kk).Cells(0).Selected = True Or DataGridView1registrationrpt.Rows(kk).Cells(1).Selected = True Or DataGridView1registrationrpt.Rows(kk).Cells(2).Selected = True Or DataGridView1registrationrpt.Rows(kk).Cells(3).Selected = True Or DataGridView1registrationrpt.Rows(kk).Cells(4).Selected) Then
                    DataGridView1registrationrpt.Rows(kk).DefaultCellStyle.BackColor = Color.White
                Else
                    DataGridView1registrationrpt.Rows(kk).DefaultCellStyle.ForeColor = Color.Black
                End If
            Next
            DateTimePicker1start.Select()

        End If
        ' Enter loads the order under CurrentRow into saleentrywho. Any failure, such as no
        ' current row or no matching header, ends in the message box.
        If e.KeyCode = Keys.Enter Then

            Try
                Dim ds As New DataSet
                Dim sql As String

                ' The key is grid column 4, the second entryno from the list query, passed through
                ' Val and spliced into the SQL as a number.
                sql = "select * from saleentrywho where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(4).Value) & ""
                Dim da As New OleDbDataAdapter(sql, cnt)
                Dim cb As New OleDbCommandBuilder(da)
                da.Fill(ds, "saleentrywho")

                ' Fields are copied by column position, so the saleentrywho table's column order
                ' must stay as read here. If no header row matches, Rows(0) throws and nothing
                ' after this line runs. Positions 1, 27, 28 and 30 are not copied.
                saleentrywho.txtentryno.Text = ds.Tables(0).Rows(0).Item(0)
                ' The invoice number shown is taken from grid column 1, the entryno from
                ' saleorderquick, rather than from the fetched header.
                saleentrywho.txtinvno.Text = DataGridView1registrationrpt.CurrentRow.Cells(1).Value
                saleentrywho.txtseries.Text = ds.Tables(0).Rows(0).Item(2)
                saleentrywho.DATETIMEPIKERreg.Text = ds.Tables(0).Rows(0).Item(3)
                saleentrywho.txttime.Text = ds.Tables(0).Rows(0).Item(4)                                                      'TIME
                saleentrywho.txtname.Text = ds.Tables(0).Rows(0).Item(5)                                                      'account name
                saleentrywho.txtaddress1.Text = ds.Tables(0).Rows(0).Item(6)
                saleentrywho.txtaddress2.Text = ds.Tables(0).Rows(0).Item(7)
                saleentrywho.txtmobno.Text = ds.Tables(0).Rows(0).Item(8)
                ' cmbrefby is written again from position 25 further down, so that later value is
                ' the one left in the box.
                saleentrywho.cmbrefby.Text = ds.Tables(0).Rows(0).Item(9)
                saleentrywho.txtnotes.Text = ds.Tables(0).Rows(0).Item(10)         'notes
                saleentrywho.txtamt.Text = ds.Tables(0).Rows(0).Item(11)
                saleentrywho.txtdis.Text = ds.Tables(0).Rows(0).Item(12)
                saleentrywho.txttax.Text = ds.Tables(0).Rows(0).Item(13)                                'tax
                saleentrywho.txtadj.Text = ds.Tables(0).Rows(0).Item(14)
                saleentrywho.txtfrieghtamt.Text = ds.Tables(0).Rows(0).Item(15)
                saleentrywho.txtcashdisper.Text = ds.Tables(0).Rows(0).Item(16)
                saleentrywho.txtcashdisamt.Text = ds.Tables(0).Rows(0).Item(17)
                saleentrywho.txtrounded.Text = ds.Tables(0).Rows(0).Item(18)
                saleentrywho.txtnetamt.Text = ds.Tables(0).Rows(0).Item(19)         'total
                saleentrywho.txtreceiveamt.Text = ds.Tables(0).Rows(0).Item(20)
                saleentrywho.cmbinvmode.Text = ds.Tables(0).Rows(0).Item(21)
                saleentrywho.txttranportname.Text = ds.Tables(0).Rows(0).Item(22)
                saleentrywho.txtvehicalno.Text = ds.Tables(0).Rows(0).Item(23)
                saleentrywho.txtewaybillno.Text = ds.Tables(0).Rows(0).Item(24)
                saleentrywho.cmbrefby.Text = ds.Tables(0).Rows(0).Item(25)
                saleentrywho.txtorderno.Text = ds.Tables(0).Rows(0).Item(26)
                saleentrywho.txtchallanno.Text = ds.Tables(0).Rows(0).Item(29)
                saleentrywho.txtroadpermitno.Text = ds.Tables(0).Rows(0).Item(31)
                saleentrywho.txtdispatchdocno.Text = ds.Tables(0).Rows(0).Item(32)
                saleentrywho.txtdispatchthrough.Text = ds.Tables(0).Rows(0).Item(33)
                saleentrywho.txtdestination.Text = ds.Tables(0).Rows(0).Item(34)
                saleentrywho.txttermofdelivery.Text = ds.Tables(0).Rows(0).Item(35)


                purchaseentry.DataGridView1.Rows.Clear()
                ' Detail lines for the same entry number are read from salewhosaledetail and added
                ' to saleentrywho's own grid.
                cmd = New OleDbCommand("select * from salewhosaledetail where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(4).Value) & "", cnt)
                reader = cmd.ExecuteReader
                While reader.Read
                    ' The reader positions are reordered to match saleentrywho.DataGridView1's
                    ' column order. The array has 29 values, so that grid needs exactly that many
                    ' columns in this order. Adding or moving a column there means changing this
                    ' list in all three places it appears.
                    Dim row As Object() = New Object() {reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), reader(12), reader(9), reader(14), reader(26), reader(10), reader(11), reader(13), reader(16), reader(15), reader(17), reader(18), reader(19), reader(20), reader(29), reader(30), reader(0), reader(25), reader(27), reader(28), reader(31), reader(24)}
                    saleentrywho.DataGridView1.Rows.Add(row)
                End While
                reader.Close()

                ' Registering saleentrywho as an owned form keeps it in front of this list and
                ' ties it to this form's minimize and close.
                AddOwnedForm(saleentrywho)
                saleentrywho.Show()
                ' The form is switched to update mode: Button1 is hidden, the label reads "Update"
                ' and Button2 is shown.
                saleentrywho.Button1.Hide()
                saleentrywho.Label17.Text = "Update"

                saleentrywho.Button2.Show()

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
        ' The Delete key repeats the Enter load step by step. Only the final button setup differs.
        If e.KeyCode = Keys.Delete Then

            Try
                Dim ds As New DataSet
                Dim sql As String

                ' Same lookup by grid column 4 as the Enter branch. With no matching header,
                ' Rows(0) below throws and the message box shows the error.
                sql = "select * from saleentrywho where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(4).Value) & ""
                Dim da As New OleDbDataAdapter(sql, cnt)
                Dim cb As New OleDbCommandBuilder(da)
                da.Fill(ds, "saleentrywho")

                saleentrywho.txtentryno.Text = ds.Tables(0).Rows(0).Item(0)
                saleentrywho.txtinvno.Text = DataGridView1registrationrpt.CurrentRow.Cells(1).Value
                saleentrywho.txtseries.Text = ds.Tables(0).Rows(0).Item(2)
                saleentrywho.DATETIMEPIKERreg.Text = ds.Tables(0).Rows(0).Item(3)
                saleentrywho.txttime.Text = ds.Tables(0).Rows(0).Item(4)                                                      'TIME
                saleentrywho.txtname.Text = ds.Tables(0).Rows(0).Item(5)                                                      'account name
                saleentrywho.txtaddress1.Text = ds.Tables(0).Rows(0).Item(6)
                saleentrywho.txtaddress2.Text = ds.Tables(0).Rows(0).Item(7)
                saleentrywho.txtmobno.Text = ds.Tables(0).Rows(0).Item(8)
                saleentrywho.cmbrefby.Text = ds.Tables(0).Rows(0).Item(9)
                saleentrywho.txtnotes.Text = ds.Tables(0).Rows(0).Item(10)         'notes
                saleentrywho.txtamt.Text = ds.Tables(0).Rows(0).Item(11)
                saleentrywho.txtdis.Text = ds.Tables(0).Rows(0).Item(12)
                saleentrywho.txttax.Text = ds.Tables(0).Rows(0).Item(13)                                'tax
                saleentrywho.txtadj.Text = ds.Tables(0).Rows(0).Item(14)
                saleentrywho.txtfrieghtamt.Text = ds.Tables(0).Rows(0).Item(15)
                saleentrywho.txtcashdisper.Text = ds.Tables(0).Rows(0).Item(16)
                saleentrywho.txtcashdisamt.Text = ds.Tables(0).Rows(0).Item(17)
                saleentrywho.txtrounded.Text = ds.Tables(0).Rows(0).Item(18)
                saleentrywho.txtnetamt.Text = ds.Tables(0).Rows(0).Item(19)         'total
                saleentrywho.txtreceiveamt.Text = ds.Tables(0).Rows(0).Item(20)
                saleentrywho.cmbinvmode.Text = ds.Tables(0).Rows(0).Item(21)
                saleentrywho.txttranportname.Text = ds.Tables(0).Rows(0).Item(22)
                saleentrywho.txtvehicalno.Text = ds.Tables(0).Rows(0).Item(23)
                saleentrywho.txtewaybillno.Text = ds.Tables(0).Rows(0).Item(24)
                saleentrywho.cmbrefby.Text = ds.Tables(0).Rows(0).Item(25)
                saleentrywho.txtorderno.Text = ds.Tables(0).Rows(0).Item(26)
                saleentrywho.txtchallanno.Text = ds.Tables(0).Rows(0).Item(29)
                saleentrywho.txtroadpermitno.Text = ds.Tables(0).Rows(0).Item(31)
                saleentrywho.txtdispatchdocno.Text = ds.Tables(0).Rows(0).Item(32)
                saleentrywho.txtdispatchthrough.Text = ds.Tables(0).Rows(0).Item(33)
                saleentrywho.txtdestination.Text = ds.Tables(0).Rows(0).Item(34)
                saleentrywho.txttermofdelivery.Text = ds.Tables(0).Rows(0).Item(35)


                purchaseentry.DataGridView1.Rows.Clear()
                cmd = New OleDbCommand("select * from salewhosaledetail where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(4).Value) & "", cnt)
                reader = cmd.ExecuteReader
                While reader.Read
                    Dim row As Object() = New Object() {reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), reader(12), reader(9), reader(14), reader(26), reader(10), reader(11), reader(13), reader(16), reader(15), reader(17), reader(18), reader(19), reader(20), reader(29), reader(30), reader(0), reader(25), reader(27), reader(28), reader(31), reader(24)}
                    saleentrywho.DataGridView1.Rows.Add(row)
                End While
                reader.Close()

                AddOwnedForm(saleentrywho)
                saleentrywho.Show()
                saleentrywho.Button1.Hide()
                saleentrywho.Label17.Text = "Update"

                ' Delete mode: Button1 and Button2 are both hidden and only btndel is left
                ' visible, so the opened order can be deleted but not saved.
                saleentrywho.Button1.Hide()
                saleentrywho.Button2.Hide()
                saleentrywho.btndel.Show()

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Private Sub Button1_KeyDown(sender As Object, e As KeyEventArgs) Handles Button1.KeyDown
    End Sub

    ''' <summary>
    ''' Enter moves on to the end date. Escape goes back to the entry-number box.
    ''' </summary>
    Private Sub DateTimePicker1start_KeyDown(sender As Object, e As KeyEventArgs) Handles DateTimePicker1start.KeyDown
        If e.KeyCode = Keys.Enter Then
            DateTimePicker1end.Select()
        ElseIf e.KeyCode = Keys.Escape Then
            TextBox1.Select()
        End If
    End Sub

    Private Sub DateTimePicker1start_ValueChanged(sender As Object, e As EventArgs) Handles DateTimePicker1start.ValueChanged

    End Sub

    ''' <summary>
    ''' Enter moves to Button2 so the next Enter runs the range search. Escape jumps into the grid.
    ''' </summary>
    Private Sub DateTimePicker1end_KeyDown(sender As Object, e As KeyEventArgs) Handles DateTimePicker1end.KeyDown
        If e.KeyCode = Keys.Enter Then
            Button2.Select()
        End If
        If e.KeyCode = Keys.Escape Then
            DataGridView1registrationrpt.Select()
        End If
    End Sub

    Private Sub DateTimePicker1end_ValueChanged(sender As Object, e As EventArgs) Handles DateTimePicker1end.ValueChanged

    End Sub

    ''' <summary>
    ''' Copies the grid into a new Excel workbook through COM interop and saves it as
    ''' PUR_REPORT.xlsx on the current user's desktop.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click

        ' A new Excel instance is started for every export. The Finally block is what shuts it
        ' down again.
        Dim app As Excel.Application = New Excel.ApplicationClass
        Dim book As Excel._Workbook = app.Workbooks.Add
        Dim sheet As Excel._Worksheet = Nothing

        Try
            ' The workbook's active sheet is the export target and is renamed before anything is
            ' written.
            sheet = book.ActiveSheet
            sheet.Name = "ExportedFromDatGrid"


            Dim colIndex As Integer = 1
            Dim rowIndex As Integer = 1
            ' pad becomes 1 if any cell in the first grid row has an orange cell-level background.
            ' That switches the export from all columns to only the orange ones. Rows(0) throws on
            ' an empty grid, which lands in the Catch.
            Dim pad As Integer = 0
            For c As Integer = 0 To DataGridView1registrationrpt.Columns.Count - 1

                If DataGridView1registrationrpt.Rows(0).Cells(c).Style.BackColor = Color.Orange Then
                    pad = 1
                End If
            Next
            ' Header row (Excel row 1). Orange columns always get a header. When pad is 0, every
            ' column gets one. For example, with five columns and no orange cells, headers fill A1
            ' to E1. With only grid columns 1 and 3 orange, they fill A1 and B1.
            For c As Integer = 0 To DataGridView1registrationrpt.Columns.Count - 1

                If DataGridView1registrationrpt.Rows(0).Cells(c).Style.BackColor = Color.Orange Then
                    If rowIndex = 1 Then
                        sheet.Cells(rowIndex, colIndex) = DataGridView1registrationrpt.Columns(c).HeaderText
                    End If
                    colIndex += 1
                End If
                ' When pad is 0, no first-row cell is orange, so only this branch runs for each
                ' column and the two branches never both write.
                If pad = 0 Then
                    If rowIndex = 1 Then
                        sheet.Cells(rowIndex, colIndex) = DataGridView1registrationrpt.Columns(c).HeaderText
                    End If
                    colIndex += 1
                End If
            Next

            ' The column counter goes back to Excel column 1 and data starts on row 2, under the
            ' headers.
            colIndex = 1
            rowIndex += 1

            ' Writes one Excel row per grid row. Columns are chosen by the same first-row orange
            ' test as the headers, so data stays aligned under the right header.
            For r As Integer = 0 To DataGridView1registrationrpt.Rows.Count - 1
                For c As Integer = 0 To DataGridView1registrationrpt.Columns.Count - 1
                    ' The orange test always reads row 0, not row r, so the set of exported
                    ' columns is fixed by the first row for the whole sheet.
                    If DataGridView1registrationrpt.Rows(0).Cells(c).Style.BackColor = Color.Orange Then
                        If DataGridView1registrationrpt.Rows(r).Cells(c).Value <> Nothing Then


                            sheet.Cells(rowIndex, colIndex) = DataGridView1registrationrpt.Rows(r).Cells(c).Value.ToString()
                            colIndex += 1
                        Else
                            ' A missing cell value is written as the text "0.00" rather than left
                            ' blank, so the column never has gaps.
                            sheet.Cells(rowIndex, colIndex) = "0.00"
                            colIndex += 1
                        End If
                    End If
                    If pad = 0 Then
                        If DataGridView1registrationrpt.Rows(r).Cells(c).Value <> Nothing Then


                            sheet.Cells(rowIndex, colIndex) = DataGridView1registrationrpt.Rows(r).Cells(c).Value.ToString()
                            colIndex += 1
                        Else
                            sheet.Cells(rowIndex, colIndex) = "0.00"
                            colIndex += 1
                        End If

                    End If


                Next

                ' After each grid row the column goes back to 1 and the Excel row moves down one.
                colIndex = 1
                rowIndex = rowIndex + 1
            Next


            ' The file is saved to the desktop folder under the fixed name PUR_REPORT.xlsx. The
            ' success message appears only if SaveAs returns without throwing.
            book.SaveAs(System.Environment.GetFolderPath(Environment.SpecialFolder.Desktop) + "\PUR_REPORT.xlsx")
            'now lets show something to the user that's the file is saved
            MessageBox.Show("Export Successfull-> PUR REPORT")

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            ' Runs on success and on error alike. It closes the Excel process and drops the
            ' references so the instance does not stay open after the export.
            app.Quit()
            book = Nothing
            app = Nothing
        End Try
    End Sub

    ''' <summary>
    ''' Closes the list. Any saleentrywho form opened from it is owned by this form and closes with
    ''' it.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Repaints the rows after a key is released, so moving with the arrow keys keeps the gray
    ''' highlight on the current row.
    ''' </summary>
    Private Sub DataGridView1registrationrpt_KeyUp(sender As Object, e As KeyEventArgs) Handles DataGridView1registrationrpt.KeyUp

        For kk As Integer = 0 To DataGridView1registrationrpt.Rows.Count - 1


            If (DataGridView1registrationrpt.Rows(kk).Cells(0).Selected = True Or DataGridView1registrationrpt.Rows(kk).Cells(1).Selected = True Or DataGridView1registrationrpt.Rows(kk).Cells(2).Selected = True Or DataGridView1registrationrpt.Rows(kk).Cells(3).Selected = True Or DataGridView1registrationrpt.Rows(kk).Cells(4).Selected) Then
                DataGridView1registrationrpt.Rows(kk).DefaultCellStyle.BackColor = Color.Gray
                DataGridView1registrationrpt.Rows(kk).DefaultCellStyle.ForeColor = Color.White
            Else
                DataGridView1registrationrpt.Rows(kk).DefaultCellStyle.BackColor = Color.White
                DataGridView1registrationrpt.Rows(kk).DefaultCellStyle.ForeColor = Color.Black
            End If
        Next
    End Sub

    ''' <summary>
    ''' Same as pressing Delete on the grid: loads the current row's order into saleentrywho and
    ''' shows it with only btndel visible. Without a current row or a matching header, it shows the
    ''' error message instead.
    ''' </summary>
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        Try
            Dim ds As New DataSet
            Dim sql As String

            sql = "select * from saleentrywho where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(4).Value) & ""
            Dim da As New OleDbDataAdapter(sql, cnt)
            Dim cb As New OleDbCommandBuilder(da)
            da.Fill(ds, "saleentrywho")

            saleentrywho.txtentryno.Text = ds.Tables(0).Rows(0).Item(0)
            saleentrywho.txtinvno.Text = DataGridView1registrationrpt.CurrentRow.Cells(1).Value
            saleentrywho.txtseries.Text = ds.Tables(0).Rows(0).Item(2)
            saleentrywho.DATETIMEPIKERreg.Text = ds.Tables(0).Rows(0).Item(3)
            saleentrywho.txttime.Text = ds.Tables(0).Rows(0).Item(4)                                                      'TIME
            saleentrywho.txtname.Text = ds.Tables(0).Rows(0).Item(5)                                                      'account name
            saleentrywho.txtaddress1.Text = ds.Tables(0).Rows(0).Item(6)
            saleentrywho.txtaddress2.Text = ds.Tables(0).Rows(0).Item(7)
            saleentrywho.txtmobno.Text = ds.Tables(0).Rows(0).Item(8)
            saleentrywho.cmbrefby.Text = ds.Tables(0).Rows(0).Item(9)
            saleentrywho.txtnotes.Text = ds.Tables(0).Rows(0).Item(10)         'notes
            saleentrywho.txtamt.Text = ds.Tables(0).Rows(0).Item(11)
            saleentrywho.txtdis.Text = ds.Tables(0).Rows(0).Item(12)
            saleentrywho.txttax.Text = ds.Tables(0).Rows(0).Item(13)                                'tax
            saleentrywho.txtadj.Text = ds.Tables(0).Rows(0).Item(14)
            saleentrywho.txtfrieghtamt.Text = ds.Tables(0).Rows(0).Item(15)
            saleentrywho.txtcashdisper.Text = ds.Tables(0).Rows(0).Item(16)
            saleentrywho.txtcashdisamt.Text = ds.Tables(0).Rows(0).Item(17)
            saleentrywho.txtrounded.Text = ds.Tables(0).Rows(0).Item(18)
            saleentrywho.txtnetamt.Text = ds.Tables(0).Rows(0).Item(19)         'total
            saleentrywho.txtreceiveamt.Text = ds.Tables(0).Rows(0).Item(20)
            saleentrywho.cmbinvmode.Text = ds.Tables(0).Rows(0).Item(21)
            saleentrywho.txttranportname.Text = ds.Tables(0).Rows(0).Item(22)
            saleentrywho.txtvehicalno.Text = ds.Tables(0).Rows(0).Item(23)
            saleentrywho.txtewaybillno.Text = ds.Tables(0).Rows(0).Item(24)
            saleentrywho.cmbrefby.Text = ds.Tables(0).Rows(0).Item(25)
            saleentrywho.txtorderno.Text = ds.Tables(0).Rows(0).Item(26)
            saleentrywho.txtchallanno.Text = ds.Tables(0).Rows(0).Item(29)
            saleentrywho.txtroadpermitno.Text = ds.Tables(0).Rows(0).Item(31)
            saleentrywho.txtdispatchdocno.Text = ds.Tables(0).Rows(0).Item(32)
            saleentrywho.txtdispatchthrough.Text = ds.Tables(0).Rows(0).Item(33)
            saleentrywho.txtdestination.Text = ds.Tables(0).Rows(0).Item(34)
            saleentrywho.txttermofdelivery.Text = ds.Tables(0).Rows(0).Item(35)


            purchaseentry.DataGridView1.Rows.Clear()
            cmd = New OleDbCommand("select * from salewhosaledetail where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(4).Value) & "", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                Dim row As Object() = New Object() {reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), reader(12), reader(9), reader(14), reader(26), reader(10), reader(11), reader(13), reader(16), reader(15), reader(17), reader(18), reader(19), reader(20), reader(29), reader(30), reader(0), reader(25), reader(27), reader(28), reader(31), reader(24)}
                saleentrywho.DataGridView1.Rows.Add(row)
            End While
            reader.Close()

            AddOwnedForm(saleentrywho)
            saleentrywho.Show()
            saleentrywho.Button1.Hide()
            saleentrywho.Label17.Text = "Update"

            saleentrywho.Button1.Hide()
            saleentrywho.Button2.Hide()
            saleentrywho.btndel.Show()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
