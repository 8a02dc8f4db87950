' The main pathology window. On load it fills the company and machine labels and counts the
' validity days left between two date pickers, closing itself when none remain. It then shows or
' hides panels from the settingoption row. Most menu items and buttons open another form as an
' owned form, and some hide or show buttons on it to choose a mode. Some handlers put the next
' entry number, taken from max(...)+1, into the target form. All queries share the cmd, reader and
' cnt objects, so each reader is closed before the next command opens one on the connection.
Imports System.Data.OleDb
Imports System.IO
Partial Public Class lanviniapathoerp
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs when the form is first shown. The order matters: the date pickers are filled from
    ''' companyinfo before the day count reads them, and each reader is closed before the next query
    ''' uses the same connection.
    ''' </summary>
    Private Sub lanviniapathoerp_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Call patientreglistpatho()
        ' The pickers only block user edits; their Text is still set from the database below and
        ' read by the day count.
        DateTimePicker1.Enabled = False
        DateTimePicker2.Enabled = False
        DATETIMEPIKER1today.Enabled = False
        ' The company name copied from homepage is the key for the companyinfo lookup, so
        ' homepage's label must already hold it when this form loads.
        Label1.Text = homepage.Labelcompany.Text
        lblusernamepatho.Text = login.txtuserid.Text
        cmd = New OleDb.OleDbCommand("select * from companyinfo where companyname=?", cnt)
        ' OleDb binds ? placeholders by position, so the parameter name given here has no effect;
        ' only the order of Add calls counts.
        cmd.Parameters.AddWithValue("@companyname", Label1.Text)
        reader = cmd.ExecuteReader
        Try
        ' If several companyinfo rows match, each one overwrites the labels and the last row wins.
        ' If none match, the labels and pickers keep their designer values.
        While reader.Read
            Label2.Text = reader.Item(1)
            Label3.Text = reader.Item(2)
            ' Concatenating with an empty string turns a DBNull column into text, so a null date
            ' does not fail on the conversion.
            DateTimePicker1.Text = reader.Item(3) & ""
            DateTimePicker2.Text = reader.Item(4) & ""
            lblproviderdetails.Text = (reader.Item(13))
            Label16.Text = (reader.Item(9))
            ' Label3 is written a second time, so column 10 replaces the value taken from column
            ' 2. Column 9 goes to both Label16 and lbllabregno.
            Label3.Text = (reader.Item(10))
            lblwebsite.Text = (reader.Item(8))
            lbllabregno.Text = (reader.Item(9))
        End While
        Finally
        ' Closing in Finally frees the connection for the later readers even when a column read
        ' throws inside the loop.
        reader.Close()
        End Try
        Dim currentPath As String = My.Application.Info.DirectoryPath
        Dim strHostName As String
        Dim strIPAddress As String
        strHostName = System.Net.Dns.GetHostName()
        ' Takes the first entry of the address list returned for the local host name, whatever its
        ' address family.
        strIPAddress = System.Net.Dns.GetHostByName(strHostName).AddressList(0).ToString()
        lblpcnamepatho.Text = strHostName
        Label4ip.Text = strIPAddress
        Label7.Text = currentPath
        Try
            Dim date1 As New DateTime
            Dim date2 As New DateTime

            Dim tspn As TimeSpan
            date1 = Convert.ToDateTime(DATETIMEPIKER1today.Text)
            date2 = Convert.ToDateTime(DateTimePicker2.Text) ' Todays date 
            ' Subtracting the today picker from DateTimePicker2 gives the days left. For example,
            ' if picker 2 is 45 days later, Labeldays shows 45; if it is earlier, the count is
            ' negative.
            tspn = date2.Subtract(date1)  ' Difference of two date

            Labeldays.Text = Convert.ToInt32(tspn.Days)

            If Convert.ToInt32(tspn.Days) >= 330 Then
            End If
        Catch ex As Exception
            ' When a picker's text cannot be parsed, only the message appears and Labeldays keeps
            ' whatever text it held before.
            MsgBox(ex.Message)
        End Try
        ' The label text is converted to a number for the comparison. A count of zero or below
        ' disables the menu and closes the form. Close does not leave this method, so the settings
        ' query and the picture load below still run.
        If Labeldays.Text <= 0 Then
            MsgBox("------------------Your Valid Date '0' Please Contact Service Provider  ---------------")
            MenuStrip1.Enabled = False
            Me.Close()
        End If
        ' Column 0 (versionon) picks which group box and picture boxes are visible, and column 1
        ' (pathotestreporttype) picks the GOLD or SILVER panel. Every row is applied in turn, so
        ' the last row decides.
        cmd = New OleDb.OleDbCommand("select versionon,pathotestreporttype from settingoption", cnt)
        reader = cmd.ExecuteReader
        While reader.Read
            ' The value 1 shows GroupBox4 with PictureBox6 and PictureBox2. Any other value shows
            ' only PictureBox3.
            If reader.Item(0) = 1 Then
                GroupBox4.Show()
                PictureBox6.Show()
                PictureBox2.Show()
                PictureBox3.Hide()
            Else
                GroupBox4.Hide()
                PictureBox3.Show()
                GroupBox4.Hide()
                PictureBox6.Hide()
                PictureBox2.Hide()
            End If

            If reader.Item(1) = 1 Then
                ' The gold and silver groups are switched here directly as well, so the panels
                ' match the combo text without relying on its change event.
                cmbversion.Text = "GOLD"
                GroupBox6gold.Show()
                GroupBox7silver.Hide()
            Else
                cmbversion.Text = "SILVER"
                GroupBox7silver.Show()
                GroupBox6gold.Hide()
            End If

        End While
        reader.Close()
        ' The advert picture is looked up in the productpic folder under the name held in
        ' homepicadd1. If that file is absent, the fixed homepicadd1.jpg is used, and
        ' PictureBox.Load throws if that file is also absent.
        If File.Exists(Application.StartupPath & "\productpic\" & homepicadd1.Text & ".jpg") Then
            PictureBox7foradd.Load(Application.StartupPath & "\productpic\" & homepicadd1.Text & ".jpg")
        Else
            PictureBox7foradd.Load(Application.StartupPath & "\productpic\homepicadd1.jpg")
        End If
    End Sub
    ''' <summary>
    ''' Forms named by class are Visual Basic default instances, so repeated clicks reuse one window
    ''' until it is closed. AddOwnedForm keeps the window in front of this form and closes or
    ''' minimizes it together with this form.
    ''' </summary>
    Private Sub MultiTestReprintToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MultiTestReprintToolStripMenuItem.Click
        Me.AddOwnedForm(patientwisetesterp)
        patientwisetesterp.Show()
    End Sub

    Private Sub WidalToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles WidalToolStripMenuItem.Click
        Me.AddOwnedForm(newtestdonespl)
        newtestdonespl.Show()
    End Sub


    Private Sub TestBookingToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TestBookingToolStripMenuItem.Click
        Me.AddOwnedForm(Testbookingreport)
        Testbookingreport.Show()
    End Sub
    Private Sub NewToolStripMenuItem3_Click(sender As Object, e As EventArgs) Handles NewToolStripMenuItem3.Click
        Me.AddOwnedForm(testformulasetup)
        testformulasetup.Show()
    End Sub

    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        ' Nothing is backed up or closed unless the user answers Yes.
        Dim a As MsgBoxResult = MsgBox("DO YOU WANT TO CLOSE SOFTWARE", MsgBoxStyle.YesNo + MsgBoxStyle.Information)
        If a = MsgBoxResult.Yes Then
            Try
                Dim filecopath, filecopath1 As String
                filecopath = Application.StartupPath & "\BACKUP\" & Now.Day & "\" & Now.Month & "\" & Now.Year & " " & Now.Hour & ":" & Now.Minute & ":" & Now.Second & ".mdb"
                filecopath1 = Application.StartupPath & "\tortanix1.mdb"

                ' Copies the database file into BACKUP under a time-stamped name without zero
                ' padding. At 9:07:04 on day 5 of month 3, the name starts "5-3-", then the year,
                ' then "-9-7-4_Patho_Close.mdb". File.Copy throws if the folder is missing or the
                ' name already exists; the message is shown and closing goes on.
                System.IO.File.Copy(filecopath1, Application.StartupPath & "\BACKUP\" & Now.Day & "-" & Now.Month & "-" & Now.Year & "-" & Now.Hour & "-" & Now.Minute & "-" & Now.Second & "_Patho_Close.mdb")
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
            ' The login form is closed before this one, on both the success and the failure path
            ' of the backup.
            login.Close()
            Me.Close()
        End If
    End Sub

    Private Sub EntryToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EntryToolStripMenuItem.Click
        Me.AddOwnedForm(receiptentrypathoerp)
        receiptentrypathoerp.Show()
        ' The text is set after Show. On the first display, the receipt form's Load has therefore
        ' already run before Label9 changes.
        receiptentrypathoerp.Label9.Text = "RECEIPT_PATHO"
    End Sub

    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        ' Assigning the current time of day to Text converts it with the current culture's format
        ' on each tick.
        lbltime.Text = TimeOfDay
    End Sub


    Private Sub NewToolStripMenuItem4_Click(sender As Object, e As EventArgs) Handles NewToolStripMenuItem4.Click
        Me.AddOwnedForm(expensesentryhospital)
        expensesentryhospital.Show()
        ' Hiding btnupdate after Show leaves only the new-entry path visible on the expenses form.
        expensesentryhospital.btnupdate.Hide()
    End Sub

    Private Sub UpdateToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles UpdateToolStripMenuItem1.Click
        Me.AddOwnedForm(expensesreporthospital)
        expensesreporthospital.Show()
    End Sub

    Private Sub TestAscendingNoUpdateToolStripMenuItem_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub NewToolStripMenuItem5_Click(sender As Object, e As EventArgs) Handles NewToolStripMenuItem5.Click
        Me.AddOwnedForm(invoicebillformat)
        invoicebillformat.Show()
    End Sub

    Private Sub ReceiptVoucherReportToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ReceiptVoucherReportToolStripMenuItem.Click
        Me.AddOwnedForm(receiptpropertiesreport)
        receiptpropertiesreport.Show()
    End Sub

    Private Sub UpdateToolStripMenuItem_Click(sender As Object, e As EventArgs)
        Me.AddOwnedForm(receiptpropertiesreport)
        receiptpropertiesreport.Show()
    End Sub

    Private Sub PatientLedzerToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PatientLedzerToolStripMenuItem.Click
        Me.AddOwnedForm(pateintledzerpatho)
        pateintledzerpatho.Show()
    End Sub

    Private Sub TestNameGroupListToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TestNameGroupListToolStripMenuItem.Click
        Me.AddOwnedForm(testgrouplistpatho)
        testgrouplistpatho.Show()
    End Sub

    Private Sub DaiyReportToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DaiyReportToolStripMenuItem.Click
        Me.AddOwnedForm(dailycollection)
        dailycollection.Show()
    End Sub

    Private Sub SampleBookingFindingReportToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SampleBookingFindingReportToolStripMenuItem.Click
        Me.AddOwnedForm(testdonereportprint)
        testdonereportprint.Show()
    End Sub

    Private Sub WorkToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles WorkToolStripMenuItem.Click
        Me.AddOwnedForm(formulaform)
        formulaform.Show()
    End Sub

    Private Sub TransaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TransaToolStripMenuItem.Click

    End Sub

    Private Sub NnnToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles NnnToolStripMenuItem.Click
        ' This form is opened without AddOwnedForm, so unlike the others it is not tied to this
        ' window.
        testreportform.Show()
    End Sub

    Private Sub NewToolStripMenuItem6_Click(sender As Object, e As EventArgs) Handles NewToolStripMenuItem6.Click
        Me.AddOwnedForm(testnameremarkssetup)
        testnameremarkssetup.Show()
    End Sub

    Private Sub NewReporToolStripMenuItem_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub PatientTestReportQuickToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PatientTestReportQuickToolStripMenuItem.Click

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.AddOwnedForm(Testbookingreport)
        Testbookingreport.Show()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.AddOwnedForm(testreportentrysingle)
        testreportentrysingle.Show()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Me.AddOwnedForm(testnameerpedit)
        testnameerpedit.Show()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.AddOwnedForm(newtestdonespl)
        newtestdonespl.Show()
    End Sub

    Private Sub NewItemToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles NewItemToolStripMenuItem.Click
        Me.AddOwnedForm(whatsappnewitem)
        whatsappnewitem.Show()
    End Sub

    Private Sub SettingToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SettingToolStripMenuItem.Click
        Me.AddOwnedForm(settingpassword)
        settingpassword.Show()
    End Sub

    Private Sub PackageSetupToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PackageSetupToolStripMenuItem.Click
        Me.AddOwnedForm(packagesetupentry)
        ' ShowDialog is modal, so this handler waits until the package setup form is closed.
        packagesetupentry.ShowDialog()
    End Sub

    Private Sub NewToolStripMenuItem12_Click(sender As Object, e As EventArgs) Handles NewToolStripMenuItem12.Click
        Me.AddOwnedForm(labreportingquick)
        labreportingquick.Show()
    End Sub

    Private Sub UpdateToolStripMenuItem7_Click(sender As Object, e As EventArgs) Handles UpdateToolStripMenuItem7.Click
        Me.AddOwnedForm(Testbookingreport)
        Testbookingreport.Show()
        ' Selects a mode on the shared booking report: Button4 hidden and Button18 shown. Button7
        ' below also hides Button10.
        Testbookingreport.Button4.Hide()
        Testbookingreport.Button18.Show()
    End Sub

    Private Sub ErrorCheckToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ErrorCheckToolStripMenuItem.Click
        Me.AddOwnedForm(pathotestreporterp)
        pathotestreporterp.Show()
    End Sub

    Private Sub GroupBox1_Enter(sender As Object, e As EventArgs) Handles GroupBox1.Enter

    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Me.AddOwnedForm(labreportingquick)
        labreportingquick.Show()
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        Me.AddOwnedForm(newtestdonespl)
        newtestdonespl.Show()
    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        Me.AddOwnedForm(testnameerpedit)
        testnameerpedit.Show()
    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        Me.AddOwnedForm(Testbookingreport)
        Testbookingreport.Show()
        Testbookingreport.Button10.Hide()
        Testbookingreport.Button18.Show()
        Testbookingreport.Button4.Hide()
    End Sub

    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        Me.AddOwnedForm(testreportentrysingle)
        testreportentrysingle.Show()
        ' Button5 is hidden and Button6 shown on the single report entry form, unlike Button1,
        ' which opens the same form without changing its buttons.
        testreportentrysingle.Button5.Hide()
        testreportentrysingle.Button6.Show()
    End Sub

    ''' <summary>
    ''' The two If blocks run one after the other. GOLD shows the gold group and hides Button10.
    ''' GOLD+ first gets the silver group from the first block, then the second block switches back
    ''' to gold and shows Button10. Any other text shows silver.
    ''' </summary>
    Private Sub cmbversion_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbversion.SelectedIndexChanged
        If cmbversion.Text = "GOLD" Then
            GroupBox7silver.Hide()
            GroupBox6gold.Show()
        Else
            GroupBox6gold.Hide()
            GroupBox7silver.Show()
        End If
        If cmbversion.Text = "GOLD+" Then
            GroupBox6gold.Show()
            GroupBox7silver.Hide()
            Button10.Show()
        Else
            Button10.Hide()
        End If
    End Sub

    Private Sub ErrorToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ErrorToolStripMenuItem.Click
        Me.AddOwnedForm(Form1)
        Form1.Show()
    End Sub

    Private Sub ReportColouArrowHLMarkToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ReportColouArrowHLMarkToolStripMenuItem.Click
        ' Process.Start hands the address to the shell, which opens it in the default browser.
        System.Diagnostics.Process.Start("https://www.youtube.com/watch?v=Fa5ctm-NfMc")
    End Sub

    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        Me.AddOwnedForm(labreportingquickerpnew)
        labreportingquickerpnew.Show()
        labreportingquickerpnew.Button5.Hide()
        labreportingquickerpnew.Button4.Hide()
        labreportingquickerpnew.Button3.Hide()
        ' The next sample number is the highest idno plus one; on an empty table MAX returns NULL
        ' and 1 is used. If the highest idno is 41, the form gets 42. The numbers are written
        ' after Show, so the form's own Load does not see them.
        cmd = New OleDb.OleDbCommand("select max(idno)+1 from sampleentry", cnt)
        reader = cmd.ExecuteReader
        While reader.Read
            If IsDBNull(reader.Item(0)) Then
                labreportingquickerpnew.cmbsampleentryno.Text = 1
            Else
                labreportingquickerpnew.cmbsampleentryno.Text = (reader.Item(0))
            End If
        End While
        reader.Close()
        ' Same rule for the registration number: highest regid plus one, or 1 when registration
        ' has no rows.
        cmd = New OleDb.OleDbCommand("select max(regid)+1 from registration", cnt)
        reader = cmd.ExecuteReader
        While reader.Read
            If IsDBNull(reader.Item(0)) Then
                labreportingquickerpnew.cmbregno.Text = 1
            Else
                labreportingquickerpnew.cmbregno.Text = (reader.Item(0))
            End If
        End While
        reader.Close()

    End Sub

    Private Sub UserReportToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles UserReportToolStripMenuItem.Click
        Me.AddOwnedForm(userworkreport)
        userworkreport.Show()
    End Sub

    Private Sub PathoTestDublicateToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PathoTestDublicateToolStripMenuItem.Click
        ' Each table is handled in its own Try, so a failure on the first table still lets the
        ' second run. Any failure sets the flag, and the success message appears only when both
        ' tables finish without an error.
        Dim failed As Boolean = False
        Try
            cmd = New OleDb.OleDbCommand("alter table newtestdonedetail add  column sno autoincrement", cnt)
            cmd.ExecuteNonQuery()

            ' Removes duplicate result rows, keeping the one with the lowest sno in each group of
            ' parameter, regno, testidno and result. sno exists only for this step: it is added
            ' just before, to give each row a distinct number, and dropped just after. The drop
            ' runs even if the delete fails; a failure at the add step skips the rest for this table.
            Try
            cmd = New OleDb.OleDbCommand("delete from newtestdonedetail where sno not in( SELECT * FROM(select min(sno) from newtestdonedetail group by parameter,regno,testidno,result) AS temp_tab)", cnt)
            cmd.ExecuteNonQuery()
            Finally
            cmd = New OleDb.OleDbCommand("alter table newtestdonedetail drop  column sno", cnt)
            cmd.ExecuteNonQuery()
            End Try
        Catch ex As Exception
            failed = True
            MsgBox(ex.Message)
        End Try

        Try

            ' Same add, delete and drop sequence for newtestdonereport, keeping one row per group
            ' of reportregno, customerid, patientname and idno.
            cmd = New OleDb.OleDbCommand("alter table newtestdonereport add  column sno autoincrement", cnt)
            cmd.ExecuteNonQuery()
            Try
            cmd = New OleDb.OleDbCommand("delete from newtestdonereport where sno not in( SELECT * FROM(select min(sno) from newtestdonereport group by reportregno,customerid,patientname,idno) AS temp_tab)", cnt)
            cmd.ExecuteNonQuery()
            Finally
            cmd = New OleDb.OleDbCommand("alter table newtestdonereport drop  column sno", cnt)
            cmd.ExecuteNonQuery()
            End Try
        Catch ex As Exception
            failed = True
            MsgBox(ex.Message)
        End Try

        If Not failed Then
            MsgBox("<-- Success -->")
        End If
    End Sub

    Private Sub DoctorAndTestWiseToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DoctorAndTestWiseToolStripMenuItem.Click
        Me.AddOwnedForm(commissionreporttestwise)
        commissionreporttestwise.Show()
        ' The same commission form serves two menu items; this one hides GroupBox4, while the
        ' person-wise item hides GroupBox3.
        commissionreporttestwise.GroupBox4.Hide()
    End Sub

    Private Sub SingleToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SingleToolStripMenuItem.Click
        Me.AddOwnedForm(Commissionreport)
        Commissionreport.Show()
    End Sub

    Private Sub PersonWiseAndTestWiseToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PersonWiseAndTestWiseToolStripMenuItem.Click
        Me.AddOwnedForm(commissionreporttestwise)
        commissionreporttestwise.Show()
        commissionreporttestwise.GroupBox3.Hide()
    End Sub

    Private Sub NewToolStripMenuItem13_Click(sender As Object, e As EventArgs) Handles NewToolStripMenuItem13.Click
        ' These settings are made before Show, so they also hold on the first display. Because the
        ' default instance is reused, controls hidden here stay hidden if the update item later
        ' shows the same open instance.
        commissionentry.DataGridView1.Enabled = False
        commissionentry.Button3.Hide()
        commissionentry.Button5.Hide()
        Me.AddOwnedForm(commissionentry)
        commissionentry.Show()
    End Sub

    Private Sub UpdateToolStripMenuItem8_Click(sender As Object, e As EventArgs) Handles UpdateToolStripMenuItem8.Click
        commissionentry.Button4.Hide()
        Me.AddOwnedForm(commissionentry)
        commissionentry.Show()
    End Sub

    Private Sub NewToolStripMenuItem9_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub SaleToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SaleToolStripMenuItem.Click
        Me.AddOwnedForm(salepointofsaleupdate)
        salepointofsaleupdate.Show()
    End Sub

    Private Sub NewToolStripMenuItem7_Click(sender As Object, e As EventArgs) Handles NewToolStripMenuItem7.Click
        ' Fills the next purchase entry number from the highest entryno plus one, or 1 on an empty
        ' table, before the form is shown.
        cmd = New OleDb.OleDbCommand("select max(entryno)+1 from purchaseentry", cnt)
        reader = cmd.ExecuteReader
        While reader.Read
            If IsDBNull(reader.Item(0)) Then
                purchaseentry.txtinvnoauoto.Text = 1
            Else
                purchaseentry.txtinvnoauoto.Text = (reader.Item(0))
            End If
        End While
        reader.Close()
        Me.AddOwnedForm(purchaseentry)
        purchaseentry.Show()
    End Sub

    Private Sub UpdateToolStripMenuItem2_Click(sender As Object, e As EventArgs) Handles UpdateToolStripMenuItem2.Click
        Me.AddOwnedForm(purupdate)
        purupdate.Show()
    End Sub

    Private Sub NewToolStripMenuItem8_Click(sender As Object, e As EventArgs) Handles NewToolStripMenuItem8.Click
        Try
            ' A query failure only shows the message. The form still opens with whatever number
            ' its text box held.
            cmd = New OleDb.OleDbCommand("select max(entryno)+1 from purchaseentryestimate", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader.Item(0)) Then
                    purchaseentryestimate.txtinvnoauoto.Text = 1
                Else
                    purchaseentryestimate.txtinvnoauoto.Text = (reader.Item(0))
                End If
            End While
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        Me.AddOwnedForm(purchaseentryestimate)
        purchaseentryestimate.Show()
        purchaseentryestimate.Button2update.Hide()
        purchaseentryestimate.Button1save.Show()
    End Sub

    Private Sub UpdateToolStripMenuItem3_Click(sender As Object, e As EventArgs) Handles UpdateToolStripMenuItem3.Click
        Me.AddOwnedForm(purestimateupdate)
        purestimateupdate.Show()
        ' These calls set buttons on the purchaseentryestimate default instance, not on the form
        ' shown above, leaving update visible and save hidden for its next display.
        purchaseentryestimate.Button2update.Show()
        purchaseentryestimate.Button1save.Hide()
    End Sub

    Private Sub StockToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles StockToolStripMenuItem.Click
    End Sub

    Private Sub BatchWiseToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BatchWiseToolStripMenuItem.Click
        Me.AddOwnedForm(stockreportbatchwise)
        stockreportbatchwise.Show()
    End Sub

    Private Sub WhatsAppAtToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles WhatsAppAtToolStripMenuItem.Click
        ' Builds a web chat address with a fixed phone parameter and fixed message text, and hands
        ' it to the shell to open.
        Process.Start("https://web.whatsapp.com/send?phone=" & "910000000000" & "&text=" & "Hello%20Ravi Sharma")
    End Sub


End Class
