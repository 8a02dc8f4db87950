''' <summary>
''' Edits program settings: on load it fills its controls from the settingoption table and from the
''' current user's login row, and saving writes them back and opens the dashboard form for the
''' chosen type. A data wipe is reached in steps: Button4 shows TextBox1, the right word plus Enter
''' shows Button1, and Button1 copies the database file before deleting whole tables. Other buttons
''' open setup forms as owned forms or patch null or chosen values in testnamedetail. Every query
''' runs on the shared cnt connection and reuses the cmd and reader variables, so cnt must be open
''' before any handler runs.
''' </summary>
Public Class softwaresetup

    ''' <summary>
    ''' After the backup, up to three prompts decide what goes: masters, then bills, then test
    ''' names, which are asked about only inside the bills answer. None of the deletes is inside a
    ''' Try. If one fails, the handler ends with the tables before it already emptied and the ones
    ''' after it untouched, and the dated copy made first is the way back.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            ' Takes a copy of tortanix1.mdb before any delete. The name joins day, month, year,
            ' hour, minute and second with no zero padding, so 5 stays "5", not "05", and names do
            ' not sort by time. A second copy within the same second throws because the name
            ' already exists. If the copy fails, the message is shown and nothing below is
            ' cleared.
            IO.File.Copy(Application.StartupPath & "\tortanix1.mdb", Application.StartupPath & "\" & Now.Day & "-" & Now.Month & "-" & Now.Year & "-" & Now.Hour & "-" & Now.Minute & "-" & Now.Second & "ClearData.mdb")
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try
        ' Answering No skips only the master tables, and the bill prompt still follows. Each
        ' delete has no WHERE clause, so every row goes while the table itself remains.
        If MsgBox("DO YOU WANT TO CLEAR ALL MASTER IN HOSPITAL", vbYesNo + vbInformation) = vbYes Then
            ' The cmd variable is replaced for each statement, and all of them run on cnt one
            ' after another in the listed order.
            cmd = New OleDb.OleDbCommand("delete from  roomname", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("delete from  roomtype", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("delete from  deducationmaster", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("delete from  departmententry", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("delete from  diagnosticname", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("delete from  doctortype", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("delete from  drivername", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("delete from  employacdetails", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("delete from  employdeductionmaster", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("delete from  employeducation", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("delete from  employname", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("delete from  doctornameentry", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("delete from  employsalarymaster", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("delete from  feesetup", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("delete from  generalexa", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("delete from  generalexaname", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("delete from  personname", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("delete from  servicename", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("delete from  shiftmaster", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("delete from  staffattandance", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("delete from  staffattandancechkout", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("delete from  tax", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("delete from  holidaymaster", cnt)
            cmd.ExecuteNonQuery()
        End If
        ' The test name prompt and the success message sit inside this branch. Answering No here
        ' ends the handler with no message, even if masters were just cleared.
        If MsgBox("DO YOU WANT TO CLEAR ALL HOSPITAL BILL", vbYesNo + vbInformation) = vbYes Then
            cmd = New OleDb.OleDbCommand("delete from  registration", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("delete from  appointmententry", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("delete from  birthcer", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("delete from  daybook", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("delete from  deathcer", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("delete from  dischargebill", cnt)
            cmd.ExecuteNonQuery()
            ' The delete * from form is Access SQL and removes all rows, the same as delete from.
            cmd = New OleDb.OleDbCommand("delete *  from opdbillshort", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("delete *  from opddetail", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("delete *  from voucherhospital", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("delete *  from voucherhospital", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("delete from  ipdservice", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("delete from  leavemaster", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("delete from  loanmaster", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("delete from  loanmasterdetail", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("delete from  localexa", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("delete from  moneyreceiptamt", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("delete from  newtestdonedetail", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("delete from  newtestdonereport", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("delete from  newtestdonereportdetailprint", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("delete from  newtestdonereportprint", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("delete from  opd", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("delete from  opddetail", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("delete from  otherinfo", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("delete from  receipttype", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("delete from  registration", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("delete from  reporta", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("delete from  rescetionentry", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("delete from  roombooking", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("delete from  salarymaster", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("delete from  sampledetails", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("delete from  sampleentry", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("delete from  testbookdetails", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("delete from  testbooking", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("delete from  testdeonedetail", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("delete from  testdonereport", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("delete from  testdonereportshort", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("delete from  testdonereportshortdetail", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("delete from  username", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("delete from  wardname", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("delete *  from userwork", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("delete *  from visitorpass", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("delete *  from gatepass", cnt)
            cmd.ExecuteNonQuery()
            ' Test definition tables are cleared only on a third Yes. With No they keep their rows
            ' while the bill tables above are already empty.
            If MsgBox("<< DO YOU WANT TO TEST NAME DELETE >>", vbYesNo + vbInformation) = vbYes Then
                cmd = New OleDb.OleDbCommand("delete from  testname", cnt)
                cmd.ExecuteNonQuery()
                cmd = New OleDb.OleDbCommand("delete from  testnamedetail", cnt)
                cmd.ExecuteNonQuery()
                cmd = New OleDb.OleDbCommand("delete from  testgroupname", cnt)
                cmd.ExecuteNonQuery()
                cmd = New OleDb.OleDbCommand("delete from  testnameerp", cnt)
                cmd.ExecuteNonQuery()
            End If
            ' Reached only through the bill branch, whatever the test name answer was.
            MsgBox("<------ SUCCESS CLEAR DATA ---------->")
        End If
    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

    End Sub
    ''' <summary>
    ''' AddOwnedForm keeps the opened form above this one and minimizes or closes it together with
    ''' this form, and the other navigation buttons follow the same pattern. Show is modeless, so
    ''' this form stays usable.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        AddOwnedForm(registrationsetup)
        registrationsetup.Show()
    End Sub
    ''' <summary>
    ''' Hides the wipe controls so they appear only through Button4 and the TextBox1 word. Fields
    ''' are read by position, so item 1 is the second column of settingoption in table order, and
    ''' adding or moving a column shifts which value lands in which control. With several rows the
    ''' last one wins, and with none the controls keep their designer values. A null in any read
    ''' column cannot become Text and throws. That jumps to the Catch and leaves the later controls
    ''' unfilled.
    ''' </summary>
    Private Sub softwaresetup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        PictureBox1.Hide()
        TextBox1.Hide()
        Button1.Hide()
        Try
            cmd = New OleDb.OleDbCommand("select * from settingoption", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                cmbfastprint.Text = reader.Item(1)
                ' This value is only provisional, because the login query below overwrites
                ' ComboBox1 whenever the current user has a login row.
                ComboBox1.Text = reader.Item(2)
                txtreportdays.Text = reader.Item(3)
                txtvalideregdays.Text = reader.Item(4)
                cmbipdbill.Text = reader.Item(5)

                cmbonlinepayment.Text = reader.Item(21)
                cmbfastprintautooff.Text = reader.Item(24)
                cmbopdfastprint.Text = reader.Item(25)
                samplefastprint.Text = reader.Item(27)
                cmbsoftwarefeature.Text = reader.Item(33)
            End While
            reader.Close()
            ' The three rate columns are read by name, so unlike the query above they do not
            ' depend on column order.
            cmd = New OleDb.OleDbCommand("select testnamehositalrt1,testnamehositalrt2,testnamehositalrt3 from settingoption", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                txtrate1.Text = reader.Item(0)
                txtrate2.Text = reader.Item(1)
                txtrate3.Text = reader.Item(2)
            End While
            reader.Close()
            ' OleDb binds ? parameters by position, not by the @ name, so the value order must
            ' match the ? order. The user name comes from homepage.Label2user, and if no login row
            ' matches, ComboBox1 keeps the settingoption value.
            cmd = New OleDb.OleDbCommand("select type from login where username=?", cnt)
            cmd.Parameters.AddWithValue("@username", homepage.Label2user.Text)
            reader = cmd.ExecuteReader
            While reader.Read
                ComboBox1.Text = reader.Item(0)
            End While
            reader.Close()
        Catch ex As Exception
            ' Closes a reader that a failure left open mid-loop, so no open reader remains in the
            ' shared variable after the handler exits.
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' First step of the wipe gate. TextBox1 stays visible until a matching word is entered.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        TextBox1.Show()
    End Sub
    ''' <summary>
    ''' Acts only on Enter. The text must equal the fixed word exactly, case included. A match hides
    ''' the box and shows Button1. Anything else hides Button1 again, even if an earlier correct
    ''' entry had shown it.
    ''' </summary>
    Private Sub TextBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox1.KeyDown
        If e.KeyCode = Keys.Enter Then
            If TextBox1.Text = "cleardata" Then
                TextBox1.Hide()
                Button1.Show()
            Else
                MsgBox("SORRY PLEASE CORRECT TYPE ID NO")
                TextBox1.Show()
                Button1.Hide()
            End If
        End If
    End Sub
    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged

    End Sub
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' The update has no WHERE clause, so every settingoption row receives the same values.
        ' Values are bound in the order of the ? marks, so a new column needs its parameter at the
        ' same position. All values go in as text and Access must convert them. Text that does not
        ' fit a column's type fails here and is reported by the Catch, and nothing after it runs.
        If MsgBox("DO YOU WANT TO SAVE SETUP ", vbYesNo + vbInformation) = vbYes Then
            Try
                cmd = New OleDb.OleDbCommand("update settingoption set fastprint=?,reportdays=?,valideregdays=?" & _
                ",ipdnewreg=?" & _
                ",testnamehositalrt1=?" & _
                ",testnamehositalrt2=?" & _
                ",testnamehositalrt3=?" & _
                ",onlinepaymentenebal=?" & _
                ",fastprintautooff=?" & _
                ",opdfastprint=?" & _
                ",softwarefeature=?", cnt)
                cmd.Parameters.AddWithValue("@fastprint", cmbfastprint.Text)
                cmd.Parameters.AddWithValue("@reportdays", txtreportdays.Text)
                cmd.Parameters.AddWithValue("@valideregdays", txtvalideregdays.Text)
                cmd.Parameters.AddWithValue("@ipdnewreg", cmbipdbill.Text)
                cmd.Parameters.AddWithValue("@testnamehositalrt1", txtrate1.Text)
                cmd.Parameters.AddWithValue("@testnamehositalrt2", txtrate2.Text)
                cmd.Parameters.AddWithValue("@testnamehositalrt3", txtrate3.Text)
                cmd.Parameters.AddWithValue("@onlinepaymentenebal", cmbonlinepayment.Text)
                cmd.Parameters.AddWithValue("@fastprintautooff", cmbfastprintautooff.Text)
                cmd.Parameters.AddWithValue("@opdfastprint", cmbopdfastprint.Text)
                cmd.Parameters.AddWithValue("@softwarefeature", cmbsoftwarefeature.Text)
                cmd.ExecuteNonQuery()
                ' ComboBox1 is saved per user into login.type rather than into settingoption,
                ' matching where Load took its final value.
                cmd = New OleDb.OleDbCommand("update login set type=? where username=?", cnt)
                cmd.Parameters.AddWithValue("@type", ComboBox1.Text)
                cmd.Parameters.AddWithValue("@username", homepage.Label2user.Text)
                cmd.ExecuteNonQuery()
                ' Reads back the just-saved reportdays to move homepage's end date. For example, 7
                ' sets DateTimePicker3to to DATETIMEPIKER1today minus 7 days, while 1 leaves it as
                ' it is.
                cmd = New OleDb.OleDbCommand("select reportdays from settingoption ", cnt)
                reader = cmd.ExecuteReader
                While reader.Read
                    If reader.Item(0) = 1 Then
                    Else
                        ' Negating the field before Val gives a negative day count, so AddDays
                        ' moves backward from the today picker's date.
                        homepage.DateTimePicker3to.Value = homepage.DATETIMEPIKER1today.Value.AddDays(Val(-reader.Item(0)))
                    End If
                End While
                reader.Close()
                ' Each check compares the exact upper-case text, so a value outside these six
                ' opens no form yet still reaches the success message. For HOSPITAL, the homepage
                ' pathology menu is also hidden and disabled.
                If ComboBox1.Text = "PATHO" Then
                    AddOwnedForm(pathodashboard)
                    pathodashboard.Show()
                End If
                If ComboBox1.Text = "PATHO_ERP" Then
                    AddOwnedForm(lanviniapathoerp)
                    lanviniapathoerp.Show()
                End If
                If ComboBox1.Text = "ACCOUNTS" Then
                    AddOwnedForm(accountwork)
                    accountwork.Show()
                End If
                If ComboBox1.Text = "HOSPITAL" Then
                    AddOwnedForm(homepage)
                    homepage.Show()
                    homepage.PathlogyToolStripMenuItem.Visible = False
                    homepage.PathlogyToolStripMenuItem.Enabled = False
                End If
                If ComboBox1.Text = "ULTRSOUND" Then
                    AddOwnedForm(ultrasoundpage)
                    ultrasoundpage.Show()
                End If
                If ComboBox1.Text = "DR_PRESCRIBE" Then
                    AddOwnedForm(drprescribewindow)
                    drprescribewindow.Show()
                End If
                MsgBox("<----- SUCCESS- SETUP ---->")
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        AddOwnedForm(homepagesetup)
        homepagesetup.Show()
    End Sub
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        AddOwnedForm(Change_Password)
        Change_Password.Show()
    End Sub
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        AddOwnedForm(opdtextsetup)
        opdtextsetup.Show()
    End Sub
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        AddOwnedForm(defultaccountname)
        defultaccountname.Show()
    End Sub
    ''' <summary>
    ''' Turns one chosen normal value into '0' across testnamedetail. The match is exact: if
    ''' TextBox2 holds NA, every row whose normalvalue is NA changes. An empty TextBox2 matches only
    ''' empty strings, never nulls, since comparing null with '' is not true in SQL. The success
    ''' message shows even when no row matched, because the affected count is ignored.
    ''' </summary>
    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        ' The concatenation puts the literal '0' into the SQL as quoted text. Only the WHERE value
        ' is a parameter.
        cmd = New OleDb.OleDbCommand("update testnamedetail set normalvalue='" & 0 & "' where normalvalue=?", cnt)
        cmd.Parameters.AddWithValue("@normalvalue", TextBox2.Text)
        cmd.ExecuteNonQuery()
        MsgBox("< - - - success - - - >")
    End Sub
    ''' <summary>
    ''' Button12 is the caller here of the null fill below.
    ''' </summary>
    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        testnamedetaildbnullsetup()
    End Sub
    ''' <summary>
    ''' Fills nulls with '0' across testnamedetail using one update per column, so a row with nulls
    ''' in several columns is fixed in each of them. Rows already filled are not touched, so running
    ''' it again changes nothing more. There is no Try, so a failing update stops the rest while
    ''' keeping the columns done before it.
    ''' </summary>
    Sub testnamedetaildbnullsetup()
        cmd = New OleDb.OleDbCommand("update testnamedetail set normalvalue='" & 0 & "' where normalvalue is null", cnt)
        cmd.ExecuteNonQuery()
        cmd = New OleDb.OleDbCommand("update testnamedetail set testid='" & 0 & "' where testid is null", cnt)
        cmd.ExecuteNonQuery()
        cmd = New OleDb.OleDbCommand("update testnamedetail set uppervalue='" & 0 & "' where uppervalue is null", cnt)
        cmd.ExecuteNonQuery()
        cmd = New OleDb.OleDbCommand("update testnamedetail set lowervalue='" & 0 & "' where lowervalue is null", cnt)
        cmd.ExecuteNonQuery()
        cmd = New OleDb.OleDbCommand("update testnamedetail set unit='" & 0 & "' where unit is null", cnt)
        cmd.ExecuteNonQuery()
        cmd = New OleDb.OleDbCommand("update testnamedetail set ascno='" & 0 & "' where ascno is null", cnt)
        cmd.ExecuteNonQuery()
        cmd = New OleDb.OleDbCommand("update testnamedetail set parameter2print='" & 0 & "' where parameter2print is null", cnt)
        cmd.ExecuteNonQuery()
        cmd = New OleDb.OleDbCommand("update testnamedetail set remarks='" & 0 & "' where remarks is null", cnt)
        cmd.ExecuteNonQuery()
        cmd = New OleDb.OleDbCommand("update testnamedetail set remarks2='" & 0 & "' where remarks2 is null", cnt)
        cmd.ExecuteNonQuery()
        cmd = New OleDb.OleDbCommand("update testnamedetail set savepametertestname='" & 0 & "' where savepametertestname is null", cnt)
        cmd.ExecuteNonQuery()
        cmd = New OleDb.OleDbCommand("update testnamedetail set commant1='" & 0 & "' where commant1 is null", cnt)
        cmd.ExecuteNonQuery()
        cmd = New OleDb.OleDbCommand("update testnamedetail set commant2='" & 0 & "' where commant2 is null", cnt)
        cmd.ExecuteNonQuery()
        cmd = New OleDb.OleDbCommand("update testnamedetail set commant3='" & 0 & "' where commant3 is null", cnt)
        cmd.ExecuteNonQuery()
        cmd = New OleDb.OleDbCommand("update testnamedetail set commant4='" & 0 & "' where commant4 is null", cnt)
        cmd.ExecuteNonQuery()
        cmd = New OleDb.OleDbCommand("update testnamedetail set commant5='" & 0 & "' where commant5 is null", cnt)
        cmd.ExecuteNonQuery()
        cmd = New OleDb.OleDbCommand("update testnamedetail set commant6='" & 0 & "' where commant6 is null", cnt)
        cmd.ExecuteNonQuery()
        cmd = New OleDb.OleDbCommand("update testnamedetail set commant7='" & 0 & "' where commant7 is null", cnt)
        cmd.ExecuteNonQuery()
        cmd = New OleDb.OleDbCommand("update testnamedetail set commant8='" & 0 & "' where commant8 is null", cnt)
        cmd.ExecuteNonQuery()
        cmd = New OleDb.OleDbCommand("update testnamedetail set commant9='" & 0 & "' where commant9 is null", cnt)
        cmd.ExecuteNonQuery()
        cmd = New OleDb.OleDbCommand("update testnamedetail set commant10='" & 0 & "' where commant10 is null", cnt)
        cmd.ExecuteNonQuery()
        cmd = New OleDb.OleDbCommand("update testnamedetail set commant11='" & 0 & "' where commant11 is null", cnt)
        cmd.ExecuteNonQuery()
        MsgBox("<-  - SUCCESS TEST NAME DETAIL DBNULL - ->")
    End Sub
    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        AddOwnedForm(watermarksetup)
        watermarksetup.Show()
    End Sub
    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        AddOwnedForm(sampleentrysetup)
        sampleentrysetup.Show()
    End Sub
    ''' <summary>
    ''' Shows PictureBox1 while checked and hides it otherwise. Load always starts it hidden.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked = True Then
            PictureBox1.Show()
        Else
            PictureBox1.Hide()
        End If
    End Sub
    ''' <summary>
    ''' Closing this form also closes every form it opened through AddOwnedForm.
    ''' </summary>
    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        Me.Close()
    End Sub
    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        AddOwnedForm(pathoerpsetup)
        pathoerpsetup.Show()
    End Sub
    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        AddOwnedForm(drprescribesetup)
        drprescribesetup.Show()
    End Sub
    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        AddOwnedForm(accountsetup)
        accountsetup.Show()
    End Sub
    Private Sub Button19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button19.Click
        AddOwnedForm(receiptsetup)
        receiptsetup.Show()
    End Sub
    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click
        AddOwnedForm(ipdservicesetup)
        ipdservicesetup.Show()
    End Sub
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click

    End Sub
    Private Sub Button21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button21.Click
        AddOwnedForm(dischargesummarysetup)
        dischargesummarysetup.Show()
    End Sub

End Class
