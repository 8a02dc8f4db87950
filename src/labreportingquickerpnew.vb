' Sets up a lab-report entry form and lets the user find a patient's sample booking by name. On
' load it fills the lookup combo boxes and works out the next report and sample numbers. Typing in
' the patient-name box fills a hidden search grid. Pressing Enter copies the grid's current row
' into the entry fields, lists the sample's tests and refreshes the next report number. Every
' query goes through the shared `cmd` and `reader` on the `cnt` connection, so each reader is
' closed before the next command runs.
Imports System.Data.OleDb
Imports CrystalDecisions.CrystalReports.Engine


Partial Public Class labreportingquickerpnew
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents cmbcollectioncenter As System.Windows.Forms.ComboBox
    Friend WithEvents txtregmaxbillno As System.Windows.Forms.TextBox
    Friend WithEvents Label127 As System.Windows.Forms.Label
    Friend WithEvents txtaddress1 As System.Windows.Forms.TextBox
    Friend WithEvents cmbtitle As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox6 As System.Windows.Forms.CheckBox
    Friend WithEvents cmbsampleentryno As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents chkautocalculation As System.Windows.Forms.CheckBox
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column11 As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents Column30 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column31 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents lblmaxascno As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents CheckBox7 As System.Windows.Forms.CheckBox
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblnexttest As System.Windows.Forms.Label

    Dim parameter1 As String
    Dim parameter2 As String
    Dim splreport As String

    ''' <summary>
    ''' Hides the helper grids and buttons, then loads the lookups in one Try block. A failing query
    ''' stops the later ones, but the controls hidden earlier stay hidden.
    ''' </summary>
    Private Sub labreportingquick_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        DataGridView2selectedtest.Hide()


        chkautocalculation.Checked = True

        Button7.Hide()
        Button8.Hide()

        Button11.Hide()
        Button3.Hide()
        Button4.Hide()
        cmbtestregnumber.Hide()

        Try
            ' `max+1` gives the next report number. For example, if the highest stored number is
            ' 41, the box shows 42. An empty table makes `max` return NULL, which the code turns
            ' into 1.
            cmd = New OleDbCommand("select max(reportregno)+1 from newtestdonereport", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader.Item(0)) Then

                    cmbtestregnumber.Text = 1
                    cmbtestregnumber.Text = 1
                Else
                    cmbtestregnumber.Text = reader.Item(0)
                    cmbtestregnumber.Text = reader.Item(0)

                End If
            End While
            reader.Close()

            ' Sorting descending puts the newest report numbers at the top of the list.
            cmd = New OleDbCommand("select distinct reportregno from newtestdonereport order by reportregno desc", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                cmbtestregnumber.Items.Add(reader.Item(0))
            End While
            reader.Close()


            ' Only format names whose bill type is `PATHO` are offered.
            cmd = New OleDbCommand("select rptname from invoicebillfortmat where billtype='PATHO'", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                cmbformatname.Items.Add(reader.Item(0))
            End While
            reader.Close()

            ' Runs the same query again and sets the text on each row. The last row read is left
            ' as the selected format, or the text is left unchanged if there are no rows.
            cmd = New OleDbCommand("select rptname from invoicebillfortmat where billtype='PATHO'", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                cmbformatname.Text = (reader.Item(0))
            End While
            reader.Close()

            ' The second column of each doctor row is added to the list. Because the text is set
            ' on every row, the last doctor read becomes the default.
            cmd = New OleDbCommand("select * from doctornameentry", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                cmbrefby.Items.Add(reader.Item(1))
                cmbrefby.Text = reader.Item(1)
            End While
            reader.Close()

            ' Next sample id, worked out the same way as the report number: NULL becomes 1,
            ' otherwise `max+1`.
            cmd = New OleDbCommand("select max(idno)+1 from sampleentry", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader.Item(0)) Then
                    cmbsampleentryno.Text = 1
                Else
                    cmbsampleentryno.Text = (reader.Item(0))
                End If
            End While
            reader.Close()

            cmd = New OleDbCommand("select distinct idno from sampleentry", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                cmbsampleentryno.Items.Add(reader.Item(0))

            End While
            reader.Close()

            ' Only the last row of `registrationsetup` ends up as the default title.
            cmd = New OleDbCommand("select defulttitle from registrationsetup", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                cmbtitle.Text = (reader.Item(0))
            End While
            reader.Close()

            ' The sample-number box stays hidden and disabled, but it still holds the selected
            ' sample id.
            cmbsampleentryno.Enabled = False
            cmbsampleentryno.Hide()

        Catch ex As Exception
            ' Closes a reader left open by the failed query, so the connection can run later
            ' commands on this form.
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
            MsgBox(ex.Message)
        End Try

        DataGridView2selectedtest.Hide()
        DataGridView1testbooking.Hide()



        cmbtitle.Select()
    End Sub
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkupdate.CheckedChanged

    End Sub



    ''' <summary>
    ''' Down arrow moves focus into the search grid. Enter runs the search and loads the grid's
    ''' current row.
    ''' </summary>
    Private Sub lblpatientname_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtpatientname.KeyDown
        If e.KeyCode = Keys.Down Then
            DataGridView1testbooking.Select()
        End If
        If e.KeyCode = Keys.Enter Then
            DataGridView1testbooking.Show()
            DataGridView1testbooking.Rows.Clear()
            ' Both date bounds use the same picker value, so only samples received on that day
            ' match. The name goes in as a parameter wrapped in `%`, so any name containing the
            ' typed text matches. For example, "ram" finds "Sriram".
            cmd = New OleDbCommand("select idno,receivedate,reportdate,paitentname,ageday,ageyeear,geneder,phone1,nic,add1,selectdoctor,person,totalamt,disper,disamt+drdiscountamt,netamt,paidamt,dueamt,manualregno,patientregno,cashpay,otherpay,otherpaytype,drdiscountper,drdiscountamt from sampleentry where paitentname like ? and receivedate between #" + datetimepicker1estbooking.Value.ToString("MM-dd-yyyy") + "# and #" + datetimepicker1estbooking.Value.ToString("MM-dd-yyyy") + "# order by idno asc", cnt)
            cmd.Parameters.AddWithValue("?", "%" & txtpatientname.Text & "%")
            reader = cmd.ExecuteReader
            While reader.Read

                ' The grid gets 13 cells: `idno`, `patientregno`, then `receivedate` through
                ' `person` in query order. Prefixing the two dates with `""` turns a NULL date
                ' into an empty string.
                Me.DataGridView1testbooking.Rows.Add(reader.Item(0), reader.Item(19), "" & reader.Item(1), "" & reader.Item(2), reader.Item(3), reader.Item(4), reader.Item(5), reader.Item(6), reader.Item(7), reader.Item(8), reader.Item(9), reader.Item(10), reader.Item(11))

            End While
            reader.Close()

            ' When rows exist, the fields are filled by cell position. Cell 1 is the registration
            ' number, 4 the name, 5 and 6 the age and its unit, 7 the gender, 8 the phone and 11
            ' the doctor. Changing the grid's column order would change these.
            If DataGridView1testbooking.Rows.Count > 0 Then
                cmbregno.Text = DataGridView1testbooking.CurrentRow.Cells(1).Value
                txtpatientname.Text = DataGridView1testbooking.CurrentRow.Cells(4).Value
                txtage.Text = DataGridView1testbooking.CurrentRow.Cells(5).Value
                cmbyear.Text = DataGridView1testbooking.CurrentRow.Cells(6).Value
                cmbgender.Text = DataGridView1testbooking.CurrentRow.Cells(7).Value

                cmbrefby.Text = DataGridView1testbooking.CurrentRow.Cells(11).Value
                ' The received and report dates are written back into the pickers as text. The
                ' received-date picker is also the search date, so the next search uses this date.
                datetimepicker1estbooking.Text = DataGridView1testbooking.CurrentRow.Cells(2).Value
                DateTimePicker1.Text = DataGridView1testbooking.CurrentRow.Cells(3).Value
                txtnameoftest.Text = DataGridView1testbooking.CurrentRow.Cells(10).Value
                txtmobileno.Text = DataGridView1testbooking.CurrentRow.Cells(8).Value
                ' The booked tests of the sample picked are listed and their parameters put in the result grid.
                cmbsampleentryno.Text = DataGridView1testbooking.CurrentRow.Cells(0).Value
                ' Runs with `cmbsampleentryno` already set to the found sample's id, so the id
                ' must be assigned before this call.
                Button9_Click(sender, e)
                ' Recomputes the next report number after the sample is loaded, so the box shows
                ' `max+1`, or 1 if the report table is empty.
                cmd = New OleDbCommand("select max(reportregno)+1 from newtestdonereport", cnt)
                reader = cmd.ExecuteReader
                While reader.Read
                    If IsDBNull(reader.Item(0)) Then
                        cmbtestregnumber.Text = 1
                    Else
                        cmbtestregnumber.Text = (reader.Item(0))
                    End If
                End While
                reader.Close()
                DataGridView1testbooking.Hide()
            End If
            ' The grid is hidden whether or not a match was found, and focus moves to the age box.
            DataGridView1testbooking.Hide()
            txtage.Select()
        End If
    End Sub
    ''' <summary>
    ''' Refreshes the search grid as the user types. `KeyPress` fires before the key's character
    ''' reaches `Text`, so each search uses the name as it stood before that key.
    ''' </summary>
    Private Sub txtpatient_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtpatientname.KeyPress
        ' Enter is left to the `KeyDown` handler, which runs the full search-and-load.
        If e.KeyChar = ControlChars.Cr Then Exit Sub
        DataGridView1testbooking.Show()
        DataGridView1testbooking.Rows.Clear()
        ' Same single-day, contains-name query as the Enter path. The grid is shown but no fields
        ' are filled here.
        cmd = New OleDbCommand("select idno,receivedate,reportdate,paitentname,ageday,ageyeear,geneder,phone1,nic,add1,selectdoctor,person,totalamt,disper,disamt+drdiscountamt,netamt,paidamt,dueamt,manualregno,patientregno,cashpay,otherpay,otherpaytype,drdiscountper,drdiscountamt from sampleentry where paitentname like ? and receivedate between #" + datetimepicker1estbooking.Value.ToString("MM-dd-yyyy") + "# and #" + datetimepicker1estbooking.Value.ToString("MM-dd-yyyy") + "# order by idno asc", cnt)
        cmd.Parameters.AddWithValue("?", "%" & txtpatientname.Text & "%")
        reader = cmd.ExecuteReader
        While reader.Read

            Me.DataGridView1testbooking.Rows.Add(reader.Item(0), reader.Item(19), "" & reader.Item(1), "" & reader.Item(2), reader.Item(3), reader.Item(4), reader.Item(5), reader.Item(6), reader.Item(7), reader.Item(8), reader.Item(9), reader.Item(10), reader.Item(11))

        End While
        ' Closing the reader frees the connection for the next keystroke's query.
        reader.Close()

    End Sub

End Class
