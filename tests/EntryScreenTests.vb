Imports Xunit

' The entry screens whose rows the present screens read: each is opened from its menu after a
' HOSPITAL_PATHO login, two rows are typed in and saved, and the screen that reads them shows them.
Public Class EntryScreenTests
    Implements IDisposable

    Private ReadOnly data As New ProgramData(runSetup:=True)
    Private ReadOnly fs As tortanix.My.MyProject.MyForms = tortanix.My.MyProject.Forms

    Public Sub New()
        data.Sql("insert into companyinfo (companyname, address1, address2) values ('TEST CLINIC', 'ADDRESS 1', 'ADDRESS 2')")
        data.Sql("update companyinfo set " & String.Join(", ", Enumerable.Range(3, 17).Select(Function(i) "[" & data.ColumnName("companyinfo", i) & "]=''")))
    End Sub

    Private Sub LogIn(Optional type As String = "HOSPITAL_PATHO")
        data.Sql("update login set type='" & type & "'")
        fs.login.Show()
        fs.login.txtuserid.Text = "Admin"
        fs.login.Txtpassword.Text = "Admin"
        fs.login.btnform1ok.PerformClick()
    End Sub

    Private Shared Function Texts(items As IEnumerable) As String()
        Return items.Cast(Of Object).Select(Function(o) CStr(o)).ToArray()
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        data.Dispose()
    End Sub

    <Fact>
    Public Sub RoomsEnteredAreOfferedByTheBedBooking()
        LogIn()
        fs.homepage.NewToolStripMenuItem15.PerformClick()
        Dim f = fs.Roomname
        For Each room In {"GENERAL BED 1|GENERAL|500", "PRIVATE 1|PRIVATE|1500"}
            Dim v = room.Split("|"c)
            f.txtroomname.Text = v(0)
            f.cmbroomtype.Text = v(1)
            f.txtrentamt.Text = v(2)
            f.btndoneroom.PerformClick()
        Next
        Assert.Equal("3", f.txtroomidno.Text)
        fs.homepage.NewToolStripMenuItem9.PerformClick()
        Dim b = fs.Roombooking
        Assert.Equal({"GENERAL BED 1", "PRIVATE 1"}, Texts(b.Cmbroomname.Items))
        b.Cmbroomname.SelectedIndex = 1
        Assert.Equal("1500", b.txtroomcharge.Text)
        Assert.Equal("NO", b.txtroombooked.Text)
        fs.homepage.bedinfo()
        Assert.Equal("PRIVATE 1", fs.homepage.bt2.Text)
    End Sub

    <Fact>
    Public Sub DoctorsEnteredAreOfferedAsRefByInSampleEntry()
        LogIn()
        fs.homepage.DoctorNameToolStripMenuItem.PerformClick()
        Dim f = fs.Doctorname
        For Each dr In {"DR MEHTA|MBBS", "DR RAO|MD"}
            f.txtdoctorname.Text = dr.Split("|"c)(0)
            f.txtqualification.Text = dr.Split("|"c)(1)
            f.Button1.PerformClick()
        Next
        Assert.Equal(2, f.DataGridView1doctorname.Rows.Count)
        fs.homepage.NewToolStripMenuItem7.PerformClick()
        Dim s = fs.sampleentry
        s.CheckBox8.Checked = True
        s.cmbdoctor.Text = "DR"
        GetType(Control).GetMethod("OnKeyPress", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(s.cmbdoctor, {New KeyPressEventArgs("R"c)})
        Assert.Equal({"DR MEHTA MBBS", "DR RAO MD"}, s.DataGridView1.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells(0).Value & " " & r.Cells(1).Value).ToArray())
    End Sub

    <Fact>
    Public Sub PackagesEnteredAreListedByThePackageSetup()
        LogIn()
        fs.homepage.DiagnosticNameToolStripMenuItem.PerformClick()
        Dim f = fs.diagnosticname
        For Each p In {"CATARACT PACKAGE|12000", "DELIVERY PACKAGE|15000"}
            f.txtdiagnosticname.Text = p.Split("|"c)(0)
            f.cmbdiagnosticgroup.Text = "PACKAGE"
            f.txtdiagnosticcharge.Text = p.Split("|"c)(1)
            f.Button1.PerformClick()
        Next
        fs.homepage.PackaeSeupToolStripMenuItem.PerformClick()
        Dim s = fs.packagesetupentry
        Assert.Equal({"CATARACT PACKAGE", "DELIVERY PACKAGE"}, Texts(s.cmbpackagename.Items))
        s.cmbpackagename.SelectedIndex = 1
        Assert.Equal("15000", s.TextBox1.Text)
    End Sub

    ' A package given the same service twice: removing one of its rows keeps the other stored.
    <Fact>
    Public Sub PackageServiceRemovedOnceKeepsItsTwin()
        data.Sql("insert into diagnosticname (diagnosticid, diagnosticname, diagnosticgroup, netdiagnosticcost) values (1, 'DELIVERY PACKAGE', 'PACKAGE', 15000)")
        LogIn()
        fs.homepage.PackaeSeupToolStripMenuItem.PerformClick()
        Dim s = fs.packagesetupentry
        s.cmbpackagename.SelectedIndex = 0
        For Each qty In {"1", "2"}
            s.cmbservicename.Text = "ROOM"
            s.txtcharge.Text = "5000"
            s.txtqty.Text = qty
            s.Button5.PerformClick()
        Next
        s.DataGridView1ipd.CurrentCell = s.DataGridView1ipd.Rows(1).Cells(6)
        GetType(DataGridView).GetMethod("OnCellContentClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(s.DataGridView1ipd, {New DataGridViewCellEventArgs(6, 1)})
        Assert.Equal("ROOM 1", data.Sql("select group_concat(servicename || ' ' || cast(qty as int)) from packageentry") & "")
    End Sub

    ' Groups entered under TREATMENT/DIAGNOSIS are offered by the diagnosis screen; a group loaded
    ' from the list is updated under its own name, another is deleted, and the next code follows.
    <Fact>
    Public Sub GroupsEnteredAreOfferedByTheDiagnosisScreen()
        LogIn()
        fs.homepage.GroupNameUnderEntryToolStripMenuItem.PerformClick()
        Dim f = fs.groupnameunderentry
        For Each name In {"ORTHO", "SKIN", "DENTAL"}
            f.txtdeprtmentname.Text = name
            f.cmbrednoedit.Text = "TREATMENT/DIAGNOSIS"
            f.Button1.PerformClick()
        Next
        Dim g = f.DataGridView1dipartment
        Dim load = Sub(name As String)
                       Dim r = g.Rows.Cast(Of DataGridViewRow).First(Function(x) CStr(x.Cells(1).Value) = name).Index
                       g.CurrentCell = g.Rows(r).Cells(1)
                       GetType(DataGridView).GetMethod("OnCellClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(g, {New DataGridViewCellEventArgs(1, r)})
                   End Sub
        load("SKIN")
        f.cmbrednoedit.Text = "TEST NAME"
        f.Button3.PerformClick()
        load("DENTAL")
        f.Button4.PerformClick()
        Assert.Equal("1 ORTHO TREATMENT/DIAGNOSIS|2 SKIN TEST NAME", data.Sql("select group_concat(cast(code as int) || ' ' || deprtmentname || ' ' || rednoedit, '|') from (select * from departmententry order by code)"))
        Assert.Equal("3", f.txtcode.Text)
        fs.homepage.DiagnosticNameToolStripMenuItem.PerformClick()
        Assert.Equal({"ORTHO"}, Texts(fs.diagnosticname.cmbdiagnosticgroup.Items))
    End Sub

    <Fact>
    Public Sub VouchersEnteredAreSubtractedInTheDailyCollection()
        LogIn()
        fs.homepage.NewToolStripMenuItem8.PerformClick()
        Dim f = fs.expensesentryhospital
        For Each v In {"ELECTRICITY|1200", "STATIONERY|300"}
            f.txtaccountname.Text = v.Split("|"c)(0)
            f.txtexpamt.Text = v.Split("|"c)(1)
            f.btnok.PerformClick()
        Next
        fs.homepage.DailyCollectionAndExpenseToolStripMenuItem.PerformClick()
        Dim d = fs.dailycollection
        d.cmbdepartment.Text = "EXP A/C"
        d.Button13.PerformClick()
        Assert.Equal("1500", d.txtvoucheramt.Text)
        Assert.Equal("-1500", d.txttotalamt.Text)
        fs.homepage.VoucherReportUpdateToolStripMenuItem.PerformClick()
        Assert.Equal("1500", CStr(fs.expensesreporthospital.DataGridView1registrationrpt.Rows(2).Cells(3).Value))
    End Sub

    <Fact>
    Public Sub AppointmentsEnteredAreListedByTheAppointmentReport()
        LogIn()
        fs.homepage.EntryToolStripMenuItem.PerformClick()
        Dim f = fs.appointmententry
        For Each a In {"RAVI KUMAR|10:30 AM", "SITA DEVI|11:00 AM"}
            f.txtaccountname.Text = a.Split("|"c)(0)
            f.cmbmeettime.Text = a.Split("|"c)(1)
            f.txtmob1.Text = "9876543210"
            f.Button1.PerformClick()
        Next
        fs.homepage.ReportAndUpdateToolStripMenuItem.PerformClick()
        Dim r = fs.appoimentreport
        Assert.Equal({"RAVI KUMAR 10:30 AM 1", "SITA DEVI 11:00 AM 2"}, r.DataGridView1registrationrpt.Rows.Cast(Of DataGridViewRow).Select(Function(x) x.Cells(1).Value & " " & x.Cells(6).Value & " " & x.Cells(8).Value).ToArray())
        Assert.Equal(Today, CDate(r.DataGridView1registrationrpt.Rows(0).Cells(0).Value))
    End Sub

    ' Delete on the appointment report, answered Yes, removes the row from the table and the list.
    <Fact>
    Public Sub AppointmentDeletedFromTheReportLeavesItsList()
        LogIn()
        fs.homepage.EntryToolStripMenuItem.PerformClick()
        Dim f = fs.appointmententry
        For Each name In {"RAVI KUMAR", "SITA DEVI"}
            f.txtaccountname.Text = name
            f.cmbmeettime.Text = "10:30 AM"
            f.txtmob1.Text = "9876543210"
            f.Button1.PerformClick()
        Next
        fs.homepage.ReportAndUpdateToolStripMenuItem.PerformClick()
        Dim g = fs.appoimentreport.DataGridView1registrationrpt
        g.CurrentCell = g.Rows(0).Cells(1)
        GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(g, {New KeyEventArgs(Keys.Delete)})
        Assert.Equal("SITA DEVI", data.Sql("select group_concat(accountname) from appointmententry"))
        Assert.Equal({"SITA DEVI"}, g.Rows.Cast(Of DataGridViewRow).Select(Function(x) CStr(x.Cells(1).Value)).ToArray())
    End Sub

    <Fact>
    Public Sub ParametersEnteredAreBookedBySampleEntry()
        data.Sql("insert into testname (testid, testname, codeoftest, nettestcost, testgroup, nameofchech) values (1, 'BLOOD SUGAR', 'BS', 100, 'BIOCHEMISTRY', 'BIOCHEMISTRY')")
        LogIn()
        fs.homepage.TestNameToolStripMenuItem.PerformClick()
        fs.testname.txttestidedit.Text = "1"
        fs.testname.Button11.PerformClick()
        Dim f = fs.pathoparameterdetails
        For Each p In {"FASTING|70 - 110|60", "PP|100 - 140|80"}
            Dim v = p.Split("|"c)
            f.TextBox12.Text = v(0)
            f.txtnormalvalue.Text = v(1)
            f.txtremarks2.Text = v(2)
            f.Button1.PerformClick()
        Next
        Assert.Equal(2, f.DataGridView1parameter.Rows.Count)
        Assert.Equal("1 BLOOD SUGAR FASTING 70 - 110|2 BLOOD SUGAR PP 100 - 140", data.Sql("select group_concat(ascno || ' ' || testgroupname || ' ' || testname || ' ' || femalevalue, '|') from testnameerp where id=1"))
        fs.homepage.NewToolStripMenuItem7.PerformClick()
        Dim s = fs.sampleentry
        Assert.Equal({"FASTING", "PP"}, Texts(s.ComboBox2.Items))
        s.ComboBox2.Text = "PP"
        GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(s.ComboBox2, {New KeyEventArgs(Keys.Enter)})
        Assert.Equal("1 PP 80", String.Join(" ", {1, 2, 3}.Select(Function(c) s.DataGridView1username.Rows(0).Cells(c).Value)))
    End Sub

    <Fact>
    Public Sub JournalsEnteredAreInTheLedger()
        For Each acc In {"1, 'PARTY-SUNDRY DEB', 'RAM TRADERS'", "2, 'PARTY-SUNDRY CRE', 'SHYAM SUPPLIERS'"}
            data.Sql("insert into accountnameentry values (" & acc & ", 'MAIN ROAD', '', '', '', '9876500001', '', '', '', '', '', 0, 0, 0, '', '', '', '', 0, '', '', '2026-12-01 00:00:00', '')")
        Next
        data.Answer = DialogResult.No
        LogIn("VEG_WORK")
        data.Answer = DialogResult.Yes
        fs.greenvegetablework.NewToolStripMenuItem.PerformClick()
        Dim f = fs.journalreceipt
        For Each amt In {"500", "200"}
            f.cmbaccount1.Text = "RAM TRADERS"
            f.txtdramt1.Text = amt
            f.cmbaccount2.Text = "SHYAM SUPPLIERS"
            f.txtcramt2.Text = amt
            f.Button1.PerformClick()
        Next
        Assert.Equal("3", f.cmbentryno.Text)
        fs.greenvegetablework.AccountNameWiseToolStripMenuItem.PerformClick()
        Dim l = fs.ladgeraccountvegetable
        l.DataGridView1.CurrentCell = l.DataGridView1.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells(1).Value) = "RAM TRADERS").Cells(1)
        GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(l.DataGridView1, {New KeyEventArgs(Keys.Enter)})
        Assert.Equal({"JOURNAL 1 500", "JOURNAL 2 200"}, fs.ladgeraccountsingleveg.DataGridView1.Rows.Cast(Of DataGridViewRow).Where(Function(r) CStr(r.Cells(1).Value) = "JOURNAL").Select(Function(r) r.Cells(1).Value & " " & r.Cells(2).Value & " " & r.Cells(3).Value).ToArray())
    End Sub

    ' An opening of 300 Dr with journals of 100 Dr and 200 Cr leaves 200 Dr in the party's ledger.
    <Fact>
    Public Sub LedgerBalanceAfterAnOpeningDebitIsMarkedDr()
        For Each acc In {"1, 'PARTY-SUNDRY DEB', 'RAM TRADERS'", "2, 'PARTY-SUNDRY CRE', 'SHYAM SUPPLIERS'"}
            data.Sql("insert into accountnameentry values (" & acc & ", 'MAIN ROAD', '', '', '', '9876500001', '', '', '', '', '', 0, 0, 0, '', '', '', '', 0, '', '', '2026-12-01 00:00:00', '')")
        Next
        data.Sql("update accountnameentry set oppdr=300 where accname='RAM TRADERS'")
        data.Answer = DialogResult.No
        LogIn("VEG_WORK")
        data.Answer = DialogResult.Yes
        fs.greenvegetablework.NewToolStripMenuItem.PerformClick()
        Dim f = fs.journalreceipt
        For Each v In {"RAM TRADERS|SHYAM SUPPLIERS|100", "SHYAM SUPPLIERS|RAM TRADERS|200"}
            f.cmbaccount1.Text = v.Split("|"c)(0)
            f.txtdramt1.Text = v.Split("|"c)(2)
            f.cmbaccount2.Text = v.Split("|"c)(1)
            f.txtcramt2.Text = v.Split("|"c)(2)
            f.Button1.PerformClick()
        Next
        fs.greenvegetablework.AccountNameWiseToolStripMenuItem.PerformClick()
        Dim l = fs.ladgeraccountvegetable
        l.DataGridView1.CurrentCell = l.DataGridView1.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells(1).Value) = "RAM TRADERS").Cells(1)
        GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(l.DataGridView1, {New KeyEventArgs(Keys.Enter)})
        Assert.Equal("200  Dr", fs.ladgeraccountsingleveg.txtbal.Text)
    End Sub

    ' An opening of 300 Dr with journals of 100 Dr and 500 Cr leaves 100 Cr: the ledger's running
    ' balance ends at -100 like its closing balance, whole and for the dates around today.
    <Fact>
    Public Sub LedgerRunningBalanceEndsAtTheClosingBalance()
        For Each acc In {"1, 'PARTY-SUNDRY DEB', 'RAM TRADERS'", "2, 'PARTY-SUNDRY CRE', 'SHYAM SUPPLIERS'"}
            data.Sql("insert into accountnameentry values (" & acc & ", 'MAIN ROAD', '', '', '', '9876500001', '', '', '', '', '', 0, 0, 0, '', '', '', '', 0, '', '', '2026-12-01 00:00:00', '')")
        Next
        data.Sql("update accountnameentry set oppdr=300 where accname='RAM TRADERS'")
        data.Answer = DialogResult.No
        LogIn("VEG_WORK")
        data.Answer = DialogResult.Yes
        fs.greenvegetablework.NewToolStripMenuItem.PerformClick()
        Dim f = fs.journalreceipt
        For Each v In {"RAM TRADERS|SHYAM SUPPLIERS|100", "SHYAM SUPPLIERS|RAM TRADERS|500"}
            f.cmbaccount1.Text = v.Split("|"c)(0)
            f.txtdramt1.Text = v.Split("|"c)(2)
            f.cmbaccount2.Text = v.Split("|"c)(1)
            f.txtcramt2.Text = v.Split("|"c)(2)
            f.Button1.PerformClick()
        Next
        fs.greenvegetablework.AccountNameWiseToolStripMenuItem.PerformClick()
        Dim l = fs.ladgeraccountvegetable
        l.DataGridView1.CurrentCell = l.DataGridView1.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells(1).Value) = "RAM TRADERS").Cells(1)
        GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(l.DataGridView1, {New KeyEventArgs(Keys.Enter)})
        Dim s = fs.ladgeraccountsingleveg
        Dim bal = s.txtbal.Text & " " & s.DataGridView1.Rows(s.DataGridView1.Rows.Count - 1).Cells(5).Value
        s.datefromsale.Value = Date.Today.AddDays(-1)
        s.datetosale.Value = Date.Today.AddDays(1)
        s.Button2.PerformClick()
        bal &= "; " & s.txtbal.Text & " " & s.DataGridView1.Rows(s.DataGridView1.Rows.Count - 1).Cells(5).Value
        Assert.Equal("100  Cr -100; -100 -100", bal)
    End Sub

    ' Delete in the journal edit list on a day with no journal has no line to remove: the list stays
    ' open and empty, and no question is asked.
    <Fact>
    Public Sub DeleteInAnEmptyJournalListRemovesNothing()
        data.Answer = DialogResult.No
        LogIn("VEG_WORK")
        data.Answer = DialogResult.Yes
        fs.greenvegetablework.EditDeleteToolStripMenuItem.PerformClick()
        Dim f = fs.journalupdate
        Assert.Equal(0, f.DataGridView1registrationrpt.Rows.Count)
        Dim asked = data.Messages.Count
        GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f.DataGridView1registrationrpt, {New KeyEventArgs(Keys.Delete)})
        Assert.Equal(asked, data.Messages.Count)
        Assert.True(f.Visible)
    End Sub

    ' Delete on a receipt row of the journal edit list, shown for RECEIPT, removes that receipt and
    ' keeps the journal entry of the same number.
    <Fact>
    Public Sub DeleteOnAReceiptRowInTheJournalListRemovesTheReceipt()
        Dim day = Date.Today.ToString("yyyy-MM-dd") & " 00:00:00"
        data.Sql("insert into journalentry (billno, dateentry, accountname, remarks, cramt, dramt, mode, type, chno, billadj, entrytype, ascno) values (1, '" & day & "', 'RAM TRADERS', 'ADJUST', 150, 0, 'JOURNAL', 'SHYAM SUPPLIERS', '', '0', 'JOURNAL', 1)")
        data.Sql("insert into incomeexp (billno, dateentry, accountname, entrytype, incomeamt, expamt, remarks) values (1, '" & day & "', 'RAM TRADERS', 'RECEIPT', 500, 0, '')")
        data.Answer = DialogResult.No
        LogIn("VEG_WORK")
        data.Answer = DialogResult.Yes
        fs.greenvegetablework.EditDeleteToolStripMenuItem.PerformClick()
        Dim f = fs.journalupdate
        f.ComboBox1.Text = "RECEIPT"
        f.Button2.PerformClick()
        f.DataGridView1registrationrpt.CurrentCell = f.DataGridView1registrationrpt.Rows(0).Cells(1)
        GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f.DataGridView1registrationrpt, {New KeyEventArgs(Keys.Delete)})
        Assert.Equal("0 1", data.Sql("select (select count(*) from incomeexp) || ' ' || (select count(*) from journalentry)"))
    End Sub

    <Fact>
    Public Sub EyeRegistrationsEnteredAreInTheEyeRegister()
        LogIn("HOSPITAL_EYE")
        fs.evlazoeyehomepage.OPDRegistrationToolStripMenuItem.PerformClick()
        fs.registrationreporteye.Button2.PerformClick()
        Dim f = fs.registrationentryeye
        For Each p In {"RAVI KUMAR|300", "SITA DEVI|200"}
            f.txtname.Text = p.Split("|"c)(0)
            f.txtviewfee.Text = p.Split("|"c)(1)
            f.txtpaidfee.Text = p.Split("|"c)(1)
            f.btnsave.PerformClick()
        Next
        ' The eye register's own list selects the unbracketed column group; the eye dashboard's
        ' daily collection reads the same rows.
        fs.evlazoeyehomepage.IncomeAndExpensesToolStripMenuItem.PerformClick()
        Dim d = fs.dailycollection
        d.cmbdepartment.Text = "OPD REGISTRATION"
        d.Button13.PerformClick()
        Assert.Equal({"1 RAVI KUMAR 300", "2 SITA DEVI 200"}, d.datagrideview1.Rows.Cast(Of DataGridViewRow).Select(Function(x) x.Cells(1).Value & " " & x.Cells(3).Value & " " & x.Cells(4).Value).ToArray())
        Assert.Equal("500", d.txtopdamt.Text)
    End Sub

    <Fact>
    Public Sub OperationDatesEnteredAreInTheOperationRegister()
        data.Sql("insert into registration (regid, regbillno, namepatient, mob1, refby, paidfee) values (1, 1, 'RAVI KUMAR', '9876543210', 'DR MEHTA', 0)")
        data.Sql("insert into registration (regid, regbillno, namepatient, mob1, refby, paidfee) values (2, 2, 'SITA DEVI', '9876500000', 'DR RAO', 0)")
        LogIn("HOSPITAL_EYE")
        fs.evlazoeyehomepage.OperationDateToolStripMenuItem.PerformClick()
        fs.operationdatereport.Button2.PerformClick()
        Dim f = fs.operationdateentryeye
        For Each p In {"1|15000", "2|18000"}
            f.cmbpatientregno.Text = p.Split("|"c)(0)
            GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f.cmbpatientregno, {New KeyEventArgs(Keys.Enter)})
            f.cmboperationnametype.Text = "CATARACT"
            f.txtoperationamt.Text = p.Split("|"c)(1)
            f.btnsave.PerformClick()
        Next
        Dim r = fs.operationdatereport
        r.cmbshowtype.Text = "ALL"
        r.Button3.PerformClick()
        Assert.Equal({"1 RAVI KUMAR CATARACT 15000 DR MEHTA 1", "2 SITA DEVI CATARACT 18000 DR RAO 2"}, r.DataGridView1registrationrpt.Rows.Cast(Of DataGridViewRow).Select(Function(x) String.Join(" ", {2, 4, 5, 8, 9, 12}.Select(Function(c) x.Cells(c).Value))).OrderBy(Function(t) t).ToArray())
    End Sub

    ' A ward loaded from the grid and saved again is a new ward with the next id; the loaded ward
    ' keeps its own id.
    <Fact>
    Public Sub WardSavedAfterPickingARowTakesTheNextId()
        LogIn()
        fs.homepage.EntryToolStripMenuItem1.PerformClick()
        Dim f = fs.wardentry
        f.txtwardname.Text = "GENERAL"
        f.Button3save.PerformClick()
        Dim g = f.DataGridView1ward
        g.CurrentCell = g.Rows(0).Cells(1)
        GetType(DataGridView).GetMethod("OnCellClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(g, {New DataGridViewCellEventArgs(1, 0)})
        f.txtwardname.Text = "ICU"
        f.Button3save.PerformClick()
        Assert.Equal("1 GENERAL|2 ICU", data.Sql("select group_concat(cast(idno as int) || ' ' || wardname, '|') from (select * from wardname order by idno)"))
    End Sub
End Class
