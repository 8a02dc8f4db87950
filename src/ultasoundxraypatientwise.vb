' Loads a date-ranged list of ultrasound/x-ray entries into the grid, enriches each row with test
' and patient details, and lets the user export, print or open the entries. Button2 must run
' first, because the export and print handlers only read whatever rows the grid already holds. The
' shared cmd, reader and cnt objects are reused by every query. Printing works by refilling the
' reporta table and then showing the printshow form.
Imports System
Imports System.Data
Imports System.Data.OleDb
Imports Microsoft.Office.Interop
Public Class ultasoundxraypatientwise
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Exports the grid to a new Excel workbook saved on the desktop as REPROT.xlsx. If any cell in
    ''' the first grid row has an orange back colour, only those orange columns are exported;
    ''' otherwise every column is. Row 1 holds the headers and data starts at row 2. Example: with 4
    ''' columns where only row 0's column 2 is orange, A1 gets column 2's header and column A
    ''' carries column 2's values.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim a As New Excel.Application
        Dim Ez As Excel._Workbook = a.Workbooks.Add
        Dim Sht As Excel._Worksheet = Nothing
        ' s is the Excel row and t the Excel column, both 1-based because Excel cells start at 1.
        Dim s As Integer = 1
        Dim t As Integer = 1
        Dim y As Integer = 0
        Dim z As Integer = 0
        Dim p As Integer = 0
        Dim q As Integer = 0
        Try
            Sht = Ez.ActiveSheet
            Sht.Name = "ExportedFromDatGrid"
            s = 1
            t = 1
            p = 0
            ' p becomes 1 as soon as one orange cell is found in row 0, which switches both loops
            ' below to orange-only output. An empty grid makes Rows.Item(0) raise an exception,
            ' which the Catch shows.
            For y = 0 To DataGridView1registrationrpt.Columns.Count - 1
                If DataGridView1registrationrpt.Rows.Item(0).Cells(y).Style.BackColor = Color.Orange Then
                    p = 1
                End If
            Next
            For z = 0 To DataGridView1registrationrpt.Columns.Count - 1
                If DataGridView1registrationrpt.Rows.Item(0).Cells(z).Style.BackColor = Color.Orange Then
                    If (s = 1) Then
                        Sht.Cells.Item(s, t) = DataGridView1registrationrpt.Columns(z).HeaderText
                    End If
                    t = t + 1
                End If
                ' Exactly one of the two branches writes a given column: the orange branch when p
                ' is 1, this one when p is 0. Each column therefore lands in its own cell.
                If p = 0 Then
                    If (s = 1) Then
                        Sht.Cells.Item(s, t) = DataGridView1registrationrpt.Columns(z).HeaderText
                    End If
                    t = t + 1
                End If
            Next
            t = 1
            s = s + 1
            For q = 0 To DataGridView1registrationrpt.Rows.Count - 1
                For J = 0 To DataGridView1registrationrpt.Columns.Count - 1
                    ' The orange test always looks at row 0, so the same columns are chosen for
                    ' every data row.
                    If DataGridView1registrationrpt.Rows.Item(0).Cells(J).Style.BackColor = Color.Orange Then
                        ' Null or empty cell values are written as the text 0.00 so the sheet
                        ' keeps one value per exported column.
                        If (Not IsDBNull(DataGridView1registrationrpt.Rows(q).Cells(J).Value) AndAlso DataGridView1registrationrpt.Rows(q).Cells(J).Value <> Nothing) Then
                            Sht.Cells.Item(s, t) = DataGridView1registrationrpt.Rows(q).Cells(J).Value.ToString
                            t = t + 1
                        Else
                            Sht.Cells.Item(s, t) = "0.00"
                            t = t + 1
                        End If
                    End If
                    If p = 0 Then
                        If (Not IsDBNull(DataGridView1registrationrpt.Rows(q).Cells(J).Value) AndAlso DataGridView1registrationrpt.Rows(q).Cells(J).Value <> Nothing) Then
                            Sht.Cells.Item(s, t) = DataGridView1registrationrpt.Rows(q).Cells(J).Value.ToString
                            t = t + 1
                        Else
                            Sht.Cells.Item(s, t) = "0.00"
                            t = t + 1
                        End If
                    End If
                Next
                ' After each grid row, t returns to the first Excel column and s moves down one
                ' row.
                t = 1
                s = s + 1
            Next
            Ez.SaveAs(Environment.GetFolderPath(Environment.SpecialFolder.Desktop) + "\REPROT.xlsx", , , , , , Excel.XlSaveAsAccessMode.xlNoChange)
            MessageBox.Show("Export Successfull->REPROT")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            ' Quit runs even when saving fails, so the Excel instance created above is closed
            ' either way.
            a.Quit()
            Ez = Nothing
            a = Nothing
        End Try
    End Sub

    ''' <summary>
    ''' Fills the grid for the chosen dates and then runs two lookups per row. Cell 4 starts as the
    ''' constant 0 from the query and is replaced by the test name. Cells 6 to 10 receive the
    ''' patient name, address, mobile, age and sex, so the grid needs at least 11 columns.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim i As Integer
        Try
            Me.DataGridView1registrationrpt.Rows.Clear()
            cmd = New OleDbCommand("select distinct entryno,entrydate,regno,testid,0,refby from ultrasoundreport where entrydate between ? and ?", cnt)
            ' The OleDb placeholders are positional, so the from date must be added before the to
            ' date. Only the date part is used, and BETWEEN makes both ends inclusive.
            cmd.Parameters.Add("?", OleDbType.Date).Value = DateTimePicker1from.Value.Date
            cmd.Parameters.Add("?", OleDbType.Date).Value = DateTimePicker1to.Value.Date
            reader = cmd.ExecuteReader()
            While (reader.Read())
                Me.DataGridView1registrationrpt.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5))
            End While
            ' Each reader is closed before cmd is replaced, because the next query runs on the
            ' same connection.
            reader.Close()
            For i = 0 To DataGridView1registrationrpt.Rows.Count - 1
                cmd = New OleDbCommand("select testname from testname where testid=?", cnt)
                cmd.Parameters.AddWithValue("?", DataGridView1registrationrpt.Rows.Item(i).Cells(3).Value)
                reader = cmd.ExecuteReader()
                ' If a lookup returns several rows, the last one read wins. If it returns none,
                ' the cell keeps its earlier value.
                While (reader.Read())
                    DataGridView1registrationrpt.Rows.Item(i).Cells(4).Value = reader(0)
                End While
                reader.Close()
                cmd = New OleDbCommand("select distinct namepatient,address1,mob1,age,sex from registration where regid=?", cnt)
                cmd.Parameters.AddWithValue("?", DataGridView1registrationrpt.Rows.Item(i).Cells(2).Value)
                reader = cmd.ExecuteReader()
                While (reader.Read())
                    DataGridView1registrationrpt.Rows.Item(i).Cells(6).Value = reader(0)
                    DataGridView1registrationrpt.Rows.Item(i).Cells(7).Value = reader(1)
                    DataGridView1registrationrpt.Rows.Item(i).Cells(8).Value = reader(2)
                    DataGridView1registrationrpt.Rows.Item(i).Cells(9).Value = reader(3)
                    DataGridView1registrationrpt.Rows.Item(i).Cells(10).Value = reader(4)
                End While
                reader.Close()
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' After a Yes answer, opens the test entry form only when the clicked current row's first cell
    ''' (entry number) is selected. The entry number is placed into that form's ComboBox3 after it
    ''' is shown.
    ''' </summary>
    Private Sub DataGridView1registrationrpt_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1registrationrpt.CellContentClick
        If MsgBox("<-- DO YOU WANT TO SHOW [ TEST REPORT ENTRY ] -->", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            If DataGridView1registrationrpt.CurrentRow.Cells(0).Selected = True Then
                Dim ult As New ultrasoundtestprint
                Me.AddOwnedForm(ult)
                ult.Show()
                ult.ComboBox3.Enabled = True
                ult.ComboBox3.Text = DataGridView1registrationrpt.CurrentRow.Cells(0).Value
                ult.ComboBox3.Select()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the reporta table from the grid, then opens the print form. Each inserted row
    ''' repeats the company details from homepage, followed by grid cells 0 to 10. The column list
    ''' skips r15, so the 18 positional parameters map in order to r1 to r14 and then r16 to r19.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim i As Integer
        cmd = New OleDbCommand("delete from reporta", cnt)
        cmd.ExecuteNonQuery()
        For i = 0 To DataGridView1registrationrpt.Rows.Count - 1
            cmd = New OleDbCommand("insert into reporta(r1,r2,r3,r4,r5,r6,r7,r8,r9,r10,r11,r12,r13,r14,r16,r17,r18,r19) values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)", cnt)
            cmd.Parameters.AddWithValue("?", homepage.Labelcompany.Text)
            cmd.Parameters.AddWithValue("?", homepage.Labeladd1.Text)
            cmd.Parameters.AddWithValue("?", homepage.Labeladd2.Text)
            cmd.Parameters.AddWithValue("?", homepage.lblemailid.Text)
            cmd.Parameters.AddWithValue("?", homepage.lblwebsite.Text)
            cmd.Parameters.AddWithValue("?", homepage.lblregno.Text)
            cmd.Parameters.AddWithValue("?", homepage.lblmobileno1.Text)
            ' Concatenating with an empty string turns a Nothing cell value into empty text before
            ' it is stored.
            cmd.Parameters.AddWithValue("?", "" & DataGridView1registrationrpt.Rows.Item(i).Cells(0).Value)
            cmd.Parameters.AddWithValue("?", "" & DataGridView1registrationrpt.Rows.Item(i).Cells(1).Value)
            cmd.Parameters.AddWithValue("?", "" & DataGridView1registrationrpt.Rows.Item(i).Cells(2).Value)
            cmd.Parameters.AddWithValue("?", "" & DataGridView1registrationrpt.Rows.Item(i).Cells(3).Value)
            cmd.Parameters.AddWithValue("?", "" & DataGridView1registrationrpt.Rows.Item(i).Cells(4).Value)
            cmd.Parameters.AddWithValue("?", "" & DataGridView1registrationrpt.Rows.Item(i).Cells(5).Value)
            cmd.Parameters.AddWithValue("?", "" & DataGridView1registrationrpt.Rows.Item(i).Cells(6).Value)
            cmd.Parameters.AddWithValue("?", "" & DataGridView1registrationrpt.Rows.Item(i).Cells(7).Value)
            cmd.Parameters.AddWithValue("?", "" & DataGridView1registrationrpt.Rows.Item(i).Cells(8).Value)
            cmd.Parameters.AddWithValue("?", "" & DataGridView1registrationrpt.Rows.Item(i).Cells(9).Value)
            cmd.Parameters.AddWithValue("?", "" & DataGridView1registrationrpt.Rows.Item(i).Cells(10).Value)
            cmd.ExecuteNonQuery()
        Next
        ' The label is set to xrayprint before the form is shown. This happens only after reporta
        ' has been refilled, so printshow sees the new rows.
        printshow.Label1printshow.Text = "xrayprint"
        Me.AddOwnedForm(printshow)
        printshow.Show()
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Me.AddOwnedForm(settingoption)
        settingoption.Show()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Me.AddOwnedForm(ultrasoundtestprint)
        ultrasoundtestprint.Show()
    End Sub
End Class
