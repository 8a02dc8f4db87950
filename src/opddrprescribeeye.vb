' Lets the user pick a registration from those dated between two homepage date pickers, then fills
' labels with that patient's registration fields and room-booking details. Every query runs on the
' shared cnt connection and reuses the shared cmd and reader fields. Each reader is closed before
' the next query opens one. Each selection first calls patientinfoshow, which looks up the room
' booking by the current txtregmaxbillno, and only then refreshes txtregmaxbillno from
' max(regbillno).
Imports System.Data.OleDb
Public Class opddrprescribeeye
    Private Sub opddrprescribeeye_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Dates are written as MM-dd-yyyy inside # delimiters, the Access date literal form.
        ' BETWEEN includes both ends, so a range from 01-05 to 01-07 takes in all three days.
        ' Column index 2 fills the list, and patientinfoshow reads it back as a regid.
        cmd = New OleDbCommand("select * from registration where regdate between #" & homepage.DateTimePicker3to.Value.ToString("MM-dd-yyyy") & "# and #" & homepage.DATETIMEPIKER1today.Value.ToString("MM-dd-yyyy") & "# order by regid asc", cnt)
        reader = cmd.ExecuteReader
        Do While reader.Read
            cmbregnoday.Items.Add(reader.Item(2))
        Loop
        reader.Close()
    End Sub
    Private Sub cmbregnoday_KeyDown(sender As Object, e As KeyEventArgs) Handles cmbregnoday.KeyDown
        If e.KeyCode = Keys.Enter Then
            patientinfoshow()
            Try
                ' lblregno still holds "-" if patientinfoshow found no row, which gives "where
                ' regid=-". That query fails and its error goes to the message box.
                cmd = New OleDbCommand("select max(regbillno) from registration where regid=" & lblregno.Text & "", cnt)
                reader = cmd.ExecuteReader
                Do While reader.Read
                    txtregmaxbillno.Text = reader.Item(0)
                Loop
                reader.Close()

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub
    Private Sub cmbregnoday_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbregnoday.SelectedIndexChanged
        patientinfoshow()
        Try
            cmd = New OleDbCommand("select max(regbillno) from registration where regid=" & lblregno.Text & "", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read
                txtregmaxbillno.Text = reader.Item(0)
            Loop
            reader.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Public Sub patientinfoshow()
        ' Each label is reset first so that a failed lookup shows "-" rather than the previous
        ' patient. lblbedgroup and lbladmittime are changed only inside the booking loop below.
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
        Dim cb As OleDbCommandBuilder
        Dim da As OleDbDataAdapter
        Dim ds As DataSet
        Dim cmd1 As String
        Try
            ds = New DataSet
            ' Val reads the leading number from the combo text, and non-numeric text gives 0. The
            ' two literal 0 columns fill lbladmittdate and lblbedallno. Item 10, mob2, goes to
            ' lblagetype.
            cmd1 = "select namepatient,address1,mob1,nameofgroup,sex,dateofbirth,regid,0,0,age,mob2 from registration where regid=" & Val(cmbregnoday.Text) & ""
            da = New OleDbDataAdapter(cmd1, cnt)
            cb = New OleDbCommandBuilder(da)
            da.Fill(ds, "registration")
            ' With no matching row, Rows(0) throws, so the remaining labels keep "-" and the
            ' message box shows the error.
            lblpatient.Text = ds.Tables(0).Rows(0).Item(0)
            lbladdress.Text = ds.Tables(0).Rows(0).Item(1)
            lblmobile.Text = ds.Tables(0).Rows(0).Item(2)
            lblrelativename.Text = ds.Tables(0).Rows(0).Item(3)
            lblgender.Text = ds.Tables(0).Rows(0).Item(4)
            lbldob.Text = ds.Tables(0).Rows(0).Item(5)
            lblregno.Text = ds.Tables(0).Rows(0).Item(6)
            lbladmittdate.Text = ds.Tables(0).Rows(0).Item(7)
            lblbedallno.Text = ds.Tables(0).Rows(0).Item(8)
            lblage.Text = ds.Tables(0).Rows(0).Item(9)
            lblagetype.Text = ds.Tables(0).Rows(0).Item(10)
            ' The admitted date was set to the literal 0 column above, so it is put back to "-"
            ' until a booking supplies a real date.
            lbladmittdate.Text = "-"
            cmd = New OleDbCommand("select dateadmitt,typeofroom,nameofroom,entrytime from roombooking where regbillno=" & Val(txtregmaxbillno.Text) & "", cnt)
            reader = cmd.ExecuteReader
            ' If several bookings share the bill number, the last row read sets the labels.
            Do While reader.Read
                If IsDBNull((reader.Item(0))) = True Then
                    lbladmittdate.Text = "-"
                    lblbedgroup.Text = "-"
                    lblbedallno.Text = "-"
                    lbladmittime.Text = "-"
                Else
                    lbladmittdate.Text = reader.Item(0)
                    lblbedgroup.Text = reader.Item(1)
                    lblbedallno.Text = reader.Item(2)
                    lbladmittime.Text = reader.Item(3)
                End If
            Loop
            reader.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Takes the same steps as cmbregnoday_KeyDown, but it has no Handles clause, so it runs only
    ''' if attached with AddHandler.
    ''' </summary>
    Private Sub txtsearchregno_KeyDown(sender As Object, e As KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            patientinfoshow()
            Try
                cmd = New OleDbCommand("select max(regbillno) from registration where regid=" & lblregno.Text & "", cnt)
                reader = cmd.ExecuteReader
                Do While reader.Read
                    txtregmaxbillno.Text = reader.Item(0)
                Loop
                reader.Close()

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Private Sub txtsearchregno_TextChanged(sender As Object, e As EventArgs)

    End Sub
End Class
