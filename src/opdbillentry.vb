' Loads outpatient bill entries and patient registration details from an OLE DB database into this
' form's controls. Pressing Enter in the entry-number combo reads the bill's line items from
' opdbill into DataGridView1ipd and sums their amounts. It then reads the bill's summary row from
' opdbillshort and works out the dues. The search box lblsearch re-queries the registration table
' on each keypress, using the column that ComboBox1 names, and shows the matches in DataGridView1.
' Pressing Enter in the box or in the grid fills the patient fields for one regid. All queries go
' through the cmd, reader and cnt objects that the handlers share.
Imports System.Data.OleDb

Partial Public Class opdbillentry
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Flag read by the REG branch of the search keypress handler, which sets it to 1 on every
    ''' keypress before testing it, so that branch runs the prefix LIKE query.
    ''' </summary>
    Private likeproduct As Decimal

    ''' <summary>
    ''' Bill entry number; pressing Enter here loads that bill's items and summary.
    ''' </summary>
    Friend WithEvents cmbentryno As System.Windows.Forms.ComboBox
    Friend WithEvents datetimepickerregdate As System.Windows.Forms.DateTimePicker
    Friend WithEvents txtpayment As System.Windows.Forms.TextBox
    Friend WithEvents txtparentname As System.Windows.Forms.TextBox
    Friend WithEvents txtregno As System.Windows.Forms.TextBox
    Friend WithEvents txtaddress As System.Windows.Forms.TextBox
    Friend WithEvents txtage As System.Windows.Forms.TextBox
    Friend WithEvents txtname As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Bill line items; each row holds eleven database columns plus the literal text "Delete" in
    ''' column 5, and column 4 is summed into txtamounttotal.
    ''' </summary>
    Friend WithEvents DataGridView1ipd As System.Windows.Forms.DataGridView
    Friend WithEvents cmbservicename As System.Windows.Forms.ComboBox
    Friend WithEvents txtdues As System.Windows.Forms.TextBox
    Friend WithEvents txtpay As System.Windows.Forms.TextBox
    Friend WithEvents txtamounttotal As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Holds the bill's totaldis value, which is subtracted when dues are computed.
    ''' </summary>
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents txtremarks As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents txtopdno As System.Windows.Forms.TextBox
    Friend WithEvents txtmobno As System.Windows.Forms.TextBox
    Friend WithEvents txtdoctorconsult As System.Windows.Forms.ComboBox
    Friend WithEvents txtgender As System.Windows.Forms.ComboBox
    Friend WithEvents lblsearch As System.Windows.Forms.TextBox
    Friend WithEvents txtmanualregno As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents txtlastpayment As System.Windows.Forms.TextBox
    Friend WithEvents DateTimePicker1lastdt As System.Windows.Forms.DateTimePicker
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Search result grid inside GroupBox5; its first column is regid, and that column is read when
    ''' a row is chosen.
    ''' </summary>
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' Search mode; only the exact texts "REG", "M.REG", "NAME" and "MOB" trigger a query.
    ''' </summary>
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Checked when the search box is clicked; while it is checked, typing in the box shows the
    ''' result pane.
    ''' </summary>
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' Receives the highest regbillno recorded for the looked-up regid.
    ''' </summary>
    Friend WithEvents txtregbillnomax As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Reloads an existing bill by entry number when Enter is pressed. It resets the totals, reads
    ''' every matching opdbill row into the item grid while summing the amounts, then reads the
    ''' opdbillshort summary to fill discount, paid, regno, remarks and last-payment fields. It also
    ''' swaps Button2 for Button3. Focus moves to cmbservicename afterwards, even when loading
    ''' fails.
    ''' </summary>
    Private Sub cmbrednoedit_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbentryno.KeyDown
        If e.KeyCode = Keys.Enter Then
            Try
                Button3.Show()
                Button2.Hide()

                ' The total must start at 0 because the item loop adds into it; clearing the grid
                ' stops rows from an earlier bill from mixing in.
                DataGridView1ipd.Rows.Clear()
                txtamounttotal.Text = Val(0)
                TextBox1.Text = Val(0)
                txtlastpayment.Text = Val(0)
                txtpay.Text = Val(0)
                txtdues.Text = Val(0)
                txtregno.Text = Val(0)
                txtremarks.Text = ""

                ' Both queries key on Val of this text, so "105" looks up entry 105, "12a" looks
                ' up 12, and non-numeric text looks up 0.
                txtopdno.Text = cmbentryno.Text
                cmd = New OleDbCommand("select * from opdbill where entryno=?", cnt)
                cmd.Parameters.AddWithValue("?", Val(txtopdno.Text))
                reader = cmd.ExecuteReader
                While reader.Read = True
                    ' Reader columns 0–4 and 6–11 are copied by position and column 5 is replaced
                    ' by "Delete", so the grid needs 12 columns in this order.
                    DataGridView1ipd.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), "Delete", reader(6), reader(7), reader(8), reader(9), reader(10), reader(11))
                    ' Running total, for example items of 150 and 250 give 400.
                    txtamounttotal.Text = Val(txtamounttotal.Text) + Val(reader(4))
                End While
                reader.Close()

                cmd = New OleDbCommand("select totaldis,totalpay,regno,patientremarks,lastdate,lastpayment from opdbillshort where entryno=?", cnt)
                cmd.Parameters.AddWithValue("?", Val(txtopdno.Text))
                reader = cmd.ExecuteReader
                ' If no summary row exists, discount, paid and dues stay at 0; if several match,
                ' the last one read wins.
                While reader.Read = True
                    TextBox1.Text = reader(0)
                    txtpay.Text = reader(1)
                    txtregno.Text = reader(2)
                    ' Dues are the item total less discount and payment, for example 400 - 50 -
                    ' 300 = 50; this has to come after TextBox1 and txtpay are set in the same
                    ' pass.
                    txtdues.Text = Val(txtamounttotal.Text) - Val(TextBox1.Text) - Val(txtpay.Text)
                    txtremarks.Text = reader(3)
                    DateTimePicker1lastdt.Text = reader(4)
                    txtlastpayment.Text = reader(5)

                End While
                reader.Close()
            Catch ex As Exception
                ' Closes the shared reader on failure so it is not left open for the next command
                ' on the connection.
                If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
                MsgBox(ex.Message)
            End Try
            cmbservicename.Select()
        End If
    End Sub




    Private Sub cmbrednoedit_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbentryno.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Enter steps through the entry fields: name, age, gender, mobile, address, consulting doctor,
    ''' then service. A blank or single-space name shows the massagealert form, owned by this one,
    ''' and keeps focus here. Two or more spaces pass the check.
    ''' </summary>
    Private Sub txtname_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtname.KeyDown
        If e.KeyCode = Keys.Enter Then
            If txtname.Text = "" Or txtname.Text = " " Then
                Me.AddOwnedForm(massagealert)
                massagealert.Show()
                massagealert.lblalertname.Text = "Please Enter Patient Name"
                txtname.Select()
            Else
                txtage.BackColor = Color.Yellow
                txtname.BackColor = Color.White
                txtage.Select()
            End If
        Else
        End If
    End Sub

    Private Sub txtname_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtname.TextChanged

    End Sub


    ''' <summary>
    ''' Rejects only an empty age or exactly "0"; text such as "00" passes and moves focus to
    ''' gender.
    ''' </summary>
    Private Sub txtage_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtage.KeyDown
        If e.KeyCode = Keys.Enter Then
            If txtage.Text = "" Or txtage.Text = "0" Then
                Me.AddOwnedForm(massagealert)
                massagealert.Show()
                massagealert.lblalertname.Text = "Please Enter Patient Age"
                txtage.Select()
            Else
                txtgender.Select()
            End If
        Else
        End If
    End Sub

    Private Sub txtage_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtage.TextChanged

    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Opens the bill report form as a form owned by this one.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Me.AddOwnedForm(opdbillreport)
        opdbillreport.Show()
    End Sub

    Private Sub txtgender_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            txtmobno.Select()
        Else
        End If
    End Sub

    Private Sub txtgender_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub txtaddress_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtaddress.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtdoctorconsult.Select()
        Else
        End If
    End Sub

    Private Sub txtaddress_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtaddress.TextChanged

    End Sub

    Private Sub txtmobno_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtmobno.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtaddress.Select()
        Else
        End If
    End Sub

    Private Sub txtmobno_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtmobno.TextChanged

    End Sub

    Private Sub txtdoctorconsult_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            cmbservicename.Select()
        Else
        End If
    End Sub

    Private Sub txtdoctorconsult_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub txtgender_KeyDown1(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtgender.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtmobno.Select()
        Else
        End If
    End Sub

    Private Sub txtgender_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtgender.SelectedIndexChanged

    End Sub

    Private Sub txtparentname_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtparentname.KeyDown

    End Sub

    Private Sub txtparentname_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtparentname.TextChanged

    End Sub

    Private Sub txtdoctorconsult_KeyDown1(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtdoctorconsult.KeyDown
        If e.KeyCode = Keys.Enter Then
            cmbservicename.Select()
        Else
        End If
    End Sub

    Private Sub txtdoctorconsult_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtdoctorconsult.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Checking RadioButton1 here lets the keypress handler show the result pane while the user
    ''' types.
    ''' </summary>
    Private Sub lblsearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblsearch.Click

        RadioButton1.Checked = True
    End Sub

    ''' <summary>
    ''' Down moves focus into the result grid. Enter with a numeric regid loads that patient and
    ''' that regid's highest regbillno. Enter with empty or non-numeric text (Val gives 0) just
    ''' moves focus to the name field. Any other key re-enables the patient fields. After that,
    ''' Backspace reopens the full registration list, Escape asks before closing, and F3 opens the
    ''' registration form.
    ''' </summary>
    Private Sub TextBox2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lblsearch.KeyDown
        If e.KeyCode = Keys.Down Then
            DataGridView1.Select()
        End If
        If e.KeyCode = Keys.Enter Then
            If Val(lblsearch.Text) = 0 Then
                txtname.Select()
                Exit Sub

            End If
            Try
                ' Patient fields are reset to "0" only when the bill item grid is empty; if a bill
                ' is loaded, fields keep their values unless the query returns a row.
                If DataGridView1ipd.Rows.Count = 0 Then
                    DataGridView1ipd.Rows.Clear()
                    txtamounttotal.Text = Val(0)
                    txtpay.Text = Val(0)
                    txtpayment.Text = Val(0)
                    txtdues.Text = Val(0)
                    txtname.Text = Val(0)
                    txtage.Text = Val(0)
                    txtgender.Text = Val(0)
                    txtaddress.Text = Val(0)
                    txtregno.Text = Val(0)
                    txtparentname.Text = Val(0)
                    txtpayment.Text = Val(0)
                    txtdoctorconsult.Text = Val(0)

                End If
                ' Column 4 (regid) is selected but not read; txtregno takes the search text
                ' instead.
                cmd = New OleDbCommand("select namepatient,age,sex,address1,regid,nameofgroup,paidfee,consltant,regdate,mob1 from registration where regid=?", cnt)
                cmd.Parameters.AddWithValue("?", Val(lblsearch.Text))
                reader = cmd.ExecuteReader
                ' When no row matches, the fields keep whatever they held before, which is the "0"
                ' placeholders if the reset above ran.
                While reader.Read = True
                    txtname.Text = reader(0)
                    txtage.Text = reader(1)
                    txtgender.Text = reader(2)
                    txtaddress.Text = reader(3)
                    txtregno.Text = lblsearch.Text
                    txtparentname.Text = reader(5)
                    txtpayment.Text = reader(6)
                    txtdoctorconsult.Text = reader(7)

                    datetimepickerregdate.Text = reader(8)
                    txtmobno.Text = reader(9)
                End While
                reader.Close()

                ' Runs only if the lookup did not throw; it hides the result pane and moves on to
                ' service entry.
                RadioButton1.Checked = False
                GroupBox5.Hide()
                DataGridView1.Hide()
                cmbservicename.Select()

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
            Try
                ' Runs in its own Try, so it still executes when the patient lookup above failed.
                cmd = New OleDbCommand("select max(regbillno) from registration where regid=?", cnt)
                cmd.Parameters.AddWithValue("?", Val(lblsearch.Text))
                reader = cmd.ExecuteReader
                While reader.Read = True
                    txtregbillnomax.Text = reader(0)
                End While
                reader.Close()
            Catch ex As Exception
                If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
                MsgBox(ex.Message)
            End Try
            ' After the lookup the handler ends here, so the Backspace, Escape and F3
            ' checks below do not run for this key.
            Exit Sub

        Else
            ' This branch runs for every non-Enter key, including Backspace, Escape and F3, before
            ' their checks below.
            txtname.Enabled = True
            txtage.Enabled = True
            txtmobno.Enabled = True
            txtgender.Enabled = True
            txtdoctorconsult.Enabled = True
            txtmanualregno.Enabled = True
            datetimepickerregdate.Enabled = True
            txtaddress.Enabled = True
        End If
        If e.KeyCode = Keys.Back Then
            GroupBox5.Show()
            DataGridView1.Show()
            ' Rebinds the grid to the registration table held in the shared ds dataset, not to the
            ' per-keystroke search result.
            DataGridView1.DataSource = ds.Tables("registration")
            DataGridView1.Columns(0).Width = 100
            DataGridView1.Columns(1).Width = 400
            lblsearch.Select()
            Exit Sub
        End If
        If e.KeyCode = Keys.Escape Then
            ' The form closes only on Yes; No leaves the handler and focus unchanged.
            If MsgBox("<<---- DO YOU WANT TO CLOSE ---->>", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                Me.Close()
                Exit Sub
            End If

        ElseIf e.KeyCode = Keys.F3 Then
            Me.AddOwnedForm(registration)
            registration.Show()
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Re-runs the search on every typed character. KeyPress fires before the character reaches the
    ''' box, so the filter uses the text without the newest character: typing "2" into a box holding
    ''' "1" queries "1%". A fresh DataSet and adapter are built each time and bound to
    ''' DataGridView1, replacing the previous result.
    ''' </summary>
    Private Sub cmbregno_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles lblsearch.KeyPress

        If RadioButton1.Checked = True Then
            GroupBox5.Show()
            DataGridView1.Show()
        End If

        likeproduct = 1
        ' The modes are separate If blocks compared as exact strings; any other ComboBox1 text
        ' runs no query and leaves the grid as it was.
        If ComboBox1.Text = "REG" Then

            If likeproduct = 0 Then
                Dim sds As DataSet
                Dim sdas As OleDbDataAdapter
                Dim sqls As String
                Dim scmds As OleDbCommandBuilder
                sds = New DataSet
                sqls = "SELECT regid,namepatient,mob1,address1,manualregno from registration where regid=" & Val(lblsearch.Text) & ""
                sdas = New OleDbDataAdapter(sqls, cnt)
                scmds = New OleDbCommandBuilder(sdas)
                sdas.Fill(sds, "registration")

                DataGridView1.Columns(0).Width = 100
                DataGridView1.Columns(1).Width = 400

                DataGridView1.Columns(2).Width = 150
                If DataGridView1.Rows.Count > 0 Then
                    DataGridView1.CurrentCell = DataGridView1.Rows.Item(0).Cells(0)
                End If
            Else
                Dim sds As DataSet
                Dim sdas As OleDbDataAdapter
                Dim sqls As String
                Dim scmds As OleDbCommandBuilder
                sds = New DataSet
                ' Prefix match on regid: search text "12" becomes the parameter "12%", which
                ' matches 12, 120 and 1234.
                sqls = "SELECT regid,namepatient,mob1,address1,manualregno from registration where regid like ?"
                sdas = New OleDbDataAdapter(sqls, cnt)
                sdas.SelectCommand.Parameters.AddWithValue("?", lblsearch.Text & "%")
                scmds = New OleDbCommandBuilder(sdas)
                sdas.Fill(sds, "registration")
                ' Columns are generated from the bound table in SELECT order (regid, namepatient,
                ' mob1, ...), so the widths below must be set after binding and depend on that
                ' order.
                DataGridView1.DataSource = sds.Tables(0)

                DataGridView1.Columns(0).Width = 100
                DataGridView1.Columns(1).Width = 400

                DataGridView1.Columns(2).Width = 150

                ' Making the first match current means Enter in the grid picks the top result
                ' unless the user moves.
                If DataGridView1.Rows.Count > 0 Then
                    DataGridView1.CurrentCell = DataGridView1.Rows.Item(0).Cells(0)
                End If

            End If
        End If
        If ComboBox1.Text = "M.REG" Then
            Dim sds As DataSet
            Dim sdas As OleDbDataAdapter
            Dim sqls As String
            Dim scmds As OleDbCommandBuilder

            sds = New DataSet
            ' Same prefix search, on the manual registration number.
            sqls = "SELECT regid,namepatient,mob1,address1,manualregno from registration where manualregno like ?"
            sdas = New OleDbDataAdapter(sqls, cnt)
            sdas.SelectCommand.Parameters.AddWithValue("?", lblsearch.Text & "%")
            scmds = New OleDbCommandBuilder(sdas)
            sdas.Fill(sds, "registration")
            DataGridView1.DataSource = sds.Tables(0)

            DataGridView1.Columns(0).Width = 100
            DataGridView1.Columns(1).Width = 400

            DataGridView1.Columns(2).Width = 150
            If DataGridView1.Rows.Count > 0 Then
                DataGridView1.CurrentCell = DataGridView1.Rows.Item(0).Cells(0)
            End If
        End If
        If ComboBox1.Text = "NAME" Then

            Dim sds As DataSet
            Dim sdas As OleDbDataAdapter
            Dim sqls As String
            Dim scmds As OleDbCommandBuilder
            sds = New DataSet
            ' Prefix search on patient name, for example "RA" matches names beginning with RA.
            sqls = "SELECT regid,namepatient,mob1,address1,manualregno from registration where namepatient like ?"
            sdas = New OleDbDataAdapter(sqls, cnt)
            sdas.SelectCommand.Parameters.AddWithValue("?", lblsearch.Text & "%")
            scmds = New OleDbCommandBuilder(sdas)
            sdas.Fill(sds, "registration")
            DataGridView1.DataSource = sds.Tables(0)

            DataGridView1.Columns(0).Width = 100
            DataGridView1.Columns(1).Width = 400

            DataGridView1.Columns(2).Width = 150

            If DataGridView1.Rows.Count > 0 Then
                DataGridView1.CurrentCell = DataGridView1.Rows.Item(0).Cells(0)
            End If

        End If
        If ComboBox1.Text = "MOB" Then

            Dim sds As DataSet
            Dim sdas As OleDbDataAdapter
            Dim sqls As String
            Dim scmds As OleDbCommandBuilder
            sds = New DataSet
            ' Prefix search on the first mobile number.
            sqls = "SELECT regid,namepatient,mob1,address1,manualregno from registration where mob1 like ?"
            sdas = New OleDbDataAdapter(sqls, cnt)
            sdas.SelectCommand.Parameters.AddWithValue("?", lblsearch.Text & "%")
            scmds = New OleDbCommandBuilder(sdas)
            sdas.Fill(sds, "registration")
            DataGridView1.DataSource = sds.Tables(0)

            DataGridView1.Columns(0).Width = 100
            DataGridView1.Columns(1).Width = 400

            DataGridView1.Columns(2).Width = 150
            If DataGridView1.Rows.Count > 0 Then
                DataGridView1.CurrentCell = DataGridView1.Rows.Item(0).Cells(0)
            End If
        End If
    End Sub

    Private Sub lblsearch_KeyUp(ByVal sender As Object, ByVal e As KeyEventArgs) Handles lblsearch.KeyUp

    End Sub

    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblsearch.TextChanged

    End Sub

    ''' <summary>
    ''' Escape closes the form at once, with no confirmation. Enter binds the grid to the shared
    ''' registration table and moves focus into it. F3 re-enables the patient entry fields.
    ''' </summary>
    Private Sub DateTimePicker1opddate_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Escape Then
            Me.Close()

        End If
        If e.KeyCode = Keys.Enter Then
            DataGridView1.DataSource = ds.Tables("registration")
            DataGridView1.Columns(0).Width = 100
            DataGridView1.Columns(1).Width = 400
            GroupBox5.Show()
            DataGridView1.Show()
            DataGridView1.Select()
        Else
            If e.KeyCode = Keys.F3 Then
                txtname.Enabled = True
                txtage.Enabled = True
                txtmobno.Enabled = True
                txtgender.Enabled = True
                txtdoctorconsult.Enabled = True
                txtmanualregno.Enabled = True

            End If
        End If
    End Sub

    Private Sub DateTimePicker1opddate_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Shows GroupBox4 while CheckBox3 is ticked and hides it otherwise.
    ''' </summary>
    Private Sub CheckBox3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox3.CheckedChanged
        If CheckBox3.Checked Then
            GroupBox4.Show()
        Else
            GroupBox4.Hide()
        End If
    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    ''' <summary>
    ''' F3 opens the registration form. Enter loads the patient whose regid is in the current row's
    ''' first cell, using the same two lookups as the search box, but here the fields are always
    ''' reset first. Escape returns to the search box without loading.
    ''' </summary>
    Private Sub DataGridView1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1.KeyDown

        If e.KeyCode = Keys.F3 Then
            Me.AddOwnedForm(registration)
            registration.Show()
        End If

        If e.KeyCode = Keys.Enter Then
            If DataGridView1.Rows.Count = 0 Then
                ' Reached when the search matched nothing, so there is no current row to read.
                MsgBox("<-- Sorry No Find Registration No -->")
            Else

                Try
                    DataGridView1ipd.Rows.Clear()
                    txtamounttotal.Text = Val(0)
                    txtpay.Text = Val(0)
                    txtpayment.Text = Val(0)
                    txtdues.Text = Val(0)
                    txtname.Text = Val(0)
                    txtage.Text = Val(0)
                    txtgender.Text = Val(0)
                    txtaddress.Text = Val(0)
                    txtregno.Text = Val(0)
                    txtparentname.Text = Val(0)
                    txtpayment.Text = Val(0)
                    txtdoctorconsult.Text = Val(0)
                    ' The mobile field is reset to a single space, unlike the other fields, which
                    ' get "0".
                    txtmobno.Text = " "
                    ' Copying the regid into the search box makes both queries below, and later
                    ' searches, use the chosen row.
                    lblsearch.Text = DataGridView1.CurrentRow.Cells(0).Value
                    cmd = New OleDbCommand("select namepatient,age,sex,address1,regid,nameofgroup,paidfee,consltant,regdate,mob1 from registration where regid=?", cnt)
                    cmd.Parameters.AddWithValue("?", Val(lblsearch.Text))
                    reader = cmd.ExecuteReader
                    While reader.Read = True
                        txtname.Text = reader(0)
                        txtage.Text = reader(1)
                        txtgender.Text = reader(2)
                        txtaddress.Text = reader(3)
                        txtregno.Text = lblsearch.Text
                        txtparentname.Text = reader(5)
                        txtpayment.Text = reader(6)
                        txtdoctorconsult.Text = reader(7)

                        datetimepickerregdate.Text = reader(8)
                        txtmobno.Text = reader(9)
                    End While
                    reader.Close()

                    RadioButton1.Checked = False
                    GroupBox5.Hide()
                    DataGridView1.Hide()
                    ' Focus set here is replaced further down by the search box, so after a load
                    ' focus ends in lblsearch.
                    cmbservicename.Select()
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
                Try
                    ' Fills txtregbillnomax for the chosen regid, even if the patient lookup
                    ' failed.
                    cmd = New OleDbCommand("select max(regbillno) from registration where regid=?", cnt)
                    cmd.Parameters.AddWithValue("?", Val(lblsearch.Text))
                    reader = cmd.ExecuteReader
                    While reader.Read = True
                        txtregbillnomax.Text = reader(0)
                    End While
                    reader.Close()
                Catch ex As Exception
                    If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
                    MsgBox(ex.Message)
                End Try
                lblsearch.Select()
                GroupBox5.Hide()
                DataGridView1.Hide()
            End If
        End If
        If e.KeyCode = Keys.Escape Then
            ' Returns focus to the search box and hides the result pane without changing any
            ' patient fields.
            lblsearch.Select()
            GroupBox5.Hide()
            DataGridView1.Hide()

        End If
    End Sub
End Class
