''' <summary>
''' A treatment-chart entry form: it loads a patient's details by registration id, collects drug and
''' dose lines into DataGridView1m, and then prints or exports them. Pressing Enter in txtregno
''' finds the latest bill number for that registration and fills the patient fields from it. Enter
''' in each entry field moves focus to the next one, ending on Button1, which appends a grid row and
''' clears the fields. Button2 rewrites the reporta table from the grid, exports to Excel and opens
''' printshow, while Button4 only exports. Database work goes through the shared cmd and reader
''' objects on the connection cnt.
''' </summary>
Public Class treatmentchartnew2023

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ' Blank fields get placeholders before the row is added, so the grid never holds an empty
        ' drug name, measure or dose slot. The dose, route and interval fields have no default and
        ' may stay blank.
        If txtgrugsname.Text = "" Then txtgrugsname.Text = "Other Info"

        ' Assigning the integer 0 to Text stores the string "0".
        If txtbpdos.Text = "" Then txtbpdos.Text = 0
        If txturineoutput.Text = "" Then txturineoutput.Text = 0
        If txtfluiddos.Text = "" Then txtfluiddos.Text = 0

        ' A blank dose time is shown as "-" rather than as an empty cell.
        If txtmorningdos.Text = "" Then txtmorningdos.Text = "-"
        If txteveningdos.Text = "" Then txteveningdos.Text = "-"
        If txtnightdos.Text = "" Then txtnightdos.Text = "-"


        ' The twelve values must stay in this order: Button2 copies cells 0 to 11 by position into
        ' the report table, so moving one shifts every later column.
        DataGridView1m.Rows.Add(txtgrugsname.Text, DATETIMEPIKERreg.Text, txtmorningdos.Text, txteveningdos.Text, txtnightdos.Text, txtbpdos.Text, txturineoutput.Text, txtfluiddos.Text, txtdose.Text, txtroute.Text, txtinterval.Text, lblregtime.Text)
        ' Only the entry fields are cleared; the date picker and lblregtime keep their values for
        ' the next line.
        txtgrugsname.Text = ""
        txtmorningdos.Text = ""
        txteveningdos.Text = ""
        txtnightdos.Text = ""

        txtbpdos.Text = ""
        txturineoutput.Text = ""
        txtfluiddos.Text = ""

        txtdose.Text = ""
        txtroute.Text = ""
        txtinterval.Text = ""
        ' Focus goes back to the drug name so the next line can be typed at once.
        txtgrugsname.Select()
    End Sub

    ''' <summary>
    ''' Acts only on Enter. It runs two queries in sequence: the highest regbillno for the typed
    ''' regid, then the patient row for that bill number.
    ''' </summary>
    Private Sub TextBox8_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txtregno.KeyDown
        If e.KeyCode = Keys.Enter Then

            Try
                ' The label is reset first so a failed or empty lookup leaves "0" and not the
                ' previous patient's bill.
                lblmaxregno.Text = "0"
                ' Val reads the leading number of the text, so "12abc" gives 12 and a blank box
                ' gives 0.
                cmd = New OleDb.OleDbCommand("select max(regbillno) from registration where regid=" & Val(txtregno.Text) & "", cnt)
                reader = cmd.ExecuteReader
                While reader.Read
                    ' MAX over no rows returns a single NULL; appending "" turns that DBNull into
                    ' an empty string instead of throwing.
                    lblmaxregno.Text = reader.Item(0) & ""
                End While
            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                ' The reader is closed even after an error, so the shared reader is free before
                ' the second query uses the connection.
                If reader IsNot Nothing Then reader.Close()
            End Try

            Try
                ' The patient fields are cleared before the lookup so stale details never remain
                ' if it fails.
                txtpatient.Text = ""
                txtaddress.Text = ""
                txtage.Text = ""
                txtgender.Text = ""
                txtdoctroname.Text = ""
                Dim dt As New DataSet
                Dim cm As String
                ' This depends on the first query having set lblmaxregno. If that query failed
                ' or found no bill, Val reads the label as 0.
                cm = "select namepatient,address1,age,sex,mob2,consltant from registration where regbillno=" & Val(lblmaxregno.Text) & ""
                Dim adp As New OleDb.OleDbDataAdapter(cm, cnt)
                Dim cb As OleDb.OleDbCommandBuilder = New OleDb.OleDbCommandBuilder(adp)
                adp.Fill(dt, "registration")
                ' If no registration row matches, Rows(0) throws. The message box shows the error
                ' and the patient fields stay empty.
                txtpatient.Text = dt.Tables(0).Rows(0).Item(0)
                txtaddress.Text = dt.Tables(0).Rows(0).Item(1)
                ' The age box shows the age column followed by the mob2 column, with a space
                ' between them.
                txtage.Text = dt.Tables(0).Rows(0).Item(2) & " " & dt.Tables(0).Rows(0).Item(4)

                txtgender.Text = dt.Tables(0).Rows(0).Item(3)
                txtdoctroname.Text = dt.Tables(0).Rows(0).Item(5)
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

            ' Focus moves to the drug name whether or not the lookup succeeded.
            txtgrugsname.Select()

        Else

        End If
    End Sub

    Private Sub TextBox8_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtregno.TextChanged

    End Sub
  
    ''' <summary>
    ''' Enter moves focus along a fixed chain: drug name, date, morning, evening, night, BP, urine
    ''' output, fluid, dose, route, interval, time, then Button1.
    ''' </summary>
    Private Sub txtgrugsname_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txtgrugsname.KeyDown
        If e.KeyCode = Keys.Enter Then
            DATETIMEPIKERreg.Select()
        Else

        End If
    End Sub

    Private Sub txtgrugsname_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtgrugsname.TextChanged

    End Sub
    ''' <summary>
    ''' After the date, the chain continues with the morning dose.
    ''' </summary>
    Private Sub DATETIMEPIKERreg_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles DATETIMEPIKERreg.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtmorningdos.Select()
        Else

        End If
    End Sub

    Private Sub DATETIMEPIKERreg_ValueChanged(sender As System.Object, e As System.EventArgs) Handles DATETIMEPIKERreg.ValueChanged

    End Sub

    Private Sub txtmorningdos_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txtmorningdos.KeyDown
        If e.KeyCode = Keys.Enter Then
            txteveningdos.Select()
        Else

        End If
    End Sub

    Private Sub txtmorningdos_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtmorningdos.TextChanged

    End Sub

    Private Sub txteveningdos_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txteveningdos.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtnightdos.Select()
        Else

        End If
    End Sub

    Private Sub txteveningdos_TextChanged(sender As System.Object, e As System.EventArgs) Handles txteveningdos.TextChanged

    End Sub

    ''' <summary>
    ''' After the night dose, the chain continues with the BP field.
    ''' </summary>
    Private Sub txtnightdos_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txtnightdos.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtbpdos.Select()
        Else

        End If
    End Sub

    Private Sub txtnightdos_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtnightdos.TextChanged

    End Sub

    Private Sub txtbpdos_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txtbpdos.KeyDown
        If e.KeyCode = Keys.Enter Then
            txturineoutput.Select()
        Else

        End If
    End Sub

    Private Sub txtbpdos_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtbpdos.TextChanged

    End Sub

    Private Sub txturineoutput_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txturineoutput.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtfluiddos.Select()
        Else

        End If
    End Sub

    Private Sub txturineoutput_TextChanged(sender As System.Object, e As System.EventArgs) Handles txturineoutput.TextChanged

    End Sub

    ''' <summary>
    ''' After fluid, the chain continues with the dose field.
    ''' </summary>
    Private Sub txtfluiddos_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txtfluiddos.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtdose.Select()
        Else

        End If
    End Sub

    Private Sub txtfluiddos_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtfluiddos.TextChanged

    End Sub

    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        ' Closes only this form; grid rows that were not printed or exported are lost.
        Me.Close()
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        ' The chosen ComboBox1 text is passed to printshow before the report table is filled.
        printshow.Label1printshow.Text = ComboBox1.Text
        ' reporta is emptied first so it holds only the current chart's rows.
        cmd = New OleDb.OleDbCommand("delete from reporta", cnt)
        cmd.ExecuteNonQuery()
        Dim t As Integer = 0
        For counter As Integer = t To DataGridView1m.Rows.Count - 1
            ' Column r15 is absent, so there are 21 columns: 9 header values plus 12 grid cells.
            ' OleDb parameters are positional, so the AddWithValue calls must follow this column
            ' order exactly.
            cmd = New OleDb.OleDbCommand("insert into reporta(r1,r2,r3,r4,r5,r6,r7,r8,r9,r10,r11,r12,r13,r14,r16,r17,r18,r19,r20,r21,r22) values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)", cnt)
            ' Every row repeats the company header from homepage and the patient details, so each
            ' report row is complete on its own.
            cmd.Parameters.AddWithValue("?", homepage.Labelcompany.Text)
            cmd.Parameters.AddWithValue("?", homepage.Labeladd1.Text)
            cmd.Parameters.AddWithValue("?", homepage.Labeladd2.Text)
            cmd.Parameters.AddWithValue("?", txtregno.Text)
            cmd.Parameters.AddWithValue("?", txtpatient.Text)
            cmd.Parameters.AddWithValue("?", txtaddress.Text)
            cmd.Parameters.AddWithValue("?", txtgender.Text)
            cmd.Parameters.AddWithValue("?", txtdoctroname.Text)
            cmd.Parameters.AddWithValue("?", txtage.Text)
            ' Cells 0 to 11 fill r10 to r14 and then r16 to r22; for example, cell 0 (drug name)
            ' goes to r10 and cell 5 (BP) to r16.
            For cellindex As Integer = 0 To 11
                ' Convert.ToString turns an empty cell into "" rather than passing Nothing as a
                ' parameter.
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1m.Rows(counter).Cells(cellindex).Value))
            Next
            cmd.ExecuteNonQuery()
        Next


        ' The database writes above sit outside this Try, so an error there stops the handler
        ' before Excel is started.
        Dim xlapp As Microsoft.Office.Interop.Excel._Application = New Microsoft.Office.Interop.Excel.ApplicationClass()
        Dim xlsheets As Microsoft.Office.Interop.Excel._Workbook = xlapp.Workbooks.Add(Type.Missing)
        Dim xlsheet As Microsoft.Office.Interop.Excel._Worksheet = Nothing
        Try
            xlsheet = xlsheets.ActiveSheet
            xlsheet.Name = "ExportedFromDatGrid"
            Dim StartRow As Integer = 1
            Dim StartCol As Integer = 1
            Dim visb As Integer = 0


            ' visb becomes 1 if any cell in the first grid row has an orange background. The
            ' header and data loops then export only the columns whose first-row cell is orange;
            ' otherwise they export every column. An empty grid makes Rows(0) throw, and the Catch
            ' shows the message.
            For i As Integer = 0 To DataGridView1m.Columns.Count - 1
                If DataGridView1m.Rows(0).Cells(i).Style.BackColor = Color.Orange Then
                    visb = 1
                End If
            Next

            ' Exactly one of the two branches applies to each column. For example, with 12 columns
            ' and orange cells only in columns 2 and 5, the headers of those two columns land in
            ' A1 and B1.
            For j As Integer = 0 To DataGridView1m.Columns.Count - 1
                If DataGridView1m.Rows(0).Cells(j).Style.BackColor = Color.Orange Then
                    If StartRow = 1 Then
                        xlsheet.Cells(CInt(StartRow), CInt(StartCol)) = DataGridView1m.Columns(j).HeaderText
                    End If
                    StartCol += 1
                End If
                If visb = 0 Then
                    If StartRow = 1 Then
                        xlsheet.Cells(CInt(StartRow), CInt(StartCol)) = DataGridView1m.Columns(j).HeaderText
                    End If
                    StartCol += 1
                End If
            Next

            ' Data starts on sheet row 2, below the header row, and each grid row starts again at
            ' column 1.
            StartCol = 1
            StartRow += 1

            For i As Integer = 0 To DataGridView1m.Rows.Count - 1
                For j As Integer = 0 To DataGridView1m.Columns.Count - 1
                    If DataGridView1m.Rows(0).Cells(j).Style.BackColor = Color.Orange Then
                        ' Column selection always checks the first row's colour, so a later row's
                        ' own colours do not matter.
                        If DataGridView1m.Rows(i).Cells(j).Value <> Nothing Then
                            xlsheet.Cells(CInt(StartRow), CInt(StartCol)) = DataGridView1m.Rows(i).Cells(j).Value.ToString()
                            StartCol += 1
                        Else
                            ' A cell with no value is written as "0.00" so the exported columns
                            ' stay aligned.
                            xlsheet.Cells(CInt(StartRow), CInt(StartCol)) = "0.00"
                            StartCol += 1
                        End If
                    End If
                    If visb = 0 Then
                        If DataGridView1m.Rows(i).Cells(j).Value <> Nothing Then
                            xlsheet.Cells(CInt(StartRow), CInt(StartCol)) = DataGridView1m.Rows(i).Cells(j).Value.ToString()
                            StartCol += 1
                        Else
                            xlsheet.Cells(CInt(StartRow), CInt(StartCol)) = "0.00"
                            StartCol += 1
                        End If

                    End If
                Next
                StartCol = 1
                StartRow += 1
            Next

            ' The workbook is saved to the current user's desktop under a fixed name, so each
            ' export targets the same file.
            xlsheets.SaveAs(System.Environment.GetFolderPath(Environment.SpecialFolder.Desktop) + "\TREATMENT_CHART.xlsx")

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            ' Excel is quit in Finally so no instance is left running after a failed export.
            xlapp.Quit()
            xlsheets = Nothing
            xlapp = Nothing
        End Try
        ' printshow is shown whether or not the export succeeded, because the Excel errors are
        ' caught above.
        AddOwnedForm(printshow)
        printshow.Show()
    End Sub

    Private Sub txtdose_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txtdose.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtroute.Select()
        Else

        End If
    End Sub

    Private Sub txtdose_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtdose.TextChanged

    End Sub

    Private Sub txtroute_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txtroute.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtinterval.Select()
        Else

        End If
    End Sub

    Private Sub txtroute_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtroute.TextChanged

    End Sub

    Private Sub txtinterval_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txtinterval.KeyDown
        If e.KeyCode = Keys.Enter Then
            lblregtime.Select()
        Else

        End If
    End Sub

    Private Sub txtinterval_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtinterval.TextChanged

    End Sub

    Private Sub lblregtime_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles lblregtime.KeyDown
        If e.KeyCode = Keys.Enter Then
            Button1.Select()
        Else

        End If
    End Sub

    Private Sub lblregtime_ValueChanged(sender As System.Object, e As System.EventArgs) Handles lblregtime.ValueChanged

    End Sub

    ''' <summary>
    ''' Performs the same export as Button2 without touching reporta or opening printshow.
    ''' </summary>
    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        Dim xlapp As Microsoft.Office.Interop.Excel._Application = New Microsoft.Office.Interop.Excel.ApplicationClass()
        Dim xlsheets As Microsoft.Office.Interop.Excel._Workbook = xlapp.Workbooks.Add(Type.Missing)
        Dim xlsheet As Microsoft.Office.Interop.Excel._Worksheet = Nothing
        Try
            xlsheet = xlsheets.ActiveSheet
            xlsheet.Name = "ExportedFromDatGrid"
            Dim StartRow As Integer = 1
            Dim StartCol As Integer = 1
            Dim visb As Integer = 0


            ' The same orange-first-row filter as in Button2 applies: any orange cell in row 0
            ' limits the export to the orange columns.
            For i As Integer = 0 To DataGridView1m.Columns.Count - 1
                If DataGridView1m.Rows(0).Cells(i).Style.BackColor = Color.Orange Then
                    visb = 1
                End If
            Next

            For j As Integer = 0 To DataGridView1m.Columns.Count - 1
                If DataGridView1m.Rows(0).Cells(j).Style.BackColor = Color.Orange Then
                    If StartRow = 1 Then
                        xlsheet.Cells(CInt(StartRow), CInt(StartCol)) = DataGridView1m.Columns(j).HeaderText
                    End If
                    StartCol += 1
                End If
                If visb = 0 Then
                    If StartRow = 1 Then
                        xlsheet.Cells(CInt(StartRow), CInt(StartCol)) = DataGridView1m.Columns(j).HeaderText
                    End If
                    StartCol += 1
                End If
            Next

            StartCol = 1
            StartRow += 1

            For i As Integer = 0 To DataGridView1m.Rows.Count - 1
                For j As Integer = 0 To DataGridView1m.Columns.Count - 1
                    If DataGridView1m.Rows(0).Cells(j).Style.BackColor = Color.Orange Then
                        If DataGridView1m.Rows(i).Cells(j).Value <> Nothing Then
                            xlsheet.Cells(CInt(StartRow), CInt(StartCol)) = DataGridView1m.Rows(i).Cells(j).Value.ToString()
                            StartCol += 1
                        Else
                            xlsheet.Cells(CInt(StartRow), CInt(StartCol)) = "0.00"
                            StartCol += 1
                        End If
                    End If
                    If visb = 0 Then
                        If DataGridView1m.Rows(i).Cells(j).Value <> Nothing Then
                            xlsheet.Cells(CInt(StartRow), CInt(StartCol)) = DataGridView1m.Rows(i).Cells(j).Value.ToString()
                            StartCol += 1
                        Else
                            xlsheet.Cells(CInt(StartRow), CInt(StartCol)) = "0.00"
                            StartCol += 1
                        End If

                    End If
                Next
                StartCol = 1
                StartRow += 1
            Next

            xlsheets.SaveAs(System.Environment.GetFolderPath(Environment.SpecialFolder.Desktop) + "\TREATMENT_CHART.xlsx")
            ' The success message appears only if SaveAs did not throw.
            MessageBox.Show("Export Successfull-> TREATMENT CHART")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            xlapp.Quit()
            xlsheets = Nothing
            xlapp = Nothing
        End Try
    End Sub
End Class
