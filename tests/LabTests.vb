Imports System.Reflection
Imports Xunit

' The hospital/laboratory jobs, through the program's own screens after a HOSPITAL_PATHO login:
' registering a patient, entering a sample for the patient, and saving the patient's test result.
Public Class LabTests
    Implements IDisposable

    Private ReadOnly data As New ProgramData(runSetup:=True)

    Public Sub New()
        data.Sql("insert into companyinfo (companyname, address1, address2) values ('TEST CLINIC', 'ADDRESS 1', 'ADDRESS 2')")
        data.Sql("update companyinfo set " & String.Join(", ", Enumerable.Range(3, 17).Select(Function(i) "[" & data.ColumnName("companyinfo", i) & "]=''")))
        data.Sql("update login set type='HOSPITAL_PATHO'")
        Dim f = tortanix.My.MyProject.Forms.login
        f.Show()
        f.txtuserid.Text = "Admin"
        f.Txtpassword.Text = "Admin"
        f.btnform1ok.PerformClick()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        data.Dispose()
    End Sub

    ' A key pressed on a control: the screens act on KeyDown, which has no public route.
    Private Shared Sub Press(c As Control, k As Keys)
        GetType(Control).GetMethod("OnKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {New KeyEventArgs(k)})
    End Sub

    ' Patient 1 as the registration screen leaves it, and the test the lab offers.
    Private Sub AddPatientAndTest()
        data.Sql("insert into registration (regid, namepatient, age, mob1, sex, consltant, refby, address1, manualregno, agemonth, ageday) values (1, 'RAVI KUMAR', '46', '9876543210', 'MALE', 'DR SHARMA', 'DR MEHTA', '12 MG ROAD', '', 0, 0)")
        data.Sql("insert into testname (testid, testname, codeoftest, nettestcost, testgroup, nameofchech) values (1, 'HAEMOGLOBIN', 'HB', 150, 'HAEMATOLOGY', 'HAEMATOLOGY')")
    End Sub

    <Fact>
    Public Sub RegisteringAPatientSavesTheRegistration()
        Dim f = tortanix.My.MyProject.Forms.registrationnewerp
        f.Show()
        f.cmbondnewgroup.Text = "NEW"
        f.txtname.Text = "RAVI KUMAR"
        f.datetimetxtdateofbirth.Text = "05-03-1980"
        f.txtyear.Text = "46"
        f.cmbgender.Text = "MALE"
        f.cmbrefby.Text = "DR MEHTA"
        f.txtviewfee.Text = "350"
        f.txtcashpay.Text = "300"
        f.Button1.PerformClick()
        Assert.Equal(1L, data.Sql("select count(*) from registration"))
        Assert.Equal("RAVI KUMAR", data.Sql("select namepatient from registration where regid=1"))
        Assert.Equal(#3/5/1980#, CDate(data.Sql("select dateofbirth from registration")))
        Assert.Equal(350.0, data.Sql("select viewfee from registration"))
        Assert.Equal(300.0, data.Sql("select paidfee from registration"))
        Assert.Equal(1L, data.Sql("select count(*) from userwork where entrytype='REG'"))
    End Sub

    ' Each save takes the next registration and bill numbers from the table (MAX+1).
    <Fact>
    Public Sub EachRegistrationTakesTheNextNumbers()
        Dim f = tortanix.My.MyProject.Forms.registrationnewerp
        f.Show()
        f.cmbondnewgroup.Text = "NEW"
        f.txtname.Text = "RAVI KUMAR"
        f.txtviewfee.Text = "350"
        f.txtcashpay.Text = "300"
        f.Button1.PerformClick()
        f.txtname.Text = "SITA DEVI"
        f.Button1.PerformClick()
        Assert.Equal("SITA DEVI", data.Sql("select namepatient from registration where regid=2 and regbillno=2"))
        Assert.Equal("3", f.txtregno.Text)
    End Sub

    ' The photo slip of a patient with no photo (no capture, no file chosen) prints the placeholder
    ' picture, and the numbers move on.
    <Fact>
    Public Sub RegisteringWithThePhotoSlipAndNoPhotoShowsTheSlip()
        IO.File.Delete(IO.Path.Combine(Application.StartupPath, "patientpic", "1.jpg"))
        Dim f = tortanix.My.MyProject.Forms.registrationnewerp
        f.Show()
        f.cmbondnewgroup.Text = "NEW"
        f.txtname.Text = "RAVI KUMAR"
        f.txtviewfee.Text = "350"
        f.txtcashpay.Text = "300"
        f.chkdefultpicture.Checked = True
        f.Button1.PerformClick()
        Assert.Equal(1L, data.Sql("select count(*) from registration where regid=1"))
        Assert.Equal(1L, data.Sql("select count(*) from reporta where r1='RAVI KUMAR' and ro61 is not null"))
        Assert.True(tortanix.My.MyProject.Forms.regview.Visible)
        Assert.Equal("2", f.txtregno.Text)
    End Sub

    <Fact>
    Public Sub EnteringASampleSavesTheBookingAndItsTests()
        AddPatientAndTest()
        tortanix.My.MyProject.Forms.homepage.NewToolStripMenuItem7.PerformClick()
        Dim f = tortanix.My.MyProject.Forms.sampleentry
        Assert.True(f.Visible)
        f.DATETIMEPIKER1testbooking.Text = "03-11-2026"
        f.cmbregnoday.Text = "1"
        Press(f.cmbregnoday, Keys.Enter)
        Assert.Equal("RAVI KUMAR", f.cmbpatient.Text)
        f.cmbtestname.Text = ""
        Press(f.cmbtestname, Keys.Enter)
        Dim picker = tortanix.My.MyProject.Forms.inventortestnamesample
        Assert.True(picker.Visible)
        Press(picker.DataGridView1, Keys.Enter)
        Assert.Equal(1, f.DataGridView1username.Rows.Count)
        Press(f.cmbtestname, Keys.Escape)
        Assert.Equal(1L, data.Sql("select count(*) from sampleentry"))
        Assert.Equal("RAVI KUMAR", data.Sql("select paitentname from sampleentry where patientregno=1"))
        Assert.Equal(#11/3/2026#, CDate(data.Sql("select receivedate from sampleentry")))
        Assert.Equal(150.0, data.Sql("select totalamt from sampleentry"))
        Assert.Equal("HAEMOGLOBIN", data.Sql("select testname from sampledetails where testcode='HB'"))
        Assert.Equal(#11/3/2026#, CDate(data.Sql("select entrydate from sampledetails")))
        Assert.Equal(0, f.DataGridView1username.Rows.Count)
    End Sub

    ' The sample screen's manual patient search (Backspace on the reg no, find type MNL) lists the
    ' names holding the text as typed, a letter added or taken away.
    <Fact>
    Public Sub ManualPatientSearchFollowsTheTypedName()
        Dim today = Date.Today.ToString("yyyy-MM-dd") & " 00:00:00"
        data.Sql("insert into sampleentry (idno, receivedate, paitentname, ageday, geneder, phone1, add1) values (1, '" & today & "', 'RAVI KUMAR', 46, 'MALE', '98765', 'MG ROAD'), (2, '" & today & "', 'SITA DEVI', 32, 'FEMALE', '91234', 'MG ROAD')")
        tortanix.My.MyProject.Forms.homepage.NewToolStripMenuItem7.PerformClick()
        Dim f = tortanix.My.MyProject.Forms.sampleentry
        f.cmbpatientfindtype.Text = "MNL"
        Press(f.cmbregno, Keys.Back)
        Dim m = tortanix.My.MyProject.Forms.samplepatientmanual
        Assert.Equal(2, m.DataGridView1.Rows.Count)
        ' Each step: the key pressed, the box's text after it, and the names listed.
        For Each k In {"S|S|SITA DEVI", ChrW(8) & "||RAVI KUMAR,SITA DEVI", "R|R|RAVI KUMAR"}
            Dim v = k.Split("|"c)
            GetType(Control).GetMethod("OnKeyPress", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(m.txtpatientname, {New KeyPressEventArgs(v(0)(0))})
            m.txtpatientname.Text = v(1)
            Assert.Equal(v(2), String.Join(",", m.DataGridView1.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(0).Value)).OrderBy(Function(x) x)))
        Next
    End Sub

    ' Enter on a listed patient saved with no phone, age, address or gender fills the sample screen
    ' with the name and leaves those boxes empty.
    <Fact>
    Public Sub ManualPatientSearchTakesAPatientWithNoPhone()
        data.Sql("insert into sampleentry (idno, receivedate, paitentname) values (1, '" & Date.Today.ToString("yyyy-MM-dd") & " 00:00:00', 'RAVI KUMAR')")
        tortanix.My.MyProject.Forms.homepage.NewToolStripMenuItem7.PerformClick()
        Dim f = tortanix.My.MyProject.Forms.sampleentry
        f.cmbpatientfindtype.Text = "MNL"
        Press(f.cmbregno, Keys.Back)
        Dim m = tortanix.My.MyProject.Forms.samplepatientmanual
        Press(m.txtpatientname, Keys.Enter)
        Assert.Equal("RAVI KUMAR||||", String.Join("|", {f.cmbpatient.Text, f.txtmob.Text, f.txtage.Text, f.txtaddress.Text, f.cmbgender.Text}))
        Assert.False(m.Visible)
    End Sub

    ' Manual reg no mode with the reg no box left empty: the save stops and asks for the reg no.
    <Fact>
    Public Sub SavingASampleWithNoRegNoAsksForIt()
        AddPatientAndTest()
        tortanix.My.MyProject.Forms.homepage.NewToolStripMenuItem7.PerformClick()
        Dim f = tortanix.My.MyProject.Forms.sampleentry
        f.cmbregno.Text = ""
        Press(f.cmbtestname, Keys.Escape)
        Assert.Equal("PLEASE SELECT REG NO / PATIENT NAME", tortanix.My.MyProject.Forms.massagealert.lblalertname.Text)
        Assert.Equal(0L, data.Sql("select count(*) from sampleentry"))
    End Sub

    ' Delete pressed on the booking's test grid while it holds no test: nothing is asked or removed.
    <Fact>
    Public Sub DeleteOnAnEmptyTestGridAsksNothing()
        tortanix.My.MyProject.Forms.homepage.NewToolStripMenuItem7.PerformClick()
        Dim f = tortanix.My.MyProject.Forms.sampleentry
        data.Messages.Clear()
        Press(f.DataGridView1username, Keys.Delete)
        Assert.Empty(data.Messages)
        Assert.Equal(0, f.DataGridView1username.Rows.Count)
    End Sub

    <Fact>
    Public Sub SavingATestResultSavesTheReport()
        AddPatientAndTest()
        data.Sql("insert into sampleentry (idno, receivedate, paitentname, ageday, ageyeear, geneder, phone1, add1, selectdoctor, reportdate, patientregno) values (1, '2026-11-03 00:00:00', 'RAVI KUMAR', 46, 'YEAR', 'MALE', '9876543210', '12 MG ROAD', 'DR MEHTA', '2026-11-05 00:00:00', 1)")
        data.Sql("insert into sampledetails (testcode, testname, testcharge, receivetestamt, idno, entrydate, patientname, regno) values ('1', 'HAEMOGLOBIN', 150, 150, 1, '2026-11-03 00:00:00', 'RAVI KUMAR', '1')")
        Dim f = tortanix.My.MyProject.Forms.labreportingquickerpnew
        f.Show()
        f.datetimepicker1estbooking.Text = "03-11-2026"
        f.txtpatientname.Text = "RAVI"
        Press(f.txtpatientname, Keys.Enter)
        Assert.Equal("RAVI KUMAR", f.txtpatientname.Text)
        Assert.Equal("1", f.cmbregno.Text)
        ' The parameter rows come from the booked test's parameters; the result is typed in cell 2.
        f.DataGridView1result.Rows.Add("HAEMOGLOBIN", "13.0 - 17.0", "13.5", f.cmbtestregnumber.Text, "HB", f.cmbregno.Text, "17", "13", "g/dL", 1, "g/dL", 0, 0, 0, 0, 0, 0, "HAEMATOLOGY")
        f.Button5.PerformClick()
        Assert.Equal("13.5", data.Sql("select result from newtestdonedetail where parameter='HAEMOGLOBIN' and regno='1'"))
        Assert.Equal("RAVI KUMAR", data.Sql("select patientname from newtestdonedetail"))
        Assert.Equal(1L, data.Sql("select count(*) from newtestdonereport where customerid=1 and reportregno=1 and patientname='RAVI KUMAR' and testname='HAEMOGLOBIN'"))
        Assert.Equal(#11/3/2026#, CDate(data.Sql("select datereport from newtestdonereport")))
        Assert.Equal(#11/5/2026#, CDate(data.Sql("select col13 from newtestdonereport")))
        Assert.Equal("2", f.cmbtestregnumber.Text)
    End Sub

    ' A booked sample picked for editing and updated: the registration keeps the patient's gender.
    <Fact>
    Public Sub UpdatingASampleKeepsTheRegisteredGender()
        AddPatientAndTest()
        data.Sql("insert into sampleentry (idno, receivedate, paitentname, ageday, ageyeear, geneder, phone1, nic, add1, selectdoctor, person, totalamt, disper, disamt, netamt, paidamt, dueamt, reportdate, patientregno, username, cashpay, otherpay, otherpaytype) values (1, '2026-11-03 00:00:00', 'RAVI KUMAR', 46, 'YEAR', 'MALE', '9876543210', 'Mr', '12 MG ROAD', 'DR MEHTA', '', 150, 0, 0, 150, 150, 0, '2026-11-05 00:00:00', 1, 'Admin', 150, 0, 'CASH')")
        data.Sql("insert into sampledetails values ('1', 'HAEMOGLOBIN', 150, 150, 1, '2026-11-03 00:00:00', 'RAVI KUMAR', '1', 'Admin', 'PATHO', 0, 0, 0, 1)")
        Dim f = tortanix.My.MyProject.Forms.labreportingquickerpnew
        f.Show()
        f.CheckBox6.Checked = True
        f.cmbsampleentryno.SelectedIndex = 0
        Assert.Equal(1, f.DataGridView1username.Rows.Count)
        f.txtage.Text = "47"
        f.Button7.PerformClick()
        Assert.Equal({"DO YOU WANT TO UPDATE"}, data.Messages)
        Assert.Equal("47/MALE", data.Sql("select age || '/' || upper(sex) from registration where regid=1"))
        Assert.Equal("47", "" & data.Sql("select ageday from sampleentry where idno=1"))
    End Sub

    ' The results screen, CBC Complete: each differential count gets its own absolute count.
    <Fact>
    Public Sub CbcCompleteFillsEachAbsoluteCount()
        Dim f = tortanix.My.MyProject.Forms.testreportform
        f.lblp1.Text = "CBC Complete"
        f.cmbrst3.Text = "8000"
        f.cmbrst9.Text = "60" : f.cmbrst10.Text = "30" : f.cmbrst11.Text = "5" : f.cmbrst12.Text = "3"
        f.cmbrst13.Text = "0"
        Assert.Equal("4800|2400|400|240|160", String.Join("|", {f.cmbrst14.Text, f.cmbrst15.Text, f.cmbrst16.Text, f.cmbrst17.Text, f.cmbrst18.Text}))
    End Sub

    ' The results screen, LFT: a total bilirubin typed after the direct one keeps the direct one
    ' and works out the indirect one.
    <Fact>
    Public Sub LiverPanelKeepsTheTypedDirectBilirubin()
        Dim f = tortanix.My.MyProject.Forms.testreportform
        f.lbltestname.Text = "LIVER FUNCTION TESTS (LFT)"
        f.cmbrst8.Text = "2"
        f.cmbrst7.Text = "5"
        Assert.Equal("2|3", f.cmbrst8.Text & "|" & f.cmbrst9.Text)
    End Sub

    ' A Child Male patient's test loads the child male reference range.
    <Fact>
    Public Sub ChildMaleTestLoadsTheChildRange()
        data.Sql("insert into testnameerp (id, ascno, testgroupname, testname, unitname, defultvalue, malevalue, malelower, maleupper, malechaildvalue, malechildlower, malechildupper) values (1, 1, 'HB', 'HAEMOGLOBIN', 'g/dL', '', '13 - 17', '13', '17', '11 - 14', '11', '14')")
        Dim s = tortanix.My.MyProject.Forms.testreportfindingsingle
        s.txtgender.Text = "Child Male"
        s.DataGridView1selecttest.Rows.Add("HB", "", "")
        s.DataGridView1selecttest.CurrentCell = s.DataGridView1selecttest.Rows(0).Cells(0)
        tortanix.My.MyProject.Forms.testreportform.testload()
        Dim r = s.DataGridView1result.Rows(0)
        Assert.Equal("11 - 14|11|14", r.Cells(1).Value & "|" & r.Cells(6).Value & "|" & r.Cells(7).Value)
    End Sub

    ' An LFT panel typed in with AST below Total Proteins: Globulin is total proteins less albumin,
    ' and the A/G ratio keeps two decimals.
    <Fact>
    Public Sub TypingALiverPanelWorksOutGlobulinAndTheRatio()
        Dim f = tortanix.My.MyProject.Forms.labreportingquickerpnew
        f.Show()
        f.chkautocalculation.Checked = True
        For Each p In {"Total Proteins", "Aspartate Transaminase (AST/SGOT)", "Albumin", "Globulin", "A/G Ratio"}
            f.DataGridView1result.Rows.Add(p, "", "", f.cmbtestregnumber.Text, "LFT", "1", "", "", "g/dL", 1, "LIVER FUNCTION TESTS (LFT)", 0, 0, 0, 0, 0, 0, "LIVER FUNCTION TESTS (LFT)")
        Next
        ' The panel comes from the current row, as a key released in the grid reads it.
        f.DataGridView1result.CurrentCell = f.DataGridView1result.Rows(0).Cells(2)
        GetType(Control).GetMethod("OnKeyUp", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f.DataGridView1result, {New KeyEventArgs(Keys.D7)})
        For Each r In {"0=7", "1=30", "2=4"}
            f.DataGridView1result.Rows(CInt(r.Split("="c)(0))).Cells(2).Value = r.Split("="c)(1)
        Next
        Assert.Equal("3", "" & f.DataGridView1result.Rows(3).Cells(2).Value)
        Assert.Equal("1.33", "" & f.DataGridView1result.Rows(4).Cells(2).Value)
    End Sub
    ' The report entry's patient search lists the names that start with the typed text, and Return
    ' takes the patient found, who has no mobile number.
    <Fact>
    Public Sub ReportEntryTakesThePatientFoundByName()
        data.Sql("insert into registration (regid, namepatient, address1, regbillno) values (7, 'RAVI KUMAR', 'MG ROAD', 7), (8, 'SITA DEVI', 'MG ROAD', 8)")
        Dim f = tortanix.My.MyProject.Forms.testreportentrysingle
        f.Show()
        f.ComboBox1.Text = "NAME"
        GetType(Control).GetMethod("OnKeyPress", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f.cmbregno, {New KeyPressEventArgs("S"c)})
        f.cmbregno.Text = "S"
        Press(f.cmbregno, Keys.Return)
        Assert.Equal("SITA DEVI 8", f.txtpatientname.Text & " " & f.cmbregno.Text)
    End Sub

    ' The report form's LFT panel: total protein typed after albumin keeps the albumin and gives
    ' globulin.
    <Fact>
    Public Sub ReportFormKeepsAlbuminWhenTotalProteinIsTyped()
        Dim f = tortanix.My.MyProject.Forms.testreportformquick
        f.Show()
        f.Label23.Text = "LIVER FUNCTION TESTS (LFT)"
        f.cmbrst8.Text = "4"
        f.cmbrst7.Text = "7"
        Assert.Equal("4", f.cmbrst8.Text)
        Assert.Equal("3", f.cmbrst9.Text)
    End Sub

    ' A Haemoglobin result typed on the ESR panel leaves the CBC boxes alone.
    <Fact>
    Public Sub HaemoglobinOnAnotherPanelLeavesTheCbcBoxes()
        Dim f = tortanix.My.MyProject.Forms.testreportformquick
        f.Show()
        f.Label23.Text = "ESR"
        f.lblp1.Text = "Haemoglobin"
        Dim mch = f.cmbrst14.Text
        f.cmbrst1.Text = "10"
        Assert.Equal(mch, f.cmbrst14.Text)
        Assert.Equal("5", f.cmbrst4.Text)
    End Sub

    ' The update form, CBC Complete: each differential count gets its own absolute count.
    <Fact>
    Public Sub ReportUpdateFillsEachCbcAbsoluteCount()
        Dim f = tortanix.My.MyProject.Forms.testreportformupdate
        f.lblp1.Text = "CBC Complete"
        f.cmbrst3.Text = "8000"
        f.cmbrst9.Text = "60" : f.cmbrst10.Text = "30" : f.cmbrst11.Text = "5" : f.cmbrst12.Text = "3"
        f.cmbrst13.Text = "0"
        Assert.Equal("4800|2400|400|240|160", String.Join("|", {f.cmbrst14.Text, f.cmbrst15.Text, f.cmbrst16.Text, f.cmbrst17.Text, f.cmbrst18.Text}))
    End Sub

    ' A woman's report opened for update shows the group's 28th parameter in its own panel.
    <Fact>
    Public Sub ReportUpdateShowsTheTwentyEighthParameter()
        data.Sql("insert into testnameerp (id, ascno, testgroupname, testname, defultvalue, femalevalue) values (1, 28, 'URINE', 'PUS CELLS', '2', '0 - 5')")
        tortanix.My.MyProject.Forms.testreportfindingsingle.txtgender.Text = "FEMALE"
        Dim f = tortanix.My.MyProject.Forms.testreportformupdate
        f.Show()
        f.lbltestname.Text = "URINE"
        f.shownesttest()
        Assert.True(f.GroupBox28.Visible)
        Assert.Equal("0 - 5", f.lblnormal28.Text)
    End Sub

    ' A parameter saved with no unit loads into the update form's result grid.
    <Fact>
    Public Sub ReportUpdateLoadsAParameterWithNoUnit()
        data.Sql("insert into testnameerp (id, ascno, testgroupname, testname, defultvalue, malevalue, malelower, maleupper) values (1, 1, 'HB', 'HAEMOGLOBIN', '', '13 - 17', '13', '17')")
        Dim s = tortanix.My.MyProject.Forms.testreportfindingsingle
        s.txtgender.Text = "MALE"
        s.DataGridView1selecttest.Rows.Add("HB", "", "")
        s.DataGridView1selecttest.CurrentCell = s.DataGridView1selecttest.Rows(0).Cells(0)
        tortanix.My.MyProject.Forms.testreportformupdate.testload()
        Assert.Equal("HAEMOGLOBIN 13 - 17", s.DataGridView1result.Rows(0).Cells(0).Value & " " & s.DataGridView1result.Rows(0).Cells(1).Value)
    End Sub

    ' The CBC differential on both result forms: counts of 60, 25, 4 and 1 leave 10 for the last.
    <Fact>
    Public Sub CbcDifferentialRemainderHasNoStrayZero()
        Dim u = tortanix.My.MyProject.Forms.testreportformupdate
        u.lblp1.Text = "HAEMOGLOBIN" : u.lbltestname.Text = "HAEMOGRAM (CBC)"
        u.cmbrst5.Text = "60" : u.cmbrst6.Text = "25" : u.cmbrst7.Text = "4" : u.cmbrst8.Text = "1"
        Dim f = tortanix.My.MyProject.Forms.testreportform
        f.lblp1.Text = "HAEMOGLOBIN" : f.lbltestname.Text = "HAEMOGRAM (CBC)"
        f.cmbrst5.Text = "60" : f.cmbrst6.Text = "25" : f.cmbrst7.Text = "4" : f.cmbrst8.Text = "1"
        Assert.Equal("10|10", u.cmbrst9.Text & "|" & f.cmbrst9.Text)
    End Sub
End Class
