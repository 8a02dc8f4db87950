' Lists non-GENERAL registrations within a date range and non-GENERAL inpatients whose
' dischargeyesno is 0, and can export the registration grid to an Excel workbook on the desktop.
' The registration search fills DataGridView1reg and keeps a running paid-fee total and row count.
' The export reads only that grid. The inpatient search fills DataGridView1ipdpatient, then runs
' one roombooking query per row to replace the admission date and count the days since admission.
' Every query uses the form's shared cmd, reader and cnt fields, and each reader is closed before
' the next command is built.
Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports System.Drawing
Imports Microsoft.Office.Interop

Partial Public Class insuranceaayushmanreport
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' "ALL" selects every patient type except GENERAL; any other text is bound as the exact
    ''' typeofpatient value to match.
    ''' </summary>
    Friend WithEvents cmbsearchtypereg As System.Windows.Forms.ComboBox
    Friend WithEvents DateTimePicker1reg As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker2reg As System.Windows.Forms.DateTimePicker
    ''' <summary>
    ''' Receives the fourteen registration fields in the order of the select list, so grid column 11
    ''' holds paidfee.
    ''' </summary>
    Friend WithEvents DataGridView1reg As System.Windows.Forms.DataGridView
    Friend WithEvents txttotalreg As System.Windows.Forms.TextBox
    Friend WithEvents txtpaidfee As System.Windows.Forms.TextBox
    Friend WithEvents DataGridView1ipdpatient As System.Windows.Forms.DataGridView

    ''' <summary>
    ''' DateTimePicker2reg gives the lower bound and DateTimePicker1reg the upper bound, both
    ''' inserted as #MM-dd-yyyy# date literals. BETWEEN includes both end dates.
    ''' </summary>
    Private Sub Button11_Click(sender As System.Object, e As System.EventArgs) Handles Button11.Click
        If (cmbsearchtypereg.Text = "ALL") Then
            Try
                ' Resets both totals before the grid is cleared, so repeated searches do not add
                ' onto the previous result.
                txtpaidfee.Text = CDbl(0)
                txttotalreg.Text = CDbl(0)
                DataGridView1reg.Rows.Clear()
                cmd = New OleDbCommand("select regid,regdate,regbillno,namepatient,age,address1,city,state,typeofpatient,refby,consltant,paidfee,patienttype,username from registration where typeofpatient<>'GENERAL' and regdate between #" & DateTimePicker2reg.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1reg.Value.ToString("MM-dd-yyyy") & "#", cnt)
                reader = cmd.ExecuteReader
                While reader.Read
                    ' Concatenating a space onto regdate stores the date in the grid as text, not
                    ' as a date value.
                    DataGridView1reg.Rows.Add(reader.Item(0), reader.Item(1) & " ", reader.Item(2), reader.Item(3), reader.Item(4), reader.Item(5), reader.Item(6), reader.Item(7), reader.Item(8), reader.Item(9), reader.Item(10), reader.Item(11), reader.Item(12), reader.Item(13))
                    ' Val parses the total so far and a DBNull fee adds 0. For example, a total of
                    ' "150" plus a fee of 200 becomes "350".
                    txtpaidfee.Text = Val(txtpaidfee.Text) + If(IsDBNull(reader.Item(11)), 0, reader.Item(11))
                    ' Rewritten on every row, so once the loop ends it holds the grid's row count.
                    txttotalreg.Text = DataGridView1reg.Rows.Count
                End While
                reader.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                ' Closes a reader that an exception left open, so later queries on the shared
                ' connection are not blocked by it.
                If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
            End Try
        Else
            Try
                txtpaidfee.Text = CDbl(0)
                txttotalreg.Text = CDbl(0)
                DataGridView1reg.Rows.Clear()
                ' OleDb binds ? placeholders by position, not by name, so the single AddWithValue
                ' below fills it.
                cmd = New OleDbCommand("select regid,regdate,regbillno,namepatient,age,address1,city,state,typeofpatient,refby,consltant,paidfee,patienttype,username from registration where typeofpatient=? and regdate between #" & DateTimePicker2reg.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1reg.Value.ToString("MM-dd-yyyy") & "#", cnt)
                cmd.Parameters.AddWithValue("?", cmbsearchtypereg.Text)
                reader = cmd.ExecuteReader
                While reader.Read
                    DataGridView1reg.Rows.Add(reader.Item(0), reader.Item(1) & " ", reader.Item(2), reader.Item(3), reader.Item(4), reader.Item(5), reader.Item(6), reader.Item(7), reader.Item(8), reader.Item(9), reader.Item(10), reader.Item(11), reader.Item(12), reader.Item(13))
                    txtpaidfee.Text = Val(txtpaidfee.Text) + If(IsDBNull(reader.Item(11)), 0, reader.Item(11))
                    txttotalreg.Text = DataGridView1reg.Rows.Count
                End While
                reader.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Exports DataGridView1reg to a new workbook. Columns are chosen by the back colour of their
    ''' cell in the first grid row. Rows(0) is read before anything else, so an empty grid raises an
    ''' error that the Catch block shows.
    ''' </summary>
    Private Sub Button9_Click(sender As System.Object, e As System.EventArgs) Handles Button9.Click
        Dim excelapp As Excel._Application = New Excel.ApplicationClass
        Dim workbook As Excel._Workbook = excelapp.Workbooks.Add(Type.Missing)
        Dim worksheet As Excel._Worksheet = Nothing

        Try
            worksheet = workbook.ActiveSheet
            worksheet.Name = "ExportedFromDatGrid"
            Dim cellrowindex As Integer = 1
            Dim cellcolumnindex As Integer = 1
            ' Set to 1 if any first-row cell is orange. Then only orange columns are exported;
            ' otherwise every column is. Exactly one of the two inner branches runs for any
            ' column.
            Dim total As Integer = 0
            For i As Integer = 0 To DataGridView1reg.Columns.Count - 1
                If DataGridView1reg.Rows(0).Cells(i).Style.BackColor = Color.Orange Then
                    total = 1
                End If
            Next
            ' Writes header texts to worksheet row 1. For example, if only grid columns 3 and 11
            ' are orange, their headers land in Excel columns 1 and 2.
            For j As Integer = 0 To DataGridView1reg.Columns.Count - 1
                If DataGridView1reg.Rows(0).Cells(j).Style.BackColor = Color.Orange Then
                    If cellrowindex = 1 Then
                        worksheet.Cells(cellrowindex, cellcolumnindex) = DataGridView1reg.Columns(j).HeaderText
                    End If
                    cellcolumnindex = cellcolumnindex + 1
                End If
                If total = 0 Then
                    If cellrowindex = 1 Then
                        worksheet.Cells(cellrowindex, cellcolumnindex) = DataGridView1reg.Columns(j).HeaderText
                    End If
                    cellcolumnindex = cellcolumnindex + 1
                End If
            Next
            ' Data starts on worksheet row 2, back at column 1.
            cellcolumnindex = 1
            cellrowindex = cellrowindex + 1
            For k As Integer = 0 To DataGridView1reg.Rows.Count - 1
                For l As Integer = 0 To DataGridView1reg.Columns.Count - 1
                    ' The colour test always reads row 0, so every exported row uses the same
                    ' columns as the header line.
                    If DataGridView1reg.Rows(0).Cells(l).Style.BackColor = Color.Orange Then
                        ' In VB an empty string equals Nothing, so both empty and DBNull cells are
                        ' written as "0.00".
                        If Not IsDBNull(DataGridView1reg.Rows(k).Cells(l).Value) AndAlso DataGridView1reg.Rows(k).Cells(l).Value <> Nothing Then
                            worksheet.Cells(cellrowindex, cellcolumnindex) = DataGridView1reg.Rows(k).Cells(l).Value.ToString
                            cellcolumnindex = cellcolumnindex + 1
                        Else
                            worksheet.Cells(cellrowindex, cellcolumnindex) = "0.00"
                            cellcolumnindex = cellcolumnindex + 1
                        End If
                    End If
                    If total = 0 Then
                        If Not IsDBNull(DataGridView1reg.Rows(k).Cells(l).Value) AndAlso DataGridView1reg.Rows(k).Cells(l).Value <> Nothing Then
                            worksheet.Cells(cellrowindex, cellcolumnindex) = DataGridView1reg.Rows(k).Cells(l).Value.ToString
                            cellcolumnindex = cellcolumnindex + 1
                        Else
                            worksheet.Cells(cellrowindex, cellcolumnindex) = "0.00"
                            cellcolumnindex = cellcolumnindex + 1
                        End If
                    End If
                Next
                ' Moves to the first column of the next worksheet row after each grid row.
                cellcolumnindex = 1
                cellrowindex = cellrowindex + 1
            Next
            ' Saves to a fixed file name on the current user's desktop.
            workbook.SaveAs(Environment.GetFolderPath(Environment.SpecialFolder.Desktop) + "\TPA REGISTRATION_REPORT.xlsx")
            MessageBox.Show("Export Successfull-> TPA REGISTRATION REPORT")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            ' Runs whether or not the export succeeded, so the Excel instance is shut down in both
            ' cases.
            excelapp.Quit()
            workbook = Nothing
            excelapp = Nothing
        End Try
    End Sub
    ''' <summary>
    ''' Closes this form.
    ''' </summary>
    Private Sub Button10_Click(sender As System.Object, e As System.EventArgs) Handles Button10.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Each row is added with registration number, name, ipddate, two zeros, two caption strings
    ''' and the patient type. The first zero (cell 3) is later replaced with the day count.
    ''' </summary>
    Private Sub Button12_Click(sender As System.Object, e As System.EventArgs) Handles Button12.Click
        DataGridView1ipdpatient.Rows.Clear()
        If (cmbipdpatient.Text = "ALL") Then
            Try
                Dim conadmit As DateTime
                Dim contoday As DateTime
                cmd = New OleDbCommand("select distinct ipd.regnoipd,ipd.patientname,ipd.ipddate,reg.typeofpatient from ipdservice ipd,registration reg where reg.regid=ipd.regnoipd and reg.typeofpatient<>'GENERAL' and ipd.dischargeyesno=" & CInt(0) & " order by ipd.regnoipd asc", cnt)
                reader = cmd.ExecuteReader()
                While reader.Read()
                    DataGridView1ipdpatient.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), CInt(0), CInt(0), "OPEN IPD", "DISCHARGE", reader.Item(3))
                End While
                reader.Close()
                ' Each roombooking row found for the registration number overwrites cell 2 with
                ' its dateadmitt and colours it YellowGreen, so the last row read wins. If nothing
                ' is found, cell 2 keeps ipddate.
                For i As Integer = 0 To DataGridView1ipdpatient.Rows.Count - 1
                    cmd = New OleDbCommand("select dateadmitt from roombooking where regnumber=" & DataGridView1ipdpatient.Rows(i).Cells(0).Value & "", cnt)
                    reader = cmd.ExecuteReader()
                    While reader.Read()
                        DataGridView1ipdpatient.Rows(i).Cells(2).Value = reader.Item(0)
                        If DataGridView1ipdpatient.Rows(i).Cells(2).Value = reader.Item(0) Then
                            DataGridView1ipdpatient.Rows(i).Cells(2).Style.BackColor = Color.YellowGreen
                        Else
                            DataGridView1ipdpatient.Rows(i).Cells(2).Style.BackColor = Color.Black
                        End If
                    End While
                    reader.Close()
                    ' Today is parsed from the text of homepage.DATETIMEPIKER1today. TimeSpan.Days
                    ' keeps whole days only, so two days and six hours since admission gives 2.
                    conadmit = Convert.ToDateTime(DataGridView1ipdpatient.Rows(i).Cells(2).Value)
                    contoday = Convert.ToDateTime(homepage.DATETIMEPIKER1today.Text)
                    Dim ts As TimeSpan = contoday.Subtract(conadmit)
                    DataGridView1ipdpatient.Rows(i).Cells(3).Value = Convert.ToInt32(ts.Days)
                Next
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        Else
            Try
                Dim conadmit As DateTime
                Dim contoday As DateTime
                ' This query also keeps the <>'GENERAL' condition, so picking GENERAL in the combo
                ' box returns no rows.
                cmd = New OleDbCommand("select distinct ipd.regnoipd,ipd.patientname,ipd.ipddate,reg.typeofpatient from ipdservice ipd,registration reg where reg.regid=ipd.regnoipd and reg.typeofpatient=? and reg.typeofpatient<>'GENERAL' and ipd.dischargeyesno=" & CInt(0) & " order by ipd.regnoipd asc", cnt)
                cmd.Parameters.AddWithValue("?", cmbipdpatient.Text)
                reader = cmd.ExecuteReader()
                While reader.Read()
                    DataGridView1ipdpatient.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), CInt(0), CInt(0), "OPEN IPD", "DISCHARGE", reader.Item(3))
                End While
                reader.Close()
                For i As Integer = 0 To DataGridView1ipdpatient.Rows.Count - 1
                    ' Looks up the admission dates for this grid row's registration number, the
                    ' same lookup the ALL branch uses.
                    cmd = New OleDbCommand("select dateadmitt from roombooking where regnumber=" & DataGridView1ipdpatient.Rows(i).Cells(0).Value & "", cnt)
                    reader = cmd.ExecuteReader()
                    While reader.Read()
                        DataGridView1ipdpatient.Rows(i).Cells(2).Value = reader.Item(0)
                        If DataGridView1ipdpatient.Rows(i).Cells(2).Value = reader.Item(0) Then
                            DataGridView1ipdpatient.Rows(i).Cells(2).Style.BackColor = Color.YellowGreen
                        Else
                            DataGridView1ipdpatient.Rows(i).Cells(2).Style.BackColor = Color.Black
                        End If
                    End While
                    reader.Close()
                    ' Works the same as the ALL branch: whole days between the homepage date and
                    ' the admission date in cell 2.
                    conadmit = Convert.ToDateTime(DataGridView1ipdpatient.Rows(i).Cells(2).Value)
                    contoday = Convert.ToDateTime(homepage.DATETIMEPIKER1today.Text)
                    Dim ts As TimeSpan = contoday.Subtract(conadmit)
                    DataGridView1ipdpatient.Rows(i).Cells(3).Value = Convert.ToInt32(ts.Days)
                Next
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If

    End Sub


    ''' <summary>
    ''' Calls patientinfoshow for a click on any cell of the inpatient grid, whichever column it is
    ''' in.
    ''' </summary>
    Private Sub DataGridView1ipdpatient_CellClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1ipdpatient.CellClick
        patientinfoshow()
    End Sub

End Class
