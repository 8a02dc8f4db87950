' Loads rows from the sampleentry table into the report grid for a range of receive dates, shows
' the running sum of their net amounts in a label, and can export the grid to an Excel workbook.
' The three loaders share one query, one column layout and one totalling rule; they differ only in
' where the dates come from and in an extra filter. All of them use the shared command and reader
' on `connection`, so each one closes the reader, even on error, before another query can run.
' Export reads whatever the grid currently holds.
Imports System.Net.Mail
Imports System.Data.OleDb
Public Class samplereceivereport

  Private Sub Button6_Click(sender As System.Object, e As System.EventArgs) Handles Button6.Click
    Try
      ' Clearing the grid and zeroing the total first makes a repeat click replace the results
      ' instead of appending to them.
      Me.DataGridView1registrationrpt.Rows.Clear()
      lbltotalamt.Text = 0
      ' The picker dates are formatted month-day-year inside # delimiters so the query reads them
      ' as date literals, and `between` includes both end dates.
      connection.cmd = New OleDbCommand("select idno,receivedate,reportdate,nextdateshow,paitentname,patientregno,add1,ageday,ageyeear,geneder,phone1,selectdoctor,netamt from sampleentry where receivedate between #" & Me.DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & Me.DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "#", connection.cnt)
      connection.reader = connection.cmd.ExecuteReader
      While connection.reader.Read = True


        ' Thirteen fields fill twelve cells: the day and year age fields are joined with a space
        ' into one cell, and the receive date gets a trailing space, which turns it into text.
        Me.DataGridView1registrationrpt.Rows.Add(connection.reader(0), connection.reader(1) & " ", connection.reader(2), connection.reader(3), connection.reader(4), connection.reader(5), connection.reader(6), connection.reader(7) & " " & connection.reader(8), connection.reader(9), connection.reader(10), connection.reader(11), connection.reader(12))
        ' Val reads the leading number of each value and gives 0 for text that is not a number.
        ' For example, a label showing 150 plus a netamt of 75 becomes 225.
        lbltotalamt.Text = Val(lbltotalamt.Text) + Val(connection.reader(12))
      End While
      connection.reader.Close()

    Catch ex As Exception
      ' Closing a reader that is still open stops it from blocking the next command on the shared
      ' connection.
      If connection.reader IsNot Nothing AndAlso Not connection.reader.IsClosed Then connection.reader.Close()
      MsgBox(ex.Message, MsgBoxStyle.OkOnly)
    End Try


  End Sub

  Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
    Try
      Me.DataGridView1registrationrpt.Rows.Clear()
      lbltotalamt.Text = 0
      ' This is the same query as the date-range loader, with an added filter that keeps only rows
      ' whose nextdateon equals the string '1'.
      connection.cmd = New OleDbCommand("select idno,receivedate,reportdate,nextdateshow,paitentname,patientregno,add1,ageday,ageyeear,geneder,phone1,selectdoctor,netamt from sampleentry where nextdateon='" & 1 & "' and receivedate between #" & Me.DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & Me.DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "#", connection.cnt)
      connection.reader = connection.cmd.ExecuteReader
      While connection.reader.Read = True


        Me.DataGridView1registrationrpt.Rows.Add(connection.reader(0), connection.reader(1) & " ", connection.reader(2), connection.reader(3), connection.reader(4), connection.reader(5), connection.reader(6), connection.reader(7) & " " & connection.reader(8), connection.reader(9), connection.reader(10), connection.reader(11), connection.reader(12))
        lbltotalamt.Text = Val(lbltotalamt.Text) + Val(connection.reader(12))
      End While
      connection.reader.Close()

    Catch ex As Exception
      If connection.reader IsNot Nothing AndAlso Not connection.reader.IsClosed Then connection.reader.Close()
      MsgBox(ex.Message, MsgBoxStyle.OkOnly)
    End Try


  End Sub

  Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
    Dim xlapp As New Microsoft.Office.Interop.Excel.Application
    Dim xlworkbook As Microsoft.Office.Interop.Excel.Workbook = xlapp.Workbooks.Add
    Dim xlworksheet As Microsoft.Office.Interop.Excel.Worksheet = Nothing
    Try
      xlworksheet = CType(xlworkbook.ActiveSheet(), Microsoft.Office.Interop.Excel.Worksheet)
      xlworksheet.Name = "ExportedFromDatGrid"

      Dim rowscount As Integer = 1
      Dim colscount As Integer = 1
      Dim gridColumnCount As Integer = 0
      For c As Integer = 0 To DataGridView1registrationrpt.Columns.Count - 1
        ' If any cell in the first row has an orange background, gridColumnCount becomes 1 and
        ' only orange columns are exported. Otherwise every column is exported.
        If DataGridView1registrationrpt.Rows(0).Cells(c).Style.BackColor = Color.Orange Then
          gridColumnCount = 1
        End If
      Next
      For c As Integer = 0 To DataGridView1registrationrpt.Columns.Count - 1
        If DataGridView1registrationrpt.Rows(0).Cells(c).Style.BackColor = Color.Orange Then
          ' rowscount is still 1 in this loop, so the headers always go into worksheet row 1.
          If rowscount = 1 Then xlworksheet.Cells(rowscount, colscount) = DataGridView1registrationrpt.Columns(c).HeaderText
          colscount = colscount + 1
        End If
        If gridColumnCount = 0 Then
          If rowscount = 1 Then xlworksheet.Cells(rowscount, colscount) = DataGridView1registrationrpt.Columns(c).HeaderText
          colscount = colscount + 1
        End If
      Next
      colscount = 1
      ' Data starts at worksheet row 2. colscount goes back to 1 at the start of each grid row so
      ' that row's cells start again in column A.
      rowscount = rowscount + 1
      For i As Integer = 0 To DataGridView1registrationrpt.Rows.Count - 1
        For j As Integer = 0 To DataGridView1registrationrpt.Columns.Count - 1
          If DataGridView1registrationrpt.Rows(0).Cells(j).Style.BackColor = Color.Orange Then
            ' Empty cells are written as "0.00", so every exported row has the same number of
            ' cells.
            If DataGridView1registrationrpt.Rows(i).Cells(j).Value <> Nothing Then
              xlworksheet.Cells(rowscount, colscount) = DataGridView1registrationrpt.Rows(i).Cells(j).Value.ToString()
              colscount = colscount + 1
            Else
              xlworksheet.Cells(rowscount, colscount) = "0.00"
              colscount = colscount + 1
            End If
          End If
          If gridColumnCount = 0 Then
            If DataGridView1registrationrpt.Rows(i).Cells(j).Value <> Nothing Then
              xlworksheet.Cells(rowscount, colscount) = DataGridView1registrationrpt.Rows(i).Cells(j).Value.ToString()
              colscount = colscount + 1
            Else
              xlworksheet.Cells(rowscount, colscount) = "0.00"
              colscount = colscount + 1
            End If
          End If


        Next
        colscount = 1
        rowscount = rowscount + 1
      Next

      ' The workbook is saved to the user's desktop under a fixed name each time.
      xlworkbook.SaveAs(System.Environment.GetFolderPath(System.Environment.SpecialFolder.Desktop) + "\" & "SAMPLE_DATEWISE_REPORT" & ".xlsx")

      MessageBox.Show("Export Successfull-> ")

    Catch ex As Exception
      MessageBox.Show(ex.Message)

    Finally
      ' Finally quits Excel whether or not the save succeeded, so no Excel process is left
      ' running.
      xlapp.Quit()
      xlworkbook = Nothing
      xlapp = Nothing

    End Try
  End Sub

  Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click

  End Sub

  Private Sub samplereceivereport_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
    Try
      Me.DataGridView1registrationrpt.Rows.Clear()
      lbltotalamt.Text = 0
      ' Both ends of the range come from the dashboard's today picker, so on load the grid shows
      ' only that one day's samples.
      connection.cmd = New OleDbCommand("select idno,receivedate,reportdate,nextdateshow,paitentname,patientregno,add1,ageday,ageyeear,geneder,phone1,selectdoctor,netamt from sampleentry where receivedate between #" & pathodashboard.DATETIMEPIKER1today.Value.ToString("MM-dd-yyyy") & "# and #" & pathodashboard.DATETIMEPIKER1today.Value.ToString("MM-dd-yyyy") & "#", connection.cnt)
      connection.reader = connection.cmd.ExecuteReader
      While connection.reader.Read = True


        Me.DataGridView1registrationrpt.Rows.Add(connection.reader(0), connection.reader(1) & " ", connection.reader(2), connection.reader(3), connection.reader(4), connection.reader(5), connection.reader(6), connection.reader(7) & " " & connection.reader(8), connection.reader(9), connection.reader(10), connection.reader(11), connection.reader(12))
        lbltotalamt.Text = Val(lbltotalamt.Text) + Val(connection.reader(12))
      End While
      connection.reader.Close()

    Catch ex As Exception
      If connection.reader IsNot Nothing AndAlso Not connection.reader.IsClosed Then connection.reader.Close()
      MsgBox(ex.Message, MsgBoxStyle.OkOnly)
    End Try

  End Sub
End Class
