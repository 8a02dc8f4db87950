' Drives a report form for patients whose type is not GENERAL. It loads today's registrations,
' either all such types or one chosen type, into DataGridView1reg with a fee total and a row
' count. It lists discharges in a date range with their status, patient type and admission date,
' and fills a detail panel from the registration table for the selected IPD row. It exports the
' IPD grid to an Excel file on the desktop. It also copies the registration grid into the reporta
' table before opening printshow. Every query runs on the connection cnt through the shared cmd
' and reader fields, so each reader is closed before the next command on that connection executes.
Imports System.Data.OleDb
Partial Public Class insuranceaayushmanreport
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Receives column 18 (consltant) of the registration row in patientinfoshow.
    ''' </summary>
    Friend WithEvents lblconltantby As System.Windows.Forms.Label
    ''' <summary>
    ''' Receives column 15 (maritalstatus) of the registration row in patientinfoshow.
    ''' </summary>
    Friend WithEvents meritalstatus As System.Windows.Forms.Label

    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Exports DataGridView1ipdpatient to a new workbook whose only written sheet is renamed.
    ''' Column choice depends only on the cell colours of grid row 0: if any of its cells is orange,
    ''' fg becomes 1 and only the orange columns are written. With no orange cell, fg stays 0 and
    ''' every column is written. For example, with five columns where only columns 1 and 3 are
    ''' orange in row 0, their headers go to A1 and B1 and their values fill columns A and B of each
    ''' later row.
    ''' </summary>
    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        Dim xlapp As New Microsoft.Office.Interop.Excel.ApplicationClass
        Dim xlworkbook As Microsoft.Office.Interop.Excel._Workbook
        Dim xlworksheet As Microsoft.Office.Interop.Excel._Worksheet
        xlworkbook = xlapp.Workbooks.Add()
        Try
            xlworksheet = xlworkbook.ActiveSheet
            xlworksheet.Name = "ExportedFromDatGrid"

            Dim rowIndex As Integer = 1
            Dim colIndex As Integer = 1
            Dim c As Integer
            Dim i As Integer
            Dim j As Integer
            Dim k As Integer
            Dim fg As Integer = 0

            ' First pass only decides fg, because the header and data loops must know before
            ' writing whether any column is marked. An empty grid makes Rows(0) throw here, which
            ' lands in the Catch and still quits Excel.
            For c = 0 To Me.DataGridView1ipdpatient.Columns.Count - 1
                If Me.DataGridView1ipdpatient.Rows(0).Cells(c).Style.BackColor = Color.Orange Then
                    fg = 1
                End If
            Next

            For i = 0 To Me.DataGridView1ipdpatient.Columns.Count - 1
                If Me.DataGridView1ipdpatient.Rows(0).Cells(i).Style.BackColor = Color.Orange Then
                    ' rowIndex is still 1 throughout this loop, so every selected column gets its
                    ' header in sheet row 1.
                    If rowIndex = 1 Then
                        xlworksheet.Cells(rowIndex, colIndex) = Me.DataGridView1ipdpatient.Columns(i).HeaderText
                    End If
                    colIndex = colIndex + 1
                End If
                If fg = 0 Then
                    If rowIndex = 1 Then
                        xlworksheet.Cells(rowIndex, colIndex) = Me.DataGridView1ipdpatient.Columns(i).HeaderText
                    End If
                    colIndex = colIndex + 1
                End If
            Next
            colIndex = 1
            rowIndex = rowIndex + 1
            ' Data starts at sheet row 2, and colIndex is reset per row so each grid row lines up
            ' under the headers.
            For j = 0 To Me.DataGridView1ipdpatient.Rows.Count - 1
                For k = 0 To Me.DataGridView1ipdpatient.Columns.Count - 1
                    If Me.DataGridView1ipdpatient.Rows(0).Cells(k).Style.BackColor = Color.Orange Then
                        ' A DBNull cell, or one the late-bound comparison with Nothing treats as
                        ' empty, is written as the text 0.00 so the column stays filled.
                        If Not IsDBNull(Me.DataGridView1ipdpatient.Rows(j).Cells(k).Value) AndAlso Me.DataGridView1ipdpatient.Rows(j).Cells(k).Value <> Nothing Then
                            xlworksheet.Cells(rowIndex, colIndex) = Me.DataGridView1ipdpatient.Rows(j).Cells(k).Value.ToString()
                            colIndex = colIndex + 1
                        Else
                            xlworksheet.Cells(rowIndex, colIndex) = "0.00"
                            colIndex = colIndex + 1
                        End If
                    End If
                    If fg = 0 Then
                        If Not IsDBNull(Me.DataGridView1ipdpatient.Rows(j).Cells(k).Value) AndAlso Me.DataGridView1ipdpatient.Rows(j).Cells(k).Value <> Nothing Then
                            xlworksheet.Cells(rowIndex, colIndex) = Me.DataGridView1ipdpatient.Rows(j).Cells(k).Value.ToString()
                            colIndex = colIndex + 1
                        Else
                            xlworksheet.Cells(rowIndex, colIndex) = "0.00"
                            colIndex = colIndex + 1
                        End If
                    End If
                Next
                colIndex = 1
                rowIndex = rowIndex + 1
            Next

            ' Saves under a fixed name on the current user's desktop.
            xlworkbook.SaveAs(Environment.GetFolderPath(Environment.SpecialFolder.Desktop) + "\IPD TPA_REPORT.xlsx")
            MessageBox.Show("Export Successfull-> IPD TPA REPORT")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            ' Runs on success and on failure, so the Excel instance started above is always told
            ' to quit.
            xlapp.Quit()

            xlworkbook = Nothing
            xlapp = Nothing

        End Try
    End Sub
    ''' <summary>
    ''' Fills the patient panel for the current IPD grid row, whose cell 0 is used as regid. The
    ''' labels set to "-" first are the ones left showing "-" if the lookup fails before reaching
    ''' them. lblprbpm, lblheight, lblweight, meritalstatus, lblcity, lblstate and lblconltantby are
    ''' not reset, so they keep the previous patient's text when the lookup fails.
    ''' </summary>
    Sub patientinfoshow()
        lblpatient.Text = "-"
        lbladdress.Text = "-"
        lblmobile.Text = "-"
        lblrelativename.Text = "-"
        lblgender.Text = "-"
        lbldob.Text = "-"
        lblregno.Text = "-"
        lbladmittdate.Text = "-"
        lblbedallno.Text = "-"

        Try
            Dim cb As OleDbCommandBuilder
            Dim da As OleDbDataAdapter
            Dim ds As New DataSet
            Dim str As String
            ' Positions 7 and 8 are literal zeros, so the admission-date and bed labels show 0.
            ' Positions 9 to 11 and 19 are fetched but not displayed.
            str = "select namepatient,address1,mob1,nameofgroup,sex,dateofbirth,regid,0,0,righteye,lefteye,spo2,prbpm,height,weight,maritalstatus,city,state,consltant,typeofpatient from registration where regid=?"
            da = New OleDbDataAdapter(str, cnt)
            da.SelectCommand.Parameters.AddWithValue("?", Me.DataGridView1ipdpatient.CurrentRow.Cells(0).Value)
            cb = New OleDbCommandBuilder(da)
            da.Fill(ds, "registration")
            ' No matching regid makes Rows(0) throw, and a DBNull field fails conversion to the
            ' label's text. Either case stops the remaining assignments and shows the message.
            lblpatient.Text = ds.Tables(0).Rows(0).Item(0)
            lbladdress.Text = ds.Tables(0).Rows(0).Item(1)
            lblmobile.Text = ds.Tables(0).Rows(0).Item(2)
            lblrelativename.Text = ds.Tables(0).Rows(0).Item(3)
            lblgender.Text = ds.Tables(0).Rows(0).Item(4)
            lbldob.Text = ds.Tables(0).Rows(0).Item(5)
            lblregno.Text = ds.Tables(0).Rows(0).Item(6)
            lbladmittdate.Text = ds.Tables(0).Rows(0).Item(7)
            lblbedallno.Text = ds.Tables(0).Rows(0).Item(8)
            lblprbpm.Text = ds.Tables(0).Rows(0).Item(12)
            lblheight.Text = ds.Tables(0).Rows(0).Item(13)
            lblweight.Text = ds.Tables(0).Rows(0).Item(14)
            meritalstatus.Text = ds.Tables(0).Rows(0).Item(15)
            lblcity.Text = ds.Tables(0).Rows(0).Item(16)
            lblstate.Text = ds.Tables(0).Rows(0).Item(17)
            lblconltantby.Text = ds.Tables(0).Rows(0).Item(18)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Refreshes the panel after every key release, so moving through rows with the arrow keys
    ''' keeps the details in step.
    ''' </summary>
    Private Sub DataGridView1ipdpatient_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1ipdpatient.KeyUp

        patientinfoshow()
    End Sub
    Private Sub TabPage3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage3.Click

    End Sub
    ''' <summary>
    ''' Builds the discharge list between DateTimePicker2 and DateTimePicker1. Dates are formatted
    ''' month-first inside # delimiters, the form the Access-style date literal expects. Each row
    ''' starts with placeholders: "." status, 0 admission date, 0 discharge date, ".." type and "0".
    ''' Later queries overwrite these.
    ''' </summary>
    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        Try
            DataGridView3.Rows.Clear()
            cmd = New OleDbCommand("select distinct ipd.regnoipd,ipd.patientname,ipd.regbillno from dischargebill ipd where ipd.dischargedate between #" + DateTimePicker2.Value.ToString("MM-dd-yyyy") + "# and #" + DateTimePicker1.Value.ToString("MM-dd-yyyy") + "#", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                DataGridView3.Rows.Add(".", reader(0), reader(1), reader(2), 0, 0, "..", "0")
            End While
            reader.Close()
            ' Runs only after the first reader is fully read and closed, because the per-row
            ' lookups reuse cmd and reader on the same connection.
            For i = 0 To DataGridView3.Rows.Count - 1

                cmd = New OleDbCommand("select d.dischargedate,d.patientstatus,r.typeofpatient from dischargebill d,registration r where r.regid=d.regnoipd and d.regnoipd=? and d.regbillno=?", cnt)
                cmd.Parameters.AddWithValue("?", DataGridView3.Rows(i).Cells(1).Value)
                cmd.Parameters.AddWithValue("?", DataGridView3.Rows(i).Cells(3).Value)
                reader = cmd.ExecuteReader
                ' If several rows match, the last one read wins. With no match, the placeholders
                ' stay.
                While reader.Read
                    DataGridView3.Rows(i).Cells(5).Value = reader(0)
                    DataGridView3.Rows(i).Cells(0).Value = reader(1)
                    DataGridView3.Rows(i).Cells(6).Value = reader(2)
                End While
                reader.Close()
                ' Admission date comes from roombooking, matched on the same registration number
                ' and bill number.
                cmd = New OleDbCommand("select dateadmitt from roombooking where regnumber=? and regbillno=?", cnt)
                cmd.Parameters.AddWithValue("?", DataGridView3.Rows(i).Cells(1).Value)
                cmd.Parameters.AddWithValue("?", DataGridView3.Rows(i).Cells(3).Value)
                reader = cmd.ExecuteReader
                While reader.Read
                    DataGridView3.Rows(i).Cells(4).Value = reader(0)
                End While
                reader.Close()
            Next

        Catch exp As Exception
            MsgBox(exp.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Empties reporta first, so it holds only this grid's rows. Then it inserts one row per
    ''' registration grid row: r1 to r3 take the company name and two address lines from homepage.
    ''' r4 to r9 take cells 1, 2, 8, 3, 4 and 5, and r11 and r12 take cells 9 and 10. r10 is left
    ''' out. Under the column order Button20 loads, that is date, bill number, type, name, age,
    ''' address, referrer and consultant.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        cmd = New OleDbCommand("delete from reporta", cnt)
        cmd.ExecuteNonQuery()
        For i = 0 To DataGridView1reg.Rows.Count - 1
            cmd = New OleDbCommand("insert into reporta(r1,r2,r3,r4,r5,r6,r7,r8,r9,r11,r12) values(?,?,?,?,?,?,?,?,?,?,?)", cnt)
            cmd.Parameters.AddWithValue("?", homepage.Labelcompany.Text)
            cmd.Parameters.AddWithValue("?", homepage.Labeladd1.Text)
            cmd.Parameters.AddWithValue("?", homepage.Labeladd2.Text)
            ' Prefixing "" turns a missing cell value into an empty string instead of a null
            ' parameter.
            cmd.Parameters.AddWithValue("?", "" & Me.DataGridView1reg.Rows(i).Cells(1).Value)
            cmd.Parameters.AddWithValue("?", "" & Me.DataGridView1reg.Rows(i).Cells(2).Value)
            cmd.Parameters.AddWithValue("?", "" & DataGridView1reg.Rows(i).Cells(8).Value)
            cmd.Parameters.AddWithValue("?", "" & DataGridView1reg.Rows(i).Cells(3).Value)
            cmd.Parameters.AddWithValue("?", "" & DataGridView1reg.Rows(i).Cells(4).Value)
            cmd.Parameters.AddWithValue("?", "" & DataGridView1reg.Rows(i).Cells(5).Value)
            cmd.Parameters.AddWithValue("?", "" & DataGridView1reg.Rows(i).Cells(9).Value)
            cmd.Parameters.AddWithValue("?", "" & DataGridView1reg.Rows(i).Cells(10).Value)
            cmd.ExecuteNonQuery()
        Next
        ' Sets printshow's label to registration_tpa, makes printshow owned by this form and shows
        ' it.
        printshow.Label1printshow.Text = "registration_tpa"
        Me.AddOwnedForm(printshow)
        printshow.Show()
    End Sub

    ''' <summary>
    ''' Resets both registration date pickers to homepage's date and queries registrations for that
    ''' single day. The query always uses homepage's date for both bounds, not the pickers.
    ''' </summary>
    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click
        DateTimePicker1reg.Text = homepage.DATETIMEPIKER1today.Text
        DateTimePicker2reg.Text = homepage.DATETIMEPIKER1today.Text
        ' "ALL" means every type except GENERAL. Any other selection filters on exactly that type
        ' text.
        If cmbsearchtypereg.Text = "ALL" Then
            Try
                txtpaidfee.Text = 0.0
                txttotalreg.Text = 0.0
                DataGridView1reg.Rows.Clear()

                cmd = New OleDbCommand("select regid,regdate,regbillno,namepatient,age,address1,city,state,typeofpatient,refby,consltant,paidfee,patienttype,username from registration where typeofpatient<>'GENERAL' and regdate between #" & homepage.DATETIMEPIKER1today.Value.ToString("MM-dd-yyyy") & "# and #" & homepage.DATETIMEPIKER1today.Value.ToString("MM-dd-yyyy") & "#", cnt)
                reader = cmd.ExecuteReader
                While reader.Read
                    ' Appending " " turns regdate into text, and a null date becomes a single
                    ' space.
                    DataGridView1reg.Rows.Add(reader(0), reader(1) & " ", reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), reader(9), reader(10), reader(11), reader(12), reader(13))
                    ' The paid-fee total is built by re-reading the textbox each row, for example
                    ' "150" + 200 gives 350. A null fee adds 0.
                    txtpaidfee.Text = Val(txtpaidfee.Text) + If(IsDBNull(reader(11)), 0, reader(11))
                    ' Rewritten on every row, so after the loop it holds the number of grid rows.
                    txttotalreg.Text = DataGridView1reg.Rows.Count
                End While
                reader.Close()
            Catch ex As Exception
                ' Closes a reader left open by a failure mid-read, so later commands on the
                ' connection can run.
                If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
                MsgBox(ex.Message)
            End Try
        Else
            Try
                txtpaidfee.Text = 0.0
                txttotalreg.Text = 0.0
                DataGridView1reg.Rows.Clear()
                cmd = New OleDbCommand("select regid,regdate,regbillno,namepatient,age,address1,city,state,typeofpatient,refby,consltant,paidfee,patienttype,username from registration where typeofpatient=? and regdate between #" & homepage.DATETIMEPIKER1today.Value.ToString("MM-dd-yyyy") & "# and #" & homepage.DATETIMEPIKER1today.Value.ToString("MM-dd-yyyy") & "#", cnt)
                cmd.Parameters.AddWithValue("?", cmbsearchtypereg.Text)
                reader = cmd.ExecuteReader
                While reader.Read
                    DataGridView1reg.Rows.Add(reader(0), reader(1) & " ", reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), reader(9), reader(10), reader(11), reader(12), reader(13))
                    txtpaidfee.Text = Val(txtpaidfee.Text) + If(IsDBNull(reader(11)), 0, reader(11))
                    txttotalreg.Text = DataGridView1reg.Rows.Count
                End While
                reader.Close()
            Catch ex As Exception
                If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
                MsgBox(ex.Message)
            End Try
        End If
    End Sub
    Private Sub Button21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub
    ''' <summary>
    ''' Same discharge listing as Button16 but fixed to homepage's date. It first sets both pickers
    ''' to that date so they show the range used.
    ''' </summary>
    Private Sub Button21_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button21.Click
        Try
            DataGridView3.Rows.Clear()
            DateTimePicker1.Text = homepage.DATETIMEPIKER1today.Text
            DateTimePicker2.Text = homepage.DATETIMEPIKER1today.Text
            ' Both bounds are the same day, so only discharges dated that day match.
            cmd = New OleDbCommand("select distinct ipd.regnoipd,ipd.patientname,ipd.regbillno from dischargebill ipd where ipd.dischargedate between #" + homepage.DATETIMEPIKER1today.Value.ToString("MM-dd-yyyy") + "# and #" + homepage.DATETIMEPIKER1today.Value.ToString("MM-dd-yyyy") + "#", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                DataGridView3.Rows.Add(".", reader(0), reader(1), reader(2), 0, 0, "..", "0")
            End While
            reader.Close()
            For i = 0 To DataGridView3.Rows.Count - 1
                cmd = New OleDbCommand("select d.dischargedate,d.patientstatus,r.typeofpatient from dischargebill d,registration r where r.regid=d.regnoipd and d.regnoipd=? and d.regbillno=?", cnt)
                cmd.Parameters.AddWithValue("?", DataGridView3.Rows(i).Cells(1).Value)
                cmd.Parameters.AddWithValue("?", DataGridView3.Rows(i).Cells(3).Value)
                reader = cmd.ExecuteReader
                While reader.Read
                    DataGridView3.Rows(i).Cells(5).Value = reader(0)
                    DataGridView3.Rows(i).Cells(0).Value = reader(1)
                    DataGridView3.Rows(i).Cells(6).Value = reader(2)
                End While
                reader.Close()
                ' Fills cell 4 with the admission date for the same registration number and bill
                ' number, and the last matching row wins.
                cmd = New OleDbCommand("select dateadmitt from roombooking where regnumber=? and regbillno=?", cnt)
                cmd.Parameters.AddWithValue("?", DataGridView3.Rows(i).Cells(1).Value)
                cmd.Parameters.AddWithValue("?", DataGridView3.Rows(i).Cells(3).Value)
                reader = cmd.ExecuteReader
                While reader.Read
                    DataGridView3.Rows(i).Cells(4).Value = reader(0)
                End While
                reader.Close()
            Next

        Catch exp As Exception
            MsgBox(exp.Message)
        End Try
    End Sub
    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
    End Sub
End Class
