' Builds a discharge summary form for an in-patient from several database tables. On load it fills
' the pick lists, proposes the next summary and discharge numbers as the current maximum plus one,
' and loads the section headings from a setup table, using default text for any that are blank.
' When a registration number is picked or typed and Enter is pressed, the form looks up room
' booking, registration and discharge bill rows in turn. It then counts the days of stay and fills
' the grid with the patient's IPD service rows. Every query reuses the shared cmd and reader over
' the cnt connection, and each reader is closed before the next command runs.
Partial Public Class dischargesummary
    Inherits System.Windows.Forms.Form

    Friend WithEvents cmbregno As System.Windows.Forms.ComboBox
    Friend WithEvents txtipdno As System.Windows.Forms.TextBox
    Friend WithEvents txtbed As System.Windows.Forms.TextBox
    Friend WithEvents txtroomname As System.Windows.Forms.TextBox
    Friend WithEvents txtgender As System.Windows.Forms.TextBox
    Friend WithEvents txtcategory As System.Windows.Forms.TextBox
    Friend WithEvents txtparentname As System.Windows.Forms.TextBox
    Friend WithEvents txtdoctorconsult As System.Windows.Forms.TextBox
    Friend WithEvents txtregno As System.Windows.Forms.TextBox
    Friend WithEvents txtaddress As System.Windows.Forms.TextBox
    Friend WithEvents txtage As System.Windows.Forms.TextBox
    Friend WithEvents txtname As System.Windows.Forms.TextBox
    Friend WithEvents DateTimePicker1disch As System.Windows.Forms.DateTimePicker
    Friend WithEvents txtadmitdate As System.Windows.Forms.DateTimePicker
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents cmbtime As System.Windows.Forms.ComboBox
    Friend WithEvents chkoperationdate As System.Windows.Forms.CheckBox
    Friend WithEvents txtadmittime As System.Windows.Forms.TextBox
    Friend WithEvents cmbconsultant As System.Windows.Forms.ComboBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents txtentryno As System.Windows.Forms.Label
    Friend WithEvents cmbentryno As System.Windows.Forms.ComboBox
    Friend WithEvents txtpatientmob As System.Windows.Forms.TextBox
    Friend WithEvents txtregmaxbillno As System.Windows.Forms.TextBox
    Friend WithEvents txtweight As System.Windows.Forms.TextBox
    Friend WithEvents txtmanualregno As System.Windows.Forms.TextBox
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents chkhospitalcourse As System.Windows.Forms.Label
    Friend WithEvents chkadvanceprint As System.Windows.Forms.CheckBox
    Friend WithEvents txtdischargestatus As System.Windows.Forms.TextBox

    Private Sub dischargesummary_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        chkadvanceprint.Checked = True
        GroupBox3.Hide()
        chkoperationdate.Checked = True
        Button3.Hide()
        Button2.Hide()
        Try
            ' DISTINCT over ipdservice means only registration numbers with at least one IPD
            ' service row appear in the list, each once and sorted ascending.
            cmd = New OleDb.OleDbCommand("select distinct regnoipd from ipdservice order by regnoipd asc", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                cmbregno.Items.Add((reader(0)))
            End While
            reader.Close()

            ' The aggregate returns one row, so the loop runs once. On an empty table MAX is NULL
            ' and NULL+1 stays NULL, so the IsDBNull branch starts numbering at 1. A current
            ' maximum of 41 proposes 42.
            cmd = New OleDb.OleDbCommand("select max(entryno)+1 from dischargesummary", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader(0)) Then cmbentryno.Text = 1 Else cmbentryno.Text = reader(0)
            End While
            reader.Close()

            ' Only column index 1 of each doctornameentry row goes into the consultant list.
            cmd = New OleDb.OleDbCommand("select * from doctornameentry", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                cmbconsultant.Items.Add((reader(1)))
            End While
            reader.Close()
            ' Uses the same max-plus-one scheme as the entry number, but for
            ' dischargemedicine.dischargeno, and shows the result in the txtentryno label.
            cmd = New OleDb.OleDbCommand("select max(dischargeno)+1 from dischargemedicine", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader(0)) Then txtentryno.Text = 1 Else txtentryno.Text = reader(0)

            End While
            reader.Close()
            cmd = New OleDb.OleDbCommand("select distinct medicinetime from advicemecicinetime", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                cmbtime.Items.Add(reader(0))
            End While
            reader.Close()
            ' Existing summary entry numbers are added as list items, while the proposed new
            ' number stays in the combo's text.
            cmd = New OleDb.OleDbCommand("select entryno from dischargesummary", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                cmbentryno.Items.Add(reader(0))
            End While
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        Try
            ' Columns 0 to 9 of the setup row map in order to the ten heading labels. If there are
            ' several rows, the last one read wins.
            cmd = New OleDb.OleDbCommand("select * from dischargesummarysetup", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                Label28.Text = reader(0)
                Label29.Text = reader(1)
                Label15.Text = reader(2)
                Label16.Text = reader(3)
                Label17.Text = reader(4)
                Label22.Text = reader(5)
                Label30.Text = reader(6)
                Label44.Text = reader(7)
                Label45.Text = reader(8)
                chkhospitalcourse.Text = reader(9)
                ' The default headings are applied only inside the loop. If the setup table has no
                ' rows, the labels keep their designer text instead of these defaults.
                If Label28.Text = "" Then Label28.Text = "Diagnosis: ..............."
                If Label29.Text = "" Then Label29.Text = "History : ............... .........."
                If Label15.Text = "" Then Label15.Text = "INVESTIGATION ................."
                If Label16.Text = "" Then Label16.Text = "TREATMENT GIVEN:"
                If Label17.Text = "" Then Label17.Text = "CONDITION AT THE TIME OF DISCHARGE:"
                If Label22.Text = "" Then Label22.Text = "Further Advice : .............."
                If Label30.Text = "" Then Label30.Text = "C/E."
                If Label44.Text = "" Then Label44.Text = "Surgery:"
                If Label45.Text = "" Then Label45.Text = "Anesthesia:"
                If chkhospitalcourse.Text = "" Then chkhospitalcourse.Text = "Hospital Course:"
            End While
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
  
    ''' <summary>
    ''' Pressing Enter runs the same lookups as picking from the list, so a number typed but not in
    ''' the list can also be loaded. Here the discharge bill is matched on ipdno against txtipdno.
    ''' The selection handler matches regnoipd against the combo text instead.
    ''' </summary>
    Private Sub cmbregno_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbregno.KeyDown
        If e.KeyCode = Keys.Enter Then
            Try
                ' If a registration has several room bookings, the last row read fills the fields.
                ' If there is no row, the previous patient's values stay on screen.
                cmd = New OleDb.OleDbCommand("select dateadmitt,nameofroom,roomcharge,entrytime from roombooking where regnumber=?", cnt)
                cmd.Parameters.AddWithValue("?", cmbregno.Text)
                reader = cmd.ExecuteReader
                While reader.Read
                    txtadmitdate.Text = reader(0)
                    txtroomname.Text = reader(1)
                    txtbed.Text = reader(2)
                    txtadmittime.Text = reader(3)
                End While
                reader.Close()
                ' The column order in the select list fixes the reader indices. Index 6 (paidfee)
                ' is read but not shown, so indices 7 to 12 shift by one relative to the text
                ' boxes above them.
                cmd = New OleDb.OleDbCommand("select namepatient,age,sex,address1,regid,nameofgroup,paidfee,consltant,mob1,selectgroup,weight,manualregno,regbillno from registration where regid=?", cnt)
                cmd.Parameters.AddWithValue("?", cmbregno.Text)
                reader = cmd.ExecuteReader
                While reader.Read
                    txtname.Text = reader(0)
                    txtage.Text = reader(1)
                    txtgender.Text = reader(2)
                    txtaddress.Text = reader(3)
                    txtregno.Text = reader(4)
                    txtparentname.Text = reader(5)
                    txtdoctorconsult.Text = reader(7)
                    txtpatientmob.Text = reader(8)
                    txtcategory.Text = reader(9)
                    txtweight.Text = reader(10)
                    txtmanualregno.Text = reader(11)
                    txtregmaxbillno.Text = reader(12)
                End While
                reader.Close()
                DataGridView1.Rows.Clear()
                ' Reads the consultant a second time from the same registration row and overwrites
                ' the value set from reader(7).
                cmd = New OleDb.OleDbCommand("select consltant from registration where regid=?", cnt)
                cmd.Parameters.AddWithValue("?", cmbregno.Text)
                reader = cmd.ExecuteReader
                While reader.Read
                    txtdoctorconsult.Text = reader(0)
                End While
                reader.Close()
                ' The discharge date taken here is the end point of the day count below. If no
                ' bill matches, the picker keeps its current date.
                cmd = New OleDb.OleDbCommand("select dischargedate,patientstatus from dischargebill where ipdno=?", cnt)
                cmd.Parameters.AddWithValue("?", txtipdno.Text)
                reader = cmd.ExecuteReader
                While reader.Read
                    DateTimePicker1disch.Text = reader(0)
                    txtdischargestatus.Text = reader(1)
                End While
                reader.Close()

                ' The stay length is the whole-day part of discharge date minus admission date.
                ' For example, admitted 1 March and discharged 4 March gives 3. An earlier
                ' discharge date gives a negative count. If either text fails to convert, the
                ' exception skips the grid fill below.
                Dim from_date As DateTime = Convert.ToDateTime(txtadmitdate.Text)
                Dim to_date As DateTime = Convert.ToDateTime(DateTimePicker1disch.Text)
                Dim ts As New TimeSpan
                ts = to_date.Subtract(from_date)
                TextBox1.Text = Convert.ToInt32(ts.Days)

                DataGridView1.Rows.Clear()
                ' The grid receives columns 0 to 8, 10 and 13 of each ipdservice row. It therefore
                ' needs eleven columns in that order.
                cmd = New OleDb.OleDbCommand("select * from ipdservice where regnoipd=?", cnt)
                cmd.Parameters.AddWithValue("?", cmbregno.Text)
                reader = cmd.ExecuteReader
                While reader.Read
                    DataGridView1.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), reader(10), reader(13))
                End While
                reader.Close()


            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                ' If an exception left a reader open partway through, it is closed here so the
                ' next lookup on the shared reader can execute.
                If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Runs whenever the list selection changes and reloads every patient field in the same order
    ''' as the Enter handler.
    ''' </summary>
    Private Sub cmbregno_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbregno.SelectedIndexChanged
        Try
            cmd = New OleDb.OleDbCommand("select dateadmitt,nameofroom,roomcharge,entrytime from roombooking where regnumber=?", cnt)
            cmd.Parameters.AddWithValue("?", cmbregno.Text)
            reader = cmd.ExecuteReader
            While reader.Read
                txtadmitdate.Text = reader(0)
                txtroomname.Text = reader(1)
                txtbed.Text = reader(2)
                txtadmittime.Text = reader(3)
            End While
            reader.Close()
            cmd = New OleDb.OleDbCommand("select namepatient,age,sex,address1,regid,nameofgroup,paidfee,consltant,mob1,selectgroup,weight,manualregno,regbillno from registration where regid=?", cnt)
            cmd.Parameters.AddWithValue("?", cmbregno.Text)
            reader = cmd.ExecuteReader
            While reader.Read
                txtname.Text = reader(0)
                txtage.Text = reader(1)
                txtgender.Text = reader(2)
                txtaddress.Text = reader(3)
                txtregno.Text = reader(4)
                txtparentname.Text = reader(5)
                txtdoctorconsult.Text = reader(7)
                txtpatientmob.Text = reader(8)
                txtcategory.Text = reader(9)
                txtweight.Text = reader(10)
                txtmanualregno.Text = reader(11)
                txtregmaxbillno.Text = reader(12)
            End While
            reader.Close()

            ' Clearing the grid before the lookups means a failure partway through leaves it empty
            ' rather than showing the previous patient's services.
            DataGridView1.Rows.Clear()
            cmd = New OleDb.OleDbCommand("select consltant from registration where regid=?", cnt)
            cmd.Parameters.AddWithValue("?", cmbregno.Text)
            reader = cmd.ExecuteReader
            While reader.Read
                txtdoctorconsult.Text = reader(0)
            End While
            reader.Close()
            ' Matches the discharge bill on regnoipd using the selected registration number.
            cmd = New OleDb.OleDbCommand("select dischargedate,patientstatus from dischargebill where regnoipd=?", cnt)
            cmd.Parameters.AddWithValue("?", cmbregno.Text)
            reader = cmd.ExecuteReader
            While reader.Read
                DateTimePicker1disch.Text = reader(0)
                txtdischargestatus.Text = reader(1)
            End While
            reader.Close()

            ' The same whole-day count as in the Enter handler. It depends on the admission date
            ' and discharge date loaded just above.
            Dim from_date As DateTime = Convert.ToDateTime(txtadmitdate.Text)
            Dim to_date As DateTime = Convert.ToDateTime(DateTimePicker1disch.Text)
            Dim ts As New TimeSpan
            ts = to_date.Subtract(from_date)
            TextBox1.Text = Convert.ToInt32(ts.Days)

            ' Refills the grid with the selected patient's ipdservice rows, using the same column
            ' picks as the Enter handler.
            DataGridView1.Rows.Clear()
            cmd = New OleDb.OleDbCommand("select * from ipdservice where regnoipd=?", cnt)
            cmd.Parameters.AddWithValue("?", cmbregno.Text)
            reader = cmd.ExecuteReader
            While reader.Read
                DataGridView1.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), reader(10), reader(13))
            End While
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' Closes a reader that an exception left open, so the shared reader is free for the
            ' next event.
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
        End Try

    End Sub

End Class
