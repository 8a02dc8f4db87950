' Builds and edits an eye discharge summary by reading a registration's patient and room details,
' collecting medicine lines in a grid, and writing the summary plus its medicine lines to the
' database. On load it lists registrations dated within homepage's date range, proposes the next
' entry number and lists the existing entry numbers. With CheckBox2 ticked, picking a registration
' first reads its latest bill number into txtregmaxbillno, and then patientinfoshow fills the
' labels from registration and roombooking. All queries share cmd, reader and cnt, so each reader
' is closed before the next command opens one.
Imports System.Data
Imports System.Data.OleDb
Imports System.Drawing.Drawing2D
Imports System.Drawing.Image

Imports System.Drawing
Imports System.Drawing.Printing
Partial Public Class dischargesummaryeye
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Button2 and Button3 start hidden, and cmbregno stays disabled until CheckBox2 is ticked.
    ''' </summary>
    Private Sub dischargesummaryeye_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Button2.Hide()
        Button3.Hide()
        Me.cmbregno.Enabled = False

        Try

            ' The range comes from homepage's two pickers, written as MM-dd-yyyy between #
            ' delimiters, which is Access date-literal syntax. Only the third column of each
            ' matching registration goes into the list.
            cmd = New OleDbCommand("select * from registration where regdate between #" & homepage.DateTimePicker3to.Value.ToString("MM-dd-yyyy") & "# and #" & homepage.DATETIMEPIKER1today.Value.ToString("MM-dd-yyyy") & "# order by regid asc", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                cmbregno.Items.Add(reader(2))
            End While
            reader.Close()

            ' Proposes the next entry number: with stored entries 1 to 14 the query returns 15. An
            ' empty table makes max null, so the first summary gets 1.
            cmd = New OleDbCommand("select max(entryno)+1 from dischargesummaryeye", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader(0)) Then
                    Me.cmbentryno.Text = 1
                Else
                    Me.cmbentryno.Text = reader(0)
                End If
            End While
            reader.Close()
            ' The existing numbers are listed so that an earlier summary can be picked from
            ' cmbentryno.
            cmd = New OleDbCommand("select entryno from dischargesummaryeye", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                cmbentryno.Items.Add(reader(0))
            End While
            reader.Close()


        Catch ex As Exception
            ' A failure in any query shows its message and skips the steps after it, so cmbentryno
            ' can be left without a proposed number.
            MsgBox(ex.Message)
        End Try

    End Sub


    ''' <summary>
    ''' Acts only on Enter while CheckBox2 is ticked. patientinfoshow sits outside the Try, so it
    ''' still runs when the bill lookup fails.
    ''' </summary>
    Private Sub cmbregno_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            If CheckBox2.Checked = True Then
                Try

                    ' The stay's bill number is read first, because patientinfoshow looks up the
                    ' room booking by it.
                    cmd = New OleDbCommand("select max(regbillno) from registration where regid=?", cnt)
                    cmd.Parameters.AddWithValue("?", Val(cmbregno.Text))
                    reader = cmd.ExecuteReader
                    While reader.Read
                        ' With no matching registration, max returns null, and assigning it to
                        ' Text throws. The Catch then reports it, and txtregmaxbillno keeps its
                        ' previous value.
                        txtregmaxbillno.Text = reader(0)
                    End While
                    reader.Close()


                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
                patientinfoshow()

            Else
            End If
        Else
        End If

    End Sub

    Private Sub cmbregno_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)


    End Sub

    ''' <summary>
    ''' Runs the same two steps as cmbregno_KeyDown, but on picking from the list rather than
    ''' pressing Enter.
    ''' </summary>
    Private Sub cmbregno_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If CheckBox2.Checked = True Then
            Try

                ' This runs before patientinfoshow because patientinfoshow looks up the room
                ' booking by this bill number. Val gives the same registration id as there.
                cmd = New OleDbCommand("select max(regbillno) from registration where regid=?", cnt)
                cmd.Parameters.AddWithValue("?", Val(cmbregno.Text))
                reader = cmd.ExecuteReader
                While reader.Read
                    txtregmaxbillno.Text = reader(0)
                End While
                reader.Close()


            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
            patientinfoshow()

        Else
        End If

    End Sub
    ''' <summary>
    ''' Fills the patient labels for the registration in cmbregno, and the admission labels for the
    ''' bill number already in txtregmaxbillno.
    ''' </summary>
    Sub patientinfoshow()

        ' Reset to "-" first so that a failed or partial lookup never leaves the previous
        ' patient's values showing.
        lblpatient.Text = "-"
        lbladdress.Text = "-"
        lblmobile.Text = "-"
        lblrelativename.Text = "-"
        lblgender.Text = "-"
        lbldob.Text = "-"

        lblregno.Text = "-"

        lbladmittdate.Text = "-"
        lblbedallno.Text = "-"
        lblage.Text = "-"
        lblagetype.Text = "-"

        Try
            Dim no As DataSet
            Dim adp As OleDb.OleDbDataAdapter
            Dim cmb As OleDb.OleDbCommandBuilder

            no = New DataSet
            Dim srr As String

            ' The two literal 0 columns keep positions 7 and 8 filled so that item indexes line up
            ' with the labels below. The admission date and bed number come later from
            ' roombooking. Val turns "12abc" into 12 and empty text into 0.
            srr = "select namepatient,address1,mob1,nameofgroup,sex,dateofbirth,regid,0,0,age,mob2 from registration where regid=" & Val(cmbregno.Text) & ""

            adp = New OleDb.OleDbDataAdapter(srr, cnt)
            cmb = New OleDb.OleDbCommandBuilder(adp)
            adp.Fill(no, "registration")

            ' When no registration matches, Rows(0) throws and the Catch reports it. A null field
            ' makes CStr throw in the same way, leaving the later labels at "-".
            lblpatient.Text = CStr(no.Tables(0).Rows(0).Item(0))
            lbladdress.Text = CStr(no.Tables(0).Rows(0).Item(1))
            lblmobile.Text = CStr(no.Tables(0).Rows(0).Item(2))
            lblrelativename.Text = CStr(no.Tables(0).Rows(0).Item(3))
            lblgender.Text = CStr(no.Tables(0).Rows(0).Item(4))
            lbldob.Text = CStr(no.Tables(0).Rows(0).Item(5))

            lblregno.Text = CStr(no.Tables(0).Rows(0).Item(6))
            lbladmittdate.Text = CStr(no.Tables(0).Rows(0).Item(7))
            lblbedallno.Text = CStr(no.Tables(0).Rows(0).Item(8))
            lblage.Text = CStr(no.Tables(0).Rows(0).Item(9))
            lblagetype.Text = CStr(no.Tables(0).Rows(0).Item(10))

            ' The placeholder 0 is not a date, so it is cleared again here. lblbedallno keeps its
            ' "0" unless a booking row is found below.
            lbladmittdate.Text = "-"



            ' Reads the room booking for the bill number. If several rows match, the last one read
            ' wins. A row with a null admission date sets all four admission labels to "-".
            cmd = New OleDbCommand("select dateadmitt,typeofroom,nameofroom,entrytime from roombooking where regbillno=" & Val(txtregmaxbillno.Text) & "", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader(0)) Then
                    lbladmittdate.Text = "-"
                    lblbedgroup.Text = "-"
                    lblbedallno.Text = "-"
                    lbladmittime.Text = "-"
                Else
                    lbladmittdate.Text = reader(0)
                    lblbedgroup.Text = reader(1)
                    lblbedallno.Text = reader(2)
                    lbladmittime.Text = reader(3)
                End If

            End While
            reader.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' CheckBox2 and CheckBox3 exclude each other. Ticking CheckBox2 clears CheckBox3, locks the
    ''' entry-number list and moves focus to the registration list.
    ''' </summary>
    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If CheckBox2.Checked = True Then
            Me.cmbregno.Enabled = True
            Me.CheckBox3.Checked = False
            Me.cmbentryno.Enabled = False
            cmbregno.Select()
        Else
            Me.cmbregno.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' On Enter, each of the seven morning-noon-night patterns is mapped to its Hindi time-of-day
    ''' label. Any other text leaves ComboBox2 unchanged. Focus then moves to Button6, so a further
    ''' Enter adds the line.
    ''' </summary>
    Private Sub cnbdose_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            If cnbdose.Text = "1 -- 1 -- 1" Then
                ComboBox2.Text = "सुबह -- दोपहर -- रात"
            End If
            If cnbdose.Text = "1 -- 0 -- 0" Then
                ComboBox2.Text = "सुबह"
            End If
            If cnbdose.Text = "0 -- 1 -- 0" Then
                ComboBox2.Text = "दोपहर"
            End If
            If cnbdose.Text = "0 -- 0 -- 1" Then
                ComboBox2.Text = "रात"
            End If
            If cnbdose.Text = "1 -- 1 -- 0" Then
                ComboBox2.Text = "सुबह -- दोपहर"
            End If
            If cnbdose.Text = "0 -- 1 -- 1" Then
                ComboBox2.Text = "दोपहर -- रात"
            End If
            If cnbdose.Text = "1 -- 0 -- 1" Then
                ComboBox2.Text = "सुबह -- रात"
            End If
            Button6.Select()
        Else
        End If
    End Sub

    ''' <summary>
    ''' Applies the same pattern-to-label mapping when a dose is picked from the list instead of
    ''' confirmed with Enter.
    ''' </summary>
    Private Sub cnbdose_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If cnbdose.Text = "1 -- 1 -- 1" Then
            ComboBox2.Text = "सुबह -- दोपहर -- रात"
        End If
        If cnbdose.Text = "1 -- 0 -- 0" Then
            ComboBox2.Text = "सुबह"
        End If
        If cnbdose.Text = "0 -- 1 -- 0" Then
            ComboBox2.Text = "दोपहर"
        End If
        If cnbdose.Text = "0 -- 0 -- 1" Then
            ComboBox2.Text = "रात"
        End If
        If cnbdose.Text = "1 -- 1 -- 0" Then
            ComboBox2.Text = "सुबह -- दोपहर"
        End If
        If cnbdose.Text = "0 -- 1 -- 1" Then
            ComboBox2.Text = "दोपहर -- रात"
        End If
        If cnbdose.Text = "1 -- 0 -- 1" Then
            ComboBox2.Text = "सुबह -- रात"
        End If
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Opens dischargesummary.pdf from the folder named in homepage.Label6path with whatever
        ' program the system associates with PDF files.
        System.Diagnostics.Process.Start(homepage.Label6path.Text + "\dischargesummary.pdf")
    End Sub

    ''' <summary>
    ''' Enter on an empty medicine box opens the product picker, owned by this form and bound to the
    ''' shared stockentry table. A non-empty box moves on to the days field.
    ''' </summary>
    Private Sub cmbmedicine_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then

            If cmbmedicine.Text = "" Then
                Dim f2 As inventoryproductlistdischargesumaryeye = New inventoryproductlistdischargesumaryeye
                Me.AddOwnedForm(f2)
                f2.Show()
                f2.DataGridView1.DataSource = suggest.ds.Tables("stockentry")
                f2.DataGridView1.Columns(0).Width = 500

                suggest.sign = 0
            Else
                txtdays.BackColor = Color.White
                txtdays.Select()
            End If
        Else

        End If
    End Sub

    Private Sub cmbmedicine_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub txtdays_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then

            DateTimePicker2from.Select()
            ' Adds the days to the to-picker's own current value, not to the from date. A to-date
            ' of day 10 with txtdays "5" becomes day 15. Non-numeric text adds 0 days.
            DateTimePicker3to.Text = DateTimePicker3to.Value.AddDays(Val(txtdays.Text))
        Else
        End If
    End Sub

    Private Sub txtdays_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub DateTimePicker2from_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            DateTimePicker3to.Select()
        Else
        End If
    End Sub

    Private Sub DateTimePicker2from_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub DateTimePicker3to_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)

        If e.KeyCode = Keys.Enter Then
            txtw1.Select()

            ' Recomputes the days as the whole-day gap between the two pickers: from day 3 to day
            ' 10 gives 7. A to-date before the from-date gives a negative count.
            Dim date1 As Date = Convert.ToDateTime(DateTimePicker2from.Text)
            Dim date2 As Date = Convert.ToDateTime(DateTimePicker3to.Text)
            Dim difference As TimeSpan = date2.Subtract(date1)

            txtdays.Text = Convert.ToInt32(difference.Days)
        Else
        End If
    End Sub

    Private Sub DateTimePicker3to_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Enter moves focus through txtw1 to txtw7 and then to the dose box, so a medicine line can be
    ''' typed without the mouse.
    ''' </summary>
    Private Sub txtw1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            txtw2.Select()
        Else
        End If
    End Sub

    Private Sub txtw1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub txtw2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then

            txtw3.Select()
        Else
        End If
    End Sub

    Private Sub txtw2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub txtw3_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            txtw4.Select()
        Else
        End If
    End Sub

    Private Sub txtw3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub


    Private Sub txtw4_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            txtw5.Select()
        Else
        End If
    End Sub

    Private Sub txtw4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub txtw5_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            txtw6.Select()
        Else
        End If
    End Sub

    Private Sub txtw5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub txtw6_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            txtw7.Select()
        Else
        End If
    End Sub

    Private Sub txtw6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub txtw7_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            cnbdose.Select()
        Else
        End If
    End Sub

    Private Sub txtw7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Cell order here is medicine, days, from, to, w1 to w7, dose and label. Button2 reads
        ' cells 0 to 12 in exactly this order, so the grid's columns and this call must stay
        ' matched.
        DataGridView1.Rows.Add(cmbmedicine.Text, txtdays.Text, DateTimePicker2from.Text, DateTimePicker3to.Text, txtw1.Text, txtw2.Text, txtw3.Text, txtw4.Text, txtw5.Text, txtw6.Text, txtw7.Text, cnbdose.Text, ComboBox2.Text)
        ' Restores the defaults for the next line and returns focus to the medicine box.
        cmbmedicine.Text = ""
        txtdays.Text = "0"
        txtw1.Text = "0"
        txtw2.Text = "0"
        txtw3.Text = "0"
        txtw4.Text = "0"
        txtw5.Text = "0"
        txtw6.Text = "0"
        txtw7.Text = "0"
        cnbdose.Text = "-"
        ComboBox2.Text = "-"
        cmbmedicine.Select()

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' The update runs only when the user answers Yes in the dialog.
        If MsgBox("S U C C E S S - U P D T A T E ", vbInformation + vbYesNo) = vbYes Then

            ' OleDb binds ? placeholders by position, not by name. Each AddWithValue must follow
            ' the SET order, with the entry number added last for the WHERE.
            cmd = New OleDbCommand("update dischargesummaryeye set entrydate=?,regno=?,regbillno=?,rightteye=?,leftteye=?,operationnotes=?,typeofsurgery=?,dateofsurgery=?,eyenotes=?,dischargenotes=?,visiulability=?,pinhold=?,postoperativesys=?,followup=?,firstreview=?,secondreview=? where entryno=?", cnt)
            cmd.Parameters.AddWithValue("?", DateTimePicker2entrydate.Text)
            cmd.Parameters.AddWithValue("?", cmbregno.Text)
            cmd.Parameters.AddWithValue("?", txtregmaxbillno.Text)
            cmd.Parameters.AddWithValue("?", txtrighteye.Text)
            cmd.Parameters.AddWithValue("?", txtlefteye.Text)
            cmd.Parameters.AddWithValue("?", RichTextBox1treatmentgiven.Text)
            cmd.Parameters.AddWithValue("?", txttypeofsurgery.Text)
            cmd.Parameters.AddWithValue("?", DateTimePicker1.Text)
            cmd.Parameters.AddWithValue("?", RichTextBox1eyenotes.Text)
            cmd.Parameters.AddWithValue("?", RichTextBox2dischargenotes.Text)
            cmd.Parameters.AddWithValue("?", txtvisualability.Text)
            cmd.Parameters.AddWithValue("?", txtpinhold.Text)
            cmd.Parameters.AddWithValue("?", txtpostoperative.Text)
            cmd.Parameters.AddWithValue("?", txtfollowup.Text)
            cmd.Parameters.AddWithValue("?", txtfirstreview.Text)
            cmd.Parameters.AddWithValue("?", txtsecondreveiw.Text)
            cmd.Parameters.AddWithValue("?", Val(cmbentryno.Text))
            cmd.ExecuteNonQuery()

            ' The medicine lines are replaced as a whole: every stored line for the entry is
            ' deleted, then each grid row is inserted again. Rows removed from the grid therefore
            ' disappear from the table.
            cmd = New OleDbCommand("delete from dischargesummarydetailseye where entryno=?", cnt)
            cmd.Parameters.AddWithValue("?", Val(cmbentryno.Text))
            cmd.ExecuteNonQuery()

            For i = 0 To DataGridView1.Rows.Count - 1
                ' Seventeen placeholders: entry number, surgery date, registration number and bill
                ' number, then the 13 grid cells. Convert.ToString turns an empty cell into an
                ' empty string rather than failing.
                cmd = New OleDbCommand("insert into dischargesummarydetailseye values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)", cnt)
                cmd.Parameters.AddWithValue("?", Val(cmbentryno.Text))
                cmd.Parameters.AddWithValue("?", DateTimePicker1.Text)
                cmd.Parameters.AddWithValue("?", cmbregno.Text)
                cmd.Parameters.AddWithValue("?", txtregmaxbillno.Text)
                For j = 0 To 12
                    cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1.Rows(i).Cells(j).Value))
                Next
                cmd.ExecuteNonQuery()

            Next
            ' Called only after the header and every medicine line have been written.
            printoptionset()
        End If
    End Sub

End Class
