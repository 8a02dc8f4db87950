' Runs the sign-in window. On load it connects and reads the SMS gateway, setup flags, company
' list and auto-fill settings. On OK it copies the database file into the BACKUP folder and checks
' the user id and password against the login table. It then fills company details into the home
' and account screens, opens the screen chosen by the user's type, and records the login and
' attendance. Every query reuses the shared cmd, reader and cnt objects, so each step reassigns
' cmd and reader in turn and relies on connect() having run in the load handler first. Failed
' logins are logged and counted in lblnoof, which closes the window at three, and picking certain
' entries in the company combo box copies the database and report files into backup folders.
Imports System.Data.OleDb
Imports System.IO
Imports System.Data.SqlClient
Public Class login
    Dim h As String
    Dim pcname As String
    ''' <summary>
    ''' Company mobile number, read from column 10 of the last companyinfo row in the load handler
    ''' and placed into the WhatsApp link built after a successful login; it stays empty until that
    ''' load query has run.
    ''' </summary>
    Dim companymob As String
    ''' <summary>
    ''' Takes a copy of the database, then authenticates. On success it fills the target screens,
    ''' opens one according to the login type, and writes a login row and today's attendance. On
    ''' failure it logs the attempt and counts it. The copy runs before the credentials are checked,
    ''' so every press, including a failed one, leaves a copy behind.
    ''' </summary>
    Private Sub btnform1ok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnform1ok.Click
        'BACKUP OF DATABASE
        Try
            Dim yy As String
            yy = Application.StartupPath & "\BACKUP\" & Now.Day & "\" & Now.Month & "\" & Now.Year & " " & Now.Hour & ":" & Now.Minute & ":" & Now.Second & txtuserid.Text & ".mdb"
            Dim firstdbdatafolder = Application.StartupPath & "\tortanix1.mdb"
            Dim destination As String
            ' Date and time parts are joined with hyphens and are not zero-padded, so a login at
            ' 9:07:02 ends in -9-7-2- followed by the user id and OPEN.mdb. File.Copy does not
            ' overwrite, so a second press by the same user within the same second throws; a
            ' missing BACKUP folder throws too. Either way the Catch only shows the message and
            ' sign-in carries on.
            destination = Application.StartupPath & "\BACKUP\" & Now.Day & "-" & Now.Month & "-" & Now.Year & "-" & Now.Hour & "-" & Now.Minute & "-" & Now.Second & "-" & txtuserid.Text & "OPEN.mdb"
            System.IO.File.Copy(firstdbdatafolder, destination)


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        Try
            Dim h As String
            Dim inchargeid As Integer
            ' OleDb binds ? placeholders by position, not by name, so the username parameter must
            ' be added before the password one; the @ names are only labels.
            cmd = New OleDbCommand("select * from login where username=? and password=?", cnt)
            cmd.Parameters.AddWithValue("@username", txtuserid.Text)
            cmd.Parameters.AddWithValue("@password", Txtpassword.Text)
            reader = cmd.ExecuteReader()
            ' Only the first matching row is read; HasRows is true when any login row matched both
            ' fields.
            reader.Read()
            If reader.HasRows Then
                ' incharge is shared state that holds the signed-in id for other screens.
                incharge = txtuserid.Text
                Me.Hide()
                homepage.Labelcompany.Text = ComboBox1.Text
                homepage.Label7.Text = ComboBox1.Text
                homepage.Label2user.Text = txtuserid.Text
                homepage.Label6path.Text = Application.StartupPath

                accountwork.txtusername.Text = txtuserid.Text
                ' Column 2 of the login row, counted in the table's own column order because the
                ' query uses *, is shown as the account type.
                accountwork.lblaccounttype.Text = reader.Item(2)
                accountwork.Label6path.Text = Application.StartupPath

                greenvegetablework.lblusername.Text = txtuserid.Text
                greenvegetablework.Labelcompany.Text = ComboBox1.Text
                accountwork.Labelcompany.Text = ComboBox1.Text
                ' Details are looked up by the name selected in ComboBox1. If several rows share
                ' that name, the loop leaves the last row's values on the labels. If none match,
                ' the labels keep whatever they already held.
                cmd = New OleDbCommand("select address1,address2,emailid,website,regno,mobileno,cityname,statename,companygstno,upiidno,payername from companyinfo where companyname=?", cnt)
                cmd.Parameters.AddWithValue("@companyname", ComboBox1.Text)
                reader = cmd.ExecuteReader
                While (reader.Read())
                    ' Appending an empty string is the usual idiom to turn each field into text,
                    ' so a null column shows as blank.
                    homepage.Labeladd1.Text = reader(0) & ""
                    homepage.Labeladd2.Text = reader(1) & ""
                    homepage.lblemailid.Text = reader(2) & ""
                    homepage.lblwebsite.Text = reader(3) & ""
                    homepage.lblregno.Text = reader(4) & ""
                    homepage.lblmobileno1.Text = reader(5) & ""
                    ' The mobile number fills two home page labels.
                    homepage.Labelmob1.Text = reader(5) & ""
                    homepage.lblcityname.Text = reader(6) & ""
                    homepage.lblstatename.Text = reader(7) & ""
                    ' The two address lines are joined with a comma and a space, so when both are
                    ' blank the label shows just ", ".
                    accountwork.Labeladdress1.Text = reader(0) & ", " & reader(1)
                    accountwork.Labelmobileno.Text = reader(5) & ""
                    accountwork.Labelstate.Text = reader(7) & ""
                    accountwork.Labelgstno.Text = reader(8) & ""
                    accountwork.txtupiname.Text = reader(9) & ""
                    accountwork.txtpayername.Text = reader(10) & ""
                End While
                reader.Close()
                Try
                    ' A second query reads only the user's type, and the branch taken below
                    ' depends on its exact text.
                    cmd = New OleDbCommand("select type from login where username=?", cnt)
                    cmd.Parameters.AddWithValue("@username", txtuserid.Text)
                    reader = cmd.ExecuteReader()
                    While reader.Read()
                        ' Each type opens its own screen as a form owned by this one; any type
                        ' text not listed in these branches falls through to the ultrasound page.
                        If (reader.Item(0) = "PATHO") Then
                            Me.AddOwnedForm(pathodashboard)
                            pathodashboard.Show()
                        ElseIf (reader.Item(0) = "HOSPITAL_PATHO") Then
                            Me.AddOwnedForm(homepage)
                            homepage.Show()
                        ElseIf (reader.Item(0) = "VEG_WORK") Then
                            Me.AddOwnedForm(accountwork)
                            accountwork.Show()
                            Me.AddOwnedForm(greenvegetablework)
                            greenvegetablework.Show()
                        ElseIf (reader.Item(0) = "ACCOUNTS") Then
                            Me.AddOwnedForm(accountwork)
                            accountwork.Show()
                        ElseIf (reader.Item(0) = "SERVICEWORK") Then
                            Me.AddOwnedForm(serviceform)
                            serviceform.Show()
                        ElseIf (reader.Item(0) = "HOSPITAL") Then
                            ' HOSPITAL reuses the home page but hides and disables its pathology
                            ' menu, and unlike the other branches does not make the page an owned
                            ' form.
                            homepage.Show()
                            homepage.PathlogyToolStripMenuItem.Visible = False
                            homepage.PathlogyToolStripMenuItem.Enabled = False
                        ElseIf (reader.Item(0) = "PATHO_ERP") Then
                            Me.AddOwnedForm(softwizpathoerp)
                            softwizpathoerp.Show()
                        ElseIf (reader.Item(0) = "DR_PRESCRIBE") Then
                            Me.AddOwnedForm(drprescribewindow)
                            drprescribewindow.Show()
                        ElseIf (reader.Item(0) = "HOSPITAL_EYE") Then
                            Me.AddOwnedForm(evlazoeyehomepage)
                            evlazoeyehomepage.Show()
                            ' The eye home page receives the user id only after it has been shown.
                            evlazoeyehomepage.lblusernameeye.Text = txtuserid.Text
                        Else
                            Me.AddOwnedForm(ultrasoundpage)
                            ultrasoundpage.Show()
                        End If
                        ' Ten positional values are inserted, so they must match userwork's column
                        ' order. They are LOGIN and OPEN, zeros in four columns, today's date as
                        ' dd-MM-yyyy twice, the user id through the single ? parameter, and the
                        ' clock text that Timer1 keeps in lbltime.
                        cmd = New OleDbCommand("insert into userwork values('LOGIN','OPEN','" & 0 & "','" & Now.Date.ToString("dd-MM-yyyy") & "','" & 0 & "','" & 0 & "','" & 0 & "',?,'" & lbltime.Text & "','" & Now.Date.ToString("dd-MM-yyyy") & "' )", cnt)
                        cmd.Parameters.AddWithValue("@username", txtuserid.Text)
                        cmd.ExecuteNonQuery()
                        Try
                            ' When the whatsapp row in blocksms has id 0, a WhatsApp send link
                            ' carrying companymob is opened through the shell; any other id, or no
                            ' row, skips it.
                            cmd = New OleDbCommand("select id from blocksms where type='whatsapp'", cnt)
                            reader = cmd.ExecuteReader()
                            While reader.Read()
                                If (reader.Item(0) = 0) Then

                                    Process.Start("https://api.whatsapp.com/send?phone=91Hi%20%'" & companymob & "'&text=Hi%20%20%20'" & companymob & "'%20%F0%9F%91%8B,%20%F0%9F%A5%BC%20+%20%20+%20+%20a%20+%20%F0%9F%92%8A%20+%20:%20+%20+%20%20.%20%20:%20")
                                End If

                            End While
                            reader.Close()

                            ' Date literals between # marks are read month first in this SQL
                            ' dialect, hence MM-dd-yyyy; using the same day for both ends of
                            ' BETWEEN limits the check to the picker's date.
                            cmd = New OleDbCommand("select * from staffattandance where staffname=? and attdate between #" & DATETIMEPIKER1today.Value.ToString("MM-dd-yyyy") & "# and #" & DATETIMEPIKER1today.Value.ToString("MM-dd-yyyy") & "# ", cnt)
                            cmd.Parameters.AddWithValue("@staffname", txtuserid.Text)

                            reader = cmd.ExecuteReader()
                            ' An existing row for the day means attendance is already marked, so a
                            ' second login on the same day adds nothing.
                            If reader.HasRows Then
                                reader.Close()


                            Else

                                reader.Close()

                                ' Marks the user present with 'P'. The picker's display text fills
                                ' two date columns, alongside the clock text and the two-digit day
                                ' of month, for example "07" on the 7th. These six values must
                                ' follow staffattandance's column order.
                                cmd = New OleDbCommand("insert into staffattandance values(?,'P','" & DATETIMEPIKER1today.Text & "','" & lbltime.Text & "','" & DATETIMEPIKER1today.Value.ToString("dd") & "','" & DATETIMEPIKER1today.Text & "')", cnt)
                                cmd.Parameters.AddWithValue("@staffname", txtuserid.Text)
                                cmd.ExecuteNonQuery()

                            End If
                            reader.Close()
                        Catch ex As Exception
                            MsgBox(ex.Message)
                        End Try
                        ' Returning here ends the handler after the first type row, so even if the
                        ' id appears in several login rows only one screen opens and one login row
                        ' is written.
                        Return
                    End While
                    reader.Close()


                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            Else
                ' Wrong id or password: the alert is shown, the attempt is logged and the counter
                ' in lblnoof advances.
                Me.AddOwnedForm(massagealert)
                massagealert.Show()
                massagealert.lblalertname.Text = "User Id or Password is incorrect"
                ' The typed user id fills the first two ? slots and the home page's current user
                ' label fills the third. lblnoof is written before it is incremented, so each
                ' failure logs the count as it stood beforehand.
                cmd = New OleDbCommand("insert into userwork values('LOGIN','incorrect password',?,'" & DATETIMEPIKERreg.Text & "',?,'" & lblnoof.Text & "','" & lblnoof.Text & "',?,'" & lbltime.Text & "','" & DATETIMEPIKERreg.Text & "' )", cnt)
                cmd.Parameters.AddWithValue("@username", txtuserid.Text)
                cmd.Parameters.AddWithValue("@username2", txtuserid.Text)
                cmd.Parameters.AddWithValue("@user", homepage.Label2user.Text)
                cmd.ExecuteNonQuery()

                Txtpassword.Select()
                ' Val treats an empty or non-numeric label as 0, so from an empty or zero start
                ' the label reads 1, 2 and 3 on successive failures.
                lblnoof.Text = Val(lblnoof.Text) + 1
                ' The label text is compared with the number 3 through VB's implicit conversion,
                ' so text "3" matches and the third failure closes the window.
                If lblnoof.Text = Val(3) Then
                    Me.AddOwnedForm(massagealert)
                    massagealert.Show()
                    massagealert.lblalertname.Text = "Sorry You Are No Authorised user"
                    Me.Close()
                End If
                Return
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Prepares the sign-in window. It opens the connection, loads the gateway settings, decides
    ''' whether the first-run setup or update screen appears, fills the company list and applies the
    ''' auto-fill option. connect() has to run before any query here because each one uses cnt.
    ''' </summary>
    Private Sub login_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        DATETIMEPIKERreg.Hide()
        txtrefpersonname.Hide()
        PictureBox2.Hide()
        connect()
        ' The SMS gateway address that the screens send through, from the saved api row (none
        ' before the setup screen has made the table).
        Try
            cmd = New OleDbCommand("select api1,api2 from api", cnt)
            reader = cmd.ExecuteReader()
            While reader.Read()
                ' With several api rows, the last one read is kept.
                apistr = reader.Item(0)
                apistr1 = reader.Item(1)
            End While
            reader.Close()
        Catch ex As Exception
        End Try
        DataGridView1.Hide()
        ' This query sits outside any Try, so an error here is not caught by this handler. A
        ' runsetupauto of 1 opens the first-run setup screen, and any other value closes it.
        cmd = New OleDbCommand("select runsetupauto from settingoption", cnt)
        reader = cmd.ExecuteReader()

        While reader.Read()
            If (reader.Item(0) = 1) Then
                Me.AddOwnedForm(runsetupfirsttime)
                runsetupfirsttime.Show()
            Else
                runsetupfirsttime.Close()
            End If
        End While

        reader.Close()
        PictureBox1.Hide()
        Try
            cmd = New OleDbCommand("select * from companyinfo", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                ' Each company name is added to the list and also made the current text, so after
                ' the loop the last row is selected; that row's columns 13 and 10 fill the
                ' reference name and companymob.
                ComboBox1.Items.Add(reader.Item(0))
                ComboBox1.Text = reader.Item(0)
                txtrefpersonname.Text = reader.Item(13)
                companymob = reader.Item(10)
            End While
            reader.Close()

            ' With no companyinfo rows the text stays empty, which sends the user to the update
            ' screen.
            If ComboBox1.Text = "" Then
                Me.AddOwnedForm(updatesoftware)
                updatesoftware.Show()
            End If


            cmd = New OleDbCommand("select softwaretype from settingoption", cnt)
            reader = cmd.ExecuteReader

            While reader.Read
                ' softwaretype decides which picture boxes show: ACCOUNTS shows PictureBox1,
                ' HOSPITAL shows picupdate1, and PATHO_ERP shows PictureBox2 and picupdate1. Any
                ' other value leaves visibility as set above.
                If reader.Item(0) = "ACCOUNTS" Then
                    PictureBox1.Show()
                    picupdate1.Hide()

                End If

                If reader.Item(0) = "HOSPITAL" Then
                    PictureBox1.Hide()
                    picupdate1.Show()
                End If


                If reader.Item(0) = "PATHO_ERP" Then
                    PictureBox2.Show()
                    picupdate1.Show()
                End If

            End While
            reader.Close()

            cmd = New OleDbCommand("select passwordenebal from salessetup", cnt)
            reader = cmd.ExecuteReader

            While reader.Read
                ' A passwordenebal of 1 pre-fills the Admin credentials and puts focus on OK;
                ' otherwise both boxes are cleared and focus goes to the user id.
                If reader.Item(0) = 1 Then
                    txtuserid.Text = "Admin"
                    ' When it changes the password text, this assignment raises
                    ' Txtpassword_TextChanged, which looks up the user id already set to Admin.
                    Txtpassword.Text = "Admin"
                    btnform1ok.Select()
                Else
                    txtuserid.Text = ""
                    Txtpassword.Text = ""
                    txtuserid.Select()
                End If
                ' Only the first salessetup row is used, because Return leaves the handler at
                ' once.
                Return
            End While
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub btnform1cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnform1cancel.Click

        Me.Close()
    End Sub

    ''' <summary>
    ''' Enter checks that the typed user id exists before moving on, and F3 lists every user and
    ''' type in the grid.
    ''' </summary>
    Private Sub txtuserid_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtuserid.KeyDown
        If e.KeyCode = Keys.Enter Then
            cmd = New OleDbCommand("select * from login where username=?", cnt)
            cmd.Parameters.AddWithValue("@username", txtuserid.Text)
            reader = cmd.ExecuteReader()
            ' An unknown id shows the alert and keeps focus in the id box; a known one moves focus
            ' to the next control in tab order.
            If reader.HasRows Then
            Else
                Me.AddOwnedForm(massagealert)
                massagealert.Show()
                massagealert.lblalertname.Text = "Sorry User Name Not Match"

                txtuserid.Select()
                Return
            End If
            reader.Close()
            SendKeys.Send("{tab}")
        End If

        If e.KeyCode = Keys.F3 Then
            txtrefpersonname.Show()
            DataGridView1.Show()
            DataGridView1.Rows.Clear()
            cmd = New OleDbCommand("select username,type from login", cnt)
            reader = cmd.ExecuteReader()

            While reader.Read()
                ' Each row overwrites the id box, so it ends up holding the last username read.
                txtuserid.Text = reader.Item(0)
                DataGridView1.Rows.Add(reader.Item(0), reader.Item(1))
            End While
            reader.Close()
        End If

    End Sub

    Private Sub txtuserid_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtuserid.TextChanged
    End Sub

    ''' <summary>
    ''' Clicking into the password box repeats the user id check, using a message box instead of the
    ''' alert form.
    ''' </summary>
    Private Sub Txtpassword_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txtpassword.Click
        cmd = New OleDbCommand("select * from login where username=?", cnt)
        cmd.Parameters.AddWithValue("@username", txtuserid.Text)
        reader = cmd.ExecuteReader()
        If reader.HasRows Then
        Else

            MsgBox("<-- Sorry User Name Not Match -->")
            txtuserid.Select()
            Return
        End If
        reader.Close()

    End Sub

    Private Sub Txtpassword_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Txtpassword.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Enter acts as Tab here, moving focus to the next control.
            SendKeys.Send("{tab}")
        End If


    End Sub

    ''' <summary>
    ''' Runs on every change to the password text, including the assignments in the load handler.
    ''' Each keystroke therefore queries the login table, and an unknown user id brings up the
    ''' alert.
    ''' </summary>
    Private Sub Txtpassword_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txtpassword.TextChanged
        cmd = New OleDbCommand("select * from login where username=?", cnt)
        cmd.Parameters.AddWithValue("@username", txtuserid.Text)
        reader = cmd.ExecuteReader()
        If reader.HasRows Then
        Else
            Me.AddOwnedForm(massagealert)
            massagealert.Show()
            massagealert.lblalertname.Text = "Sorry User Name Not Match"

            txtuserid.Select()
            Return
        End If
        reader.Close()

    End Sub

    Private Sub btnform1ok_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles btnform1ok.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Same Enter-as-Tab handling as the password box.
            SendKeys.Send("{tab}")
        End If
    End Sub

    ''' <summary>
    ''' Opens the password settings screen only when a user id has been typed.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        If txtuserid.Text = "" Then
            MsgBox("<- Please Enter Correct Use Name ->")
        Else
            Me.AddOwnedForm(settingpassword)
            settingpassword.Show()
        End If
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub

    Private Sub Timer1_Tick_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Keeps lbltime at the current time of day. That text is what the login, failure and
        ' attendance rows record, so rows written before the first tick get the label's initial
        ' text.
        lbltime.Text = TimeOfDay
        Return
    End Sub

    Private Sub Label26dataname_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label26dataname.Click
    End Sub
    Sub backupdriveonline()
    End Sub
    Private Sub ComboBox1_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ComboBox1.KeyDown

    End Sub


    ''' <summary>
    ''' Entries chosen in the company list can act as commands: BACKUP_DRIVE, BACKUP_OFFLINE and a
    ''' web address each trigger an action, while a company name does nothing here.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged

        If ComboBox1.Text = "BACKUP_DRIVE" Then


            ' Folders are created under the application directory, with BACKUP_DRIVE made before
            ' its productpic subfolder.
            Dim firstbackupdatfolder As String = My.Application.Info.DirectoryPath

            If Not IO.Directory.Exists(firstbackupdatfolder & "\BACKUP_DRIVE") Then
                System.IO.Directory.CreateDirectory(firstbackupdatfolder & "\BACKUP_DRIVE")
            Else

            End If

            If Not IO.Directory.Exists(firstbackupdatfolder & "\BACKUP_DRIVE\productpic") Then
                System.IO.Directory.CreateDirectory(firstbackupdatfolder & "\BACKUP_DRIVE\productpic")
            Else

            End If
            Try
                ' The database copy is deleted first because File.Copy here does not overwrite;
                ' File.Delete does nothing when the file is absent.
                File.Delete(Application.StartupPath & "\BACKUP_DRIVE\tortanix1.mdb")
                File.Copy(Application.StartupPath & "\tortanix1.mdb", Application.StartupPath & "\BACKUP_DRIVE\tortanix1.mdb")


            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

            Try
                ' A second copy carries today's date as dd-MM-yyyy, so each day keeps its own file
                ' while the undated one is replaced on every run.
                File.Delete(Application.StartupPath & "\BACKUP_DRIVE\tortanix1-" & Now.Date.ToString("dd-MM-yyyy") & ".mdb")
                File.Copy(Application.StartupPath & "\tortanix1.mdb", Application.StartupPath & "\BACKUP_DRIVE\tortanix1-" & Now.Date.ToString("dd-MM-yyyy") & ".mdb")

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

            Try

                ' Each remaining copy sits in its own Try with an empty Catch, so a missing source
                ' or an existing target is skipped silently and the rest continue. These targets
                ' are not deleted first, so a file already in BACKUP_DRIVE keeps its earlier copy.
                File.Copy(Application.StartupPath & "\evlazo.exe", Application.StartupPath & "\BACKUP_DRIVE\evlazo.exe")
            Catch ex As Exception

            End Try
            Try

                File.Copy(Application.StartupPath & "\registration.rpt", Application.StartupPath & "\BACKUP_DRIVE\registration.rpt")
            Catch ex As Exception

            End Try
            Try
                File.Copy(Application.StartupPath & "\sample.rpt", Application.StartupPath & "\BACKUP_DRIVE\sample.rpt")
            Catch ex As Exception

            End Try
            Try

                File.Copy(Application.StartupPath & "\receipt.rpt", Application.StartupPath & "\BACKUP_DRIVE\receipt.rpt")
            Catch ex As Exception

            End Try

            Try
                File.Copy(Application.StartupPath & "\taxinv.rpt", Application.StartupPath & "\BACKUP_DRIVE\taxinv.rpt")
            Catch ex As Exception

            End Try

            Try
                File.Copy(Application.StartupPath & "\IGSTINV.rpt", Application.StartupPath & "\BACKUP_DRIVE\IGSTINV.rpt")
            Catch ex As Exception

            End Try

            Try
                File.Copy(Application.StartupPath & "\incomeexp.rpt", Application.StartupPath & "\BACKUP_DRIVE\incomeexp.rpt")
            Catch ex As Exception

            End Try

            Try
                File.Copy(Application.StartupPath & "\opd.rpt", Application.StartupPath & "\BACKUP_DRIVE\opd.rpt")
            Catch ex As Exception

            End Try
            Try
                File.Copy(Application.StartupPath & "\birthcer.rpt", Application.StartupPath & "\BACKUP_DRIVE\birthcer.rpt")
            Catch ex As Exception

            End Try
            Try
                File.Copy(Application.StartupPath & "\deathcer.rpt", Application.StartupPath & "\BACKUP_DRIVE\deathcer.rpt")
            Catch ex As Exception

            End Try
            Try
                File.Copy(Application.StartupPath & "\dischargebill.rpt", Application.StartupPath & "\BACKUP_DRIVE\dischargebill.rpt")
            Catch ex As Exception

            End Try


            Try
                File.Copy(Application.StartupPath & "\ipdservice.rpt", Application.StartupPath & "\BACKUP_DRIVE\ipdservice.rpt")
            Catch ex As Exception

            End Try
            Try
                File.Copy(Application.StartupPath & "\roombooking.rpt", Application.StartupPath & "\BACKUP_DRIVE\roombooking.rpt")
            Catch ex As Exception

            End Try
            Try
                File.Copy(Application.StartupPath & "\riskbond.rpt", Application.StartupPath & "\BACKUP_DRIVE\riskbond.rpt")
            Catch ex As Exception

            End Try
            Try
                File.Copy(Application.StartupPath & "\dischargereport.rpt", Application.StartupPath & "\BACKUP_DRIVE\dischargereport.rpt")
            Catch ex As Exception

            End Try

            Try
                File.Copy(Application.StartupPath & "\incomeexp.rpt", Application.StartupPath & "\BACKUP_DRIVE\incomeexp.rpt")
            Catch ex As Exception

            End Try

            Try
                File.Copy(Application.StartupPath & "\opd.rpt", Application.StartupPath & "\BACKUP_DRIVE\opd.rpt")
            Catch ex As Exception

            End Try
            Try
                File.Copy(Application.StartupPath & "\receipt.rpt", Application.StartupPath & "\BACKUP_DRIVE\receipt.rpt")
            Catch ex As Exception

            End Try

            Try
                File.Copy(Application.StartupPath & "\registration.rpt", Application.StartupPath & "\BACKUP_DRIVE\registration.rpt")
            Catch ex As Exception

            End Try

            Try
                File.Copy(Application.StartupPath & "\registrationreport.rpt", Application.StartupPath & "\BACKUP_DRIVE\registrationreport.rpt")
            Catch ex As Exception

            End Try

            Try
                File.Copy(Application.StartupPath & "\sample.rpt", Application.StartupPath & "\BACKUP_DRIVE\sample.rpt")
            Catch ex As Exception

            End Try


            Try
                File.Copy(Application.StartupPath & "\GenCode128.dll", Application.StartupPath & "\BACKUP_DRIVE\GenCode128.dll")
            Catch ex As Exception

            End Try
            Try
                File.Copy(Application.StartupPath & "\Microsoft.Office.Interop.Excel.dll", Application.StartupPath & "\BACKUP_DRIVE\Microsoft.Office.Interop.Excel.dll")
            Catch ex As Exception

            End Try

            Try
                File.Copy(Application.StartupPath & "\Microsoft.Vbe.Interop.dll", Application.StartupPath & "\BACKUP_DRIVE\Microsoft.Vbe.Interop.dll")
            Catch ex As Exception

            End Try

            Try
                File.Copy(Application.StartupPath & "\patientpic", Application.StartupPath & "\BACKUP_DRIVE\patientpic")
            Catch ex As Exception

            End Try
            Try
                File.Copy(Application.StartupPath & "\productpic", Application.StartupPath & "\BACKUP_DRIVE\productpic")
            Catch ex As Exception

            End Try
            Try
                File.Copy(Application.StartupPath & "\productpic\noproduct.jpg", Application.StartupPath & "\BACKUP_DRIVE\productpic\noproduct.jpg")
            Catch ex As Exception

            End Try

            ' The backupdrive screen opens once the copies are done, whatever failed.
            Me.AddOwnedForm(backupdrive)
            backupdrive.Show()
        End If

        If ComboBox1.Text = "BACKUP_OFFLINE" Then
            backupoffline()
            ' The success message appears regardless of outcome, because backupoffline swallows
            ' every copy error.
            MsgBox("<--- Success Backup Offline -->")
        End If

        If ComboBox1.Text = "www.evlazo.example" Then
            ' The entry's text is handed to the shell to open as a web address.
            Process.Start("www.evlazo.example")
        End If

    End Sub
    ''' <summary>
    ''' Copies the database and report files into a folder named BACKUP_ followed by the date
    ''' picker's display text, so the folder name follows the picker's format. No copy overwrites,
    ''' so a second run on the same day keeps the first copies.
    ''' </summary>
    Sub backupoffline()
        Dim firstbackupdatfolder As String = My.Application.Info.DirectoryPath

        If Not IO.Directory.Exists(firstbackupdatfolder & "\BACKUP_" & DATETIMEPIKER1today.Text) Then
            System.IO.Directory.CreateDirectory(firstbackupdatfolder & "\BACKUP_" & DATETIMEPIKER1today.Text)
        Else

        End If

        Try
            ' Both database copies share one Try, so if the undated copy fails because it already
            ' exists, the dated one is skipped as well.
            File.Copy(Application.StartupPath & "\tortanix1.mdb", Application.StartupPath & "\BACKUP_" & DATETIMEPIKER1today.Text & "\tortanix1.mdb")
            File.Copy(Application.StartupPath & "\tortanix1.mdb", Application.StartupPath & "\BACKUP_" & DATETIMEPIKER1today.Text & "\tortanix1-" & Now.Date.ToString("dd-MM-yyyy") & ".mdb")


        Catch ex As Exception

        End Try

        Try

            ' Each further file is copied in its own Try, and files that are absent are skipped
            ' without notice.
            File.Copy(Application.StartupPath & "\evlazo.exe", Application.StartupPath & "\BACKUP_" & DATETIMEPIKER1today.Text & "\evlazo.exe")
        Catch ex As Exception

        End Try
        Try

            File.Copy(Application.StartupPath & "\registration.rpt", Application.StartupPath & "\BACKUP_" & DATETIMEPIKER1today.Text & "\registration.rpt")
        Catch ex As Exception

        End Try
        Try
            File.Copy(Application.StartupPath & "\sample.rpt", Application.StartupPath & "\BACKUP_" & DATETIMEPIKER1today.Text & "\sample.rpt")
        Catch ex As Exception

        End Try
        Try

            File.Copy(Application.StartupPath & "\receipt.rpt", Application.StartupPath & "\BACKUP_" & DATETIMEPIKER1today.Text & "\receipt.rpt")
        Catch ex As Exception

        End Try

        Try
            File.Copy(Application.StartupPath & "\taxinv.rpt", Application.StartupPath & "\BACKUP_" & DATETIMEPIKER1today.Text & "\taxinv.rpt")
        Catch ex As Exception

        End Try

        Try
            File.Copy(Application.StartupPath & "\IGSTINV.rpt", Application.StartupPath & "\BACKUP_" & DATETIMEPIKER1today.Text & "\IGSTINV.rpt")
        Catch ex As Exception

        End Try

        Try
            File.Copy(Application.StartupPath & "\incomeexp.rpt", Application.StartupPath & "\BACKUP_" & DATETIMEPIKER1today.Text & "\incomeexp.rpt")
        Catch ex As Exception

        End Try

        Try
            File.Copy(Application.StartupPath & "\opd.rpt", Application.StartupPath & "\BACKUP_" & DATETIMEPIKER1today.Text & "\opd.rpt")
        Catch ex As Exception

        End Try
        Try
            File.Copy(Application.StartupPath & "\birthcer.rpt", Application.StartupPath & "\BACKUP_" & DATETIMEPIKER1today.Text & "\birthcer.rpt")
        Catch ex As Exception

        End Try
        Try
            File.Copy(Application.StartupPath & "\deathcer.rpt", Application.StartupPath & "\BACKUP_" & DATETIMEPIKER1today.Text & "\deathcer.rpt")
        Catch ex As Exception

        End Try
        Try
            File.Copy(Application.StartupPath & "\dischargebill.rpt", Application.StartupPath & "\BACKUP_" & DATETIMEPIKER1today.Text & "\dischargebill.rpt")
        Catch ex As Exception

        End Try

        Try
            File.Copy(Application.StartupPath & "\dischargereport.rpt", Application.StartupPath & "\BACKUP_" & DATETIMEPIKER1today.Text & "\dischargereport.rpt")
        Catch ex As Exception

        End Try

        Try
            File.Copy(Application.StartupPath & "\incomeexp.rpt", Application.StartupPath & "\BACKUP_" & DATETIMEPIKER1today.Text & "\incomeexp.rpt")
        Catch ex As Exception

        End Try

        Try
            File.Copy(Application.StartupPath & "\opd.rpt", Application.StartupPath & "\BACKUP_" & DATETIMEPIKER1today.Text & "\opd.rpt")
        Catch ex As Exception

        End Try
        Try
            File.Copy(Application.StartupPath & "\receipt.rpt", Application.StartupPath & "\BACKUP_" & DATETIMEPIKER1today.Text & "\receipt.rpt")
        Catch ex As Exception

        End Try

        Try
            File.Copy(Application.StartupPath & "\registration.rpt", Application.StartupPath & "\BACKUP_" & DATETIMEPIKER1today.Text & "\registration.rpt")
        Catch ex As Exception

        End Try

        Try
            File.Copy(Application.StartupPath & "\registrationreport.rpt", Application.StartupPath & "\BACKUP_" & DATETIMEPIKER1today.Text & "\registrationreport.rpt")
        Catch ex As Exception

        End Try

        Try
            File.Copy(Application.StartupPath & "\sample.rpt", Application.StartupPath & "\BACKUP_" & DATETIMEPIKER1today.Text & "\sample.rpt")
        Catch ex As Exception

        End Try
        Try
            File.Copy(Application.StartupPath & "\ipdservice.rpt", Application.StartupPath & "\BACKUP_" & DATETIMEPIKER1today.Text & "\ipdservice.rpt")
        Catch ex As Exception

        End Try
        Try
            File.Copy(Application.StartupPath & "\testreportmulti.rpt", Application.StartupPath & "\BACKUP_" & DATETIMEPIKER1today.Text & "\testreportmulti.rpt")
        Catch ex As Exception

        End Try
        Try
            File.Copy(Application.StartupPath & "\testreportspl.rpt", Application.StartupPath & "\BACKUP_" & DATETIMEPIKER1today.Text & "\testreportspl.rpt")
        Catch ex As Exception

        End Try
    End Sub
    Private Sub picupdate1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picupdate1.Click

    End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)

    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        Process.Start("www.evlazo.example")
    End Sub
End Class
