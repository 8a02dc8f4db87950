Imports System.Reflection
Imports Xunit

' The lab and registration forms their callers open: the registration slip viewer, the test list's
' print, the registration pick list, the quick lab report and the commission rate master, each from
' its caller.
Public Class LabFormTests
    Implements IDisposable

    Private ReadOnly data As New ProgramData(runSetup:=True)
    Private ReadOnly fs As tortanix.My.MyProject.MyForms = tortanix.My.MyProject.Forms

    Public Sub New()
        data.Sql("insert into companyinfo (companyname, address1, address2) values ('TEST CLINIC', 'ADDRESS 1', 'ADDRESS 2')")
        data.Sql("update companyinfo set " & String.Join(", ", Enumerable.Range(3, 17).Select(Function(i) "[" & data.ColumnName("companyinfo", i) & "]=''")))
        data.Sql("insert into testname (testid, testname, nameofchech, testgroup) values (1, 'HAEMOGLOBIN', 'HAEMATOLOGY', 'BLOOD'), (2, 'BLOOD SUGAR', 'BIOCHEMISTRY', 'SUGAR'), (3, 'URINE ROUTINE', 'CLINICAL PATHOLOGY', 'URINE')")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        data.Dispose()
    End Sub

    Private Sub LogIn(type As String)
        data.Sql("update login set type='" & type & "'")
        data.Answer = DialogResult.No
        fs.login.Show()
        fs.login.txtuserid.Text = "Admin"
        fs.login.Txtpassword.Text = "Admin"
        fs.login.btnform1ok.PerformClick()
        data.Answer = DialogResult.Yes
        data.Messages.Clear()
    End Sub

    Private Shared Sub Press(c As Control, k As Keys)
        GetType(Control).GetMethod("OnKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {New KeyEventArgs(k)})
    End Sub

    Private Shared Sub Click(g As DataGridView, row As Integer)
        g.CurrentCell = g.Rows(row).Cells(0)
        GetType(DataGridView).GetMethod("OnCellClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(g, {New DataGridViewCellEventArgs(0, row)})
    End Sub

    ' The viewer's title (the layout loaded) and the texts of the rows it shows.
    Private Shared Function Shown(v As CrystalDecisions.Windows.Forms.CrystalReportViewer) As String()
        Dim texts As New List(Of String) From {v.Controls.OfType(Of Label)().First().Text}
        Dim todo As New Queue(Of Control)({v})
        While todo.Count > 0
            Dim c = todo.Dequeue()
            For Each x As Control In c.Controls
                todo.Enqueue(x)
            Next
            If TypeOf c Is DataGridView Then texts.AddRange(DirectCast(c, DataGridView).Rows.Cast(Of DataGridViewRow).SelectMany(Function(r) r.Cells.Cast(Of DataGridViewCell).Select(Function(x) Convert.ToString(x.Value))))
        End While
        Return texts.ToArray()
    End Function

    ' Registration's Save & Print shows the slip in the format picked on the screen ("REG"), the
    ' old registration screen's in its own ("REGERP").
    <Fact>
    Public Sub RegistrationSlipsAreShownInTheirFormat()
        LogIn("HOSPITAL_PATHO")
        fs.homepage.NewToolStripMenuItem10.PerformClick()
        Dim f = fs.registration
        f.cmbnewoldgroup.Text = "NEW"
        f.txtname.Text = "RAVI KUMAR"
        f.txtviewfee.Text = "350"
        f.Button13.PerformClick()
        Dim v = fs.regview
        Assert.True(v.Visible)
        Dim s = Shown(v.CrystalReportViewer1)
        Assert.Equal("registration", s(0))
        Assert.Contains("RAVI KUMAR", s)
        Dim e = fs.registrationnewerp
        e.Show()
        e.cmbondnewgroup.Text = "NEW"
        e.cmbformatname.Text = "regslip"
        e.txtname.Text = "SITA DEVI"
        e.txtviewfee.Text = "350"
        e.Button1.PerformClick()
        Assert.Equal("REGERP", v.lblprintsetup.Text)
        s = Shown(v.CrystalReportViewer1)
        Assert.Equal("regslip", s(0))
        Assert.Contains("SITA DEVI", s)
        Assert.DoesNotContain("RAVI KUMAR", s)
    End Sub

    ' The test list of the results screen prints both tests; the patient-wise list prints the two
    ' left ticked of three.
    <Fact>
    Public Sub TestListsPrintTheTickedTests()
        data.Sql("insert into newtestdonereport (reportregno, patientname, datereport, idno, address1, mobno, age, sex, doctorname) values (5, 'SITA DEVI', '" & Date.Today.ToString("yyyy-MM-dd") & " 00:00:00', 2, 'MG ROAD', '98765', '32', 'FEMALE', 'DR MEHTA')")
        For Each t In {"'HB', '12 - 16', '11.5', 1", "'GLUCOSE', '70 - 110', '98', 2", "'PUS CELLS', '0 - 5', '2', 3"}
            data.Sql("insert into newtestdonedetail (parameter, normalvalue, result, testidno, testdonreg, regno, unitname, patientname) values (" & t & ", '5', '2', '', 'SITA DEVI')")
        Next
        LogIn("PATHO")
        fs.pathodashboard.TestReportEntryToolStripMenuItem.PerformClick()
        Dim d = fs.newtestdone
        d.txtname.Text = "RAVI KUMAR"
        d.txtage.Text = "46"
        d.cmbtestregnumber.Text = "1"
        d.txtmobileno.Text = "1"
        d.MaskedTextimetime.Rows.Add("HAEMOGLOBIN", "13 - 17", "14.2", "", 1)
        d.MaskedTextimetime.Rows.Add("GLUCOSE", "70 - 110", "95", "", 2)
        d.Button2.PerformClick()
        Dim l = fs.newtestlistview
        Assert.Equal(2, l.DataGridView1.Rows.Count)
        l.Button1.PerformClick()
        Assert.True(fs.testreportmultireportview.Visible)
        Assert.False(l.Visible)
        Assert.Equal(2L, data.Sql("select count(*) from reporta where r1='RAVI KUMAR' and r2='46' and r4='1' and r9='TEST CLINIC'"))
        Assert.Equal("14.2 HAEMATOLOGY BLOOD", data.Sql("select r17 || ' ' || r11 || ' ' || r13 from reporta where r14='HAEMOGLOBIN'"))
        fs.testreportmultireportview.Close()

        fs.pathodashboard.PatientWiseTestReportToolStripMenuItem.PerformClick()
        Click(fs.patientwisetest.DataGridView1, 0)
        l = fs.newtestlistview
        Assert.True(l.Button2.Visible)
        Assert.Equal(3, l.DataGridView1.Rows.Count)
        l.DataGridView1.Rows.Cast(Of DataGridViewRow).First(Function(r) CInt(r.Cells(2).Value) = 1).Cells(6).Value = False
        l.Button2.PerformClick()
        Assert.True(fs.testreportmultireportview.Visible)
        Assert.Equal(2L, data.Sql("select count(*) from reporta where r1='SITA DEVI' and r4='5' and r6='2'"))
        Assert.Equal("98 BIOCHEMISTRY SUGAR", data.Sql("select r17 || ' ' || r11 || ' ' || r13 from reporta where r14='GLUCOSE'"))
        Assert.Equal(0L, data.Sql("select count(*) from reporta where r14='HB'"))
    End Sub

    ' The patient-wise test report's searches list by the box's text as typed: reg no 2, then 25,
    ' each finds its own patient; the name box with "S" typed finds SITA DEVI.
    <Fact>
    Public Sub PatientWiseSearchesUseTheTypedText()
        data.Sql("insert into newtestdonereport (reportregno, patientname, idno) values (1, 'RAVI KUMAR', 2), (2, 'SITA DEVI', 25)")
        LogIn("PATHO")
        fs.pathodashboard.PatientWiseTestReportToolStripMenuItem.PerformClick()
        Dim p = fs.patientwisetest
        ' Each step: the box, the key pressed, the box's text after it, and the names listed.
        For Each k In {"2|2|2|RAVI KUMAR", "2|5|25|SITA DEVI", "1|S|S|SITA DEVI"}
            Dim v = k.Split("|"c)
            Dim b = If(v(0) = "1", p.TextBox1, p.TextBox2)
            GetType(Control).GetMethod("OnKeyPress", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(b, {New KeyPressEventArgs(v(1)(0))})
            b.Text = v(2)
            Assert.Equal(v(3), String.Join(",", p.DataGridView1.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow).Select(Function(r) CStr(r.Cells(1).Value))))
        Next
    End Sub

    ' The results screen's report print (its Save and Print) with the special report accepted: the
    ' special grid's columns 10 and 11 each reach their own print column.
    <Fact>
    Public Sub SpecialReportPrintsItsLastTwoColumns()
        LogIn("PATHO")
        fs.pathodashboard.TestReportEntryToolStripMenuItem.PerformClick()
        Dim d = fs.newtestdone
        d.txtname.Text = "RAVI KUMAR"
        d.cmbtestregnumber.Text = "1"
        d.MaskedTextimetime.Rows.Add("HAEMOGLOBIN", "13 - 17", "14.2", "1", "HB", "0", "13", "17", "g/dL", 1, "HAEMOGLOBIN", "")
        d.DataGridView1.Rows.Add("A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L")
        d.testreportprint()
        Assert.Equal({"<- DO YOU WANT TO [ PRINT & SAVE ] SPECIAL REPORT ->"}, data.Messages)
        Assert.Equal("K" & vbNewLine & "|L" & vbNewLine, data.Sql("select r31 || '|' || r32 from reporta where r1='RAVI KUMAR'"))
    End Sub

    ' The results screen's report print with no result rows left (its Save and Print drops the
    ' empty ones) prints the special report alone, on the one blank row the print adds; the
    ' report update screen's prints (its own and the "defult" format), the quick report
    ' screen's and the patho report screen's do the same.
    <Fact>
    Public Sub SpecialReportPrintsWithNoResultRows()
        LogIn("PATHO")
        fs.pathodashboard.TestReportEntryToolStripMenuItem.PerformClick()
        Dim d = fs.newtestdone
        d.txtname.Text = "RAVI KUMAR"
        d.cmbtestregnumber.Text = "1"
        d.DataGridView1.Rows.Add("A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L")
        d.printspecial()
        Assert.Equal("A" & vbNewLine & "|L" & vbNewLine, data.Sql("select r21 || '|' || r32 from reporta where r1='RAVI KUMAR'"))
        ' The report update screen's print of a report with no result rows: the patient's row.
        Dim s = fs.testreportfindingsingle
        s.txtpatient.Text = "SITA DEVI"
        s.testreportprint()
        Assert.Equal(1L, data.Sql("select count(*) from reporta where r7='SITA DEVI'"))
        ' Its print in the "defult" format, on the same blank row.
        s.txtpatient.Text = "GITA RANI"
        s.cmbformatname.Text = "defult"
        s.printsetup()
        Assert.Equal(1L, data.Sql("select count(*) from reporta where r7='GITA RANI'"))
        ' The quick report screen's two prints, on its blank row.
        Dim q = fs.testreportquicknew
        q.txtpatient.Text = "MOHAN LAL"
        q.testreportprint()
        Assert.Equal(1L, data.Sql("select count(*) from reporta where r7='MOHAN LAL'"))
        q.txtpatient.Text = "ASHA RANI"
        q.cmbformatname.Text = "defult"
        q.printsetup()
        Assert.Equal(1L, data.Sql("select count(*) from reporta where r7='ASHA RANI'"))
        ' The patho report screen's print in a format other than "defult", on its blank row.
        Dim p = fs.pathotestreporterp
        p.txtpatientname.Text = "USHA DEVI"
        p.testreportprint()
        Assert.Equal(1L, data.Sql("select count(*) from reporta where r7='USHA DEVI'"))
    End Sub

    ' The quick report screen's print in the "defult" format, with no print titles or auto
    ' remarks set, prints its result rows.
    <Fact>
    Public Sub QuickReportPrintsInTheDefultFormat()
        LogIn("PATHO")
        Dim q = fs.testreportquicknew
        q.txtpatient.Text = "MOHAN LAL"
        q.DataGridView1.Rows.Add("HAEMOGLOBIN", "13 - 17", "14.2", "1", "HB", "1", "13", "17", "g/dL", 1, "HAEMOGLOBIN", "")
        q.cmbformatname.Text = "defult"
        q.printsetup()
        Assert.Equal("HAEMOGLOBIN|1", data.Sql("select r14 || '|' || r60 from reporta where r7='MOHAN LAL'"))
    End Sub

    ' Enter on an empty name opens the registration list over the locked results screen: Escape
    ' gives it back as it was, a row picked gives it back with the row's reg no.
    <Fact>
    Public Sub RegNoPickedFromTheListGoesBackToTheResultsScreen()
        data.Sql("insert into registration (regid, namepatient, mob1) values (1, 'RAVI KUMAR', '9876543210'), (2, 'SITA DEVI', '9123456780')")
        LogIn("PATHO")
        fs.pathodashboard.TestReportEntryToolStripMenuItem.PerformClick()
        Dim d = fs.newtestdone
        Press(d.txtname, Keys.Enter)
        Assert.False(d.Enabled)
        Press(fs.advancesearchreg.TextBox1, Keys.Escape)
        Assert.True(d.Enabled)
        Assert.Equal("0", d.cmbregno.Text)
        Press(d.txtname, Keys.Enter)
        Dim l = fs.advancesearchreg
        Assert.Equal(2, l.DataGridView1.Rows.Count)
        l.TextBox1.Text = "SITA"
        Assert.Equal(1, l.DataGridView1.Rows.Count)
        l.DataGridView1.CurrentCell = l.DataGridView1.Rows(0).Cells(0)
        Press(l.DataGridView1, Keys.Enter)
        Assert.False(l.Visible)
        Assert.True(d.Enabled)
        Assert.Equal("2", d.cmbregno.Text)
    End Sub

    ' A group picked in the group master (F4 on the patho group list) after a search fills its own
    ' fields, though its name is part of the group listed above it.
    <Fact>
    Public Sub GroupPickedAfterASearchFillsItsOwnFields()
        data.Sql("insert into testgroupname values (1, 'BLOOD SUGAR', 'SUGAR PROFILE', 100, 'testprint'), (2, 'SUGAR', 'SUGAR', 60, 'testprint')")
        LogIn("PATHO")
        fs.pathodashboard.TestListToolStripMenuItem1.PerformClick()
        Dim l = fs.testgrouplistpatho.DataGridView1testbooking
        l.CurrentCell = l.Rows(0).Cells(1)
        Press(l, Keys.F4)
        Dim f = fs.testgroupname
        f.TextBox1.Text = "SUGAR"
        Click(f.DataGridView1, 1)
        Assert.Equal("SUGAR SUGAR 2", f.txtgroupname.Text & " " & f.txttitle.Text & " " & f.txtidno.Text)
    End Sub

    ' A quick lab report of a patient's two booked tests, saved on the quick report screen that the
    ' PATHO_ERP screen opens, comes back with both test lines when picked from the report list, one
    ' report header per test, and prints both tests' results. A save with the report no mistyped as
    ' "1A" fails at its header and leaves no result row behind.
    <Fact>
    Public Sub QuickReportOfTwoTestsLoadsBothLines()
        Dim today = Date.Today.ToString("yyyy-MM-dd") & " 00:00:00"
        data.Sql("update companyinfo set [" & data.ColumnName("companyinfo", 4) & "]='" & Date.Today.AddYears(1).ToString("dd-MM-yyyy") & "'")
        data.Sql("insert into testnamedetail (parameter, normalvalue, testid, lowervalue, uppervalue, unit, ascno, parameter2print, remarks, remarks2, savepametertestname) values ('HAEMOGLOBIN', '13 - 17', 1, '13', '17', 'g/dL', 1, 'HAEMOGLOBIN', '', '', 'HAEMOGLOBIN'), ('GLUCOSE', '70 - 110', 2, '70', '110', 'mg/dL', 1, 'GLUCOSE', '', '', 'BLOOD SUGAR')")
        data.Sql("insert into testnameerp (id, ascno, testgroupname, testname) values (1, 1, 'HAEMOGLOBIN', 'HAEMOGLOBIN'), (2, 1, 'BLOOD SUGAR', 'GLUCOSE')")
        data.Sql("insert into testgroupname values (1, 'HAEMOGLOBIN', 1, 150, 'testprint'), (2, 'BLOOD SUGAR', 2, 100, 'testprint')")
        data.Sql("insert into sampleentry (idno, receivedate, paitentname, ageday, ageyeear, geneder, phone1, nic, add1, selectdoctor, person, totalamt, disper, disamt, netamt, paidamt, dueamt, reportdate, patientregno, username, cashpay, otherpay, otherpaytype) values (1, '" & today & "', 'RAVI KUMAR', 40, 'YEAR', 'MALE', '98765', '', 'MG ROAD', 'DR MEHTA', '', 250, 0, 0, 250, 250, 0, '" & today & "', 1, 'Admin', 250, 0, 'CASH')")
        data.Sql("insert into sampledetails values ('1', 'HAEMOGLOBIN', 150, 150, 1, '" & today & "', 'RAVI KUMAR', '1', 'Admin', 'PATHO', 0, 0, 0, 1), ('2', 'BLOOD SUGAR', 100, 100, 1, '" & today & "', 'RAVI KUMAR', '1', 'Admin', 'PATHO', 0, 0, 0, 1)")
        LogIn("PATHO")
        fs.pathodashboard.CkToolStripMenuItem.PerformClick()
        fs.lanviniapathoerp.Button10.PerformClick()
        Dim f = fs.labreportingquickerpnew
        f.txtpatientname.Text = "RAVI"
        Press(f.txtpatientname, Keys.Enter)
        Assert.Equal(2, f.DataGridView1result.Rows.Count)
        f.DataGridView1result.Rows(0).Cells(2).Value = "14"
        f.DataGridView1result.Rows(1).Cells(2).Value = "95"
        Dim reportno = f.cmbtestregnumber.Text
        f.cmbtestregnumber.Text = "1A"
        f.Button5.PerformClick()
        Assert.Equal("0 True", data.Sql("select count(*) from newtestdonedetail") & " " & f.Button5.Visible)
        f.cmbtestregnumber.Text = reportno
        data.Messages.Clear()
        f.Button5.PerformClick()
        f.CheckBox1.Checked = True
        f.cmbtestregnumber.SelectedIndex = 0
        Assert.Empty(data.Messages)
        Assert.Equal({"HAEMOGLOBIN", "BLOOD SUGAR"}, f.DataGridView1username.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(2).Value)).ToArray())
        Assert.Equal("95", data.Sql("select result from newtestdonedetail where parameter='GLUCOSE' and testdonreg='1'"))
        Assert.Equal("HAEMOGLOBIN|BLOOD SUGAR", data.Sql("select group_concat(testname, '|') from newtestdonereport where reportregno=1"))
        f.Button6.PerformClick()
        Assert.Equal("testreportmulti", fs.printshow.Label1printshow.Text)
        Assert.Equal("HAEMOGLOBIN 14|GLUCOSE 95", data.Sql("select group_concat(r14 || ' ' || r17, '|') from reporta"))
    End Sub

    ' The same two tests printed with auto remarks on: Haemoglobin's group remarks print on its
    ' lines only, and Blood Sugar, whose group has none, prints none.
    <Fact>
    Public Sub QuickReportPrintsEachTestsOwnRemarks()
        Dim today = Date.Today.ToString("yyyy-MM-dd") & " 00:00:00"
        data.Sql("update companyinfo set [" & data.ColumnName("companyinfo", 4) & "]='" & Date.Today.AddYears(1).ToString("dd-MM-yyyy") & "'")
        data.Sql("insert into testnamedetail (parameter, normalvalue, testid, lowervalue, uppervalue, unit, ascno, parameter2print, remarks, remarks2, savepametertestname) values ('HAEMOGLOBIN', '13 - 17', 1, '13', '17', 'g/dL', 1, 'HAEMOGLOBIN', '', '', 'HAEMOGLOBIN'), ('GLUCOSE', '70 - 110', 2, '70', '110', 'mg/dL', 1, 'GLUCOSE', '', '', 'BLOOD SUGAR')")
        data.Sql("insert into testnameerp (id, ascno, testgroupname, testname) values (1, 1, 'HAEMOGLOBIN', 'HAEMOGLOBIN'), (2, 1, 'BLOOD SUGAR', 'GLUCOSE')")
        data.Sql("insert into testgroupname values (1, 'HAEMOGLOBIN', 1, 150, 'testprint'), (2, 'BLOOD SUGAR', 2, 100, 'testprint')")
        data.Sql("insert into testremarks (testidno, testgroup, testremarks1, testremarks2, testremarks3, testremarks4, testremarks5, testremarks6, testremarks7, testremarks8, testremarks9, testremarks10) values ('1', 'HAEMOGLOBIN', 'FASTING NOT NEEDED', '', '', '', '', '', '', '', '', '')")
        data.Sql("insert into sampleentry (idno, receivedate, paitentname, ageday, ageyeear, geneder, phone1, nic, add1, selectdoctor, person, totalamt, disper, disamt, netamt, paidamt, dueamt, reportdate, patientregno, username, cashpay, otherpay, otherpaytype) values (1, '" & today & "', 'RAVI KUMAR', 40, 'YEAR', 'MALE', '98765', '', 'MG ROAD', 'DR MEHTA', '', 250, 0, 0, 250, 250, 0, '" & today & "', 1, 'Admin', 250, 0, 'CASH')")
        data.Sql("insert into sampledetails values ('1', 'HAEMOGLOBIN', 150, 150, 1, '" & today & "', 'RAVI KUMAR', '1', 'Admin', 'PATHO', 0, 0, 0, 1), ('2', 'BLOOD SUGAR', 100, 100, 1, '" & today & "', 'RAVI KUMAR', '1', 'Admin', 'PATHO', 0, 0, 0, 1)")
        LogIn("PATHO")
        fs.pathodashboard.CkToolStripMenuItem.PerformClick()
        fs.lanviniapathoerp.Button10.PerformClick()
        Dim f = fs.labreportingquickerpnew
        f.txtpatientname.Text = "RAVI"
        Press(f.txtpatientname, Keys.Enter)
        f.DataGridView1result.Rows(0).Cells(2).Value = "14"
        f.DataGridView1result.Rows(1).Cells(2).Value = "95"
        f.Button5.PerformClick()
        f.CheckBox1.Checked = True
        f.cmbtestregnumber.SelectedIndex = 0
        f.chkremarksprintauto.Checked = True
        f.Button6.PerformClick()
        Assert.Equal("HAEMOGLOBIN:FASTING NOT NEEDED|GLUCOSE:", data.Sql("select group_concat(r14 || ':' || r45, '|') from reporta"))
    End Sub

    ' The patho test report's flags, for a range of 4 to 10: a text result, "Nil", is printed plain
    ' and not flagged low ("$"); 3 is printed bold and flagged low.
    <Fact>
    Public Sub PathoReportLeavesATextResultUnflagged()
        Dim f = fs.pathotestreporterp
        f.Show()
        f.cmbformatname.Text = "defult"
        f.DataGridView1.Rows.Add("HBSAG", "", "Nil", "", "", "", "4", "10")
        f.DataGridView1.Rows.Add("HAEMOGLOBIN", "", "3", "", "", "", "4", "10")
        f.calculation1()
        Assert.Equal({"Nil #", "<b>3</b> $"}, f.DataGridView1.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow).Select(Function(r) r.Cells(14).Value & " " & r.Cells(11).Value).ToArray())
    End Sub

    ' Two rates saved for a doctor, one updated and the other deleted through the update menu; the
    ' sample bill lists the doctor's commission tests.
    <Fact>
    Public Sub CommissionRatesAreSavedAndReadByTheSampleBill()
        data.Sql("insert into doctornameentry (doctorname, qualification, mob2) values ('DR MEHTA', 'MD', '98765')")
        LogIn("HOSPITAL_PATHO")
        fs.homepage.NewToolStripMenuItem3.PerformClick()
        Dim c = fs.commissionentry
        Assert.False(c.Button3.Visible)
        For Each r In {"HAEMOGLOBIN=50", "BLOOD SUGAR=30"}
            c.cmbaccountname.Text = "DR MEHTA"
            c.cmbtestname.Text = r.Split("="c)(0)
            c.txttestamt.Text = r.Split("="c)(1)
            c.Button4.PerformClick()
        Next
        Assert.Equal(50.0, data.Sql("select testamt from commissionentry where entryno=1 and accountname='DR MEHTA' and testname='HAEMOGLOBIN'"))
        Assert.Equal(30.0, data.Sql("select testamt from commissionentry where entryno=2 and testname='BLOOD SUGAR'"))
        c.Close()

        fs.homepage.NewToolStripMenuItem7.PerformClick()
        Dim s = fs.sampleentry
        s.CheckBox8.Checked = True
        s.cmbdoctor.Text = "MEHTA"
        GetType(Control).GetMethod("OnKeyPress", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(s.cmbdoctor, {New KeyPressEventArgs("A"c)})
        s.DataGridView1.CurrentCell = s.DataGridView1.Rows(0).Cells(0)
        Press(s.cmbdoctor, Keys.Enter)
        Assert.Equal("DR MEHTA", s.cmbdoctor.Text)
        Assert.Equal({"HAEMOGLOBIN", "BLOOD SUGAR"}, s.ComboBox3.Items.Cast(Of Object).Select(Function(x) CStr(x)).ToArray())

        fs.homepage.UpdateToolStripMenuItem.PerformClick()
        c = fs.commissionentry
        Assert.False(c.Button4.Visible)
        Click(c.DataGridView1, 1)
        Assert.Equal("BLOOD SUGAR", c.cmbtestname.Text)
        c.txttestamt.Text = "40"
        c.Button3.PerformClick()
        Click(c.DataGridView1, 0)
        c.Button5.PerformClick()
        Assert.Equal(40.0, data.Sql("select testamt from commissionentry where entryno=2 and testname='BLOOD SUGAR'"))
        Assert.Equal(1L, data.Sql("select count(*) from commissionentry"))
    End Sub
End Class
