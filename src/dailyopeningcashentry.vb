' Keeps a grid of daily opening cash entries in step with the dailycashopening table over the
' OleDb connection cnt. Loading and the refresh button read every table row into the grid with a
' Delete cell, then append a total row that sums the amounts. The save button inserts the typed
' entry and appends it to the grid. Clicking a Delete cell or pressing Delete removes a matching
' database entry and its grid row, but only for rows whose date text matches accountwork's today
' picker. The export button copies the grid into an Excel workbook on the desktop, and every
' handler reuses the same cmd and reader fields.
Imports System.Data.OleDb
Imports Microsoft.Office.Interop
Public Class dailyopeningcashentry
    ''' <summary>
    ''' Running sum of the amount column, reset to 0 before each reload and shown in the grid's last
    ''' row.
    ''' </summary>
    Dim totalamt As Decimal
    Private Sub dailyopeningcashentry_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        DataGridView1registrationrpt.Rows.Clear()
        totalamt = 0
        ' Fields are read by position: 0 date, 1 amount, 2 remarks, 3 person. This matches the
        ' order in which Button2 inserts them, so the table's column order matters.
        cmd = New OleDbCommand("select * from dailycashopening", cnt)
        reader = cmd.ExecuteReader
        Dim row As Object()
        Do While reader.Read = True
            With DataGridView1registrationrpt.Rows
                row = New Object() {reader(0), reader(1), reader(2), reader(3), "Delete"}
                .Add(row)
            End With
            ' Val parses only leading numeric text, so an amount like "12abc" adds 12 and a
            ' non-numeric one adds 0. For example, amounts 500 and 250 give a total of 750.
            totalamt = Val(totalamt) + Val(reader(1))
        Loop
        reader.Close()

          With DataGridView1registrationrpt.Rows
            ' The total row puts a label in cell 0 and "-" in the Delete column, so the delete
            ' handlers' date check refuses it.
            row = New Object() {"Total Amt: ", totalamt, "-", "-", "-"}
            .Add(row)
          End With
          ' Disabling the picker keeps both new entries and deletions on the date it already
          ' holds.
          DateTimePicker1start.Enabled = False
    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim ex As Exception

        Try

            ' OleDb parameters are matched by position, not name, so the four AddWithValue calls
            ' must stay in the table's column order: date, amount, remarks, person. The values go
            ' in as text, and the provider converts them.
            cmd = New OleDbCommand("insert into dailycashopening values(?, ?, ?, ?)", cnt)
            cmd.Parameters.AddWithValue("?", DateTimePicker1start.Text)
            cmd.Parameters.AddWithValue("?", txtamount.Text)
            cmd.Parameters.AddWithValue("?", txtremarks.Text)
            cmd.Parameters.AddWithValue("?", cmbpersonname.Text)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex
            MsgBox(ex.Message)
            ' Leaving here keeps an entry that failed to save out of the grid.
            Exit Sub
        End Try

        With DataGridView1registrationrpt.Rows
            ' The new row is appended below the total row and leaves totalamt unchanged until the
            ' grid is reloaded.
            .Add(New Object() {DateTimePicker1start.Text, txtamount.Text, txtremarks.Text, cmbpersonname.Text, "Delete"})

        End With
        

        ' Resets the inputs and puts focus back on the amount box, ready for the next entry.
        txtamount.Text = 0
        txtremarks.Text = " "
        cmbpersonname.Text = "Select"
        txtamount.Select()

    End Sub

    Private Sub DataGridView1registrationrpt_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1registrationrpt.CellClick
        ' Acts only when the selected cell is in the fifth column, the one holding "Delete".
        If DataGridView1registrationrpt.CurrentRow.Cells(4).Selected = True Then
            ' Rows whose date text differs from the today picker's text are refused, and so is the
            ' total row, whose cell 0 holds a label.
            If DataGridView1registrationrpt.CurrentRow.Cells(0).Value <> accountwork.DATETIMEPIKER1today.Text Then
                MsgBox("< Sorry No Delete Or Update , Only Current Date>")
                Exit Sub
            End If
            If MsgBox("DO YOU WANT TO REMOVE : " & DataGridView1registrationrpt.CurrentRow.Cells(1).Value & " ", vbYesNo + vbInformation) = vbYes Then
                ' The removed entry's values are copied into the input boxes, where Button2 can
                ' save them again.
                txtamount.Text = DataGridView1registrationrpt.CurrentRow.Cells(1).Value
                txtremarks.Text = DataGridView1registrationrpt.CurrentRow.Cells(2).Value
                cmbpersonname.Text() = DataGridView1registrationrpt.CurrentRow.Cells(3).Value
                ' The row's amount, remarks and person on the picker's date pick its entry, because
                ' BETWEEN with equal bounds covers that single date. Only the current grid row is
                ' removed.
                cmd = New OleDbCommand("delete from dailycashopening where amounttotal=? and remarks=? and personname=? and entrydate between ? and ?", cnt)
                cmd.Parameters.AddWithValue("?", DataGridView1registrationrpt.CurrentRow.Cells(1).Value)
                cmd.Parameters.AddWithValue("?", DataGridView1registrationrpt.CurrentRow.Cells(2).Value)
                cmd.Parameters.AddWithValue("?", DataGridView1registrationrpt.CurrentRow.Cells(3).Value)
                cmd.Parameters.AddWithValue("?", DateTimePicker1start.Value.Date)
                cmd.Parameters.AddWithValue("?", DateTimePicker1start.Value.Date)
                cmd.ExecuteNonQuery()
                DataGridView1registrationrpt.Rows.Remove(DataGridView1registrationrpt.CurrentRow)
            End If
        End If
    End Sub
    Private Sub DataGridView1registrationrpt_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1registrationrpt.CellContentClick

    End Sub
    Private Sub DataGridView1registrationrpt_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1registrationrpt.KeyDown
        ' Repeats the CellClick checks and delete for the current row, triggered by the Delete key
        ' whichever column is selected.
        If e.KeyCode = Keys.Delete Then
            If DataGridView1registrationrpt.CurrentRow.Cells(0).Value <> accountwork.DATETIMEPIKER1today.Text Then
                MsgBox("< Sorry No Delete Or Update , Only Current Date>")
                Exit Sub
            End If
            If MsgBox("DO YOU WANT TO REMOVE : " & DataGridView1registrationrpt.CurrentRow.Cells(1).Value & " ", vbYesNo + vbInformation) = vbYes Then
                txtamount.Text = DataGridView1registrationrpt.CurrentRow.Cells(1).Value
                txtremarks.Text = DataGridView1registrationrpt.CurrentRow.Cells(2).Value
                cmbpersonname.Text() = DataGridView1registrationrpt.CurrentRow.Cells(3).Value
                cmd = New OleDbCommand("delete from dailycashopening where amounttotal=? and remarks=? and personname=? and entrydate between ? and ?", cnt)
                cmd.Parameters.AddWithValue("?", DataGridView1registrationrpt.CurrentRow.Cells(1).Value)
                cmd.Parameters.AddWithValue("?", DataGridView1registrationrpt.CurrentRow.Cells(2).Value)
                cmd.Parameters.AddWithValue("?", DataGridView1registrationrpt.CurrentRow.Cells(3).Value)
                cmd.Parameters.AddWithValue("?", DateTimePicker1start.Value.Date)
                cmd.Parameters.AddWithValue("?", DateTimePicker1start.Value.Date)
                cmd.ExecuteNonQuery()
                DataGridView1registrationrpt.Rows.Remove(DataGridView1registrationrpt.CurrentRow)
            End If
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Starts an Excel instance through interop. The Finally block closes the workbook and
        ' quits Excel even when the export throws.
        Dim xlApp As New Excel.Application
        Dim xlWorkBook As Excel._Workbook = xlApp.Workbooks.Add(Type.Missing)
        Dim xlWorkSheet As Excel._Worksheet = Nothing

        Try
            'Cast Document to Worksheet Object
            xlWorkSheet = DirectCast(xlWorkBook.ActiveSheet, Excel._Worksheet)
            xlWorkSheet.Name = "ExportedFromDatGrid" 'Name of Sheet

            'Initilization for Rows and Columns
            Dim R As Integer = 1
            Dim C As Integer = 1
            Dim Col As Integer = 0
            'Export Columns to Excel File

            For Head As Integer = 0 To DataGridView1registrationrpt.Columns.Count - 1
                ' Col becomes 1 when any cell of the first grid row has an orange background. In
                ' that case only orange columns are exported, otherwise all columns are. For
                ' example, five columns with none orange give headers in A1 to E1.
                If DataGridView1registrationrpt.Rows(0).Cells(Head).Style.BackColor = Color.Orange Then Col = 1
            Next

            For Head As Integer = 0 To DataGridView1registrationrpt.Columns.Count - 1
                If DataGridView1registrationrpt.Rows(0).Cells(Head).Style.BackColor = Color.Orange Then
                    ' R is still 1 throughout this loop, so every exported column writes its
                    ' header text into row 1 and advances C.
                    If R = 1 Then xlWorkSheet.Cells(R, C) = Me.DataGridView1registrationrpt.Columns(Head).HeaderText
                    C += 1
                End If
                If Col = 0 Then
                    If R = 1 Then xlWorkSheet.Cells(R, C) = Me.DataGridView1registrationrpt.Columns(Head).HeaderText
                    C += 1
                End If
            Next
            ' Data starts on worksheet row 2, back at column 1.
            C = 1
            R = R + 1


            'Export Rows to Excel File
            For Row As Integer = 0 To DataGridView1registrationrpt.Rows.Count - 1
                For Head As Integer = 0 To DataGridView1registrationrpt.Columns.Count - 1
                    If DataGridView1registrationrpt.Rows(0).Cells(Head).Style.BackColor = Color.Orange Then
                        ' A cell with no value is written as "0.00" rather than left blank, and C
                        ' still advances.
                        If DataGridView1registrationrpt.Rows(Row).Cells(Head).Value <> Nothing Then
                            xlWorkSheet.Cells(R, C) = Me.DataGridView1registrationrpt.Rows(Row).Cells(Head).Value.ToString
                            C += 1
                        Else
                            xlWorkSheet.Cells(R, C) = "0.00"
                            C += 1
                        End If

                    End If
                    If Col = 0 Then
                        If DataGridView1registrationrpt.Rows(Row).Cells(Head).Value <> Nothing Then
                            xlWorkSheet.Cells(R, C) = Me.DataGridView1registrationrpt.Rows(Row).Cells(Head).Value.ToString
                            C += 1
                        Else
                            xlWorkSheet.Cells(R, C) = "0.00"
                            C += 1
                        End If

                    End If
                Next
                C = 1
                R = R + 1
            Next

            ' With alerts off, SaveAs overwrites an existing DAILY_OPENING_CASH.xlsx on the
            ' desktop without Excel's prompt.
            xlApp.DisplayAlerts = False
            xlWorkBook.SaveAs(Environment.GetFolderPath(Environment.SpecialFolder.Desktop) & "\DAILY_OPENING_CASH.xlsx")
            MessageBox.Show("Export Successfull-> DAILY OPENING CASH REPORT ")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            ' Closing with False discards unsaved changes in the workbook, leaving the file
            ' written by SaveAs untouched.
            xlWorkBook.Close(False)
            xlApp.Quit()
            xlWorkSheet = Nothing
            xlWorkBook = Nothing
            xlApp = Nothing
        End Try

    End Sub

    Private Sub txtamount_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtamount.KeyDown
        ' Enter is turned into Tab, moving focus to the next control in tab order, so the entry
        ' fields can be stepped through by keyboard.
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub
    Private Sub txtamount_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtamount.TextChanged
        
       
    End Sub
    Private Sub DateTimePicker1start_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DateTimePicker1start.KeyDown
        ' Same Enter-to-Tab step as the amount box.
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub DateTimePicker1start_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker1start.ValueChanged

    End Sub

    Private Sub txtremarks_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtremarks.KeyDown
        ' Same Enter-to-Tab step as the amount box.
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtremarks_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtremarks.TextChanged

    End Sub

    Private Sub cmbpersonname_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbpersonname.KeyDown
        ' Same Enter-to-Tab step as the amount box.
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub cmbpersonname_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbpersonname.SelectedIndexChanged

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Same reload as the form's Load, rebuilding the rows and the total row from the table.
        ' Unlike Load, it leaves the picker's enabled state as it is, and it brings the total back
        ' in line after inserts.
        DataGridView1registrationrpt.Rows.Clear()
        totalamt = 0
        cmd = New OleDbCommand("select * from dailycashopening", cnt)
        reader = cmd.ExecuteReader
        Dim row As Object()
        Do While reader.Read = True
            With DataGridView1registrationrpt.Rows
                row = New Object() {reader(0), reader(1), reader(2), reader(3), "Delete"}
                .Add(row)
            End With
            totalamt = Val(totalamt) + Val(reader(1))
        Loop
        reader.Close()

        With DataGridView1registrationrpt.Rows
            row = New Object() {"Total Amt: ", totalamt, "-", "-", "-"}
            .Add(row)
        End With
     
    End Sub
End Class
