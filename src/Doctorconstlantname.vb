' Maintains a table of consultant doctors through a tabbed form with entry, edit and delete paths,
' all running OleDb commands on cnt and reusing the cmd and reader variables. Load fills the grid
' through gridfill, fills both name combos from the table and proposes the next serial number as
' max(serialno)+1. Saving an entry inserts eleven fields, pushes the name into the registration
' form's combos, then reruns the Load handler so the lists and next serial refresh. Choosing a
' name in cmbdoctoredit copies that row into the edit fields, which are then updated by serialno,
' while delete removes rows by name. Each method closes its reader before the next command reuses
' it.
Imports System.Data.OleDb
Public Class Doctorconstlantname

    ''' <summary>
    ''' Runs when the form loads and again whenever Button1_Click calls it after an insert, so every
    ''' step here has to cope with running on a form that is already filled.
    ''' </summary>
    Private Sub Doctorname_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' gridfill sits outside the Try blocks, so a database error there ends this handler before
        ' the combos are filled.
        gridfill()
        cmbdoctoredit.Select()

        txtdoctorname.Select()
        Try
            ' Both combos are cleared first; without this, each rerun after an insert would add
            ' every name a second time.
            cmbdoctoredit.Items.Clear()
            cmbdoctordelete.Items.Clear()
            cmd = New OleDbCommand("select * from doctorconsltantnameentry", cnt)

            reader = cmd.ExecuteReader
            Do While reader.Read = True
                ' Column 1 holds the doctor name and column 0 the serialno, matching the value
                ' order the insert in Button1_Click writes.
                cmbdoctoredit.Items.Add(reader(1))
                cmbdoctordelete.Items.Add(reader(1))
                ' Overwritten on each row, so txtidnodelete ends with the serialno of the last row
                ' read, or keeps its old text when the table is empty.
                txtidnodelete.Text = CStr(reader(0))
            Loop
            reader.Close()


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        txtidno.Select()
        Try
            ' On an empty table max returns NULL, which the DBNull branch turns into 1; with
            ' serials 1, 2 and 5 the box shows 6. Serials freed by deletes below the maximum are
            ' never proposed, since only the maximum counts.
            cmd = New OleDbCommand("select max(serialno)+1 from doctorconsltantnameentry", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read = True
                If IsDBNull(reader(0)) Then
                    txtidno.Text = CInt(1)
                Else
                    txtidno.Text = CStr(reader(0))
                End If
            Loop
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        ' Set on every load, including the reload after an insert, so the edit tab's fee box is
        ' enabled whenever the form is refreshed.
        txtdoctrorfeeedit.Enabled = True

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub txtidno_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtidno.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' SendKeys sends a Tab, so Enter moves focus to the next control in tab order; most
            ' KeyDown handlers below use the same pattern.
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtidno_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtidno.TextChanged

    End Sub

    Private Sub txtdoctorname_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtdoctorname.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
        ' Escape closes the form, but only from the name box.
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub

    Private Sub txtdoctorname_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtdoctorname.TextChanged

    End Sub

    Private Sub TabPage1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage1.Click

    End Sub

    Private Sub txtqualification_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)

        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtqualification_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub txtpersent_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtpersent.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtpersent_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtpersent.TextChanged

    End Sub

    Private Sub txtperamount_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtperamount.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtperamount_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtperamount.TextChanged

    End Sub

    Private Sub cmbdoctortype_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbdoctortype.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
        ' F3 opens Doctortype as a form owned by this one, so it stays in front of this form and
        ' is closed along with it.
        If e.KeyCode = Keys.F3 Then
            Me.AddOwnedForm(Doctortype)
            Doctortype.Show()
        End If
    End Sub

    Private Sub cmbdoctortype_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbdoctortype.SelectedIndexChanged

    End Sub

    Private Sub txtmob1_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtmob1.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtmob1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtmob1.TextChanged

    End Sub

    Private Sub txtmob2_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtmob2.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Enter jumps explicitly to TextBox1, which feeds @roomno, instead of following tab
            ' order; the chain continues from TextBox1 to the fee box, then valid days, then
            ' Button1.
            TextBox1.Select()
        Else

        End If
    End Sub

    Private Sub txtmob2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtmob2.TextChanged

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' gridfill runs before the prompt, so the grid reloads even when the user answers No.
        gridfill()
        ' The message box serves as the save confirmation: the insert runs only on Yes.
        If MsgBox("S U C C E S S - E N T R Y", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Try

                ' The insert names no columns, so the eleven values must line up with the table's
                ' column order; OleDb binds ? placeholders by position and ignores the @ names, so
                ' the order of the AddWithValue calls below is what decides where each value goes.
                ' Every value is passed as the text of its box.
                cmd = New OleDbCommand("insert into doctorconsltantnameentry values(?,?,?,?,?,?,?,?,?,?,? )", cnt)
                cmd.Parameters.AddWithValue("@serialno", txtidno.Text)
                cmd.Parameters.AddWithValue("@doctorname", txtdoctorname.Text)
                cmd.Parameters.AddWithValue("@qualification", txtqualification.Text)
                cmd.Parameters.AddWithValue("@percentage", txtpersent.Text)
                cmd.Parameters.AddWithValue("@peramount", txtperamount.Text)
                cmd.Parameters.AddWithValue("@typeof", cmbdoctortype.Text)
                cmd.Parameters.AddWithValue("@mob1", txtmob1.Text)
                cmd.Parameters.AddWithValue("@mob2", txtmob2.Text)
                cmd.Parameters.AddWithValue("@roomno", TextBox1.Text)
                cmd.Parameters.AddWithValue("@doctorfee", txtdoctorfee.Text)
                cmd.Parameters.AddWithValue("@validedays", txtvalidedays.Text)
                cmd.ExecuteNonQuery()


                ' The new name is added to both consultant combos on the registration form and
                ' selected in each, so that form can use it without reloading its lists.
                registration.cmbconsltantby.Items.Add(txtdoctorname.Text)
                registration.cmbconsltantbyedit.Items.Add(txtdoctorname.Text)
                registration.cmbconsltantby.Text = txtdoctorname.Text
                registration.cmbconsltantbyedit.Text = txtdoctorname.Text
                ' Resets the fields to their starting values for the next entry.
                txtdoctorname.Text = ""
                txtqualification.Text = ""
                txtpersent.Text = "0.00"
                txtperamount.Text = "0.00"
                cmbtypeedit.Text = "NORMAL"
                txtmob1.Text = "0"
                txtmob2.Text = "0"
                txtdoctorfee.Text = 0
                txtvalidedays.Text = 0
                TextBox1.Text = 0
                ' Example: after saving serial 6 this sets 7; the Load call on the next line then
                ' recomputes max(serialno)+1, which also gives 7 when 6 was the highest. CDbl
                ' throws on non-numeric text, and the Catch reports it.
                txtidno.Text = CDbl(txtidno.Text) + 1
                ' Reruns the Load handler to refill both combos, txtidnodelete and the next serial
                ' from the table.
                Doctorname_Load(sender, e)
                gridfill()
                txtdoctorname.Focus()

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Private Sub Button1_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Button1.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub cmbdoctoredit_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbdoctoredit.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub cmbdoctoredit_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbdoctoredit.SelectedIndexChanged
        gridfill()
        Try

            ' Matches by name, not serialno: if two rows share a name, the loop leaves the last
            ' row's values in the fields; if none match, the fields keep their previous text.
            cmd = New OleDbCommand("select * from doctorconsltantnameentry where doctorname=?", cnt)
            cmd.Parameters.AddWithValue("@doctorname", cmbdoctoredit.Text)
            reader = cmd.ExecuteReader

            Do While reader.Read = True
                ' CStr throws on a DBNull column, so a row with an empty field stops filling
                ' partway and the Catch shows the message.
                txtidnoedit.Text = CStr(reader(0))
                txtdoctornameedit.Text = CStr(reader(1))
                txtqualificationedit.Text = CStr(reader(2))
                txtpersentedit.Text = CStr(reader(3))
                txtperamtedit.Text = CStr(reader(4))
                cmbtypeedit.Text = CStr(reader(5))
                txtmobedit.Text = CStr(reader(6))
                txtmob2edit.Text = CStr(reader(7))
                TextBox2.Text = CStr(reader(8))
                txtdoctrorfeeedit.Text = CStr(reader(9))
                txtvalidedaysedit.Text = CStr(reader(10))
            Loop
            reader.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Reloads the grid with two cells per row, serialno and doctor name. It has no Try of its own,
    ''' so failures surface in the caller: inside the Try in btnedit_Click and Button5_Click,
    ''' outside it in the Load, Button1 and edit-combo handlers.
    ''' </summary>
    Sub gridfill()

        ' Rows are cleared first so repeated calls do not stack copies.
        Me.DataGridView1doctorname.Rows.Clear()
        cmd = New OleDbCommand("select * from doctorconsltantnameentry", cnt)
        reader = cmd.ExecuteReader
        Do While reader.Read = True
            ' New Object(1) gives two slots, indexes 0 and 1, matching the two columns filled
            ' below.
            Dim row As Object() = New Object(1) {}
            row(0) = reader(0)
            row(1) = reader(1)
            Me.DataGridView1doctorname.Rows.Add(row)
        Loop
        reader.Close()
    End Sub
    Private Sub btnedit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnedit.Click
        If MsgBox("S U C C E S S - E N T R Y", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Try
                ' serialno is the last placeholder, so @serialno must stay the last parameter
                ' added, because positions, not names, tie values to ? marks. txtidnoedit carries
                ' the key loaded by the edit combo.
                cmd = New OleDbCommand("update doctorconsltantnameentry set doctorname=?,qualification=?,percentage=?,peramount=?,typeof=?,mob1=?,mob2=?,roomno=?,doctorfee=?,validedays=? where serialno=?", cnt)
                cmd.Parameters.AddWithValue("@doctorname", txtdoctornameedit.Text)
                cmd.Parameters.AddWithValue("@qualification", txtqualificationedit.Text)
                cmd.Parameters.AddWithValue("@percentage", txtpersentedit.Text)
                cmd.Parameters.AddWithValue("@peramount", txtperamtedit.Text)
                cmd.Parameters.AddWithValue("@typeof", cmbtypeedit.Text)
                cmd.Parameters.AddWithValue("@mob1", txtmobedit.Text)
                cmd.Parameters.AddWithValue("@mob2", txtmob2edit.Text)
                cmd.Parameters.AddWithValue("@roomno", TextBox2.Text)
                cmd.Parameters.AddWithValue("@doctorfee", txtdoctrorfeeedit.Text)
                cmd.Parameters.AddWithValue("@validedays", txtvalidedaysedit.Text)
                cmd.Parameters.AddWithValue("@serialno", txtidnoedit.Text)
                cmd.ExecuteNonQuery()
                ' Only cmbdoctoredit receives the edited name; the grid is then reloaded from the
                ' table.
                cmbdoctoredit.Items.Add(txtdoctornameedit.Text)
                gridfill()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        If MsgBox("S U C C E S S - E N T R Y", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Try
                ' Deletes by name, so every row carrying that doctorname is removed, whatever its
                ' serialno.
                cmd = New OleDbCommand("delete from doctorconsltantnameentry where doctorname=?", cnt)
                cmd.Parameters.AddWithValue("@doctorname", cmbdoctordelete.Text)
                cmd.ExecuteNonQuery()
                ' Items.Remove drops the first matching item. cmbdoctoredit is updated first,
                ' while cmbdoctordelete.Text still holds the deleted name, because removing the
                ' selected item from cmbdoctordelete can change that text.
                cmbdoctoredit.Items.Remove(cmbdoctordelete.Text)
                cmbdoctordelete.Items.Remove(cmbdoctordelete.Text)
                gridfill()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Private Sub btncancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btncancel.Click
        Me.Close()
    End Sub

    Private Sub cmbdoctordelete_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbdoctordelete.SelectedIndexChanged

    End Sub

    Private Sub TabPage2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage2.Click

    End Sub

    Private Sub txtmob2edit_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtmob2edit.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Enter moves to TextBox2, the edit room number, and the handlers below carry on to
            ' the fee box, valid days and btnedit.
            TextBox2.Select()
        Else

        End If
    End Sub

    Private Sub txtmob2edit_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtmob2edit.TextChanged

    End Sub

    Private Sub txtdoctornameedit_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtdoctornameedit.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtdoctornameedit_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtdoctornameedit.TextChanged

    End Sub

    Private Sub txtqualificationedit_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtqualificationedit_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub txtpersentedit_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtpersentedit.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtpersentedit_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtpersentedit.TextChanged

    End Sub

    Private Sub txtperamtedit_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtperamtedit.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtperamtedit_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtperamtedit.TextChanged

    End Sub

    Private Sub cmbtypeedit_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbtypeedit.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub cmbtypeedit_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbtypeedit.SelectedIndexChanged

    End Sub

    Private Sub txtmobedit_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtmobedit.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtmobedit_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtmobedit.TextChanged

    End Sub

    Private Sub TextBox1_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox1.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtdoctorfee.Select()
        Else

        End If
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged

    End Sub

    Private Sub TextBox2_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox2.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtdoctrorfeeedit.Select()
        Else

        End If
    End Sub

    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged

    End Sub

    Private Sub txtqualificationedit_KeyDown1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtqualificationedit.KeyDown
        ' On Tab, focus goes straight to the edit percentage box.
        If e.KeyCode = Keys.Tab Then
            txtpersentedit.Select()
        Else

        End If
    End Sub

    Private Sub txtqualificationedit_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtqualificationedit.TextChanged

    End Sub

    Private Sub txtqualification_KeyDown1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtqualification.KeyDown
        ' On Tab, focus goes straight to the entry percentage box.
        If e.KeyCode = Keys.Tab Then
            txtpersent.Select()
        Else

        End If
    End Sub

    Private Sub txtqualification_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtqualification.TextChanged

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Close()
    End Sub

    Private Sub txtdoctorfee_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtdoctorfee.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtvalidedays.Select()
        Else

        End If
    End Sub

    Private Sub txtdoctorfee_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtdoctorfee.TextChanged

    End Sub

    Private Sub txtvalidedays_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtvalidedays.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' The entry chain ends on Button1, the button that runs the insert.
            Button1.Select()
        Else

        End If
    End Sub

    Private Sub txtvalidedays_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtvalidedays.TextChanged

    End Sub

    Private Sub txtdoctrorfeeedit_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtdoctrorfeeedit.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtvalidedaysedit.Select()
        Else

        End If
    End Sub

    Private Sub txtdoctrorfeeedit_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtdoctrorfeeedit.TextChanged

    End Sub

    Private Sub txtvalidedaysedit_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtvalidedaysedit.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' The edit chain ends on btnedit, the button that runs the update.
            btnedit.Select()
        Else

        End If
    End Sub

    Private Sub txtvalidedaysedit_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtvalidedaysedit.TextChanged

    End Sub
End Class
