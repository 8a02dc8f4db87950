' Handles events on a patient registration form with a new-entry side and an edit side. The
' new-entry side fills fixed choice lists, computes the next patient number for a chosen date,
' sets gender from the chosen title and loads a photo from a file or a camera form. The edit side
' loads one registration record into the edit controls by its registration id and looks up the fee
' for its patient type. Enter moves focus between fields in a fixed order. Queries run through the
' class-level cmd, reader and connection cnt, so a reader is closed before the next command uses
' that connection.
Imports System.Data.OleDb
Imports System.drawing.Bitmap
Imports GenCode128
Imports KeepAutomation.Barcode
Imports KeepAutomation.Barcode.Bean
Imports KeepAutomation.Barcode.Crystal

Partial Public Class registrationoldnouse
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rebuilds the occupation and gender lists, then sets txtno to one more than the highest
    ''' patient number already registered on the chosen date. Both ends of the range are the same
    ''' date, so only that day counts. For example, a maximum of 3 gives 4, and a day with no rows
    ''' gives 1.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        cmboccupation.Items.Clear()
        cmboccupation.Items.Add("GOV")
        cmboccupation.Items.Add("PRIVATE")
        cmboccupation.Items.Add("NO ANY")

        cmbgender.Items.Clear()
        cmbgender.Items.Add("MALE")
        cmbgender.Items.Add("FEMALE")
        ' The default of 1 stays in place if the query returns NULL or fails.
        txtno.Text = 1
        Try
            ' The date is formatted as month-day-year and wrapped in # marks, which is the
            ' date-literal form used in Access SQL.
            cmd = New OleDb.OleDbCommand("select max(patientno) from registration where regdate between #" & DATETIMEPIKERreg.Value.ToString("MM-dd-yyyy") & "# and #" & DATETIMEPIKERreg.Value.ToString("MM-dd-yyyy") & "#", cnt)
            reader = cmd.ExecuteReader()
            While reader.Read

                ' MAX over no matching rows still returns one row, holding DBNull, so this branch
                ' covers an empty day.
                If IsDBNull(reader.Item(0)) Then
                    txtno.Text = 1
                Else
                    txtno.Text = reader.Item(0) + 1
                    MsgBox("Your max number :-[" & reader.Item(0) & "]")
                End If

            End While
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            ' Leaving here skips the success message below, so that message appears only after a
            ' completed query.
            Exit Sub
        End Try
        ' This message comes after the Try block, only when the query completed without an error.
        MsgBox("<-- success refresh -->")
    End Sub

    Private Sub TabPage1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage1.Click

    End Sub

    ''' <summary>
    ''' Enables the patient-type edit box only while this option is checked, and gives it focus so
    ''' the user can pick straight away.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged

        If RadioButton1.Checked = True Then
            cmbpatienttypeedit.Enabled = True
            cmbpatienttypeedit.Select()
        Else
            cmbpatienttypeedit.Enabled = False
        End If
    End Sub

    Private Sub cmbmarotalstatus_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbmarotalstatus.GotFocus
        ' Opens the list on focus so the choices show without a mouse click.
        cmbmarotalstatus.DroppedDown = True
    End Sub
    Private Sub cmbmarotalstatus_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbmarotalstatus.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Enter skips the first address line when it is disabled and goes to the second one
            ' instead.
            If txtaddress1.Enabled = False Then
                txtaddress2.Select()
            Else
                txtaddress1.Select()
            End If
        End If
    End Sub

    Private Sub cmbmarotalstatus_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbmarotalstatus.SelectedIndexChanged

    End Sub

    Private Sub PictureBox3photo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picture1photo.Click

    End Sub

    Private Sub PictureBox4qrcode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picboxpatientqrcode.Click

    End Sub

    ''' <summary>
    ''' Loads a photo from disk into the photo box and stretches it to fit. The file path is kept in
    ''' pathname. Cancelling the dialog leaves both the picture and pathname unchanged.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        chkdefultpicture.Checked = True
        OpenFileDialog1.Filter = "Image Files(*.jpg)|*.jpg|(*.jpeg)|*.jpeg|(*.png)|*.png|All Files (*.*)|*.*"
        OpenFileDialog1.FilterIndex = 0
        If OpenFileDialog1.ShowDialog() <> Windows.Forms.DialogResult.Cancel Then
            picture1photo.Load(OpenFileDialog1.FileName)
            picture1photo.SizeMode = PictureBoxSizeMode.StretchImage
            pathname = OpenFileDialog1.FileName
        End If
    End Sub

    ''' <summary>
    ''' Opens the camera form as a window owned by this form and starts it by clicking its start
    ''' button in code.
    ''' </summary>
    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        chkdefultpicture.Checked = True
        Me.AddOwnedForm(camform)
        camform.Show()
        camform.btnstart.PerformClick()
    End Sub

    Private Sub Label38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label38.Click

    End Sub

    Private Sub grouppatientprevies_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles grouppatientprevies.Enter

    End Sub

    Private Sub txtspo2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtspo2.KeyDown
        ' Enter steps from SpO2 to pulse rate, then to diagnosis. The edit-side boxes below follow
        ' the same order.
        If e.KeyCode = Keys.Enter Then
            txtprbpm.Select()
        Else

        End If
    End Sub

    Private Sub txtspo2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtspo2.TextChanged

    End Sub

    Private Sub txtprbpm_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtprbpm.KeyDown
        If e.KeyCode = Keys.Enter Then
            cmbdiagnosis.Select()
        Else

        End If
    End Sub

    Private Sub txtprbpm_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtprbpm.TextChanged

    End Sub

    Private Sub txtspo2edit_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtspo2edit.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtprbpmedit.Select()
        Else

        End If
    End Sub

    Private Sub txtspo2edit_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtspo2edit.TextChanged

    End Sub

    Private Sub txtprbpmedit_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtprbpmedit.KeyDown
        If e.KeyCode = Keys.Enter Then
            cmbdiagnosisedit.Select()
        Else

        End If
    End Sub

    Private Sub txtprbpmedit_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtprbpmedit.TextChanged

    End Sub

    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        ' Only the checked case does anything. When the option is unchecked, the consultant box
        ' stays enabled and keeps its items.
        Select Case RadioButton2.Checked
            Case True

                cmbconsltantbyedit.Enabled = True
                cmbconsltantbyedit.Items.Clear()
                ' Refills the consultant list from the doctor table in name order, using the
                ' second column (index 1) of each row.
                cmd = New OleDb.OleDbCommand("select * from doctornameentry order by doctorname asc", cnt)
                reader = cmd.ExecuteReader()
                While reader.Read
                    cmbconsltantbyedit.Items.Add(reader.Item(1))
                End While
                reader.Close()
                cmbconsltantbyedit.Select()
        End Select
    End Sub

    Private Sub cmbtitle_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbtitle.GotFocus
        cmbtitle.DroppedDown = True
    End Sub
    Private Sub cmbtitle_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbtitle.KeyDown

        If e.KeyCode = Keys.Enter Then
            ' Titles Ms, Miss, Shrimati and Kumari set the gender to Female, and any other text,
            ' including empty, sets Male. For example, "Mrs" gives Male because it is not in the
            ' list. Focus then moves to the name box.
            If cmbtitle.Text = "Ms" Or cmbtitle.Text = "Miss" Or cmbtitle.Text = "Shrimati" Or cmbtitle.Text = "Kumari" Then

                cmbgender.Text = "Female"
            Else
                cmbgender.Text = "Male"
            End If
            txtname.Select()

        End If

    End Sub

    ''' <summary>
    ''' Repeats the title-to-gender rule when a title is picked with the mouse, so both ways of
    ''' choosing keep gender in step.
    ''' </summary>
    Private Sub cmbtitle_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbtitle.SelectedIndexChanged
        If cmbtitle.Text = "Ms" Or cmbtitle.Text = "Miss" Or cmbtitle.Text = "Shrimati" Or cmbtitle.Text = "Kumari" Then

            cmbgender.Text = "Female"
        Else
            cmbgender.Text = "Male"
        End If
    End Sub

    Private Sub ComboBox2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbtitleedit.GotFocus
        cmbtitleedit.DroppedDown = True
    End Sub

    ''' <summary>
    ''' Applies the same title-to-gender rule to the edit side, then moves focus to the
    ''' registration-number search box.
    ''' </summary>
    Private Sub ComboBox2_KeyDown1(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbtitleedit.KeyDown
        If e.KeyCode = Keys.Enter Then
            If cmbtitleedit.Text = "Ms" Or cmbtitleedit.Text = "Miss" Or cmbtitleedit.Text = "Shrimati" Or cmbtitleedit.Text = "Kumari" Then

                cmbsexedit.Text = "Female"
            Else
                cmbsexedit.Text = "Male"
            End If
            cmbsearchregnoedit.Select()
        End If
    End Sub

    Private Sub ComboBox2_SelectedIndexChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbtitleedit.SelectedIndexChanged
        If cmbtitleedit.Text = "Ms" Or cmbtitleedit.Text = "Miss" Or cmbtitleedit.Text = "Shrimati" Or cmbtitleedit.Text = "Kumari" Then

            cmbsexedit.Text = "Female"
        Else
            cmbsexedit.Text = "Male"
        End If
    End Sub

    Private Sub ComboBox2_KeyDown2(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbcountryname.KeyDown
        ' Enter moves from country to city. The edit-side country box below does the same.
        If e.KeyCode = Keys.Enter Then
            txtcity.Select()
        Else

        End If
    End Sub

    Private Sub ComboBox2_SelectedIndexChanged_2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbcountryname.SelectedIndexChanged

    End Sub

    Private Sub ComboBox3_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbcountrynameedit.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtcityedit.Select()
        Else

        End If
    End Sub

    Private Sub ComboBox3_SelectedIndexChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbcountrynameedit.SelectedIndexChanged

    End Sub

    Private Sub txtmanualregno_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtmanualregno.KeyDown
        ' Enter moves from the manual registration number to the name box.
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

    Private Sub TextBox1_KeyDown1(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbsearchregnoedit.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Enter on an empty search box opens the registration list, which is bound to the
            ' class-level registration table. Enter on a filled box moves on to the name field and
            ' leaves the handler.
            If cmbsearchregnoedit.Text = "" Then
                Dim X As New patientregnolist

                Me.AddOwnedForm(X)
                X.Show()
                X.DataGridView1.DataSource = ds.Tables("registration")
                ' Setting two column widths assumes the bound table has at least two columns.
                X.DataGridView1.Columns(0).Width = 100
                X.DataGridView1.Columns(1).Width = 400
                sign = 0
            Else
                txtnameedit.Select()
                Exit Sub
            End If


        End If
        ' Backspace also opens the list. It is a separate key from Enter, so one key press never
        ' opens two lists.
        If e.KeyCode = Keys.Back Then
            Dim X As New patientregnolist

            Me.AddOwnedForm(X)
            X.Show()
            X.DataGridView1.DataSource = ds.Tables("registration")
            X.DataGridView1.Columns(0).Width = 100
            X.DataGridView1.Columns(1).Width = 400
            sign = 0
        End If
    End Sub

    Private Sub TextBox1_TextChanged_2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbsearchregnoedit.TextChanged

        ' Loading runs only while RadioButton3 is checked. Because it fires on every text change,
        ' a partly typed number triggers a lookup on each keystroke.
        Select Case RadioButton3.Checked
            Case True


                Try
                    ' Clears the edit fields first, so a failed load leaves them blank instead of
                    ' showing the previous patient. The date, barcode, manual number and payment
                    ' fields are not cleared here and keep their old values if the load fails.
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


                    ' This local dataset hides the class-level ds, so loading one record here does
                    ' not change the table shown in the registration list.
                    Dim ds As New DataSet
                    Dim str As String
                    Dim da As OleDb.OleDbDataAdapter
                    Dim cb As OleDb.OleDbCommandBuilder
                    str = "select * from registration where regid=?"
                    da = New OleDb.OleDbDataAdapter(str, cnt)
                    ' OleDb matches "?" placeholders by position. CDbl throws on text that is not
                    ' a number, and the catch below turns that into a message box.
                    da.SelectCommand.Parameters.AddWithValue("?", CDbl(cmbsearchregnoedit.Text))
                    cb = New OleDb.OleDbCommandBuilder(da)
                    da.Fill(ds, "registration")

                    ' Rows(0) throws when no row has this id. Any DBNull column also throws on
                    ' assignment, so the fields after it are left as they were.
                    CMBgroupedit.Text = ds.Tables(0).Rows(0).Item(0)
                    datetimepikeredit.Text = ds.Tables(0).Rows(0).Item(1)
                    txtregidedit.Text = ds.Tables(0).Rows(0).Item(2)
                    cmbrefedit.Text = ds.Tables(0).Rows(0).Item(3)
                    cmbcategoryofpatientedit.Text = ds.Tables(0).Rows(0).Item(4)
                    txtnameedit.Text = ds.Tables(0).Rows(0).Item(5)
                    cmbselectrelectionedit.Text = ds.Tables(0).Rows(0).Item(6)
                    txtnameofrelationedit.Text = ds.Tables(0).Rows(0).Item(7)
                    txtaddressedit1.Text = ds.Tables(0).Rows(0).Item(8)
                    txtaddressedit2.Text = ds.Tables(0).Rows(0).Item(9)
                    txtcityedit.Text = ds.Tables(0).Rows(0).Item(10)
                    txtstateedit.Text = ds.Tables(0).Rows(0).Item(11)
                    txtmob1edit.Text = ds.Tables(0).Rows(0).Item(12)
                    txtyearedit.Text = ds.Tables(0).Rows(0).Item(13)
                    Cmboccupationedit.Text = ds.Tables(0).Rows(0).Item(14)
                    ' Columns are read by position. Indexes 15, 27 to 35 and 42 are skipped, so
                    ' changing the table's column order would fill the wrong boxes.
                    txtageedit.Text = ds.Tables(0).Rows(0).Item(16)
                    cmbsexedit.Text = ds.Tables(0).Rows(0).Item(17)
                    txtheightedit.Text = ds.Tables(0).Rows(0).Item(18)
                    txtweightedit.Text = ds.Tables(0).Rows(0).Item(19)
                    txtremarksedit.Text = ds.Tables(0).Rows(0).Item(20)
                    txtpaidfeeedit.Text = ds.Tables(0).Rows(0).Item(21)
                    txtrefroomnoedit.Text = ds.Tables(0).Rows(0).Item(22)
                    cmbdiagnosisedit.Text = ds.Tables(0).Rows(0).Item(23)
                    cmbconsltantbyedit.Text = ds.Tables(0).Rows(0).Item(24)
                    cmbpatienttypeedit.Text = ds.Tables(0).Rows(0).Item(25)
                    txtbarcodeedit.Text = ds.Tables(0).Rows(0).Item(26)

                    txtmanualregedit.Text = ds.Tables(0).Rows(0).Item(36)
                    txtcashpayedit.Text = ds.Tables(0).Rows(0).Item(37)
                    txtotherreceiveedit.Text = ds.Tables(0).Rows(0).Item(38)
                    cmbotherreceiveedit.Text = ds.Tables(0).Rows(0).Item(39)
                    txtchddcardedit.Text = ds.Tables(0).Rows(0).Item(40)
                    txtbillnoedit.Text = ds.Tables(0).Rows(0).Item(41)
                    txtmonthedit.Text = ds.Tables(0).Rows(0).Item(43)
                    txtdayedit.Text = ds.Tables(0).Rows(0).Item(44)

                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
                ' The fee lookup is a separate Try, so it runs even when the record load failed,
                ' using whatever text is in the patient-type box.
                Try

                    ' Starts the fee at 0, so an unknown or empty patient type shows 0.
                    txtviewedit.Text = 0
                    cmd = New OleDb.OleDbCommand("select feeamt from feesetup where nameoffee=?", cnt)
                    cmd.Parameters.AddWithValue("?", cmbpatienttypeedit.Text)
                    reader = cmd.ExecuteReader
                    While reader.Read
                        ' The value is rounded to a whole number, for example 150.6 becomes 151.
                        ' If several fee rows share the name, the last one read wins.
                        txtviewedit.Text = Math.Round(reader.Item(0), 0)

                    End While
                    reader.Close()
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
        End Select
    End Sub
End Class
