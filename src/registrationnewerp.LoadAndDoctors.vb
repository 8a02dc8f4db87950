' Prepares the patient-registration form and runs its doctor-name lookups. On load it hides the
' secondary panels and fills the registration-number search list. It proposes the next
' registration, bill, daily patient and receipt numbers from table maxima. It then applies the
' field switches from registrationsetup and the per-user locks from userlock, and lists today's
' registrations in DataGridView1registrationrpt. The referring-doctor and consultant boxes reuse
' that same grid as a search list: while a box's radio button is checked, typing filters
' doctornameentry into the grid, and Enter copies the grid's current row back into the box. The
' doctorgridfor field records which box last filled the grid, so Enter can re-run that box's
' search when the grid holds something else.
Imports System.Data.OleDb
Imports System.Math
Imports Excel = Microsoft.Office.Interop.Excel
Imports System.Data.SqlClient

Partial Public Class registrationnewerp
    Inherits System.Windows.Forms.Form

    ' The doctor box whose search last filled the shared grid, or Nothing when the grid holds
    ' other content.
    Private doctorgridfor As Object = Nothing

    ''' <summary>
    ''' The load work is split into three Try blocks, so a failure in the first (the search list)
    ''' still lets the numbering and settings blocks run. Inside a block, an exception skips every
    ''' later query in that block and shows only its message.
    ''' </summary>
    Private Sub registrationnewerp_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        DataGridView3.Hide()
        Button4.Hide()
        Button3.Hide()
        DataGridView1registrationrpt.Hide()
        grouppatientprevies.Hide()
        ' Shows the user name that the homepage form holds.
        lblusermake.Text = homepage.Label2user.Text
        Try
            ' Access date literals are wrapped in # and written month-first, hence the MM-dd-yyyy
            ' format. Only regids dated between the homepage's "to" picker and today's picker
            ' reach cmbbarcodeserach, in ascending order.
            connection.cmd = New OleDbCommand("select regid from registration where regdate between #" + homepage.DateTimePicker3to.Value.ToString("MM-dd-yyyy") + "# and #" + homepage.DATETIMEPIKER1today.Value.ToString("MM-dd-yyyy") + "# order by regid asc", connection.cnt)
            connection.reader = connection.cmd.ExecuteReader()
            While connection.reader.Read = True
                cmbbarcodeserach.Items.Add(connection.reader(0))
            End While
            connection.reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        cmbondnewgroup.Select()

        Try

            ' Max+1 returns one row, which is NULL when the table is empty, so numbering then
            ' starts at 1. For example, a highest regid of 57 puts 58 into the automatic, manual
            ' and duplicate registration-number boxes.
            connection.cmd = New OleDbCommand("select max(regid)+1 from registration", connection.cnt)
            connection.reader = connection.cmd.ExecuteReader()
            While connection.reader.Read = True
                If IsDBNull(connection.reader(0)) Then
                    txtregno.Text = 1
                    txtmanualregno.Text = 1
                    txtregnodublicate.Text = 1
                Else
                    txtregno.Text = connection.reader(0)
                    txtmanualregno.Text = connection.reader(0)
                    txtregnodublicate.Text = connection.reader(0)
                End If
            End While
            connection.reader.Close()


            ' The bill number follows the same max+1 rule but is independent of regid, so the two
            ' can differ.
            connection.cmd = New OleDbCommand("select max(regbillno)+1 from registration", connection.cnt)
            connection.reader = connection.cmd.ExecuteReader()
            While connection.reader.Read = True
                If IsDBNull(connection.reader(0)) Then
                    txtbillno.Text = 1
                Else
                    txtbillno.Text = connection.reader(0)
                End If
            End While
            connection.reader.Close()



            ' Both date bounds are today, so patientno restarts each day: the first registration
            ' of a day gets 1, and a day already at 12 proposes 13.
            connection.cmd = New OleDbCommand("select max(patientno)+1 from registration where regdate between #" + homepage.DATETIMEPIKER1today.Value.ToString("MM-dd-yyyy") + "# and #" + homepage.DATETIMEPIKER1today.Value.ToString("MM-dd-yyyy") + "#", connection.cnt)
            connection.reader = connection.cmd.ExecuteReader()
            While connection.reader.Read = True
                If IsDBNull(connection.reader(0)) Then
                    txtno.Text = 1
                Else
                    txtno.Text = connection.reader(0)
                End If

            End While
            connection.reader.Close()

            ' The first column of every feesetup row becomes a patient-type choice. The fee lookup
            ' further down keys on this box's text.
            connection.cmd = New OleDbCommand("select * from feesetup", connection.cnt)
            connection.reader = connection.cmd.ExecuteReader()
            While connection.reader.Read = True
                cmbpatienttype.Items.Add(connection.reader(0))
            End While
            connection.reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        Try
            ' The receipt number uses the same max+1 rule on moneyreceiptamt, with 1 for an empty
            ' table.
            connection.cmd = New OleDbCommand("select max(recno)+1 from moneyreceiptamt", connection.cnt)
            connection.reader = connection.cmd.ExecuteReader()
            While connection.reader.Read = True
                If IsDBNull(connection.reader(0)) Then
                    txtrecno.Text = 1
                Else
                    txtrecno.Text = connection.reader(0)
                End If

            End While
            connection.reader.Close()
            ' If companyinfo has several rows, the last row read decides the default city and
            ' state.
            connection.cmd = New OleDbCommand("select cityname,statename from companyinfo", connection.cnt)
            connection.reader = connection.cmd.ExecuteReader()
            While connection.reader.Read = True
                txtcity.Text = connection.reader(0)
                txtstate.Text = connection.reader(1)
            End While
            connection.reader.Close()
            ' Each flag is read by its position in this select list, so reader(0) is
            ' selectrelection and reader(28) is autoregno. Adding or reordering a column here
            ' shifts the meaning of every later index.
            connection.cmd = New OleDbCommand("select selectrelection,nameofrel,add1,city,state,mob1,mob2,occuption,dateofbirth,gender,height,weight,viewfee,selectdia,patienttype,remarks,barcode,receivefee,refroomno,typeofpatient,counsltant,add2,age,manualregno,opdprint,meritalstatus,countryname,spo2andprbpm,autoregno from registrationsetup", connection.cnt)
            connection.reader = connection.cmd.ExecuteReader()
            While connection.reader.Read = True
                ' A flag of "N" hides and disables the field and its labels. Most other values
                ' leave the designer's state unchanged; only the later flags explicitly show their
                ' controls.
                If connection.reader(0) = "N" Then
                    cmbselectrelation.Enabled = False
                    Label7.Hide()
                    Label23.Hide()
                    cmbselectrelation.Hide()
                End If

                If connection.reader(1) = "N" Then
                    txtnameofrelation.Enabled = False
                    Label12.Hide()
                    txtnameofrelation.Hide()
                End If
                If connection.reader(2) = "N" Then
                    txtaddress1.Enabled = False
                    Label8.Hide()
                    txtaddress1.Hide()
                End If

                If connection.reader(3) = "N" Then
                    txtcity.Enabled = False
                    Label9.Hide()
                    txtcity.Hide()
                End If

                If connection.reader(4) = "N" Then
                    txtstate.Enabled = False
                    Label10.Hide()
                    txtstate.Hide()
                End If
                If connection.reader(5) = "N" Then
                    txtmob1.Enabled = False
                    Label11.Hide()
                    txtmob1.Hide()
                End If
                If connection.reader(7) = "N" Then
                    cmboccupation.Enabled = False
                    Label13.Hide()
                    cmboccupation.Hide()
                End If
                If connection.reader(8) = "N" Then
                    datetimetxtdateofbirth.Enabled = False
                    datetimetxtdateofbirth.Hide()
                End If
                If connection.reader(9) = "N" Then
                    cmbgender.Enabled = False
                    Label36.Hide()
                    cmbgender.Hide()
                End If
                If connection.reader(10) = "N" Then
                    txtheight.Enabled = False
                    Label15.Hide()
                    txtheight.Hide()
                End If
                If connection.reader(11) = "N" Then
                    txtweight.Enabled = False
                    Label16.Hide()
                    txtweight.Hide()
                End If
                If connection.reader(12) = "N" Then
                    txtviewfee.Enabled = False
                    Label19.Hide()
                    Label31.Hide()
                    txtviewfee.Hide()
                End If
                If connection.reader(13) = "N" Then
                    cmbdiagnosis.Enabled = False
                    Label24.Hide()
                    Label25.Hide()
                    cmbdiagnosis.Hide()
                End If
                If connection.reader(14) = "N" Then
                    cmbpatienttype.Enabled = False
                    Label32.Hide()
                    cmbpatienttype.Hide()
                End If
                If connection.reader(15) = "N" Then
                    txtremarks.Enabled = False
                    Label17.Hide()
                    txtremarks.Hide()
                End If
                If connection.reader(16) = "N" Then
                    txtbarcode.Enabled = False
                    Label27.Hide()
                    txtbarcode.Hide()
                End If
                If connection.reader(17) = "N" Then
                    txtpaidfee.Enabled = False
                    Label18.Hide()
                    Label30.Hide()
                    txtpaidfee.Hide()
                End If
                If connection.reader(18) = "N" Then
                    txtrefroomno.Enabled = False
                    Label20.Hide()
                    Label35.Hide()
                    txtrefroomno.Hide()
                End If
                ' Label50 is hidden here for the patient category, but the marital-status flag
                ' below is applied later in the same row. That later flag decides Label50's final
                ' visibility: "Y" there shows it again even when this flag is "N".
                If connection.reader(19) = "N" Then
                    cmbcatogryofpatient.Enabled = False
                    Label5.Hide()
                    Label50.Hide()
                    cmbcatogryofpatient.Hide()
                End If
                If connection.reader(20) = "N" Then
                    cmbconsltantby.Enabled = False
                    cmbconsltantby.Hide()
                End If
                If connection.reader(21) = "N" Then
                    txtaddress2.Enabled = False
                    txtaddress2.Hide()
                End If
                If connection.reader(22) = "N" Then
                    txtyear.Enabled = False
                    txtyear.Hide()
                    Label48.Hide()
                End If
                ' Only the manual registration number's visibility depends on this flag. Its value
                ' was already filled from max(regid)+1 above.
                If connection.reader(23) = "N" Then

                    txtmanualregno.Hide()
                Else
                    txtmanualregno.Show()
                    txtmanualregno.Show()
                End If

                If connection.reader(24) = "N" Then
                Else
                End If
                If connection.reader(25) = "N" Then
                    cmbmarotalstatus.Hide()
                    cmbmarotalstatus.Enabled = False
                    Label50.Hide()
                Else
                    cmbmarotalstatus.Show()
                    cmbmarotalstatus.Enabled = True
                    Label50.Show()

                End If
                If connection.reader(26) = "N" Then
                    cmbcountryname.Hide()
                    cmbcountryname.Enabled = False
                    Label74.Hide()
                Else
                    cmbcountryname.Show()
                    cmbcountryname.Enabled = True
                    Label74.Show()

                End If
                ' One flag controls both the SpO2 and pulse boxes and their two labels.
                If connection.reader(27) = "N" Then
                    txtspo2.Hide()
                    txtprbpm.Hide()
                    txtspo2.Enabled = False
                    txtprbpm.Enabled = False
                    Label69.Hide()
                    Label70.Hide()
                Else
                    txtspo2.Show()
                    txtprbpm.Show()
                    txtspo2.Enabled = True
                    txtprbpm.Enabled = True
                    Label69.Show()
                    Label70.Show()

                End If
                ' Unlike the other flags, this one sets the auto-numbering checkbox rather than
                ' hiding a control.
                If connection.reader(28) = "N" Then
                    chkautoregno.Checked = False

                Else
                    chkautoregno.Checked = True

                End If

            End While

            connection.reader.Close()

            ' OleDb binds "?" markers by position, so the parameter name is only a label. If no
            ' fee row matches the current patient-type text, both fee boxes keep their existing
            ' values.
            connection.cmd = New OleDbCommand("select feeamt from feesetup where nameoffee=?", connection.cnt)
            connection.cmd.Parameters.AddWithValue("@nameoffee", cmbpatienttype.Text)
            connection.reader = connection.cmd.ExecuteReader()
            While connection.reader.Read = True
                ' The fee is rounded to a whole amount, so a stored 150.4 shows as 150 in both the
                ' view and paid boxes.
                txtviewfee.Text = Math.Round(connection.reader(0), 0)
                txtpaidfee.Text = Math.Round(connection.reader(0), 0)
            End While
            connection.reader.Close()

            ' This runs after registrationsetup, so for the fee boxes the user lock decides
            ' Enabled. A box hidden by its setup flag still stays hidden when this lock re-enables
            ' it.
            connection.cmd = New OleDbCommand("select regn,regu,regd,regreceivefeeamt,regdatelock from userlock where username=?", connection.cnt)
            connection.cmd.Parameters.AddWithValue("@username", homepage.Label2user.Text)
            connection.reader = connection.cmd.ExecuteReader()
            While connection.reader.Read = True
                ' Each userlock column holds 1 to lock the matching action; any other value
                ' unlocks it.
                If connection.reader(0) = 1 Then
                    Button1.Enabled = False
                Else
                    Button1.Enabled = True
                End If
                If connection.reader(1) = 1 Then
                    Button3.Enabled = False
                Else
                    Button3.Enabled = True
                    ' Button10 is hidden only for users who are allowed the regu action.
                    Button10.Hide()
                End If
                If connection.reader(2) = 1 Then
                    Button4.Enabled = False
                Else
                    Button4.Enabled = True
                End If
                If connection.reader(3) = 1 Then
                    txtpaidfee.Enabled = False
                    txtviewfee.Enabled = False
                Else
                    txtpaidfee.Enabled = True
                    txtviewfee.Enabled = True
                End If
                If connection.reader(4) = 1 Then
                    ' locksaledate records the date lock as 1 or 0 alongside disabling the
                    ' registration date picker.
                    locksaledate = 1
                    DATETIMEPIKERreg.Enabled = False
                Else
                    locksaledate = 0
                    DATETIMEPIKERreg.Enabled = True
                End If
            End While
            connection.reader.Close()

            ' Label73 ends up holding the valideregdays value of the last settingoption row read.
            connection.cmd = New OleDbCommand("select valideregdays from settingoption ", connection.cnt)
            connection.reader = connection.cmd.ExecuteReader()
            While connection.reader.Read = True
                Label73.Text = connection.reader(0)
            End While
            connection.reader.Close()

            ' Only report formats whose bill type is REG are offered in cmbformatname.
            connection.cmd = New OleDbCommand("select rptname from invoicebillfortmat where billtype='REG'", connection.cnt)
            connection.reader = connection.cmd.ExecuteReader()
            While connection.reader.Read = True
                cmbformatname.Items.Add(connection.reader(0))
            End While
            connection.reader.Close()
            ' The grid now holds today's registrations in five columns, while doctorgridfor is
            ' still Nothing. The first Enter in either doctor box therefore re-runs that box's
            ' search before it reads a row.
            DataGridView1registrationrpt.Rows.Clear()
            connection.cmd = New OleDbCommand("select regdate,regid,namepatient,regbillno,mob1 from registration where regdate between #" + homepage.DATETIMEPIKER1today.Value.ToString("MM-dd-yyyy") + "# and #" + homepage.DATETIMEPIKER1today.Value.ToString("MM-dd-yyyy") + "#", connection.cnt)
            connection.reader = connection.cmd.ExecuteReader()
            While connection.reader.Read = True
                Me.DataGridView1registrationrpt.Rows.Add(connection.reader(0), connection.reader(1), connection.reader(2), connection.reader(3), connection.reader(4))
            End While
            connection.reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Checking RadioButton1ref makes cmbrefby_TextChanged filter the grid. The grid is shown as it
    ''' is, and its contents change only when the text changes or Enter is pressed.
    ''' </summary>
    Private Sub cmbrefby_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbrefby.Click
        RadioButton1ref.Checked = True
        DataGridView1registrationrpt.Show()
    End Sub

    Private Sub cmbrefby_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbrefby.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' When the grid holds other content, the search is run here with the current text so
            ' that the row read below is a doctor name. For example, after a consultant search,
            ' typing nothing and pressing Enter in this box lists every doctor first.
            If doctorgridfor IsNot cmbrefby Then
                RadioButton1ref.Checked = True
                cmbrefby_TextChanged(cmbrefby, EventArgs.Empty)
            End If

            ' An empty grid means no doctor name contains the typed text. The alert form is shown
            ' and focus stays in the box.
            If DataGridView1registrationrpt.Rows.Count = 0 Then
                AddOwnedForm(massagealert)
                massagealert.Show()
                massagealert.lblalertname.Text = "Please Valid Dr. Name"
                cmbrefby.Select()
            Else
                ' Writing Text fires cmbrefby_TextChanged, which re-runs the search with the full
                ' chosen name, so the grid then holds only matches for that name.
                cmbrefby.Text = DataGridView1registrationrpt.CurrentRow.Cells(0).Value
                cmbcatogryofpatient.Select()
            End If
        Else
        End If
        ' Down moves focus into the shared grid so a row can be chosen with the arrow keys.
        If e.KeyCode = Keys.Down Then
            DataGridView1registrationrpt.Select()
        End If

        ' F3 opens the Doctorname form as a form owned by this one.
        If (e.KeyCode = Keys.F3) Then
            AddOwnedForm(Doctorname)
            Doctorname.Show()
        End If
    End Sub

    Private Sub cmbrefby_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbrefby.KeyUp
    End Sub

    Private Sub cmbrefby_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbrefby.TextChanged
        ' No search runs unless the referring-doctor radio button is checked. Clicking the box or
        ' pressing Enter in it sets that button.
        If RadioButton1ref.Checked = True Then
            Try

                DataGridView1registrationrpt.Show()
                DataGridView1registrationrpt.Rows.Clear()
                connection.cmd = New OleDbCommand("select * from doctornameentry  where doctorname like ? order by doctorname asc", connection.cnt)
                ' Wrapping the text in % makes this a substring match, so "sha" finds any name
                ' containing it, and empty text lists every doctor.
                connection.cmd.Parameters.AddWithValue("@doctorname", "%" + cmbrefby.Text + "%")
                connection.reader = connection.cmd.ExecuteReader()
                While connection.reader.Read = True
                    ' Only the second column of each doctornameentry row is shown, and it is what
                    ' Enter later copies into the box.
                    DataGridView1registrationrpt.Rows.Add(connection.reader(1))
                End While
                connection.reader.Close()
                ' The owner is recorded only after a successful fill. If the query fails, the grid
                ' is already cleared, but doctorgridfor keeps its previous value.
                doctorgridfor = cmbrefby
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If

    End Sub

    Private Sub cmbconsltantby_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbconsltantby.Click
        RadioButton2con.Checked = True
        DataGridView1registrationrpt.Show()
    End Sub

    ''' <summary>
    ''' Works like cmbrefby_KeyDown but for the consultant box: Enter takes the current grid row,
    ''' then moves focus to the patient type.
    ''' </summary>
    Private Sub cmbconsltantby_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbconsltantby.KeyDown

        If e.KeyCode = Keys.Enter Then
            ' Re-runs the consultant search when the grid's rows came from the referring-doctor
            ' box or from the load listing.
            If doctorgridfor IsNot cmbconsltantby Then
                RadioButton2con.Checked = True
                cmbconsltantby_TextChanged(cmbconsltantby, EventArgs.Empty)
            End If

            If DataGridView1registrationrpt.Rows.Count = 0 Then
                AddOwnedForm(massagealert)
                massagealert.Show()
                massagealert.lblalertname.Text = "Please Valid Dr.Consultant Name"
                cmbconsltantby.Select()
            Else
                ' As with the referring doctor, setting Text re-triggers
                ' cmbconsltantby_TextChanged with the chosen name.
                cmbconsltantby.Text = DataGridView1registrationrpt.CurrentRow.Cells(0).Value
                cmbpatienttype.Select()
            End If
        Else
        End If
        If e.KeyCode = Keys.Down Then
            DataGridView1registrationrpt.Select()
        End If

        ' F3 opens the Doctorconstlantname form as an owned form.
        If (e.KeyCode = Keys.F3) Then
            AddOwnedForm(Doctorconstlantname)
            Doctorconstlantname.Show()
        End If


    End Sub

    Private Sub cmbconsltantby_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbconsltantby.KeyUp

    End Sub

    Private Sub cmbconsltantby_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbconsltantby.TextChanged

        ' Consultants are searched in the same doctornameentry table as referring doctors. This
        ' search is gated by RadioButton2con instead.
        If RadioButton2con.Checked = True Then
            Try

                DataGridView1registrationrpt.Show()
                DataGridView1registrationrpt.Rows.Clear()
                connection.cmd = New OleDbCommand("select * from doctornameentry  where doctorname like ? order by doctorname asc", connection.cnt)
                connection.cmd.Parameters.AddWithValue("@doctorname", "%" + cmbconsltantby.Text + "%")
                connection.reader = connection.cmd.ExecuteReader()
                While connection.reader.Read = True

                    DataGridView1registrationrpt.Rows.Add(connection.reader(1))
                End While
                connection.reader.Close()
                ' Marks the grid as holding consultant matches, so the consultant box's next Enter
                ' uses these rows directly.
                doctorgridfor = cmbconsltantby
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If

    End Sub

    Private Sub cmbdiagnosis_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbdiagnosis.Click
        RadioButton3dia.Checked = True
        DataGridView1registrationrpt.Show()
    End Sub

    ''' <summary>
    ''' Enter checks the consultant radio button so that typing in cmbconsltantby filters the grid,
    ''' then moves focus there. The grid itself is not refilled until that text changes or Enter is
    ''' pressed in the consultant box.
    ''' </summary>
    Private Sub cmbdiagnosis_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbdiagnosis.KeyDown
        If e.KeyCode = Keys.Enter Then
            RadioButton2con.Checked = True
            cmbconsltantby.Select()
        Else

        End If

    End Sub
End Class
