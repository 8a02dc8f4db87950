' Reprints a patient registration and handles the search and payment fields of the registration
' form. The reprint button checks the group, looks up the chosen doctor's qualification and type,
' and empties the reporta table. It then writes a single row of patient, clinic and visit data
' into reporta, with or without the patient's picture bytes, and opens regview in update mode.
' Three radio buttons fill search combo boxes from registration rows in the date range set on
' homepage, and a text box filters a grid by reg no, name, mobile or bill number. The payment
' boxes accept only digits and one dot, and any change recomputes the paid and dues totals. All
' queries share the open OleDb connection cnt and the cmd and reader fields, so each reader is
' closed before the next command runs.
Imports System.Data
Imports System.Data.SqlClient
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.Drawing.Printing
Imports CrystalDecisions.Windows.Forms
Imports System.IO

Partial Public Class registrationoldnouse
    Inherits System.Windows.Forms.Form

    Private Sub Button10_Click(sender As System.Object, e As System.EventArgs) Handles Button10.Click
        ' Only the exact texts NEW or OLD let the reprint go on; anything else, including a blank
        ' or lower-case entry, shows the message and puts focus back on the group combo.
        If CMBgroupedit.Text = "NEW" Or CMBgroupedit.Text = "OLD" Then

        Else
            MsgBox("<-- Sorry Please Select Correct Group [ OLD / NEW ] -->")
            CMBgroupedit.Select()
            Exit Sub
        End If
        ' The valid-upto date is the visit date plus Val(Label73) days. A label reading 15 puts it
        ' 15 days after the picker's date, and a blank or non-numeric label gives Val 0, so it
        ' equals the visit date.
        DateTimePicker1validuptoedit.Text = datetimepikeredit.Value.AddDays(Val(Label73.Text))
        ' Emptying reporta first leaves only the row inserted below in the table.
        cmd = New OleDb.OleDbCommand("delete from reporta", cnt)
        cmd.ExecuteNonQuery()
        Try

            ' Both values are reset so that a doctor with no match in doctornameentry yields empty
            ' strings rather than the previous doctor's details. If several rows match, the last
            ' one read wins.
            doctorqlf = ""
            doctortype = ""
            cmd = New OleDb.OleDbCommand("select qualification,typeof from doctornameentry where doctorname=?", cnt)
            cmd.Parameters.AddWithValue("@doctorname", cmbconsltantbyedit.Text)
            reader = cmd.ExecuteReader
            While reader.Read
                doctorqlf = reader(0)
                doctortype = reader(1)

            End While
            reader.Close()


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        ' When chkdefultpicture is unchecked, the row carries the valid-upto date in r50 and no
        ' image. When it is checked, the row carries the picture bytes in ro61 instead of r50.
        If chkdefultpicture.Checked = False Then

            ' OleDb binds ? placeholders by position, not by name, so each AddWithValue call below
            ' must stay in the same order as the column list. Inserting or moving one shifts every
            ' later value into the wrong column.
            cmd = New OleDb.OleDbCommand("insert into reporta(r1,r2,r3,r4,r5,r6,r7,r8,r9,r10,r11,r12,r13,r14,r16,r17,r18,r19,r20,r21,r22,r23,r24,r25,r26,r27,r28,r29,r30,r31,r32,r33,r34,r35,r36,r37,r38,r39,r40,r41,r42,r50,r51,r52,r53,r54) values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)", cnt)
            cmd.Parameters.AddWithValue("@r1", txtnameedit.Text)
            cmd.Parameters.AddWithValue("@r2", txtageedit.Text)
            cmd.Parameters.AddWithValue("@r3", cmbsexedit.Text)
            cmd.Parameters.AddWithValue("@r4", datetimetxtdateofbirth.Text)
            cmd.Parameters.AddWithValue("@r5", txtnameofrelationedit.Text)
            cmd.Parameters.AddWithValue("@r6", txtregidedit.Text)
            cmd.Parameters.AddWithValue("@r7", datetimepikeredit.Text)
            cmd.Parameters.AddWithValue("@r8", cmbrefedit.Text)
            cmd.Parameters.AddWithValue("@r9", txtrefroomnoedit.Text)
            cmd.Parameters.AddWithValue("@r10", txtpaidfeeedit.Text)
            cmd.Parameters.AddWithValue("@r11", txtremarksedit.Text)
            cmd.Parameters.AddWithValue("@r12", homepage.Labelcompany.Text)
            cmd.Parameters.AddWithValue("@r13", homepage.Labeladd1.Text)
            cmd.Parameters.AddWithValue("@r14", homepage.Labeladd2.Text)
            cmd.Parameters.AddWithValue("@r16", cmbconsltantbyedit.Text)
            cmd.Parameters.AddWithValue("@r17", txtviewedit.Text)
            cmd.Parameters.AddWithValue("@r18", txtaddressedit1.Text)
            cmd.Parameters.AddWithValue("@r19", txtmob1edit.Text)
            cmd.Parameters.AddWithValue("@r20", cmbpatienttypeedit.Text)
            cmd.Parameters.AddWithValue("@r21", Cmboccupationedit.Text)
            cmd.Parameters.AddWithValue("@r22", txtbarcodeedit.Text)
            cmd.Parameters.AddWithValue("@r23", txtnoed.Text)
            cmd.Parameters.AddWithValue("@r24", homepage.lblemailid.Text)
            cmd.Parameters.AddWithValue("@r25", homepage.lblwebsite.Text)
            cmd.Parameters.AddWithValue("@r26", homepage.lblregno.Text)
            cmd.Parameters.AddWithValue("@r27", homepage.lblmobileno1.Text)
            cmd.Parameters.AddWithValue("@r28", doctorqlf)
            cmd.Parameters.AddWithValue("@r29", doctortype)
            cmd.Parameters.AddWithValue("@r30", txtweightedit.Text)
            cmd.Parameters.AddWithValue("@r31", cmbselectrelectionedit.Text)
            cmd.Parameters.AddWithValue("@r32", cmbcategoryofpatientedit.Text)
            cmd.Parameters.AddWithValue("@r33", txtaddressedit2.Text)
            cmd.Parameters.AddWithValue("@r34", cmbmaritalstatusedit.Text)
            cmd.Parameters.AddWithValue("@r35", lblusermake.Text)
            ' r36 joins the visit year, bill number and reg id with slashes. A year Y, bill 12 and
            ' reg id 345 give Y/12/345.
            cmd.Parameters.AddWithValue("@r36", datetimepikeredit.Value.ToString("yyyy") & "/" & txtbillnoedit.Text & "/" & txtregidedit.Text)
            cmd.Parameters.AddWithValue("@r37", txtspo2edit.Text)
            cmd.Parameters.AddWithValue("@r38", txtprbpmedit.Text)
            cmd.Parameters.AddWithValue("@r39", cmbtitleedit.Text)
            cmd.Parameters.AddWithValue("@r40", DateTimePicker4edittime.Text)
            cmd.Parameters.AddWithValue("@r41", cmbcountrynameedit.Text)
            cmd.Parameters.AddWithValue("@r42", txtmanualregedit.Text)
            cmd.Parameters.AddWithValue("@r50", DateTimePicker1validuptoedit.Text)
            cmd.Parameters.AddWithValue("@r51", txtmonthedit.Text)
            cmd.Parameters.AddWithValue("@r52", txtdayedit.Text)
            cmd.Parameters.AddWithValue("@r53", txtrighteyeedit.Text)
            cmd.Parameters.AddWithValue("@r54", txtlefteyeedit.Text)
            cmd.ExecuteNonQuery()
        Else
            ' File.Copy does not overwrite an existing file, so the old picture for this reg no is
            ' deleted first. File.Delete does nothing when the file is absent.
            If pathname <> "" Then
                File.Delete(Application.StartupPath & "\patientpic\" & cmbsearchregnoedit.Text & ".jpg")
                File.Copy(pathname, Application.StartupPath & "\patientpic\" & cmbsearchregnoedit.Text & ".jpg")
            End If

            ' The placeholder picture is shown on the form, while the stored picture for the reg
            ' no is read from disk below.
            picture1photo.Load(Application.StartupPath & "\patientpic\noregpic.jpg")
            cmd = New OleDb.OleDbCommand("delete from reporta", cnt)
            cmd.ExecuteNonQuery()
            ' FileMode.Open throws if no picture exists for the reg no, so this branch needs a
            ' file under patientpic named after cmbsearchregnoedit.
            Dim streampicj As New FileStream(AppDomain.CurrentDomain.BaseDirectory & "\patientpic\" & cmbsearchregnoedit.Text & ".Jpg", FileMode.Open)
            Dim binaryreaderj As New BinaryReader(streampicj)
            Try
            Dim images() As Byte = New Byte(streampicj.Length) {}
            ' ReadBytes returns the whole file as the array that is stored in ro61. The
            ' Convert.ToInt32 call limits this to files under 2 GB.
            images = binaryreaderj.ReadBytes(Convert.ToInt32(streampicj.Length))
            cmd = New OleDb.OleDbCommand("insert into reporta(r1,r2,r3,r4,r5,r6,r7,r8,r9,r10,r11,r12,r13,r14,r16,r17,r18,r19,r20,r21,r22,r23,r24,r25,r26,r27,r28,r29,r30,r31,r32,r33,r34,r35,r36,r37,r38,r39,r40,r41,r42,ro61,r51,r52,r53,r54) values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)", cnt)
            cmd.Parameters.AddWithValue("@r1", txtnameedit.Text)
            cmd.Parameters.AddWithValue("@r2", txtageedit.Text)
            cmd.Parameters.AddWithValue("@r3", cmbsexedit.Text)
            cmd.Parameters.AddWithValue("@r4", datetimetxtdateofbirth.Text)
            cmd.Parameters.AddWithValue("@r5", txtnameofrelationedit.Text)
            cmd.Parameters.AddWithValue("@r6", txtregidedit.Text)
            cmd.Parameters.AddWithValue("@r7", datetimepikeredit.Text)
            cmd.Parameters.AddWithValue("@r8", cmbrefedit.Text)
            cmd.Parameters.AddWithValue("@r9", txtrefroomnoedit.Text)
            cmd.Parameters.AddWithValue("@r10", txtpaidfeeedit.Text)
            cmd.Parameters.AddWithValue("@r11", txtremarksedit.Text)
            cmd.Parameters.AddWithValue("@r12", homepage.Labelcompany.Text)
            cmd.Parameters.AddWithValue("@r13", homepage.Labeladd1.Text)
            cmd.Parameters.AddWithValue("@r14", homepage.Labeladd2.Text)
            cmd.Parameters.AddWithValue("@r16", cmbconsltantbyedit.Text)
            cmd.Parameters.AddWithValue("@r17", txtviewedit.Text)
            cmd.Parameters.AddWithValue("@r18", txtaddressedit1.Text)
            cmd.Parameters.AddWithValue("@r19", txtmob1edit.Text)
            cmd.Parameters.AddWithValue("@r20", cmbpatienttypeedit.Text)
            cmd.Parameters.AddWithValue("@r21", Cmboccupationedit.Text)
            cmd.Parameters.AddWithValue("@r22", txtbarcodeedit.Text)
            cmd.Parameters.AddWithValue("@r23", txtnoed.Text)
            cmd.Parameters.AddWithValue("@r24", homepage.lblemailid.Text)
            cmd.Parameters.AddWithValue("@r25", homepage.lblwebsite.Text)
            cmd.Parameters.AddWithValue("@r26", homepage.lblregno.Text)
            cmd.Parameters.AddWithValue("@r27", homepage.lblmobileno1.Text)
            cmd.Parameters.AddWithValue("@r28", doctorqlf)
            cmd.Parameters.AddWithValue("@r29", doctortype)
            cmd.Parameters.AddWithValue("@r30", txtweightedit.Text)
            cmd.Parameters.AddWithValue("@r31", cmbselectrelectionedit.Text)
            cmd.Parameters.AddWithValue("@r32", cmbcategoryofpatientedit.Text)
            cmd.Parameters.AddWithValue("@r33", txtaddressedit2.Text)
            cmd.Parameters.AddWithValue("@r34", cmbmaritalstatusedit.Text)
            cmd.Parameters.AddWithValue("@r35", lblusermake.Text)
            ' Unlike the branch without a picture, r36 here has no bill number. A year Y and reg
            ' id 345 give Y/345.
            cmd.Parameters.AddWithValue("@r36", datetimepikeredit.Value.ToString("yyyy") & "/" & txtregidedit.Text)
            cmd.Parameters.AddWithValue("@r37", txtspo2edit.Text)
            cmd.Parameters.AddWithValue("@r38", txtprbpmedit.Text)
            cmd.Parameters.AddWithValue("@r39", cmbtitleedit.Text)
            cmd.Parameters.AddWithValue("@r40", DateTimePicker4edittime.Text)
            cmd.Parameters.AddWithValue("@r41", cmbcountrynameedit.Text)
            cmd.Parameters.AddWithValue("@r42", txtmanualregedit.Text)
            cmd.Parameters.AddWithValue("@ro61", images)
            cmd.Parameters.AddWithValue("@r51", txtmonthedit.Text)
            cmd.Parameters.AddWithValue("@r52", txtdayedit.Text)
            cmd.Parameters.AddWithValue("@r53", txtrighteyeedit.Text)
            cmd.Parameters.AddWithValue("@r54", txtlefteyeedit.Text)
            cmd.ExecuteNonQuery()
            Finally
            binaryreaderj.Close()
            streampicj.Close()
            End Try
        End If
        ' In both branches, a chosen picture path replaces the stored jpg for this reg no after
        ' the row is written. In the picture branch the file was already copied before being read.
        If pathname <> "" Then
            File.Delete(Application.StartupPath & "\patientpic\" & cmbsearchregnoedit.Text & ".jpg")
            File.Copy(pathname, Application.StartupPath & "\patientpic\" & cmbsearchregnoedit.Text & ".jpg")
        End If
        ' Hiding the new button and showing the update button opens regview for an existing
        ' registration rather than a new one.
        regview.btnopdnew.Hide()
        regview.btnopdupdate.Show()

        Label28.Text = cmbformatname.Text

        ' regview is made owned by this form, so it stays above this form and is minimized and
        ' closed with it.
        Me.AddOwnedForm(regview)
        regview.Show()
        ' lblprintsetup is set only after Show, so any code in regview that runs while the form is
        ' being shown sees the label's earlier text.
        regview.lblprintsetup.Text = "REG"
    End Sub

    Private Sub RadioButton3_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButton3.CheckedChanged
        If RadioButton3.Checked = True Then
            cmbsearchregnoedit.Show()
            cmbpatientmobnoedit.Hide()
            cmbbarcodeserach.Hide()
            cmbsearchregnoedit.Select()
            ' A new patientregnolist window opens on every check, bound to the registration table
            ' held in suggest.ds. It has a 100-pixel first column and a 400-pixel second column.
            Dim patregn As New patientregnolist
            Me.AddOwnedForm(patregn)
            patregn.Show()
            patregn.DataGridView1.DataSource = suggest.ds.Tables("registration")
            patregn.DataGridView1.Columns(0).Width = 100
            patregn.DataGridView1.Columns(1).Width = 400
            suggest.sign = 0
        Else
            cmbsearchregnoedit.Hide()
        End If
    End Sub

    ''' <summary>
    ''' Selecting mobile search shows only the mobile combo and reloads it with column 12 of every
    ''' registration in the homepage date range, ordered by ascending regid.
    ''' </summary>
    Private Sub RadioButton4_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButton4.CheckedChanged
        If RadioButton4.Checked = True Then
            cmbpatientmobnoedit.Show()
            cmbsearchregnoedit.Hide()
            cmbbarcodeserach.Hide()
            Try
                ' Access date literals between # are read month-first whatever the locale, hence
                ' MM-dd-yyyy. Items are cleared first, so each check lists the range once.
                cmbpatientmobnoedit.Items.Clear()
                cmd = New OleDb.OleDbCommand("select * from registration where regdate between #" & homepage.DateTimePicker3to.Value.ToString("MM-dd-yyyy") & "# and #" & homepage.DATETIMEPIKER1today.Value.ToString("MM-dd-yyyy") & "# order by regid asc", cnt)
                reader = cmd.ExecuteReader
                While reader.Read
                    cmbpatientmobnoedit.Items.Add(reader(12))

                End While
                reader.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
            cmbpatientmobnoedit.Select()
        Else
            cmbpatientmobnoedit.Hide()
        End If
    End Sub

    ''' <summary>
    ''' Selecting barcode search works like mobile search, but loads column 2 in descending regid
    ''' order and also shows Button17.
    ''' </summary>
    Private Sub RadioButton5_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButton5.CheckedChanged
        If RadioButton5.Checked = True Then
            cmbbarcodeserach.Show()
            cmbsearchregnoedit.Hide()
            cmbpatientmobnoedit.Hide()
            Button17.Show()
            Try
                ' Clearing first stops repeated checks from listing the same rows twice.
                cmbbarcodeserach.Items.Clear()
                cmd = New OleDb.OleDbCommand("select * from registration where regdate between #" & homepage.DateTimePicker3to.Value.ToString("MM-dd-yyyy") & "# and #" & homepage.DATETIMEPIKER1today.Value.ToString("MM-dd-yyyy") & "# order by regid desc", cnt)
                reader = cmd.ExecuteReader
                While reader.Read
                    cmbbarcodeserach.Items.Add(reader(2))

                End While
                reader.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
            cmbbarcodeserach.Select()
        Else
            cmbbarcodeserach.Hide()
        End If
    End Sub

    ''' <summary>
    ''' Pressing Enter in the birth-date box moves focus to cmbgender when txtyear is disabled, and
    ''' to txtmob2 otherwise.
    ''' </summary>
    Private Sub datetimetxtdateofbirth_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles datetimetxtdateofbirth.KeyDown
        If e.KeyCode = Keys.Enter Then
            If txtyear.Enabled = False Then
                cmbgender.Select()
            Else
                txtmob2.Select()
            End If

        Else

        End If
    End Sub
    Private Sub datetimetxtdateofbirth_ValueChanged(sender As Object, e As System.EventArgs) Handles datetimetxtdateofbirth.ValueChanged

    End Sub


    Private Sub cmbregnamedelete_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cmbregnamedelete.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Both the cell click and the content click show Button5, so clicking anywhere in a row
    ''' reveals it.
    ''' </summary>
    Private Sub DataGridView1registrationrpt_CellClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1registrationrpt.CellClick
        Button5.Show()
    End Sub

    Private Sub DataGridView1registrationrpt_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1registrationrpt.CellContentClick
        Button5.Show()
    End Sub

    ''' <summary>
    ''' Each keystroke reruns the search chosen in cmbregnamedelete and rebuilds the grid. When the
    ''' combo's text matches none of the four modes, the grid keeps its old rows.
    ''' </summary>
    Private Sub TextBox1_TextChanged_3(sender As System.Object, e As System.EventArgs) Handles TextBox1.TextChanged
        If cmbregnamedelete.Text = "REG NO" Then

            Try
                DataGridView1registrationrpt.Rows.Clear()
                ' Val turns the text into a number before it is placed in the SQL, so 12abc
                ' searches regid 12 and a blank box searches regid 0.
                cmd = New OleDb.OleDbCommand("select regdate,regid,namepatient,regbillno,mob1 from registration where regid=" & Val(TextBox1.Text) & "", cnt)
                reader = cmd.ExecuteReader
                While reader.Read
                    DataGridView1registrationrpt.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4))

                End While
                reader.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
        If cmbregnamedelete.Text = "NAME" Then

            Try
                DataGridView1registrationrpt.Rows.Clear()
                cmd = New OleDb.OleDbCommand("select regdate,regid,namepatient,regbillno,mob1 from registration where namepatient like ?", cnt)
                ' The percent signs on both sides make this a substring match, so typing an
                ' returns every name containing an anywhere.
                cmd.Parameters.AddWithValue("@search", "%" & TextBox1.Text & "%")
                reader = cmd.ExecuteReader
                While reader.Read
                    DataGridView1registrationrpt.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4))

                End While
                reader.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
        If cmbregnamedelete.Text = "MOB NO 1" Then

            Try
                DataGridView1registrationrpt.Rows.Clear()
                cmd = New OleDb.OleDbCommand("select regdate,regid,namepatient,regbillno,mob1 from registration where mob1 LIKE ?", cnt)
                ' Mobile numbers are matched as text, so a partial number such as 98 finds every
                ' mob1 containing it.
                cmd.Parameters.AddWithValue("@search", "%" & TextBox1.Text & "%")
                reader = cmd.ExecuteReader
                While reader.Read
                    DataGridView1registrationrpt.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4))

                End While
                reader.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
        If cmbregnamedelete.Text = "BILL_NO" Then

            Try
                DataGridView1registrationrpt.Rows.Clear()
                cmd = New OleDb.OleDbCommand("select regdate,regid,namepatient,regbillno,mob1 from registration where regbillno like ?", cnt)
                ' Bill numbers are also matched as substrings, so 12 finds bills 12, 112 and 1200.
                cmd.Parameters.AddWithValue("@search", "%" & TextBox1.Text & "%")
                reader = cmd.ExecuteReader
                While reader.Read
                    DataGridView1registrationrpt.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4))

                End While
                reader.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If

    End Sub

    ''' <summary>
    ''' Pressing Enter moves from cash to other payment, and from there to the bank combo, so
    ''' amounts can be entered without the mouse.
    ''' </summary>
    Private Sub txtcashpay_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtcashpay.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtotherpay.Select()
        Else
        End If
    End Sub

    Private Sub txtcashpay_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtcashpay.KeyPress
        ' Codes 48 to 57 are the digits 0 to 9. Of all other keys, only backspace (8) and the dot
        ' (46) get through.
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) < 58) Then

        Else
            If Not Asc(e.KeyChar) = 8 And Not Asc(e.KeyChar) = 46 Then
                e.Handled = True
            End If
        End If
        ' A second dot is refused, so 12.5 cannot become 12.5. followed by more digits. Pasted
        ' text is not filtered, but Val later reads only its leading number.
        If Asc(e.KeyChar) = 46 And txtcashpay.Text.Contains(".") Then
            e.Handled = True
        End If
    End Sub

    Private Sub txtcashpay_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtcashpay.TextChanged
        ' Paid is cash plus other, and dues is the view fee minus paid and discount. A fee of 500
        ' with cash 200, other 100 and discount 50 gives paid 300 and dues 150.
        txtpaidfee.Text = Val(txtcashpay.Text) + Val(txtotherpay.Text)
        ' A dues result below zero is shown as a negative amount, for example a fee of 100 with
        ' 150 paid gives -50.
        txtduesamt.Text = Val(txtviewfee.Text) - Val(Val(txtpaidfee.Text) + Val(txtdiscountamt.Text))
    End Sub


    Private Sub txtotherpay_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtotherpay.KeyDown
        If e.KeyCode = Keys.Enter Then
            cmbbank.Select()
        Else
        End If
    End Sub

    Private Sub txtotherpay_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtotherpay.KeyPress
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) < 58) Then

        Else
            If Not Asc(e.KeyChar) = 8 And Not Asc(e.KeyChar) = 46 Then
                e.Handled = True
            End If
        End If
        If Asc(e.KeyChar) = 46 And txtotherpay.Text.Contains(".") Then
            e.Handled = True
        End If
    End Sub

    Private Sub txtotherpay_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtotherpay.TextChanged
        ' Editing either payment box runs the same calculation, so the totals follow whichever
        ' field changed last.
        txtpaidfee.Text = Val(txtcashpay.Text) + Val(txtotherpay.Text)
        txtduesamt.Text = Val(txtviewfee.Text) - Val(Val(txtpaidfee.Text) + Val(txtdiscountamt.Text))
    End Sub


    Private Sub txtcashpayedit_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtcashpayedit.TextChanged
        ' In the edit fields, totals are recalculated only while CheckBox8 is ticked. Otherwise
        ' the paid and dues values loaded for the record stay as they are.
        If CheckBox8.Checked = True Then
            txtpaidfeeedit.Text = Val(txtcashpayedit.Text) + Val(txtotherreceiveedit.Text)
            txtduesamtedit.Text = Val(txtviewedit.Text) - Val(Val(txtpaidfeeedit.Text) + Val(txtdiscountamtedit.Text))
        End If
    End Sub

    Private Sub txtotherreceiveedit_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtotherreceiveedit.TextChanged
        If CheckBox8.Checked = True Then
            txtpaidfeeedit.Text = Val(txtcashpayedit.Text) + Val(txtotherreceiveedit.Text)
            txtduesamtedit.Text = Val(txtviewedit.Text) - Val(Val(txtpaidfeeedit.Text) + Val(txtdiscountamtedit.Text))
        End If
    End Sub

    ''' <summary>
    ''' A change in the view fee also updates dues, using the current cash, other payment and
    ''' discount.
    ''' </summary>
    Private Sub txtviewfee_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtviewfee.TextChanged
        txtpaidfee.Text = Val(txtcashpay.Text) + Val(txtotherpay.Text)
        txtduesamt.Text = Val(txtviewfee.Text) - Val(Val(txtpaidfee.Text) + Val(txtdiscountamt.Text))
    End Sub

    Private Sub cmbbillnoedit_SelectedIndexChanged(sender As System.Object, e As System.EventArgs)

    End Sub
End Class
