' Works as the main launcher for the program's other forms. Almost every handler follows the same
' two steps: AddOwnedForm makes this form the owner of a target form, and Show then displays it.
' An owned form stays in front of this form, is minimized with it, and is closed when it closes.
' Each target is reached through one shared instance, so the state left by one opening, such as
' hidden buttons, is still there the next time any handler shows it. A few handlers first set
' controls on the target to pick a mode: ward entry versus ward edit, a cleared registration edit
' panel, or the receipt caption. Two handlers do more than open a form. The logo link copies a
' chosen image into the setup folder through System.IO.File, and the close item copies the
' database into the BACKUP folder before closing the login form and this one.
Imports System.IO
Partial Public Class homepage
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Registering ownership before Show means the driver form opens already tied to this form, so
    ''' it stays in front of the main screen. Show on a form that is already visible does not open a
    ''' second copy.
    ''' </summary>
    Private Sub DriverNameToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DriverNameToolStripMenuItem1.Click
        Me.AddOwnedForm(drivername)
        drivername.Show()
    End Sub

    Private Sub VanNameToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VanNameToolStripMenuItem1.Click

    End Sub

    Private Sub RoomNameToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RoomNameToolStripMenuItem1.Click

    End Sub

    Private Sub RoomTypeToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RoomTypeToolStripMenuItem1.Click
        ' This uses the same owner-then-show order as the driver form, so the room type form is
        ' closed along with this form.
        Me.AddOwnedForm(Roomtype)
        Roomtype.Show()
    End Sub

    Private Sub PersonAttanToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.AddOwnedForm(attendance)
        attendance.Show()
    End Sub

    Private Sub TestNameToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TestNameToolStripMenuItem1.Click

    End Sub

    Private Sub NewRegistrationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewRegistrationToolStripMenuItem.Click

    End Sub

    Private Sub ReceiptToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReceiptToolStripMenuItem.Click
        ' The group box is made visible and the registration combo selected before the form
        ' appears. Select is called again after Show, because only then is the form on screen and
        ' able to take the focus. The caption is set on every call, so the label reads "Receipt"
        ' no matter what text it held before.
        moneyreceipt.GroupBox2.Show()
        moneyreceipt.cmbregno.Select()
        Me.AddOwnedForm(moneyreceipt)
        moneyreceipt.Show()
        moneyreceipt.Label3vou.Text = "Receipt"
        moneyreceipt.cmbregno.Select()
    End Sub

    Private Sub OpdToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpdToolStripMenuItem1.Click

    End Sub

    Private Sub TestbookingToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TestbookingToolStripMenuItem2.Click

    End Sub

    Private Sub RoomBookingToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RoomBookingToolStripMenuItem.Click

    End Sub
    Private Sub SettingOptinToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.AddOwnedForm(settingoption)
        settingoption.Show()
    End Sub

    Private Sub TestDoneSortToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.AddOwnedForm(shorttest)
        shorttest.Show()
    End Sub

    Private Sub TestListToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub DoctorNameToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' This opens the same registration report instance that two other handlers in this form reach,
    ''' so its filters and contents carry over between openings.
    ''' </summary>
    Private Sub RegistrationToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RegistrationToolStripMenuItem3.Click
        Me.AddOwnedForm(registrationreport)
        registrationreport.Show()
    End Sub

    Private Sub TestBookingToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TestBookingToolStripMenuItem3.Click

    End Sub

    Private Sub TestBookingDoneToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TestReportDoneNameWiseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub CommissionReportToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CommissionReportToolStripMenuItem1.Click

    End Sub

    Private Sub DiagToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DiagToolStripMenuItem.Click
        ' This is the diagnostic name master. It is opened owned, so it closes with the main form.
        Me.AddOwnedForm(diagnosticname)
        diagnosticname.Show()
    End Sub
    Private Sub TestDoneToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.AddOwnedForm(testdonereport)
        testdonereport.Show()
    End Sub

    Private Sub CompanyInformationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CompanyInformationToolStripMenuItem.Click
        ' This is the company information form. It is the same shared instance each time, so
        ' unsaved edits remain until that form clears them.
        Me.AddOwnedForm(Conpanyheadear)
        Conpanyheadear.Show()
    End Sub

    Private Sub NewTestDoneToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.AddOwnedForm(newtestdone)
        newtestdone.Show()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.AddOwnedForm(testdonereport)
        testdonereport.Show()
    End Sub

    Private Sub EntryToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EntryToolStripMenuItem.Click
        ' Show runs first and Button3 and Button4 are hidden afterwards, so the appointment form
        ' always opens from this menu item with those two buttons hidden. Because the instance is
        ' shared, the buttons stay hidden for any later opening that does not show them again.
        Me.AddOwnedForm(appointmententry)
        appointmententry.Show()
        appointmententry.Button3.Hide()
        appointmententry.Button4.Hide()
    End Sub

    Private Sub EditAndDeleteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ReportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub EntryToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.AddOwnedForm(attandancein)
        attandancein.Show()
    End Sub

    Private Sub ReportToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.AddOwnedForm(attandancereport)
        attandancereport.Show()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Button3 on the main screen opens the direct IPD patient form, using the same
        ' owner-then-show pattern as the menu items.
        Me.AddOwnedForm(ipdpatientdirect)
        ipdpatientdirect.Show()
    End Sub

    Private Sub VoucherToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub CheckOutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.AddOwnedForm(attandancecheckout)
        attandancecheckout.Show()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.AddOwnedForm(attandancecheckout)
        attandancecheckout.Show()
    End Sub

    Private Sub CheckInToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckInToolStripMenuItem.Click
        ' The check-in form is opened from this menu item. The attendance check-out and report
        ' forms below use the same pattern, each as a single shared instance.
        Me.AddOwnedForm(attandancein)
        attandancein.Show()
    End Sub

    Private Sub CheckOutToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckOutToolStripMenuItem1.Click
        ' This is the same check-out instance that other handlers here open too, so whatever it
        ' shows is the same no matter which one opened it.
        Me.AddOwnedForm(attandancecheckout)
        attandancecheckout.Show()
    End Sub

    Private Sub CheckInOutReportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckInOutReportToolStripMenuItem.Click
        ' This is the combined check-in and check-out report, opened owned like the other
        ' attendance forms.
        Me.AddOwnedForm(attandancereport)
        attandancereport.Show()
    End Sub

    Private Sub mainmenu_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mainmenu.Enter

    End Sub

    Private Sub DepartmentNameToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DepartmentNameToolStripMenuItem.Click
        ' The department master is opened owned, so it stays above the main screen.
        Me.AddOwnedForm(departmententry)
        departmententry.Show()
    End Sub

    Private Sub HolidayNameEntryToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.AddOwnedForm(holidaymaster)
        holidaymaster.Show()
    End Sub

    Private Sub LoanEntryToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.AddOwnedForm(loanmaster)
        loanmaster.Show()
    End Sub

    Private Sub LoanMasterToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoanMasterToolStripMenuItem.Click
        ' The loan master can be opened from more than one handler, and each one shows the same
        ' instance.
        Me.AddOwnedForm(loanmaster)
        loanmaster.Show()
    End Sub

    Private Sub EmployNameEntryToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EmployNameEntryToolStripMenuItem.Click
        ' This is the employee name entry form, opened owned like the other HR masters.
        Me.AddOwnedForm(employename)
        employename.Show()
    End Sub

    Private Sub LeaveMasterToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LeaveMasterToolStripMenuItem.Click
        ' The leave master opens in whatever state it was last left in, because the instance is
        ' shared.
        Me.AddOwnedForm(leavemaster)
        leavemaster.Show()
    End Sub

    Private Sub HolidayMasterToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HolidayMasterToolStripMenuItem.Click
        ' This is the same holiday master instance that another handler in this form also opens.
        Me.AddOwnedForm(holidaymaster)
        holidaymaster.Show()
    End Sub

    Private Sub LeaveReportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LeaveReportToolStripMenuItem.Click
        ' The leave report is opened owned, so it closes with the main form.
        Me.AddOwnedForm(leavereport)
        leavereport.Show()
    End Sub

    Private Sub ParToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub GroupToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ProductToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TaxEntryToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.AddOwnedForm(tax)
        tax.Show()
    End Sub

    Private Sub InvTypeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.AddOwnedForm(typeofinv)
        typeofinv.Show()
    End Sub

    Private Sub SalaryPayToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SalaryPayToolStripMenuItem.Click
        ' The salary payment form follows the same owner-then-show pattern as the other HR forms.
        Me.AddOwnedForm(paysalary)
        paysalary.Show()
    End Sub

    Private Sub CheckInAndOutOneTimeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.AddOwnedForm(attendance)
        attendance.Show()
    End Sub

    Private Sub CompanyMasterToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CompanyMasterToolStripMenuItem.Click
        ' This is the company master. It is opened owned, so closing the main form closes it too.
        Me.AddOwnedForm(companymaster)
        companymaster.Show()
    End Sub

    ''' <summary>
    ''' The edit fields on the registration form are cleared in both branches below, even when the
    ''' other form is the one shown. The next time the registration form appears, its edit section
    ''' therefore starts blank.
    ''' </summary>
    Private Sub Button2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        registration.CMBgroupedit.Text = ""
        registration.txtregidedit.Text = ""
        registration.cmbrefedit.Text = ""
        registration.cmbcategoryofpatientedit.Text = ""
        registration.cmbselectrelectionedit.Text = ""
        registration.txtnameofrelationedit.Text = ""
        registration.txtaddressedit2.Text = ""
        registration.txtcityedit.Text = ""
        registration.txtstateedit.Text = ""
        registration.txtmob1edit.Text = ""
        registration.Cmboccupationedit.Text = ""
        registration.txtageedit.Text = ""
        registration.cmbsexedit.Text = ""
        registration.txtheightedit.Text = ""
        registration.txtweightedit.Text = ""
        registration.txtremarksedit.Text = ""
        registration.txtpaidfeeedit.Text = ""
        registration.txtrefroomnoedit.Text = ""
        registration.cmbdiagnosisedit.Text = ""
        registration.cmbconsltantbyedit.Text = ""
        registration.cmbpatienttypeedit.Text = ""

        ' The label text is compared with the number 1, so VB turns the text into a number before
        ' comparing. For example, "1" opens the alternate registration form and "0" opens the
        ' normal one. Text that cannot be read as a number, including an empty label, raises an
        ' InvalidCastException here instead of reaching either branch.
        If lblregopentype.Text = 1 Then
            Me.AddOwnedForm(registrationoldnouse)
            registrationoldnouse.Show()
        Else
            Me.AddOwnedForm(registration)
            registration.Show()
        End If
    End Sub

    Private Sub EntryToolStripMenuItem1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EntryToolStripMenuItem1.Click
        ' Both ward menu items open this one wardentry instance. That is why each handler sets
        ' every button and the grid itself rather than relying on their previous state.
        Me.AddOwnedForm(wardentry)
        wardentry.Show()
        ' In entry mode the form is limited to saving. The update and delete buttons and the group
        ' box are hidden, and the grid is disabled so no existing row can be picked. The save
        ' button is shown again in case edit mode left it hidden.
        wardentry.Button3save.Show()
        wardentry.Button4update.Hide()
        wardentry.Button5del.Hide()
        wardentry.GroupBox1.Hide()
        wardentry.DataGridView1ward.Enabled = False
    End Sub

    Private Sub EditAndDeleteToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditAndDeleteToolStripMenuItem1.Click
        Me.AddOwnedForm(wardentry)
        wardentry.Show()
        ' In edit mode only the save button is hidden. The update and delete buttons and the grid
        ' are made usable again in case entry mode left them hidden or disabled.
        wardentry.Button3save.Hide()
        wardentry.Button4update.Show()
        wardentry.Button5del.Show()
        ' GroupBox1 is not changed here, so it keeps whatever visibility the form last had. After
        ' entry mode, that means it stays hidden.
        wardentry.DataGridView1ward.Enabled = True
    End Sub

    Private Sub UsernameToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UsernameToolStripMenuItem.Click
        ' The username entry form is opened owned, so it stays above the main screen.
        Me.AddOwnedForm(usernameentry)
        usernameentry.Show()
    End Sub

    Private Sub SampleEntryToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.AddOwnedForm(sampleentry)
        sampleentry.Show()
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.AddOwnedForm(sampleentry)
        sampleentry.Show()
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.AddOwnedForm(newtestdone)
        newtestdone.Show()
    End Sub

    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.AddOwnedForm(appointmententry)
        appointmententry.Show()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.AddOwnedForm(registrationreport)
        registrationreport.Show()
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.AddOwnedForm(dailycollection)
        dailycollection.Show()
    End Sub

    Private Sub DayBookToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DayBookToolStripMenuItem.Click

    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.AddOwnedForm(birthcertificate)
        birthcertificate.Show()
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.AddOwnedForm(deathcertificate)
        deathcertificate.Show()
    End Sub

    Private Sub IpdServiceToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IpdServiceToolStripMenuItem.Click

    End Sub

    Private Sub DischargeBillToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DischargeBillToolStripMenuItem.Click

    End Sub

    Private Sub ServiceNameEntryToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ServiceNameEntryToolStripMenuItem.Click
        ' This is the service name master. It is a single shared instance opened owned, like the
        ' other masters.
        Me.AddOwnedForm(servicenameentry)
        servicenameentry.Show()
    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.AddOwnedForm(dischargebill)
        dischargebill.Show()
    End Sub

    Private Sub DischargeReportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DischargeReportToolStripMenuItem.Click
        ' This menu item and the discharge report link below show the same report instance.
        Me.AddOwnedForm(dischargereport)
        dischargereport.Show()
    End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Linkdailyreg.LinkClicked
        ' The daily collection link shows the same collection form instance that any other handler
        ' opening dailycollection uses.
        Me.AddOwnedForm(dailycollection)
        dailycollection.Show()
    End Sub

    Private Sub LinkLabel3_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Linkregreport.LinkClicked
        ' The link and the registration report menu item show one shared form, so a report opened
        ' from either one looks the same.
        Me.AddOwnedForm(registrationreport)
        registrationreport.Show()
    End Sub

    Private Sub LinkLabel4_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Linkdischargereport.LinkClicked
        ' This opens the same discharge report instance as the menu item above.
        Me.AddOwnedForm(dischargereport)
        dischargereport.Show()
    End Sub

    Private Sub ReceiveSampleToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReceiveSampleToolStripMenuItem.Click
        ' The receive sample menu item opens the test booking report form.
        Me.AddOwnedForm(Testbookingreport)
        Testbookingreport.Show()
    End Sub

    Private Sub TestReportNameWiseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TestReportNameWiseToolStripMenuItem.Click
        ' This is the name-wise test report, opened owned like the other report forms.
        Me.AddOwnedForm(testreportdoneproduct)
        testreportdoneproduct.Show()
    End Sub

    Private Sub TestReportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TestReportToolStripMenuItem.Click
        ' The test report menu item opens the print form for completed tests.
        Me.AddOwnedForm(testdonereportprint)
        testdonereportprint.Show()
    End Sub

    Private Sub DoctorPrecribeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DoctorPrecribeToolStripMenuItem.Click
        ' The doctor prescribe item opens the registration form that includes the prescription.
        Me.AddOwnedForm(Registrationwithdrprescribe)
        Registrationwithdrprescribe.Show()
    End Sub

    Private Sub FeeSetupToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FeeSetupToolStripMenuItem.Click
        ' The fee setup form is opened owned, so it closes when the main form closes.
        Me.AddOwnedForm(feesetup)
        feesetup.Show()
    End Sub

    Private Sub BankNameToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BankNameToolStripMenuItem.Click

    End Sub

    Private Sub SettingToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SettingToolStripMenuItem2.Click
        ' The setting menu item opens the setting password form, not the settings screen directly.
        Me.AddOwnedForm(settingpassword)
        settingpassword.Show()
    End Sub

    Private Sub LinkLabel5_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Linkpatientreport.LinkClicked
        ' The patient status form is opened from a link label using the same owner-then-show
        ' pattern.
        Me.AddOwnedForm(patientstatus)
        patientstatus.Show()
    End Sub

    Private Sub BarcodeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BarcodeToolStripMenuItem.Click
        ' The barcode menu item opens the baccode form, opened owned like the others.
        Me.AddOwnedForm(baccode)
        baccode.Show()
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' The filter string lists four choices as description and pattern pairs: jpg, jpeg, png,
        ' and all files.
        OpenFileDialog1.Filter = "Image Files(*.jpg)|*.jpg|(*.jpeg)|*.jpeg|(*.png)|*.png|All Files (*.*)|*.*"
        OpenFileDialog1.FilterIndex = 0
        ' Any dialog result other than Cancel is treated as a successful pick.
        If OpenFileDialog1.ShowDialog() <> DialogResult.Cancel Then
            PictureBox1.Load(OpenFileDialog1.FileName)
            ' StretchImage scales the loaded image to fill the picture box, whatever its original
            ' proportions.
            PictureBox1.SizeMode = PictureBoxSizeMode.StretchImage
            pathname = OpenFileDialog1.FileName

            ' pathname keeps the last chosen file for the life of the form. The logo is copied
            ' only right after a pick, so cancelling leaves the logo as it is. Before any pick it is
            ' Nothing, which VB compares equal to "", so nothing is copied.
            If pathname <> "" Then
                ' The target path is built from the company label. For example, a label of "Alpha"
                ' gives StartupPath\setup\Alpha.jpg. The old file is deleted first because
                ' File.Copy without overwrite throws if the destination exists. File.Delete does
                ' nothing when the file is absent but throws if the setup folder is missing.
                File.Delete(Application.StartupPath + "\setup\" + Labelcompany.Text + ".jpg")
                ' The copy is always saved with a .jpg name, even when the picked file is a png,
                ' and the file content is copied unchanged.
                File.Copy(pathname, Application.StartupPath + "\setup\" + Labelcompany.Text + ".jpg")
            End If
        End If


    End Sub

    Private Sub Button5_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button10_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button11_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click

    End Sub

    Private Sub ComboBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ComboBox1.KeyDown

    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged

    End Sub

    Private Sub LinkLabel6_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Linkruppies.LinkClicked
        ' Counting is shown without AddOwnedForm, so unlike the other forms it is not owned. It
        ' does not stay above this form, is not minimized with it, and is not closed when this
        ' form closes.
        Counting.Show()
    End Sub

    Private Sub CloseSoftwareToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseSoftwareToolStripMenuItem.Click
        ' The PC name label is made visible before the question is asked, so it stays visible even
        ' when the user answers No.
        lblpcnamewithdate.Show()
        ' Only a Yes answer goes on to the backup and shutdown. A No answer leaves every form
        ' open.
        If MsgBox("DO YOU WANT TO CLOSE SOFTWARE", MsgBoxStyle.YesNo + MsgBoxStyle.Information) = MsgBoxResult.Yes Then

            Try
                Dim aa As String = Application.StartupPath() & "\BACKUP\" & Now.Day & "\" & Now.Month & "\" & Now.Year & " " & Now.Hour & ":" & Now.Minute & ":" & Now.Second & ".mdb"
                Dim bb As String = Application.StartupPath() & "\tortanix1.mdb"
                ' The backup name is built from the current time parts joined by hyphens, ending
                ' in "Close.mdb". The parts are not zero-padded, so a day of 5 and a minute of 7
                ' appear as 5 and 7, not 05 and 07. A second close within the same second produces
                ' the same name, and File.Copy then throws because the file already exists.
                System.IO.File.Copy(bb, Application.StartupPath() & "\BACKUP\" & Now.Day & "-" & Now.Month & "-" & Now.Year & "-" & Now.Hour & "-" & Now.Minute & "-" & Now.Second & "Close.mdb")


            Catch ex As Exception

                ' A failed backup, such as a missing BACKUP folder or a locked database, is only
                ' reported in a message box. Closing continues afterwards either way.
                MsgBox(ex.Message)
            End Try

            ' The login form is closed before this form. Closing this form also closes every form
            ' it owns, which includes every form the owned-form handlers have opened.
            login.Close()
            Me.Close()

        End If
    End Sub

    Private Sub Button4_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Button4 on the main screen opens the OPD form, owned like the menu-launched forms.
        Me.AddOwnedForm(opd)
        opd.Show()
    End Sub

    Private Sub RiskBondToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RiskBondToolStripMenuItem.Click
        ' This menu item and Button1 below both show the same risk bond instance.
        Me.AddOwnedForm(riskbond)
        riskbond.Show()
    End Sub

    Private Sub Button1_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' This opens the same risk bond form as the menu item above, so any data already entered
        ' there is still present.
        Me.AddOwnedForm(riskbond)
        riskbond.Show()
    End Sub

    Private Sub ODSlipToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ODSlipToolStripMenuItem.Click
        ' The OD slip form is opened owned, so it closes along with the main screen.
        Me.AddOwnedForm(odslip)
        odslip.Show()
    End Sub

    Private Sub NumberOrRegistrationBookingToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumberOrRegistrationBookingToolStripMenuItem.Click

    End Sub

    Private Sub Button5_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' Button5 opens the next-visit reminder form using the same owner-then-show pattern.
        Me.AddOwnedForm(remindernextvisit)
        remindernextvisit.Show()
    End Sub

    Private Sub UserSettingToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub


End Class
