' Handles keyboard, focus and button events on the registration form. Pressing Enter moves focus
' along a fixed field order, combo boxes open their lists on focus, and the chosen title sets the
' gender text. Button9 refills two lists and sets the next patient number for the chosen date from
' a max() query. In edit mode, the search box loads one registration row by regid into the edit
' fields by column position, then looks up the fee for the patient type. The form-level cmd,
' reader and cnt are shared across handlers, and each handler closes its reader after reading it.
Imports System.Data.OleDb
Partial Public Class registration
    Inherits System.Windows.Forms.Form

    Private Sub txtage_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtyear.KeyPress
        ' Keys 48 to 57 are the digits 0 to 9 and pass through. Any other key is blocked unless it
        ' is backspace (8) or period (46). For example, "a" (97) is blocked and "7" (55) is
        ' accepted.
        If (Asc(e.KeyChar) > 47 And Asc(e.KeyChar) < 58) Then
        ElseIf (Asc(e.KeyChar) <> 8 And Asc(e.KeyChar) <> 46) Then
            e.Handled = True
        End If

        ' Allows at most one decimal point. With "12.5" already in txtyear, a second "." is
        ' swallowed, while "12" still accepts one.
        If (Asc(e.KeyChar) = 46 And txtyear.Text.Contains(".")) Then
            e.Handled = True
        End If
    End Sub

    Private Sub TextBox3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtyear.TextChanged

    End Sub

    Private Sub ComboBox1_GotFocus1(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtmob2.GotFocus
        ' Opens the list as soon as the box gets focus, so keyboard users see the choices without
        ' clicking.
        txtmob2.DroppedDown = True
    End Sub

    Private Sub ComboBox1_KeyDown1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtmob2.KeyDown
        ' Enter moves focus to txtyear. Any other key leaves focus where it is.
        If e.KeyCode = Keys.Enter Then

            txtyear.Select()
        Else
            Exit Sub
        End If

    End Sub

    Private Sub ComboBox1_SelectedIndexChanged_2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtmob2.SelectedIndexChanged

    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        ' Both lists are cleared before the items are added, so repeated clicks never duplicate
        ' entries.
        cmboccupation.Items.Clear()
        With cmboccupation.Items


            .Add("GOV")
            .Add("PRIVATE")
            .Add("NO ANY")
        End With
        cmbgender.Items.Clear()
        With cmbgender.Items


            .Add("MALE")
            .Add("FEMALE")
        End With

        ' This default of 1 stays in place if the query below throws before the reader returns a
        ' value.
        txtno.Text = 1
        Try


            ' Both ends of the BETWEEN use the same picked date, so the max is taken over
            ' registrations on that one day. The date is formatted MM-dd-yyyy inside # delimiters,
            ' which is the Access date-literal form.
            cmd = New OleDbCommand("select max(patientno) from registration where regdate between #" & DATETIMEPIKERreg.Value.ToString("MM-dd-yyyy") & "# and #" & DATETIMEPIKERreg.Value.ToString("MM-dd-yyyy") & "#", cnt)

            reader = cmd.ExecuteReader
            Do While reader.Read
                ' MAX over zero rows still returns one row holding NULL, so the first patient of a
                ' day is numbered 1 here.
                If IsDBNull(reader.Item(0)) Then
                    txtno.Text = 1
                Else
                    ' The next number is the day's maximum plus one, so a stored maximum of 7
                    ' gives 8. The message box shows the old maximum.
                    txtno.Text = reader.Item(0) + 1
                    MsgBox("Your max number :-[" & reader.Item(0) & "]")

                End If
            Loop
            reader.Close()
        Catch aq As Exception
            MsgBox(aq.Message)
            ' Leaving here skips the success message below, so that message appears only after a
            ' clean read.
            Exit Sub
        End Try
        ' Shown after the Try block, only when the query completed without an error.
        MsgBox("<-- success refresh -->")
    End Sub

    Private Sub TabPage1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage1.Click

    End Sub

    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        ' Checking the option enables the patient-type edit combo and moves focus into it.
        ' Unchecking it disables the combo again.
        If RadioButton1.Checked = True Then
            cmbpatienttypeedit.Enabled = True
            cmbpatienttypeedit.Select()
        Else
            cmbpatienttypeedit.Enabled = False
        End If
    End Sub


    Private Sub cmbmarotalstatus_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbmarotalstatus.GotFocus
        cmbmarotalstatus.DroppedDown = True
    End Sub

    Private Sub cmbmarotalstatus_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbmarotalstatus.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Select on a disabled control does not take focus, so when the first address line is
            ' disabled, focus jumps to the second one instead.
            If txtaddress1.Enabled = False Then
                txtaddress2.Select()
            Else

                txtaddress1.Select()
            End If


        Else
            Exit Sub

        End If
    End Sub

    Private Sub cmbmarotalstatus_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbmarotalstatus.SelectedIndexChanged

    End Sub


    Private Sub PictureBox3photo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picture1photo.Click

    End Sub

    Private Sub PictureBox4qrcode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picboxpatientqrcode.Click

    End Sub


    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' The checkbox is set before the dialog opens, so it stays checked even if the user
        ' cancels.
        chkdefultpicture.Checked = True
        OpenFileDialog1.Filter = "Image Files(*.jpg)|*.jpg|(*.jpeg)|*.jpeg|(*.png)|*.png|All Files (*.*)|*.*"
        OpenFileDialog1.FilterIndex = 0
        Dim result As DialogResult = OpenFileDialog1.ShowDialog
        ' Any result other than Cancel loads the file. The picture is stretched to the box, and
        ' its path is kept in pathname for use elsewhere in the class.
        If result <> Windows.Forms.DialogResult.Cancel Then
            picture1photo.Load(OpenFileDialog1.FileName)
            picture1photo.SizeMode = PictureBoxSizeMode.StretchImage
            pathname = OpenFileDialog1.FileName

        End If

    End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        chkdefultpicture.Checked = True
        ' Making camform an owned form keeps it with this form. Clicking its start button through
        ' code runs that button's handler right after the form is shown.
        Me.AddOwnedForm(camform)
        camform.Show()
        camform.btnstart.PerformClick()

    End Sub

    Private Sub Label38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label38.Click

    End Sub

    Private Sub grouppatientprevies_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles grouppatientprevies.Enter

    End Sub

    Private Sub txtspo2_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtspo2.KeyDown
        ' Enter chains the vitals fields in order: SpO2, then the pulse field, then the diagnosis.
        If e.KeyCode = Keys.Enter Then
            txtprbpm.Select()
        Else
            Exit Sub
        End If

    End Sub

    Private Sub txtspo2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtspo2.TextChanged

    End Sub

    Private Sub txtprbpm_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtprbpm.KeyDown
        ' Enter moves focus from the pulse field to the diagnosis combo.
        If e.KeyCode = Keys.Enter Then
            cmbdiagnosis.Select()
        Else
            Exit Sub
        End If
    End Sub

    Private Sub txtprbpm_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtprbpm.TextChanged

    End Sub

    Private Sub txtspo2edit_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtspo2edit.KeyDown
        ' The edit tab uses the same chain as the entry tab: SpO2 edit, then pulse edit, then
        ' diagnosis edit.
        If e.KeyCode = Keys.Enter Then
            txtprbpmedit.Select()
        Else
            Exit Sub
        End If
    End Sub

    Private Sub txtspo2edit_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtspo2edit.TextChanged

    End Sub

    Private Sub txtprbpmedit_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtprbpmedit.KeyDown
        ' Enter moves focus from the pulse edit field to the diagnosis edit combo.
        If e.KeyCode = Keys.Enter Then
            cmbdiagnosisedit.Select()
        Else
            Exit Sub
        End If
    End Sub

    Private Sub txtprbpmedit_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtprbpmedit.TextChanged

    End Sub


    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        ' Checking the option refills the consultant list from doctornameentry, sorted by
        ' doctorname. Each item is taken from column index 1, so the table's column order matters
        ' here. Unchecking the option leaves the combo as it was.
        If RadioButton2.Checked = True Then
            cmbconsltantbyedit.Enabled = True
            cmbconsltantbyedit.Items.Clear()
            cmd = New OleDbCommand("select * from doctornameentry order by doctorname asc", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read
                cmbconsltantbyedit.Items.Add(reader.Item(1))
            Loop
            reader.Close()
            cmbconsltantbyedit.Select()
        End If
    End Sub

    Private Sub cmbtitle_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbtitle.GotFocus
        cmbtitle.DroppedDown = True

    End Sub

    Private Sub cmbtitle_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbtitle.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Only these four titles give "Female". Every other title, including an empty one,
            ' gives "Male". Focus then moves to the name field.
            If cmbtitle.Text = "Ms" Or cmbtitle.Text = "Miss" Or cmbtitle.Text = "Shrimati" Or cmbtitle.Text = "Kumari" Then
                cmbgender.Text = "Female"

            Else
                cmbgender.Text = "Male"
            End If
            txtname.Select()
        Else
            Exit Sub
        End If
    End Sub

    Private Sub cmbtitle_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbtitle.SelectedIndexChanged
        ' The same title-to-gender rule runs when an item is picked from the list, so gender
        ' follows the title both when typed and when chosen.
        If cmbtitle.Text = "Ms" Or cmbtitle.Text = "Miss" Or cmbtitle.Text = "Shrimati" Or cmbtitle.Text = "Kumari" Then
            cmbgender.Text = "Female"

        Else
            cmbgender.Text = "Male"
        End If
    End Sub

    Private Sub ComboBox2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbtitleedit.GotFocus
        cmbtitleedit.DroppedDown = True
    End Sub

    Private Sub ComboBox2_KeyDown1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbtitleedit.KeyDown
        ' This is the edit-tab copy of the title rule. It sets cmbsexedit and then moves focus to
        ' the registration-number search box.
        If e.KeyCode = Keys.Enter Then
            If cmbtitleedit.Text = "Ms" Or cmbtitleedit.Text = "Miss" Or cmbtitleedit.Text = "Shrimati" Or cmbtitleedit.Text = "Kumari" Then
                cmbsexedit.Text = "Female"

            Else
                cmbsexedit.Text = "Male"
            End If
            cmbsearchregnoedit.Select()
        Else
            Exit Sub
        End If
    End Sub

    Private Sub ComboBox2_SelectedIndexChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbtitleedit.SelectedIndexChanged
        If cmbtitleedit.Text = "Ms" Or cmbtitleedit.Text = "Miss" Or cmbtitleedit.Text = "Shrimati" Or cmbtitleedit.Text = "Kumari" Then
            cmbsexedit.Text = "Female"

        Else
            cmbsexedit.Text = "Male"
        End If
    End Sub


    Private Sub ComboBox2_KeyDown2(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbcountryname.KeyDown
        ' Enter moves from country to city. The edit-tab copy below does the same for the edit
        ' fields.
        If e.KeyCode = Keys.Enter Then
            txtcity.Select()
        Else
            Exit Sub
        End If
    End Sub

    Private Sub ComboBox2_SelectedIndexChanged_2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbcountryname.SelectedIndexChanged

    End Sub


    Private Sub ComboBox3_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbcountrynameedit.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtcityedit.Select()
        Else
            Exit Sub
        End If
    End Sub

    Private Sub ComboBox3_SelectedIndexChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbcountrynameedit.SelectedIndexChanged

    End Sub


    Private Sub txtmanualregno_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtmanualregno.KeyDown
        ' Enter moves to the name field. Other keys need no handling here.
        If e.KeyCode = Keys.Enter Then
            txtname.Select()
        End If
    End Sub

    Private Sub TextBox1_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtmanualregno.TextChanged

    End Sub
    Private Sub txtmanualregedit_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtmanualregedit.KeyDown

    End Sub

    Private Sub txtmanualregedit_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtmanualregedit.TextChanged

    End Sub

    Private Sub TextBox1_KeyDown1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbsearchregnoedit.KeyDown
        ' Enter on an empty search box opens the registration-number picker. Enter with text
        ' already typed moves on to the name edit field.
        If e.KeyCode = Keys.Enter Then
            If cmbsearchregnoedit.Text = "" Then
                Dim reg As New patientregnolist
                Me.AddOwnedForm(reg)
                reg.Show()
                ' The picker grid is bound to the "registration" table in suggest.ds. The first
                ' two columns are set to 100 and 400 pixels wide, and suggest.sign is reset to 0.
                reg.DataGridView1.DataSource = suggest.ds.Tables("registration")
                reg.DataGridView1.Columns(0).Width = 100
                reg.DataGridView1.Columns(1).Width = 400

                suggest.sign = 0
            Else
                txtnameedit.Select()
                Exit Sub
            End If

        End If


        ' Backspace opens the picker whatever the box holds. An Enter on an empty box opens only
        ' one picker, because the key cannot be both Enter and Backspace.
        If e.KeyCode = Keys.Back Then
            Dim reg As New patientregnolist
            Me.AddOwnedForm(reg)
            reg.Show()
            reg.DataGridView1.DataSource = suggest.ds.Tables("registration")
            reg.DataGridView1.Columns(0).Width = 100
            reg.DataGridView1.Columns(1).Width = 400

            suggest.sign = 0
        End If
    End Sub

    Private Sub TextBox1_TextChanged_2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbsearchregnoedit.TextChanged
        ' The lookup runs only while RadioButton3 is checked, so typing in the search box in any
        ' other mode changes nothing.
        If RadioButton3.Checked = True Then
            Try
                ' The fields are cleared first, so a failed lookup leaves them blank instead of
                ' still showing the previous patient.
                CMBgroupedit.Text = ""
                txtregidedit.Text = ""
                cmbrefedit.Text = ""
                cmbcategoryofpatientedit.Text = ""
                txtnameedit.Text = ""
                cmbselectrelectionedit.Text = ""
                txtnameofrelationedit.Text = ""
                txtaddressedit1.Text = ""
                txtaddressedit2.Text = ""
                txtcityedit.Text = ""
                txtstateedit.Text = ""
                txtmob1edit.Text = ""
                txtyearedit.Text = ""
                Cmboccupationedit.Text = ""
                txtageedit.Text = ""
                cmbsexedit.Text = ""
                txtheightedit.Text = ""
                txtweightedit.Text = ""
                txtremarksedit.Text = ""
                txtpaidfeeedit.Text = ""
                txtrefroomnoedit.Text = ""
                cmbdiagnosisedit.Text = ""
                cmbconsltantbyedit.Text = ""
                cmbpatienttypeedit.Text = ""

                Dim dx7 As New DataSet
                Dim sqlz As String
                sqlz = "select * from registration where regid=?"
                Dim da7 As OleDbDataAdapter = New OleDbDataAdapter(sqlz, connection.cnt)
                ' OleDb binds "?" placeholders by position and ignores the name. CDbl throws on
                ' non-numeric text such as "12a", and the Catch below then shows the message.
                da7.SelectCommand.Parameters.AddWithValue("?", CDbl(cmbsearchregnoedit.Text))
                Dim cb7 As OleDbCommandBuilder = New OleDbCommandBuilder(da7)

                da7.Fill(dx7, "registration")

                ' Rows(0) throws when no registration has this regid. Fields are filled by column
                ' position, so the table's column order must match these indexes. Columns 15, 27
                ' to 35 and 42 are not shown.
                CMBgroupedit.Text = dx7.Tables(0).Rows(0).Item(0)
                ' The date picker is set from the row's text form of column 1.
                datetimepikeredit.Text = dx7.Tables(0).Rows(0).Item(1)
                txtregidedit.Text = dx7.Tables(0).Rows(0).Item(2)
                cmbrefedit.Text = dx7.Tables(0).Rows(0).Item(3)
                cmbcategoryofpatientedit.Text = dx7.Tables(0).Rows(0).Item(4)
                txtnameedit.Text = dx7.Tables(0).Rows(0).Item(5)
                cmbselectrelectionedit.Text = dx7.Tables(0).Rows(0).Item(6)
                txtnameofrelationedit.Text = dx7.Tables(0).Rows(0).Item(7)
                txtaddressedit1.Text = dx7.Tables(0).Rows(0).Item(8)
                txtaddressedit2.Text = dx7.Tables(0).Rows(0).Item(9)
                txtcityedit.Text = dx7.Tables(0).Rows(0).Item(10)
                txtstateedit.Text = dx7.Tables(0).Rows(0).Item(11)
                txtmob1edit.Text = dx7.Tables(0).Rows(0).Item(12)
                txtyearedit.Text = dx7.Tables(0).Rows(0).Item(13)
                Cmboccupationedit.Text = dx7.Tables(0).Rows(0).Item(14)

                ' A column that cannot become text, such as a DBNull value, throws at its own
                ' assignment. The fields after it then stay blank from the clearing above.
                txtageedit.Text = dx7.Tables(0).Rows(0).Item(16)

                cmbsexedit.Text = dx7.Tables(0).Rows(0).Item(17)
                txtheightedit.Text = dx7.Tables(0).Rows(0).Item(18)
                txtweightedit.Text = dx7.Tables(0).Rows(0).Item(19)
                txtremarksedit.Text = dx7.Tables(0).Rows(0).Item(20)
                txtpaidfeeedit.Text = dx7.Tables(0).Rows(0).Item(21)
                txtrefroomnoedit.Text = dx7.Tables(0).Rows(0).Item(22)
                cmbdiagnosisedit.Text = dx7.Tables(0).Rows(0).Item(23)
                cmbconsltantbyedit.Text = dx7.Tables(0).Rows(0).Item(24)
                cmbpatienttypeedit.Text = dx7.Tables(0).Rows(0).Item(25)

                txtbarcodeedit.Text = dx7.Tables(0).Rows(0).Item(26)
                ' Columns 36 to 44 hold the manual registration number, payment details, bill
                ' number and the month and day parts of the age.
                txtmanualregedit.Text = dx7.Tables(0).Rows(0).Item(36)

                txtcashpayedit.Text = dx7.Tables(0).Rows(0).Item(37)
                txtotherreceiveedit.Text = dx7.Tables(0).Rows(0).Item(38)
                cmbotherreceiveedit.Text = dx7.Tables(0).Rows(0).Item(39)
                txtchddcardedit.Text = dx7.Tables(0).Rows(0).Item(40)
                txtbillnoedit.Text = dx7.Tables(0).Rows(0).Item(41)


                txtmonthedit.Text = dx7.Tables(0).Rows(0).Item(43)
                txtdayedit.Text = dx7.Tables(0).Rows(0).Item(44)
            Catch rr As Exception
                ' The message appears, and execution still goes on to the fee lookup below.
                MsgBox(rr.Message)
            End Try
            Try
                ' The fee shown starts at 0, so an unknown or blank patient type displays 0.
                txtviewedit.Text = 0
                cmd = New OleDbCommand("select feeamt from feesetup where nameoffee=?", cnt)
                ' The lookup uses whatever patient type the first block left in the combo, which
                ' is blank if that block failed early.
                cmd.Parameters.AddWithValue("?", cmbpatienttypeedit.Text)
                reader = cmd.ExecuteReader
                Do While reader.Read
                    ' If several rows match, the last one read wins. Math.Round with 0 digits
                    ' rounds a midpoint to the even neighbour, so 150.5 shows 150 and 151.5 shows
                    ' 152.
                    txtviewedit.Text = Math.Round(reader.Item(0), 0)

                Loop
                reader.Close()
            Catch rg As Exception
                MsgBox(rg.Message)
            End Try
        End If
    End Sub
End Class
