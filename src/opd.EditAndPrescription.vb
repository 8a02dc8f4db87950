' Handles the edit-and-save path of the OPD form and the keyboard shortcuts on its prescription
' inputs. BTNEDIT_Click rewrites a visit keyed by cmboldregno. Inside one transaction on the
' shared connection cnt, it deletes the old rows in opd, opddetail and opdtestdetails and
' reinserts them from the form's fields and grids. After the commit, it refills the reporta table
' from the same data and opens opdprintview. The other handlers move focus on Enter (mostly by
' sending a Tab keystroke), reload pick lists on F5, open lookup forms on F3, and copy test names
' from a grid into RichTextBox1, all running queries through the form-level cmd and reader and
' closing each reader before the next command.
Imports System.Data.OleDb
Partial Public Class opd
    Inherits System.Windows.Forms.Form

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub DataGridView1regidnumber_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

    End Sub

    ''' <summary>
    ''' Enter selects txtsearchregno and then sends Tab, so focus lands on the control after
    ''' txtsearchregno in tab order, not on txtsearchregno itself; Escape does the same relative to
    ''' cmboldregno. With no Handles clause this runs only if attached with AddHandler.
    ''' </summary>
    Private Sub DataGridView1regidnumber_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            txtsearchregno.Select()
            SendKeys.Send("{tab}")
        End If
        If e.KeyCode = Keys.Escape Then
            cmboldregno.Select()
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub DataGridView1opdregno_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

    End Sub

    ''' <summary>
    ''' Enter moves focus to the control that follows cmboldregno in tab order, using the same
    ''' select-then-Tab step.
    ''' </summary>
    Private Sub DataGridView1opdregno_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            cmboldregno.Select()
            SendKeys.Send("{tab}")
        End If
    End Sub

    ''' <summary>
    ''' Saves an edited visit by replacing its rows rather than updating them in place: cmboldregno
    ''' is the key, so every delete and the first value of the opd insert use that text. Only
    ''' txtsearchregno is checked for emptiness before anything is written.
    ''' </summary>
    Private Sub BTNEDIT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNEDIT.Click

        If txtsearchregno.Text = "" Then
            MsgBox("PLS FILL REGISTRATION NO")
            Exit Sub
        End If
        ' An empty diagnosis grid gets one placeholder row so opddetail and reporta each still
        ' receive a row for this visit. Its ten values fill cells 0 to 9: cell 0 is "Edit", cells
        ' 1 to 4 are 0, and cells 5 to 9 hold registration number, visit number, name, date and
        ' doctor; cell 10 stays empty and Convert.ToString turns it into an empty string on save.
        If DataGridView1diagnocis.Rows.Count = 0 Then
            DataGridView1diagnocis.Rows.Add("Edit", 0, 0, 0, 0, txtsearchregno.Text, cmboldregno.Text, txtname.Text, DateTimePicker1opddate.Text, cmbdoctorname.Text)

        End If

        ' The Yes/No box is the confirmation step; choosing No returns with nothing written.
        If MsgBox("S U C C E S S -  U P D A T E ,OPD NO:->" & cmboldregno.Text & "", MsgBoxStyle.YesNo + MsgBoxStyle.Information) = MsgBoxResult.Yes Then
            Dim tx As OleDbTransaction = Nothing
            Try

                ' BeginTransaction needs cnt to be open already. Every command up to the commit
                ' must have its Transaction set to tx, because OleDb refuses to execute a command
                ' without it while the connection has a pending local transaction.
                tx = cnt.BeginTransaction()
                ' The three deletes clear the visit's old header, detail and test rows so the
                ' inserts below don't add a second copy; if any later step inside the transaction
                ' fails, the rollback in the Catch restores them.
                cmd = New OleDbCommand("delete from opd where opdidno=?", cnt)
                cmd.Transaction = tx
                cmd.Parameters.AddWithValue("?", cmboldregno.Text)
                cmd.ExecuteNonQuery()

                cmd = New OleDbCommand("delete from opddetail where opdno=?", cnt)
                cmd.Transaction = tx
                cmd.Parameters.AddWithValue("?", cmboldregno.Text)
                cmd.ExecuteNonQuery()

                cmd = New OleDbCommand("delete from opdtestdetails where entryno=?", cnt)
                cmd.Transaction = tx
                cmd.Parameters.AddWithValue("?", cmboldregno.Text)
                cmd.ExecuteNonQuery()

                ' OleDb binds ? placeholders by position, not by name, so the 41 AddWithValue
                ' calls below must follow the table's column order, and adding or removing a field
                ' means changing both the placeholder list and this sequence. The second value is
                ' the literal "0", and both dates are stored as dd-MMM-yyyy strings rather than
                ' the pickers' display text.
                cmd = New OleDbCommand("insert into opd values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)", cnt)
                cmd.Transaction = tx
                cmd.Parameters.AddWithValue("?", cmboldregno.Text)
                cmd.Parameters.AddWithValue("?", "0")
                cmd.Parameters.AddWithValue("?", txtsearchregno.Text)
                cmd.Parameters.AddWithValue("?", Me.DateTimePicker1opddate.Value.ToString("dd-MMM-yyyy"))
                cmd.Parameters.AddWithValue("?", cmbdoctorname.Text)
                cmd.Parameters.AddWithValue("?", txtpatientqueno.Text)
                cmd.Parameters.AddWithValue("?", txtremarks1.Text)
                cmd.Parameters.AddWithValue("?", txtname.Text)
                cmd.Parameters.AddWithValue("?", txtaddress1.Text)
                cmd.Parameters.AddWithValue("?", txtcity.Text)
                cmd.Parameters.AddWithValue("?", txtstate.Text)
                cmd.Parameters.AddWithValue("?", txtmob1.Text)
                cmd.Parameters.AddWithValue("?", txtnameofrelation.Text)
                cmd.Parameters.AddWithValue("?", datetimetxtdateofbirth.Value.ToString("dd-MMM-yyyy"))
                cmd.Parameters.AddWithValue("?", txtage.Text)
                cmd.Parameters.AddWithValue("?", cmbgender.Text)
                cmd.Parameters.AddWithValue("?", txtheight.Text)
                cmd.Parameters.AddWithValue("?", txtweight.Text)
                cmd.Parameters.AddWithValue("?", txtmail.Text)
                cmd.Parameters.AddWithValue("?", txtpaidfee.Text)
                cmd.Parameters.AddWithValue("?", RichTextBox1doctor.Text)
                cmd.Parameters.AddWithValue("?", RichTextBox2clinic.Text)
                cmd.Parameters.AddWithValue("?", RichTextBox3examation.Text)
                cmd.Parameters.AddWithValue("?", RichTextBox1.Text)
                ' h1 to h12 are stored here in order; the report rows further down carry only h1
                ' to h8.
                cmd.Parameters.AddWithValue("?", h1.Text)
                cmd.Parameters.AddWithValue("?", h2.Text)
                cmd.Parameters.AddWithValue("?", h3.Text)
                cmd.Parameters.AddWithValue("?", h4.Text)
                cmd.Parameters.AddWithValue("?", h5.Text)
                cmd.Parameters.AddWithValue("?", h6.Text)
                cmd.Parameters.AddWithValue("?", h7.Text)
                cmd.Parameters.AddWithValue("?", h8.Text)
                cmd.Parameters.AddWithValue("?", h9.Text)
                cmd.Parameters.AddWithValue("?", h10.Text)
                cmd.Parameters.AddWithValue("?", h11.Text)
                cmd.Parameters.AddWithValue("?", h12.Text)
                cmd.Parameters.AddWithValue("?", txtopdno.Text)
                cmd.Parameters.AddWithValue("?", txtayshmanopdno.Text)
                cmd.Parameters.AddWithValue("?", lblusermake.Text)
                cmd.Parameters.AddWithValue("?", RichTextBox2diagnosis.Text)
                cmd.Parameters.AddWithValue("?", txtpatientremarks.Text)
                cmd.ExecuteNonQuery()

                ''insert into opddetail
                For I As Integer = 0 To DataGridView1diagnocis.Rows.Count - 1 Step 1
                    ' Each grid row becomes one opddetail row built from cells 1 through 10; cell
                    ' 0 is not stored here but is matched against productname later for the unit
                    ' lookup.
                    cmd = New OleDbCommand("insert into opddetail values(?,?,?,?,?,?,?,?,?,?)", cnt)
                    cmd.Transaction = tx
                    cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1diagnocis.Rows(I).Cells(1).Value))
                    cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1diagnocis.Rows(I).Cells(2).Value))
                    cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1diagnocis.Rows(I).Cells(3).Value))
                    cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1diagnocis.Rows(I).Cells(4).Value))
                    cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1diagnocis.Rows(I).Cells(5).Value))
                    cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1diagnocis.Rows(I).Cells(6).Value))
                    cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1diagnocis.Rows(I).Cells(7).Value))
                    cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1diagnocis.Rows(I).Cells(8).Value))
                    cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1diagnocis.Rows(I).Cells(9).Value))
                    cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1diagnocis.Rows(I).Cells(10).Value))
                    cmd.ExecuteNonQuery()
                Next
                'insert into labtests
                For I As Integer = 0 To DataGridView1labtest.Rows.Count - 1 Step 1
                    ' One opdtestdetails row per lab-test grid row, reading only cell 0; the other
                    ' four values repeat the registration number, txtregmaxbillno, the visit
                    ' number and the date picker's display text. The delete above matched entryno
                    ' against the visit number, which is the value passed third here.
                    cmd = New OleDbCommand("insert into opdtestdetails values(?,?,?,?,?)", cnt)
                    cmd.Transaction = tx
                    cmd.Parameters.AddWithValue("?", txtsearchregno.Text)
                    cmd.Parameters.AddWithValue("?", txtregmaxbillno.Text)
                    cmd.Parameters.AddWithValue("?", cmboldregno.Text)
                    cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1labtest.Rows(I).Cells(0).Value))
                    cmd.Parameters.AddWithValue("?", DateTimePicker1opddate.Text)
                    cmd.ExecuteNonQuery()
                Next
                ' After Commit the transaction's Connection property becomes Nothing, which is
                ' what lets the Catch skip Rollback for failures in the reporting steps below.
                ' Those steps run without tx, so the saved visit stays committed even if building
                ' the report fails.
                tx.Commit()

                ' reporta is emptied with no filter, so after the loop below it holds only this
                ' visit's rows, one per diagnosis grid row.
                cmd = New OleDbCommand("delete from reporta", cnt)
                cmd.ExecuteNonQuery()
                ' Reset before the lookup so an unknown doctor name yields empty strings instead
                ' of the previous save's values; if several rows match, the loop keeps the last
                ' one read.
                doctorqlf = ""
                Doctortype = ""
                cmd = New OleDbCommand("select qualification,typeof from doctornameentry where doctorname=?", cnt)
                cmd.Parameters.AddWithValue("?", cmbdoctorname.Text)
                reader = cmd.ExecuteReader
                While reader.Read
                    doctorqlf = reader.Item(0)
                    Doctortype = reader.Item(1)
                End While
                reader.Close()

                For I As Integer = 0 To DataGridView1diagnocis.Rows.Count - 1 Step 1
                    ' Reset for each row for the same reason: a product with no productname match
                    ' gets an empty unit, and If(unitnameopd, "") also turns Nothing into an empty
                    ' string.
                    unitnameopd = ""
                    cmd = New OleDbCommand("select unitname from productname where productname=?", cnt)
                    cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1diagnocis.Rows(I).Cells(0).Value))
                    reader = cmd.ExecuteReader
                    While reader.Read
                        unitnameopd = reader.Item(0)
                    End While
                    reader.Close()
                    ' The column list skips r15 and r47 and puts r60 before r55, and placeholders
                    ' bind by position, so the 58 values below follow that list, not r1 to r58.
                    ' For example the 52nd value, the unit, lands in r54; the 53rd, I + 1, lands
                    ' in r60, giving 1, 2, 3 for a three-row grid; and the 54th, cell 10, lands in
                    ' r55.
                    cmd = New OleDbCommand("insert into reporta(r1,r2,r3,r4,r5,r6,r7,r8,r9,r10,r11,r12,r13,r14,r16,r17,r18,r19,r20,r21,r22,r23,r24,r25,r26,r27,r28,r29,r30,r31,r32,r33,r34,r35,r36,r37,r38,r39,r40,r41,r42,r43,r44,r45,r46,r48,r49,r50,r51,r52,r53,r54,r60,r55,r56,r57,r58,r59) values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)", cnt)
                    cmd.Parameters.AddWithValue("?", txtname.Text)
                    cmd.Parameters.AddWithValue("?", txtage.Text)
                    cmd.Parameters.AddWithValue("?", cmbgender.Text)
                    cmd.Parameters.AddWithValue("?", datetimetxtdateofbirth.Text)
                    cmd.Parameters.AddWithValue("?", txtnameofrelation.Text)
                    cmd.Parameters.AddWithValue("?", txtpaidfee.Text)
                    cmd.Parameters.AddWithValue("?", cmbdoctorname.Text)
                    cmd.Parameters.AddWithValue("?", cmboldregno.Text)
                    cmd.Parameters.AddWithValue("?", DateTimePicker1opddate.Text)
                    cmd.Parameters.AddWithValue("?", txtroomno.Text)
                    cmd.Parameters.AddWithValue("?", RichTextBox1doctor.Text)
                    cmd.Parameters.AddWithValue("?", RichTextBox2clinic.Text)
                    cmd.Parameters.AddWithValue("?", RichTextBox3examation.Text)
                    cmd.Parameters.AddWithValue("?", RichTextBox1.Text)
                    ' Cells 1 to 4 of the current grid row fill r16 to r19.
                    cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1diagnocis.Rows(I).Cells(1).Value))
                    cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1diagnocis.Rows(I).Cells(2).Value))
                    cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1diagnocis.Rows(I).Cells(3).Value))
                    cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1diagnocis.Rows(I).Cells(4).Value))
                    cmd.Parameters.AddWithValue("?", txtaddress1.Text)
                    cmd.Parameters.AddWithValue("?", txtsearchregno.Text)
                    cmd.Parameters.AddWithValue("?", txtbarcode.Text)
                    cmd.Parameters.AddWithValue("?", txtremarks1.Text)
                    ' These seven values come from the homepage form's labels, so whatever those
                    ' labels currently show is copied into every report row.
                    cmd.Parameters.AddWithValue("?", homepage.Labeladd1.Text)
                    cmd.Parameters.AddWithValue("?", homepage.Labeladd2.Text)
                    cmd.Parameters.AddWithValue("?", homepage.lblemailid.Text)
                    cmd.Parameters.AddWithValue("?", homepage.lblwebsite.Text)
                    cmd.Parameters.AddWithValue("?", homepage.lblregno.Text)
                    cmd.Parameters.AddWithValue("?", homepage.lblmobileno1.Text)
                    cmd.Parameters.AddWithValue("?", homepage.Labelcompany.Text)
                    cmd.Parameters.AddWithValue("?", h1.Text)
                    cmd.Parameters.AddWithValue("?", h2.Text)
                    cmd.Parameters.AddWithValue("?", h3.Text)
                    cmd.Parameters.AddWithValue("?", h4.Text)
                    cmd.Parameters.AddWithValue("?", h5.Text)
                    cmd.Parameters.AddWithValue("?", h6.Text)
                    cmd.Parameters.AddWithValue("?", h7.Text)
                    cmd.Parameters.AddWithValue("?", h8.Text)
                    cmd.Parameters.AddWithValue("?", txtheight.Text)
                    cmd.Parameters.AddWithValue("?", txtweight.Text)
                    cmd.Parameters.AddWithValue("?", txtspo2.Text)
                    cmd.Parameters.AddWithValue("?", txtpmrb.Text)
                    cmd.Parameters.AddWithValue("?", txtweight.Text)
                    cmd.Parameters.AddWithValue("?", txtopdno.Text)
                    cmd.Parameters.AddWithValue("?", txtayshmanopdno.Text)
                    cmd.Parameters.AddWithValue("?", lblusermake.Text)
                    cmd.Parameters.AddWithValue("?", txtmob1.Text)
                    cmd.Parameters.AddWithValue("?", txtyear.Text)
                    cmd.Parameters.AddWithValue("?", RichTextBox2diagnosis.Text)
                    cmd.Parameters.AddWithValue("?", txtpatientremarks.Text)
                    cmd.Parameters.AddWithValue("?", txtmob1.Text)
                    cmd.Parameters.AddWithValue("?", Label21.Text)
                    cmd.Parameters.AddWithValue("?", If(unitnameopd, ""))
                    cmd.Parameters.AddWithValue("?", I + 1)
                    cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1diagnocis.Rows(I).Cells(10).Value))
                    cmd.Parameters.AddWithValue("?", txtrighteyeedit.Text)
                    cmd.Parameters.AddWithValue("?", txtlefteyeedit.Text)
                    cmd.Parameters.AddWithValue("?", doctorqlf)
                    cmd.Parameters.AddWithValue("?", Doctortype)
                    cmd.ExecuteNonQuery()
                Next

                ' The print view opens only after every reporta row is written; as an owned form
                ' it stays in front of this window.
                Me.AddOwnedForm(opdprintview)
                opdprintview.Show()
            Catch ex As Exception
                ' The shared reader may still be open if a lookup threw mid-read; closing it first
                ' frees the connection for the rollback and for later commands.
                If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
                ' Rollback runs only for a transaction that hasn't finished; tx is still Nothing
                ' if BeginTransaction itself failed.
                If tx IsNot Nothing AndAlso tx.Connection IsNot Nothing Then tx.Rollback()
                MsgBox(ex.Message)
            End Try

        End If

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Closes the form without saving anything.
        Me.Close()
    End Sub

    Private Sub BTNDELETE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub txtremarks1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtremarks1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub cmbtestname_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then

        End If
    End Sub

    Private Sub cmbtestname_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub cmbtestcode_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then

        End If

    End Sub

    Private Sub cmbtestcode_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' F3 opens the diagnosticname form preset to the DAYS group. F5 clears and rebuilds this list
    ''' from the diagnosticname rows in that group, taking the second column of each row, so entries
    ''' added since the form loaded appear without reopening it.
    ''' </summary>
    Private Sub cmbdays_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbdays.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If

        If e.KeyCode = Keys.F3 Then
            Me.AddOwnedForm(diagnosticname)
            diagnosticname.Show()
            diagnosticname.cmbdiagnosticgroup.Text = "DAYS"
        End If
        If e.KeyCode = Keys.F5 Then
            cmbdays.Items.Clear()
            cmd = New OleDbCommand("select * from diagnosticname where diagnosticgroup='DAYS'", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                cmbdays.Items.Add(reader.Item(1))
            End While
            reader.Close()

        End If
    End Sub

    Private Sub cmbdays_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbdays.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Opening the drop-down on focus lets the user pick with the arrow keys as soon as focus lands
    ''' here.
    ''' </summary>
    Private Sub cmbtime_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbtime.GotFocus
        Me.cmbtime.DroppedDown = True
    End Sub

    ''' <summary>
    ''' Enter jumps straight to ComboBox3 instead of following tab order. F3 opens the
    ''' advicemedicinetimetable form, and F5 clears the items and reloads the distinct medicinetime
    ''' values from advicemecicinetime, so nothing is listed twice.
    ''' </summary>
    Private Sub cmbtime_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbtime.KeyDown
        If e.KeyCode = Keys.Enter Then

            Me.ComboBox3.Select()
        End If
        If e.KeyCode = Keys.F3 Then
            Me.AddOwnedForm(advicemedicinetimetable)
            advicemedicinetimetable.Show()
        End If
        If e.KeyCode = Keys.F5 Then
            cmbtime.Items.Clear()
            cmd = New OleDbCommand("select distinct medicinetime from advicemecicinetime", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                cmbtime.Items.Add(reader.Item(0))
            End While
            reader.Close()

        End If
    End Sub

    Private Sub cmbtime_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbtime.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Same drop-down-on-focus behaviour as cmbtime; Enter then moves focus directly to ComboBox2.
    ''' </summary>
    Private Sub cnbdose_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cnbdose.GotFocus
        Me.cnbdose.DroppedDown = True
    End Sub

    Private Sub cnbdose_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cnbdose.KeyDown
        If e.KeyCode = Keys.Enter Then

            Me.ComboBox2.Select()
        Else

        End If
    End Sub

    ''' <summary>
    ''' When CheckBox4 is checked, a three-slot dose pattern is turned into Hindi time-of-day words
    ''' in ComboBox2, the slots being morning (सुबह), midday (दोपहर) and night (रात), with each 1
    ''' keeping its word. For example "1 -- 0 -- 1" gives "सुबह -- रात". Only the seven listed
    ''' patterns match exactly; any other text, including "0 -- 0 -- 0", leaves ComboBox2 unchanged.
    ''' </summary>
    Private Sub cnbdose_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cnbdose.SelectedIndexChanged
        If CheckBox4.Checked = True Then
            If cnbdose.Text = "1 -- 1 -- 1" Then
                ComboBox2.Text = "सुबह -- दोपहर -- रात"
            End If
            If cnbdose.Text = "1 -- 0 -- 0" Then
                ComboBox2.Text = "सुबह"
            End If
            If cnbdose.Text = "0 -- 1 -- 0" Then
                ComboBox2.Text = "दोपहर"
            End If
            If cnbdose.Text = "0 -- 0 -- 1" Then
                ComboBox2.Text = "रात"
            End If

            If cnbdose.Text = "1 -- 1 -- 0" Then
                ComboBox2.Text = "सुबह -- दोपहर"
            End If
            If cnbdose.Text = "0 -- 1 -- 1" Then
                ComboBox2.Text = "दोपहर -- रात"
            End If
            If cnbdose.Text = "1 -- 0 -- 1" Then
                ComboBox2.Text = "सुबह -- रात"
            End If
        End If
    End Sub

    ''' <summary>
    ''' Hides the test-name panel without touching RichTextBox1.
    ''' </summary>
    Private Sub Button3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.grouptestname.Hide()
    End Sub

    Private Sub DataGridView1testname_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1testname.CellContentClick

    End Sub

    Private Sub DataGridView1testname_CellFormatting(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles DataGridView1testname.CellFormatting

    End Sub

    ''' <summary>
    ''' Escape returns focus to RichTextBox1 and hides the panel. Enter appends the current row's
    ''' first cell to RichTextBox1, comma-separated: with "A" already there, choosing "B" gives
    ''' "A,B", while an empty box gets just "B". The CurrentRow check stops Enter from failing on an
    ''' empty grid.
    ''' </summary>
    Private Sub DataGridView1testname_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1testname.KeyDown
        If e.KeyCode = Keys.Escape Then
            RichTextBox1.Select()

            Me.grouptestname.Hide()
        End If
        If e.KeyCode = Keys.Enter AndAlso DataGridView1testname.CurrentRow IsNot Nothing Then
            If RichTextBox1.Text = "" Then
                RichTextBox1.Text = DataGridView1testname.CurrentRow.Cells(0).Value
            Else
                RichTextBox1.Text = RichTextBox1.Text & "," & DataGridView1testname.CurrentRow.Cells(0).Value
            End If
            RichTextBox1.Focus()
            ' Puts the caret at the end so typing continues after the appended name.
            RichTextBox1.Select(RichTextBox1.Text.Length, 0)
            Me.grouptestname.Hide()
        End If

    End Sub

    Private Sub grouptestname_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles grouptestname.Enter

    End Sub

    ''' <summary>
    ''' Lets Escape close the panel when the panel itself, not its grid, has focus.
    ''' </summary>
    Private Sub grouptestname_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles grouptestname.KeyDown
        If e.KeyCode = Keys.Escape Then
            RichTextBox1.Select()

            Me.grouptestname.Hide()
        End If
    End Sub

    ''' <summary>
    ''' One Enter handler shared by the patient-detail fields: each Enter sends Tab, so the order of
    ''' data entry follows the controls' tab order.
    ''' </summary>
    Private Sub MaskedTextimetime_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MaskedTextimetime.KeyDown, TextBox1.KeyDown, cmbdoctorname.KeyDown, cmbgender.KeyDown, cmboldregno.KeyDown, _
            datetimetxtdateofbirth.KeyDown, txtaddress1.KeyDown, txtage.KeyDown, txtayshmanopdno.KeyDown, txtcity.KeyDown, _
            txtheight.KeyDown, txtmail.KeyDown, txtmob1.KeyDown, txtname.KeyDown, txtnameofrelation.KeyDown, _
            txtopdno.KeyDown, txtpaidfee.KeyDown, txtpatientqueno.KeyDown, txtroomno.KeyDown, txtstate.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub
End Class
