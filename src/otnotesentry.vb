' Builds surgical notes for a registered patient. On load, the form fills the combo with
' registration numbers from a date range. Choosing one fills the labels from the registration and
' roombooking tables. Button1 copies a template workbook into a per-patient file and writes
' header, patient and doctor text into it through Excel. Button2 opens that file. The code relies
' on the shared connection cnt, command cmd and reader, so each query closes its reader before the
' next one runs.
Imports System.Data.OleDb
Imports Microsoft.Office.Interop
Imports System.Data.SqlClient
Public Class otnotesentry
    Private Sub otnotesentry_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' The pickers are formatted as MM-dd-yyyy inside # delimiters so the date range works
            ' as a query literal. DateTimePicker3to supplies the lower bound and
            ' DATETIMEPIKER1today the upper.
            cmd = New OleDbCommand("select * from registration where regdate between #" & homepage.DateTimePicker3to.Value.ToString("MM-dd-yyyy") & "# and #" & homepage.DATETIMEPIKER1today.Value.ToString("MM-dd-yyyy") & "# order by regid asc", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                ' Column index 2 of each row becomes a combo item. patientinfoshow later looks up
                ' the selected text as a regid.
                cmbopdregnumber.Items.Add(reader(2))
            End While
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub txtname_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs)

    End Sub

    Private Sub txtname_TextChanged(sender As System.Object, e As System.EventArgs)

    End Sub

    Private Sub btndone_Click(sender As Object, e As EventArgs) Handles btndone.Click

    End Sub

    Private Sub BTNEDIT_Click(sender As Object, e As EventArgs) Handles BTNEDIT.Click

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If cmbopdregnumber.Text = "" Then
            MsgBox("<-- Please Select Patient Reg No -->")
            cmbopdregnumber.Select()
            Exit Sub
        End If
        Dim appath As String
        appath = My.Application.Info.DirectoryPath
        Try
            ' The copy runs before Excel starts, so a missing template or a copy error shows its
            ' message and ends the click with no workbook opened.
            FileCopy(Application.StartupPath & "\EXPORT_FILE\otnotes.xlsx", Application.StartupPath & "\EXPORT_FILE\OT-" & cmbopdregnumber.Text & ".xlsx")
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try
        Dim dbls1, Weight_kg As Decimal
        Dim xlapp As New Excel.Application
        Dim xlwbook As Excel.Workbook
        Dim xlwsheet As Excel.Worksheet
        ' The Excel instance is left visible and open after the save, so the user can keep editing
        ' the per-patient file.
        xlapp.Visible = True
        xlapp.Workbooks.Add()
        xlwbook = xlapp.Workbooks.Open(Application.StartupPath & "\EXPORT_FILE\OT-" & cmbopdregnumber.Text & ".xlsx")
        xlwsheet = xlwbook.Worksheets(1)
        Weight_kg = 0
        dbls1 = 0
        Dim num As Integer
        num = 6
        ' Rows 2 to 4 of column B get the header from homepage labels. Rows 7 to 10 get the
        ' patient details that patientinfoshow put into the labels, and row 14 gets the doctor
        ' notes.
        xlwsheet.Cells(2, 2).value = homepage.Labelcompany.Text
        xlwsheet.Cells(3, 2).value = homepage.Labeladd1.Text
        xlwsheet.Cells(4, 2).value = homepage.Labeladd2.Text
        xlwsheet.Cells(7, 2).value = "Patient Name : " & lblpatient.Text
        xlwsheet.Cells(8, 2).value = "Patient Add  : " & lbladdress.Text
        xlwsheet.Cells(9, 2).value = "Age / Gender : " & lblgender.Text
        xlwsheet.Cells(10, 2).value = "Reg No & Date: " & lblregno.Text & " / " & DateTimePicker1opddate.Text
        xlwsheet.Cells(14, 2).value = RichTextBox1doctor.Text
        ' Alerts are turned off so Save overwrites the copied file without a prompt.
        xlapp.DisplayAlerts = False
        xlwbook.Save()
    End Sub

    Private Sub cmbopdregnumber_KeyDown(sender As Object, e As KeyEventArgs) Handles cmbopdregnumber.KeyDown

    End Sub

    Private Sub cmbopdregnumber_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cmbopdregnumber.SelectedIndexChanged
        patientinfoshow()
    End Sub
    Public Sub patientinfoshow()

        ' Every label is reset to a dash first. If a lookup fails partway, the fields it did not
        ' reach show dashes instead of the previous patient's data.
        lblpatient.Text = "-"
        lbladdress.Text = "-"
        lblmobile.Text = "-"
        lblrelativename.Text = "-"
        lblgender.Text = "-"
        lbldob.Text = "-"
        lblregno.Text = "-"
        lbladmittdate.Text = "-"
        lblbedallno.Text = "-"
        lbladmituser.Text = "-"
        Try
            Dim ds As New DataSet
            Dim sql As String = "select namepatient,address1,mob1,nameofgroup,sex,dateofbirth,regid,0,0,age,mob2 from registration where regid=?"
            Dim da As New OleDbDataAdapter(sql, cnt)
            da.SelectCommand.Parameters.AddWithValue("@regid", cmbopdregnumber.Text)
            Dim cb As New OleDbCommandBuilder(da)
            da.Fill(ds, "registration")
            ' If no registration row matches, Rows(0) throws. The catch then shows the message and
            ' the remaining labels stay as dashes.
            lblpatient.Text = ds.Tables(0).Rows(0).Item(0)
            lbladdress.Text = ds.Tables(0).Rows(0).Item(1)
            lblmobile.Text = ds.Tables(0).Rows(0).Item(2)
            lblrelativename.Text = ds.Tables(0).Rows(0).Item(3)
            ' This joins age (index 9) and mob2 (index 10) with sex (index 4), for example "34 Y /
            ' Male".
            lblgender.Text = ds.Tables(0).Rows(0).Item(9) & " " & ds.Tables(0).Rows(0).Item(10) & " / " & ds.Tables(0).Rows(0).Item(4)
            lbldob.Text = ds.Tables(0).Rows(0).Item(5)
            lblregno.Text = ds.Tables(0).Rows(0).Item(6)
            ' Items 7 and 8 are literal zeros in the select. They stay only if no roombooking row
            ' is found below.
            lbladmittdate.Text = ds.Tables(0).Rows(0).Item(7)
            lblbedallno.Text = ds.Tables(0).Rows(0).Item(8)

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        Try
            cmd = New OleDbCommand("select dateadmitt,nameofroom,typeofroom,username,entrytime from roombooking where regnumber=?", cnt)
            cmd.Parameters.AddWithValue("@regnumber", cmbopdregnumber.Text)
            reader = cmd.ExecuteReader
            ' When a patient has several bookings, the labels end up with the last row read.
            While reader.Read
                lbladmittdate.Text = reader(0) & "(" & reader(4) & ")"
                lblbedallno.Text = reader(2) & " / " & reader(1)
                lbladmituser.Text = reader(3)
            End While

            reader.Close()
        Catch ex As Exception
            ' The shared reader is closed on failure so later queries on cnt can still open a
            ' reader.
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        If cmbopdregnumber.Text = "" Then
            MsgBox("<-- Please Select Patient Reg No -->")
            cmbopdregnumber.Select()
            Exit Sub
        End If
        ' The path comes from homepage.Label6path rather than Application.StartupPath. The file is
        ' found only when that label points to the folder where Button1 saved it.
        Process.Start(homepage.Label6path.Text + "\EXPORT_FILE\OT-" & cmbopdregnumber.Text & ".xlsx")
    End Sub
End Class
