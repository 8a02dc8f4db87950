' Builds a discharge report in DataGridView1 from a Jet/Access database reached through the shared
' OLE DB connection cnt, and lets the user view patient details, export the grid to Excel or copy
' it into the reporta table for printing. Each search handler follows the same path: a first query
' seeds one grid row per key (regbillno in cell 12, or regnoipd in cell 4) with placeholder
' values, then a loop runs a fixed series of keyed queries per row that overwrite those
' placeholders. The loop then adds the row's bill amount to txtamounttotal and turns the admission
' and discharge dates into a day count in cell 2. All queries share the cmd and reader fields, so
' every reader is closed before the next command runs on the same connection. Export and print
' read only the grid, so they reflect whichever search ran last.
Imports System.Data.OleDb
''' <summary>
''' Grid cells by index, as the search handlers fill them: 0 discharge date, 1 admission date, 2
''' days, 3 patient name, 4 regnoipd, 5 regnoipd from the bill, 6 consultant, 7 room name, 8 mobile,
''' 9 address, 10 bill amount, 11 patient status, 12 regbillno.
''' </summary>
Public Class dischargereport
    ''' <summary>
    ''' Creates a command on cnt with a single positional parameter. OLE DB binds "?" markers by
    ''' position, not by name, so the SQL passed in must contain exactly one marker. The key is
    ''' passed as Object, so AddWithValue takes the parameter type from the key's runtime type.
    ''' </summary>
    Private Function keyedcommand(sql As String, key As Object) As OleDbCommand
        Dim command As New OleDbCommand(sql, cnt)
        command.Parameters.AddWithValue("?", key)
        Return command
    End Function

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click

        Try
            ' Clearing the rows and zeroing the total first keeps the results of an earlier search
            ' from mixing into this one.
            DataGridView1.Rows.Clear()
            txtamounttotal.Text = 0
            ' Jet reads #...# date literals month first, so both pickers are formatted MM-dd-yyyy
            ' and the time of day is dropped. BETWEEN includes both end days. DISTINCT over all
            ' three columns gives one grid row per distinct date, regnoipd and regbillno
            ' combination.
            cmd = New OleDbCommand("select distinct d.dischargedate,d.regnoipd,d.regbillno  from dischargebill d where d.dischargedate between #" & datetimepicker1estbooking.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1.Value.ToString("MM-dd-yyyy") & "#", cnt)
            reader = cmd.ExecuteReader
            While reader.Read = True
                ' Seeds 13 cells: discharge date in 0, regnoipd in 4, regbillno in 12, and zeros
                ' or empty text elsewhere. Every later query in the loop is keyed by cell 12.
                DataGridView1.Rows.Add(reader(0), 0, 0, "", reader(1), 0, 0, 0, 0, 0, 0, 0, reader(2))
            End While
            reader.Close()
            ' Within each row the query order matters, because later queries overwrite cells set
            ' by earlier ones. The last query that returns a row decides cells 1, 7, 8 and 9.
            For c As Integer = 0 To DataGridView1.Rows.Count() - 1
                ' Copies the discharge date into both cell 0 and cell 1. If roombooking has no row
                ' for this bill, admission equals discharge and cell 2 becomes 0 days.
                cmd = keyedcommand("select ds.dischargedate from dischargebill ds where ds.regbillno=?", DataGridView1.Rows(c).Cells(12).Value)
                reader = cmd.ExecuteReader
                While reader.Read = True
                    DataGridView1.Rows(c).Cells(0).Value = reader(0)
                    DataGridView1.Rows(c).Cells(1).Value = reader(0)
                End While
                reader.Close()
                ' The While loop keeps the last row read, so if several roombooking rows share
                ' this regbillno, the last one returned supplies the admission date.
                cmd = keyedcommand("select ds.dateadmitt from roombooking ds where ds.regbillno=?", DataGridView1.Rows(c).Cells(12).Value)
                reader = cmd.ExecuteReader
                While reader.Read = True
                    DataGridView1.Rows(c).Cells(1).Value = reader(0)
                End While
                reader.Close()
                ' Colours the row yellow when the booking's regnumber equals the row's regnoipd,
                ' and white otherwise. When no booking row exists, the row keeps its default
                ' style.
                cmd = keyedcommand("select ds.regnumber from roombooking ds where ds.regbillno=?", DataGridView1.Rows(c).Cells(12).Value)
                reader = cmd.ExecuteReader
                While reader.Read = True
                    If DataGridView1.Rows(c).Cells(4).Value = reader(0) Then
                        DataGridView1.Rows(c).DefaultCellStyle.BackColor = Color.Yellow
                        DataGridView1.Rows(c).DefaultCellStyle.ForeColor = Color.Black
                    Else
                        DataGridView1.Rows(c).DefaultCellStyle.BackColor = Color.White
                        DataGridView1.Rows(c).DefaultCellStyle.ForeColor = Color.Black
                    End If
                End While
                reader.Close()
                ' Replaces the admission date in cell 1 with this booking's dateadmitt, and fills
                ' the room name, mobile and address. The address and mobile are overwritten again
                ' by the next two lookups.
                cmd = keyedcommand("select  r.nameofroom,r.mob,r.add,r.dateadmitt from roombooking r where r.regbillno=?", DataGridView1.Rows(c).Cells(12).Value)
                reader = cmd.ExecuteReader
                While reader.Read = True
                    DataGridView1.Rows(c).Cells(7).Value = reader(0)
                    DataGridView1.Rows(c).Cells(8).Value = reader(1)
                    DataGridView1.Rows(c).Cells(9).Value = reader(2)
                    DataGridView1.Rows(c).Cells(1).Value = reader(3)
                End While
                reader.Close()
                ' Registration values for mobile and address overwrite the booking values here,
                ' then the roombooking query further down overwrites them once more whenever a
                ' booking row exists.
                cmd = keyedcommand("select  r.mob1,r.address1,r.consltant from registration r where r.regbillno=?", DataGridView1.Rows(c).Cells(12).Value)
                reader = cmd.ExecuteReader
                While reader.Read = True
                    DataGridView1.Rows(c).Cells(8).Value = reader(0)
                    DataGridView1.Rows(c).Cells(9).Value = reader(1)
                    DataGridView1.Rows(c).Cells(6).Value = reader(2)
                End While
                reader.Close()
                ' An aggregate with no WHERE matches still returns one row whose value is DBNull,
                ' so the null check stores 0 and keeps Val in the running total working on a
                ' number.
                cmd = keyedcommand("select  sum(d.amount) from dischargebill d where d.regbillno=?", DataGridView1.Rows(c).Cells(12).Value)
                reader = cmd.ExecuteReader
                While reader.Read = True
                    If IsDBNull(reader(0)) = True Then
                        DataGridView1.Rows(c).Cells(10).Value = 0
                    Else
                        DataGridView1.Rows(c).Cells(10).Value = reader(0)
                    End If
                End While
                reader.Close()

                ' Sets the status, patient name and bill regnoipd, and replaces the room name in
                ' cell 7 with the bill's roomname.
                cmd = keyedcommand("select  d.patientstatus,d.patientname,d.regnoipd,d.roomname from dischargebill d where d.regbillno=?", DataGridView1.Rows(c).Cells(12).Value)
                reader = cmd.ExecuteReader
                While reader.Read = True
                    DataGridView1.Rows(c).Cells(11).Value = reader(0)
                    DataGridView1.Rows(c).Cells(3).Value = reader(1)
                    DataGridView1.Rows(c).Cells(5).Value = reader(2)
                    DataGridView1.Rows(c).Cells(7).Value = reader(3)
                End While
                reader.Close()

                cmd = keyedcommand("select  d.mob,d.add from roombooking d where d.regbillno=?", DataGridView1.Rows(c).Cells(12).Value)
                reader = cmd.ExecuteReader
                While reader.Read = True
                    DataGridView1.Rows(c).Cells(8).Value = reader(0)
                    DataGridView1.Rows(c).Cells(9).Value = reader(1)
                End While
                reader.Close()

                ' Val reads the leading number from each text, so the total accumulates as a
                ' number; for example, rows of 1200 and 350.5 give 1550.5.
                txtamounttotal.Text = Val(txtamounttotal.Text) + Val(DataGridView1.Rows(c).Cells(10).Value)

                ' Subtracts admission (cell 1) from discharge (cell 0) and keeps whole days. For
                ' example, admitted on the 3rd and discharged on the 7th gives 4. A cell that
                ' still holds its 0 placeholder cannot convert to a date, so the Catch shows the
                ' error and the rows after it are left unfilled.
                Dim startDate As DateTime = Convert.ToDateTime(DataGridView1.Rows(c).Cells(1).Value)
                Dim endDate As DateTime = Convert.ToDateTime(DataGridView1.Rows(c).Cells(0).Value)
                Dim startTime As TimeSpan = endDate.Subtract(startDate)
                DataGridView1.Rows(c).Cells(2).Value = Convert.ToInt32(startTime.Days)
            Next

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ComboBox1_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs)
      
    End Sub

    Private Sub ComboBox1_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs)
      
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(sender As System.Object, e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Searches by patient name instead of by date. Admission and room details are looked up by
    ''' roombooking.regnumber or ipdno, and the amount by dischargebill.ipdno, all compared with the
    ''' regnoipd in cell 4.
    ''' </summary>
    Private Sub ComboBox1_TextChanged(sender As System.Object, e As System.EventArgs)
        Try
            DataGridView1.Rows.Clear()
            txtamounttotal.Text = 0
            cmd = New OleDbCommand("select distinct d.regnoipd  from dischargebill d where d.patientname like ?", cnt)
            ' Wraps the combo text in % wildcards, so it matches anywhere in patientname; for
            ' example, "abc" matches "xabcx", and an empty text matches every bill.
            cmd.Parameters.AddWithValue("?", "%" & combobox1.Text & "%")
            reader = cmd.ExecuteReader
            While reader.Read = True
                ' Seeds cells 0 to 4 only, with regnoipd in cell 4 as the key for every lookup
                ' below. Cells 5 to 12 are left empty.
                DataGridView1.Rows.Add("", 0, 0, "", reader(0))
            End While
            reader.Close()
            For c As Integer = 0 To DataGridView1.Rows.Count() - 1
                cmd = keyedcommand("select ds.dischargedate from dischargebill ds where ds.regnoipd=?", DataGridView1.Rows(c).Cells(4).Value)
                reader = cmd.ExecuteReader
                While reader.Read = True
                    DataGridView1.Rows(c).Cells(0).Value = reader(0)
                End While
                reader.Close()
                cmd = keyedcommand("select ds.dateadmitt from roombooking ds where ds.regnumber=?", DataGridView1.Rows(c).Cells(4).Value)
                reader = cmd.ExecuteReader
                While reader.Read = True
                    DataGridView1.Rows(c).Cells(1).Value = reader(0)
                End While
                reader.Close()
                cmd = keyedcommand("select  r.nameofroom,r.mob,r.add,r.dateadmitt from roombooking r where r.ipdno=?", DataGridView1.Rows(c).Cells(4).Value)
                reader = cmd.ExecuteReader
                While reader.Read = True
                    DataGridView1.Rows(c).Cells(7).Value = reader(0)
                    DataGridView1.Rows(c).Cells(8).Value = reader(1)
                    DataGridView1.Rows(c).Cells(9).Value = reader(2)
                    DataGridView1.Rows(c).Cells(1).Value = reader(3)
                End While
                reader.Close()

                cmd = keyedcommand("select  sum(d.amount) from dischargebill d where d.ipdno=?", DataGridView1.Rows(c).Cells(4).Value)
                reader = cmd.ExecuteReader
                While reader.Read = True
                    ' The sum is stored as returned, so a regnoipd with no matching ipdno lines
                    ' leaves DBNull in cell 10.
                    DataGridView1.Rows(c).Cells(10).Value = reader(0)
                End While
                reader.Close()

                cmd = keyedcommand("select  d.patientstatus,d.patientname,d.regnoipd,d.roomname from dischargebill d where d.ipdno=?", DataGridView1.Rows(c).Cells(4).Value)
                reader = cmd.ExecuteReader
                While reader.Read = True
                    DataGridView1.Rows(c).Cells(11).Value = reader(0)
                    DataGridView1.Rows(c).Cells(3).Value = reader(1)
                    DataGridView1.Rows(c).Cells(5).Value = reader(2)
                    DataGridView1.Rows(c).Cells(7).Value = reader(3)
                End While
                reader.Close()

                cmd = keyedcommand("select  d.mob,d.add from roombooking d where d.regnumber=?", DataGridView1.Rows(c).Cells(4).Value)
                reader = cmd.ExecuteReader
                While reader.Read = True
                    DataGridView1.Rows(c).Cells(8).Value = reader(0)
                    DataGridView1.Rows(c).Cells(9).Value = reader(1)
                End While
                reader.Close()

                txtamounttotal.Text = Val(txtamounttotal.Text) + Val(DataGridView1.Rows(c).Cells(10).Value)

                ' Here the start is cell 0 and the end is cell 1, so the day count is cell 1 minus
                ' cell 0. The handlers below that read cell 1 first count the other way.
                Dim startDate As DateTime = Convert.ToDateTime(DataGridView1.Rows(c).Cells(0).Value)
                Dim endDate As DateTime = Convert.ToDateTime(DataGridView1.Rows(c).Cells(1).Value)
                Dim startTime As TimeSpan = endDate.Subtract(startDate)
                DataGridView1.Rows(c).Cells(2).Value = Convert.ToInt32(startTime.Days)
               
            Next
          Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ComboBox2_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs)
       
    End Sub

    Private Sub ComboBox2_SelectedIndexChanged(sender As System.Object, e As System.EventArgs)
      
    End Sub

    Private Sub dischargereport_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        PictureBox1.Hide()
        datetimepicker1estbooking.Select()
    End Sub


    Private Sub datetimepicker1estbooking_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles datetimepicker1estbooking.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub datetimepicker1estbooking_ValueChanged(sender As System.Object, e As System.EventArgs) Handles datetimepicker1estbooking.ValueChanged

    End Sub

    Private Sub DateTimePicker1_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles DateTimePicker1.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub DateTimePicker1_ValueChanged(sender As System.Object, e As System.EventArgs) Handles DateTimePicker1.ValueChanged
        
    End Sub

    Private Sub Button1_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles Button1.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    ''' <summary>
    ''' Acts only when the clicked row's name cell (3) is selected. Whatever the click, the detail
    ''' labels are refreshed from the current row afterwards.
    ''' </summary>
    Private Sub DataGridView1_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
        If DataGridView1.CurrentRow.Cells(3).Selected Then
            If MsgBox("DO YOU WANT OPEN DISCHARGE BILL : ", MsgBoxStyle.YesNo + MsgBoxStyle.Information) = MsgBoxResult.Yes Then
                Dim f As New dischargebill()
                Me.AddOwnedForm(f)
                ' Show runs the new dischargebill form's Load event before the bill number,
                ' checkbox and regnoipd are assigned below, so those values arrive after Load has
                ' finished.
                f.Show()
                f.txtregmaxbillno.Text = DataGridView1.CurrentRow.Cells(12).Value
                f.CheckBox2.Checked = True
                f.cmbrednoedit.Text = DataGridView1.CurrentRow.Cells(5).Value

            End If
        End If
        patientinfoshow()
    End Sub
    ''' <summary>
    ''' Fills the detail labels from the registration row whose regid equals the current grid row's
    ''' cell 4.
    ''' </summary>
    Public Sub patientinfoshow()
        ' Every label is reset to "-" first, so if there is no current row, no registration row,
        ' or a failed conversion, labels not yet reached keep "-" instead of showing the previous
        ' patient.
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
            Dim ds6 As New DataSet
            Dim da6 As OleDbDataAdapter
            Dim cb6 As OleDbCommandBuilder
            Dim strsql6 As String
            ' The two literal 0 columns fill the admission date and bed labels with 0, because
            ' registration supplies no values for them.
            strsql6 = "select namepatient,address1,mob1,nameofgroup,sex,dateofbirth,regid,0,0 from registration where regid=?"
            da6 = New OleDbDataAdapter(strsql6, cnt)
            da6.SelectCommand.Parameters.AddWithValue("?", DataGridView1.CurrentRow.Cells(4).Value)
            ' The command builder is created here, but only Fill runs, so nothing is written back.
            cb6 = New OleDbCommandBuilder(da6)
            da6.Fill(ds6, "registration")
            ' Row 0 must exist; an empty result raises an index error that the Catch reports. A
            ' DBNull column cannot be converted to label text, so it also stops the assignments at
            ' that label.
            lblpatient.Text = ds6.Tables(0).Rows(0).Item(0)
            lbladdress.Text = ds6.Tables(0).Rows(0).Item(1)
            lblmobile.Text = ds6.Tables(0).Rows(0).Item(2)
            lblrelativename.Text = ds6.Tables(0).Rows(0).Item(3)
            lblgender.Text = ds6.Tables(0).Rows(0).Item(4)
            lbldob.Text = ds6.Tables(0).Rows(0).Item(5)
            lblregno.Text = ds6.Tables(0).Rows(0).Item(6)
            lbladmittdate.Text = ds6.Tables(0).Rows(0).Item(7)
            lblbedallno.Text = ds6.Tables(0).Rows(0).Item(8)

        Catch ex As Exception
            MsgBox(ex.Message)

        End Try

    End Sub

    ''' <summary>
    ''' Searches by a fragment of regnoipd taken from cmbmob1, then fills each row with the same
    ''' lookups as the name search.
    ''' </summary>
    Private Sub cmbmob1_TextChanged(sender As System.Object, e As System.EventArgs)
        Try
            DataGridView1.Rows.Clear()
            txtamounttotal.Text = 0
            ' DISTINCT regnoipd collapses several bills for one registration into a single grid
            ' row, so cell 10 sums every bill line that has that ipdno.
            cmd = New OleDbCommand("select distinct d.regnoipd  from dischargebill d where d.regnoipd like ?", cnt)
            cmd.Parameters.AddWithValue("?", "%" & cmbmob1.Text & "%")
            reader = cmd.ExecuteReader
            While reader.Read = True
                DataGridView1.Rows.Add("", 0, 0, "", reader(0))
            End While
            reader.Close()
            For c As Integer = 0 To DataGridView1.Rows.Count() - 1
                cmd = keyedcommand("select ds.dischargedate from dischargebill ds where ds.regnoipd=?", DataGridView1.Rows(c).Cells(4).Value)
                reader = cmd.ExecuteReader
                While reader.Read = True
                    DataGridView1.Rows(c).Cells(0).Value = reader(0)
                End While
                reader.Close()
                cmd = keyedcommand("select ds.dateadmitt from roombooking ds where ds.regnumber=?", DataGridView1.Rows(c).Cells(4).Value)
                reader = cmd.ExecuteReader
                While reader.Read = True
                    DataGridView1.Rows(c).Cells(1).Value = reader(0)
                End While
                reader.Close()
                cmd = keyedcommand("select  r.nameofroom,r.mob,r.add,r.dateadmitt from roombooking r where r.ipdno=?", DataGridView1.Rows(c).Cells(4).Value)
                reader = cmd.ExecuteReader
                While reader.Read = True
                    DataGridView1.Rows(c).Cells(7).Value = reader(0)
                    DataGridView1.Rows(c).Cells(8).Value = reader(1)
                    DataGridView1.Rows(c).Cells(9).Value = reader(2)
                    DataGridView1.Rows(c).Cells(1).Value = reader(3)
                End While
                reader.Close()

                cmd = keyedcommand("select  sum(d.amount) from dischargebill d where d.ipdno=?", DataGridView1.Rows(c).Cells(4).Value)
                reader = cmd.ExecuteReader
                While reader.Read = True
                    DataGridView1.Rows(c).Cells(10).Value = reader(0)
                End While
                reader.Close()

                cmd = keyedcommand("select  d.patientstatus,d.patientname,d.regnoipd,d.roomname from dischargebill d where d.ipdno=?", DataGridView1.Rows(c).Cells(4).Value)
                reader = cmd.ExecuteReader
                While reader.Read = True
                    DataGridView1.Rows(c).Cells(11).Value = reader(0)
                    DataGridView1.Rows(c).Cells(3).Value = reader(1)
                    DataGridView1.Rows(c).Cells(5).Value = reader(2)
                    DataGridView1.Rows(c).Cells(7).Value = reader(3)
                End While
                reader.Close()

                cmd = keyedcommand("select  d.mob,d.add from roombooking d where d.regnumber=?", DataGridView1.Rows(c).Cells(4).Value)
                reader = cmd.ExecuteReader
                While reader.Read = True
                    DataGridView1.Rows(c).Cells(8).Value = reader(0)
                    DataGridView1.Rows(c).Cells(9).Value = reader(1)
                End While
                reader.Close()

                txtamounttotal.Text = Val(txtamounttotal.Text) + Val(DataGridView1.Rows(c).Cells(10).Value)

                Dim startDate As DateTime = Convert.ToDateTime(DataGridView1.Rows(c).Cells(0).Value)
                Dim endDate As DateTime = Convert.ToDateTime(DataGridView1.Rows(c).Cells(1).Value)
                Dim startTime As TimeSpan = endDate.Subtract(startDate)
                DataGridView1.Rows(c).Cells(2).Value = Convert.ToInt32(startTime.Days)
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Writes the grid into a new Excel workbook and saves it to the desktop. Excel is quit in
    ''' Finally, so the Excel instance is closed even when writing or saving fails.
    ''' </summary>
    Private Sub btnok_Click(sender As System.Object, e As System.EventArgs) Handles btnok.Click
        Dim EXCEL As New Microsoft.Office.Interop.Excel.ApplicationClass
        Dim BOOK As Microsoft.Office.Interop.Excel._Workbook = EXCEL.Workbooks.Add(Type.Missing)
        Dim SHEET As Microsoft.Office.Interop.Excel._Worksheet = Nothing
        Try
            SHEET = BOOK.ActiveSheet
            SHEET.Name = "ExportedFromDatGrid"
            Dim row As Integer = 1
            Dim col As Integer = 1
            ' halt becomes 1 when any first-row cell is orange; from then on only orange columns
            ' are exported. When none is orange, every column is exported once, because the orange
            ' branch never fires and the halt = 0 branch covers each column.
            Dim halt As Integer = 0
            For iRow = 0 To DataGridView1.Columns.Count() - 1
                ' Column styles are read from grid row 0 only, so an orange cell in any other row
                ' has no effect on which columns are chosen.
                If DataGridView1.Rows(0).Cells(iRow).Style.BackColor = Color.Orange Then
                    halt = 1
                End If
            Next
            For iCol = 0 To DataGridView1.Columns.Count() - 1
                If DataGridView1.Rows(0).Cells(iCol).Style.BackColor = Color.Orange Then
                    ' Row 1 of the sheet receives the column header texts; Excel cell indexes
                    ' start at 1, while grid indexes start at 0.
                    If row = 1 Then
                        SHEET.Cells(row, col) = DataGridView1.Columns(iCol).HeaderText
                    End If
                    col += 1
                End If
                If halt = 0 Then
                    If row = 1 Then
                        SHEET.Cells(row, col) = DataGridView1.Columns(iCol).HeaderText
                    End If
                    col += 1
                End If
            Next

            col = 1
            row += 1
            ' Data starts on sheet row 2, and col goes back to 1 for each grid row, so grid row i
            ' lands on sheet row i + 2.
            For i As Integer = 0 To DataGridView1.Rows.Count() - 1
                For j As Integer = 0 To DataGridView1.Columns.Count() - 1
                    If DataGridView1.Rows(0).Cells(j).Style.BackColor = Color.Orange Then
                        ' A cell that is Nothing is written as "0.00". The VB comparison with
                        ' Nothing also treats an empty string as Nothing, so empty name cells
                        ' print as "0.00" too.
                        If DataGridView1.Rows(i).Cells(j).Value <> Nothing Then
                            SHEET.Cells(row, col) = DataGridView1.Rows(i).Cells(j).Value.ToString()
                            col += 1
                        Else
                            SHEET.Cells(row, col) = "0.00"
                            col += 1
                        End If
                    End If
                    If halt = 0 Then
                        If DataGridView1.Rows(i).Cells(j).Value <> Nothing Then
                            SHEET.Cells(row, col) = DataGridView1.Rows(i).Cells(j).Value.ToString()
                            col += 1
                        Else
                            SHEET.Cells(row, col) = "0.00"
                            col += 1
                        End If
                    End If
                Next
                col = 1
                row += 1
            Next
            ' Saves as DISCHARGE_REPROT.xlsx in the user's desktop folder.
            BOOK.SaveAs(Environment.GetFolderPath(Environment.SpecialFolder.Desktop) + "\DISCHARGE_REPROT.xlsx")
            MessageBox.Show("Export Successfull-> DISCHARGE REPROT")

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            EXCEL.Quit()
            BOOK = Nothing
            EXCEL = Nothing
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the reporta table from the grid and opens printshow on it. All existing reporta
    ''' rows are deleted first, so it only ever holds the latest report.
    ''' </summary>
    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        cmd = New OleDbCommand("delete from reporta", cnt)
        cmd.ExecuteNonQuery()
        For i As Integer = 0 To DataGridView1.Rows.Count() - 1
            ' The list skips r15 and has 22 columns and 22 markers. The values below bind by
            ' position: r1 to r3 get homepage company and address, r4 to r14 get grid cells 0 to
            ' 10, r16 gets cell 11, r17 and r18 the two picker dates, r19 to r22 homepage email,
            ' website, registration number and mobile, and R23 the total.
            cmd = New OleDbCommand("insert into reporta(r1,r2,r3,r4,r5,r6,r7,r8,r9,r10,r11,r12,r13,r14,r16,r17,r18,r19,r20,r21,r22,R23) values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)", cnt)
            cmd.Parameters.AddWithValue("?", homepage.Labelcompany.Text)
            cmd.Parameters.AddWithValue("?", homepage.Labeladd1.Text)
            cmd.Parameters.AddWithValue("?", homepage.Labeladd2.Text)
            ' Prefixing "" with & turns each cell value into text, so a Nothing cell is stored as
            ' an empty string.
            cmd.Parameters.AddWithValue("?", "" & DataGridView1.Rows(i).Cells(0).Value)
            cmd.Parameters.AddWithValue("?", "" & DataGridView1.Rows(i).Cells(1).Value)
            cmd.Parameters.AddWithValue("?", "" & DataGridView1.Rows(i).Cells(2).Value)
            cmd.Parameters.AddWithValue("?", "" & DataGridView1.Rows(i).Cells(3).Value)
            cmd.Parameters.AddWithValue("?", "" & DataGridView1.Rows(i).Cells(4).Value)
            cmd.Parameters.AddWithValue("?", "" & DataGridView1.Rows(i).Cells(5).Value)
            cmd.Parameters.AddWithValue("?", "" & DataGridView1.Rows(i).Cells(6).Value)
            cmd.Parameters.AddWithValue("?", "" & DataGridView1.Rows(i).Cells(7).Value)
            cmd.Parameters.AddWithValue("?", "" & DataGridView1.Rows(i).Cells(8).Value)
            cmd.Parameters.AddWithValue("?", "" & DataGridView1.Rows(i).Cells(9).Value)
            cmd.Parameters.AddWithValue("?", "" & DataGridView1.Rows(i).Cells(10).Value)
            cmd.Parameters.AddWithValue("?", "" & DataGridView1.Rows(i).Cells(11).Value)
            cmd.Parameters.AddWithValue("?", datetimepicker1estbooking.Text)
            cmd.Parameters.AddWithValue("?", DateTimePicker1.Text)
            cmd.Parameters.AddWithValue("?", homepage.lblemailid.Text)
            cmd.Parameters.AddWithValue("?", homepage.lblwebsite.Text)
            cmd.Parameters.AddWithValue("?", homepage.lblregno.Text)
            cmd.Parameters.AddWithValue("?", homepage.lblmobileno1.Text)
            ' The same grand total is written on every inserted row, because it is a whole-report
            ' value.
            cmd.Parameters.AddWithValue("?", txtamounttotal.Text)
            cmd.ExecuteNonQuery()
        Next
        
        ' Sets printshow's label to "dischargereport" before showing it as an owned form of this
        ' report.
        printshow.Label1printshow.Text = "dischargereport"
        Me.AddOwnedForm(printshow)
        printshow.Show()
    End Sub

    Private Sub CheckBox1_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked = True Then
            PictureBox1.Show()
        Else
            PictureBox1.Hide()
        End If
    End Sub

    ''' <summary>
    ''' Runs on each key press in combobox1. KeyPress fires before the typed character enters Text,
    ''' so typing "c" after "ab" searches for "%ab%" and the new key only counts at the next press.
    ''' </summary>
    Private Sub TextBox4_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles combobox1.KeyPress
        Try
            DataGridView1.Rows.Clear()
            txtamounttotal.Text = 0
            cmd = New OleDbCommand("select distinct d.regnoipd  from dischargebill d where d.patientname like ?", cnt)
            cmd.Parameters.AddWithValue("?", "%" & combobox1.Text & "%")
            reader = cmd.ExecuteReader
            While reader.Read = True
                DataGridView1.Rows.Add("", 0, 0, "", reader(0))
            End While
            reader.Close()
            For c As Integer = 0 To DataGridView1.Rows.Count() - 1
                cmd = keyedcommand("select ds.dischargedate from dischargebill ds where ds.regnoipd=?", DataGridView1.Rows(c).Cells(4).Value)
                reader = cmd.ExecuteReader
                While reader.Read = True
                    DataGridView1.Rows(c).Cells(0).Value = reader(0)
                End While
                reader.Close()
                cmd = keyedcommand("select ds.dateadmitt from roombooking ds where ds.regnumber=?", DataGridView1.Rows(c).Cells(4).Value)
                reader = cmd.ExecuteReader
                While reader.Read = True
                    DataGridView1.Rows(c).Cells(1).Value = reader(0)
                End While
                reader.Close()
                cmd = keyedcommand("select  r.nameofroom,r.mob,r.add,r.dateadmitt from roombooking r where r.ipdno=?", DataGridView1.Rows(c).Cells(4).Value)
                reader = cmd.ExecuteReader
                While reader.Read = True
                    DataGridView1.Rows(c).Cells(7).Value = reader(0)
                    DataGridView1.Rows(c).Cells(8).Value = reader(1)
                    DataGridView1.Rows(c).Cells(9).Value = reader(2)
                    DataGridView1.Rows(c).Cells(1).Value = reader(3)
                End While
                reader.Close()

                cmd = keyedcommand("select  sum(d.amount) from dischargebill d where d.ipdno=?", DataGridView1.Rows(c).Cells(4).Value)
                reader = cmd.ExecuteReader
                While reader.Read = True
                    DataGridView1.Rows(c).Cells(10).Value = reader(0)
                End While
                reader.Close()

                cmd = keyedcommand("select  d.patientstatus,d.patientname,d.regnoipd,d.roomname from dischargebill d where d.ipdno=?", DataGridView1.Rows(c).Cells(4).Value)
                reader = cmd.ExecuteReader
                While reader.Read = True
                    DataGridView1.Rows(c).Cells(11).Value = reader(0)
                    DataGridView1.Rows(c).Cells(3).Value = reader(1)
                    DataGridView1.Rows(c).Cells(5).Value = reader(2)
                    DataGridView1.Rows(c).Cells(7).Value = reader(3)
                End While
                reader.Close()

                cmd = keyedcommand("select  d.mob,d.add from roombooking d where d.regnumber=?", DataGridView1.Rows(c).Cells(4).Value)
                reader = cmd.ExecuteReader
                While reader.Read = True
                    DataGridView1.Rows(c).Cells(8).Value = reader(0)
                    DataGridView1.Rows(c).Cells(9).Value = reader(1)
                End While
                reader.Close()

                ' Replaces a DBNull sum with 0 before it is added to the total.
                If IsDBNull(DataGridView1.Rows(c).Cells(10).Value) = True Then DataGridView1.Rows(c).Cells(10).Value = 0
                txtamounttotal.Text = Val(txtamounttotal.Text) + Val(DataGridView1.Rows(c).Cells(10).Value)

                ' Counts days as discharge (cell 0) minus admission (cell 1), the same order as
                ' the date search.
                Dim startDate As DateTime = Convert.ToDateTime(DataGridView1.Rows(c).Cells(1).Value)
                Dim endDate As DateTime = Convert.ToDateTime(DataGridView1.Rows(c).Cells(0).Value)
                Dim startTime As TimeSpan = endDate.Subtract(startDate)
                DataGridView1.Rows(c).Cells(2).Value = Convert.ToInt32(startTime.Days)
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub TextBox4_TextChanged(sender As System.Object, e As System.EventArgs) Handles combobox1.TextChanged

    End Sub

    ''' <summary>
    ''' Runs the regnoipd-fragment search from cmbmob1 on a button press. Consultant, mobile and
    ''' address are looked up in registration by regid = cell 4, and a null sum becomes 0.
    ''' </summary>
    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        Try
            DataGridView1.Rows.Clear()
            txtamounttotal.Text = 0
            cmd = New OleDbCommand("select distinct d.regnoipd  from dischargebill d where d.regnoipd like ?", cnt)
            cmd.Parameters.AddWithValue("?", "%" & cmbmob1.Text & "%")
            reader = cmd.ExecuteReader
            While reader.Read = True
                DataGridView1.Rows.Add("", 0, 0, "", reader(0))
            End While
            reader.Close()
            For c As Integer = 0 To DataGridView1.Rows.Count() - 1
                cmd = keyedcommand("select ds.dischargedate from dischargebill ds where ds.regnoipd=?", DataGridView1.Rows(c).Cells(4).Value)
                reader = cmd.ExecuteReader
                While reader.Read = True
                    DataGridView1.Rows(c).Cells(0).Value = reader(0)
                End While
                reader.Close()
                cmd = keyedcommand("select ds.dateadmitt from roombooking ds where ds.regnumber=?", DataGridView1.Rows(c).Cells(4).Value)
                reader = cmd.ExecuteReader
                While reader.Read = True
                    DataGridView1.Rows(c).Cells(1).Value = reader(0)
                End While
                reader.Close()
                cmd = keyedcommand("select  r.nameofroom,r.mob,r.add,r.dateadmitt from roombooking r where r.ipdno=?", DataGridView1.Rows(c).Cells(4).Value)
                reader = cmd.ExecuteReader
                While reader.Read = True
                    DataGridView1.Rows(c).Cells(7).Value = reader(0)
                    DataGridView1.Rows(c).Cells(8).Value = reader(1)
                    DataGridView1.Rows(c).Cells(9).Value = reader(2)
                    DataGridView1.Rows(c).Cells(1).Value = reader(3)
                End While
                reader.Close()
                cmd = keyedcommand("select  r.mob1,r.address1,r.consltant from registration r where r.regid=?", DataGridView1.Rows(c).Cells(4).Value)
                reader = cmd.ExecuteReader
                While reader.Read = True
                    DataGridView1.Rows(c).Cells(8).Value = reader(0)
                    DataGridView1.Rows(c).Cells(9).Value = reader(1)
                    DataGridView1.Rows(c).Cells(6).Value = reader(2)
                End While
                reader.Close()
                cmd = keyedcommand("select  sum(d.amount) from dischargebill d where d.ipdno=?", DataGridView1.Rows(c).Cells(4).Value)
                reader = cmd.ExecuteReader
                While reader.Read = True
                    If IsDBNull(reader(0)) = True Then
                        DataGridView1.Rows(c).Cells(10).Value = 0
                    Else
                        DataGridView1.Rows(c).Cells(10).Value = reader(0)
                    End If
                End While
                reader.Close()

                cmd = keyedcommand("select  d.patientstatus,d.patientname,d.regnoipd,d.roomname from dischargebill d where d.ipdno=?", DataGridView1.Rows(c).Cells(4).Value)
                reader = cmd.ExecuteReader
                While reader.Read = True
                    DataGridView1.Rows(c).Cells(11).Value = reader(0)
                    DataGridView1.Rows(c).Cells(3).Value = reader(1)
                    DataGridView1.Rows(c).Cells(5).Value = reader(2)
                    DataGridView1.Rows(c).Cells(7).Value = reader(3)
                End While
                reader.Close()

                cmd = keyedcommand("select  d.mob,d.add from roombooking d where d.regnumber=?", DataGridView1.Rows(c).Cells(4).Value)
                reader = cmd.ExecuteReader
                While reader.Read = True
                    DataGridView1.Rows(c).Cells(8).Value = reader(0)
                    DataGridView1.Rows(c).Cells(9).Value = reader(1)
                End While
                reader.Close()

                txtamounttotal.Text = Val(txtamounttotal.Text) + Val(DataGridView1.Rows(c).Cells(10).Value)

                Dim startDate As DateTime = Convert.ToDateTime(DataGridView1.Rows(c).Cells(1).Value)
                Dim endDate As DateTime = Convert.ToDateTime(DataGridView1.Rows(c).Cells(0).Value)
                Dim startTime As TimeSpan = endDate.Subtract(startDate)
                DataGridView1.Rows(c).Cells(2).Value = Convert.ToInt32(startTime.Days)

            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Repeats the date search without the date filter, listing every distinct discharge date,
    ''' regnoipd and regbillno combination in dischargebill.
    ''' </summary>
    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        Try
            DataGridView1.Rows.Clear()
            txtamounttotal.Text = 0
            ' With no WHERE clause this lists every bill, and the loop below runs about ten
            ' queries per row, so the work grows with the size of the table.
            cmd = New OleDbCommand("select distinct d.dischargedate,d.regnoipd,d.regbillno  from dischargebill d ", cnt)
            reader = cmd.ExecuteReader
            While reader.Read = True
                DataGridView1.Rows.Add(reader(0), 0, 0, "", reader(1), 0, 0, 0, 0, 0, 0, 0, reader(2))
            End While
            reader.Close()
            For c As Integer = 0 To DataGridView1.Rows.Count() - 1
                cmd = keyedcommand("select ds.dischargedate from dischargebill ds where ds.regbillno=?", DataGridView1.Rows(c).Cells(12).Value)
                reader = cmd.ExecuteReader
                While reader.Read = True
                    DataGridView1.Rows(c).Cells(0).Value = reader(0)
                    DataGridView1.Rows(c).Cells(1).Value = reader(0)
                End While
                reader.Close()

                cmd = keyedcommand("select ds.dateadmitt from roombooking ds where ds.regbillno=?", DataGridView1.Rows(c).Cells(12).Value)
                reader = cmd.ExecuteReader
                While reader.Read = True
                    DataGridView1.Rows(c).Cells(1).Value = reader(0)
                End While
                reader.Close()
                cmd = keyedcommand("select ds.regnumber from roombooking ds where ds.regbillno=?", DataGridView1.Rows(c).Cells(12).Value)
                reader = cmd.ExecuteReader
                While reader.Read = True
                    If DataGridView1.Rows(c).Cells(4).Value = reader(0) Then
                        DataGridView1.Rows(c).DefaultCellStyle.BackColor = Color.Yellow
                        DataGridView1.Rows(c).DefaultCellStyle.ForeColor = Color.Black
                    Else
                        DataGridView1.Rows(c).DefaultCellStyle.BackColor = Color.White
                        DataGridView1.Rows(c).DefaultCellStyle.ForeColor = Color.Black
                    End If
                End While
                reader.Close()
                cmd = keyedcommand("select  r.nameofroom,r.mob,r.add,r.dateadmitt from roombooking r where r.regbillno=?", DataGridView1.Rows(c).Cells(12).Value)
                reader = cmd.ExecuteReader
                While reader.Read = True
                    DataGridView1.Rows(c).Cells(7).Value = reader(0)
                    DataGridView1.Rows(c).Cells(8).Value = reader(1)
                    DataGridView1.Rows(c).Cells(9).Value = reader(2)
                    DataGridView1.Rows(c).Cells(1).Value = reader(3)
                End While
                reader.Close()
                cmd = keyedcommand("select  r.mob1,r.address1,r.consltant from registration r where r.regbillno=?", DataGridView1.Rows(c).Cells(12).Value)
                reader = cmd.ExecuteReader
                While reader.Read = True
                    DataGridView1.Rows(c).Cells(8).Value = reader(0)
                    DataGridView1.Rows(c).Cells(9).Value = reader(1)
                    DataGridView1.Rows(c).Cells(6).Value = reader(2)
                End While
                reader.Close()
                cmd = keyedcommand("select  sum(d.amount) from dischargebill d where d.regbillno=?", DataGridView1.Rows(c).Cells(12).Value)
                reader = cmd.ExecuteReader
                While reader.Read = True
                    If IsDBNull(reader(0)) = True Then
                        DataGridView1.Rows(c).Cells(10).Value = 0
                    Else
                        DataGridView1.Rows(c).Cells(10).Value = reader(0)
                    End If
                End While
                reader.Close()

                cmd = keyedcommand("select  d.patientstatus,d.patientname,d.regnoipd,d.roomname from dischargebill d where d.regbillno=?", DataGridView1.Rows(c).Cells(12).Value)
                reader = cmd.ExecuteReader
                While reader.Read = True
                    DataGridView1.Rows(c).Cells(11).Value = reader(0)
                    DataGridView1.Rows(c).Cells(3).Value = reader(1)
                    DataGridView1.Rows(c).Cells(5).Value = reader(2)
                    DataGridView1.Rows(c).Cells(7).Value = reader(3)
                End While
                reader.Close()

                cmd = keyedcommand("select  d.mob,d.add from roombooking d where d.regbillno=?", DataGridView1.Rows(c).Cells(12).Value)
                reader = cmd.ExecuteReader
                While reader.Read = True
                    DataGridView1.Rows(c).Cells(8).Value = reader(0)
                    DataGridView1.Rows(c).Cells(9).Value = reader(1)
                End While
                reader.Close()

                txtamounttotal.Text = Val(txtamounttotal.Text) + Val(DataGridView1.Rows(c).Cells(10).Value)

                Dim startDate As DateTime = Convert.ToDateTime(DataGridView1.Rows(c).Cells(1).Value)
                Dim endDate As DateTime = Convert.ToDateTime(DataGridView1.Rows(c).Cells(0).Value)
                Dim startTime As TimeSpan = endDate.Subtract(startDate)
                DataGridView1.Rows(c).Cells(2).Value = Convert.ToInt32(startTime.Days)
            Next

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Refreshes the detail labels on key release, so moving through the grid with the arrow keys
    ''' updates them as the current row changes.
    ''' </summary>
    Private Sub DataGridView1_KeyUp(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1.KeyUp
        patientinfoshow()
    End Sub

    Private Sub Button5_Click(sender As System.Object, e As System.EventArgs) Handles Button5.Click
        Me.Close()
    End Sub

    Private Sub cmbmob1_TextChanged_1(sender As System.Object, e As System.EventArgs) Handles cmbmob1.TextChanged

    End Sub
End Class
