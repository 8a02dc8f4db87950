Imports System.Reflection
Imports Xunit

' The eye prescription and eye register, the bed transfer, the test master, the lab bill's totals
' and the bulk delete, each through its dashboard's menu and its own screen.
Public Class EyeLabAndBedTests
    Implements IDisposable

    Private ReadOnly data As New ProgramData(runSetup:=True)
    Private ReadOnly fs As tortanix.My.MyProject.MyForms = tortanix.My.MyProject.Forms

    Public Sub New()
        data.Sql("insert into companyinfo (companyname, address1, address2) values ('TEST CLINIC', 'ADDRESS 1', 'ADDRESS 2')")
        data.Sql("update companyinfo set " & String.Join(", ", Enumerable.Range(3, 17).Select(Function(i) "[" & data.ColumnName("companyinfo", i) & "]=''")))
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

    ' A key pressed on a control: the screens act on KeyDown, which has no public route.
    Private Shared Sub Press(c As Control, k As Keys)
        GetType(Control).GetMethod("OnKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {New KeyEventArgs(k)})
    End Sub

    ' The doctor's eye mode: Savenew saves each new patient, the visit and its refraction grid; a
    ' visit picked again is shown and saved again by Button6.
    <Fact>
    Public Sub EyePrescriptionSavesEachNewPatientAndTheRefraction()
        data.Sql("update settingoption set drprescribeon='2'")
        LogIn("DR_PRESCRIBE")
        fs.drprescribewindow.Button1eye.PerformClick()
        Dim f = fs.drprescriptioneye
        Assert.True(f.Visible)
        For Each name In {"RAVI KUMAR", "SITA DEVI"}
            f.Button1.PerformClick()
            f.txtname.Text = name
            f.txtage.Text = "46"
            f.txtpaidfee.Text = "300"
            f.DataGridView10.Rows(0).Cells(1).Value = "-1.25"
            f.btnsavenew.PerformClick()
        Next
        Assert.Equal("SITA DEVI", data.Sql("select namepatient from registration where regid=2"))
        Assert.Equal("SITA DEVI", data.Sql("select nameofpaintent from opd where opdidno=2 and idnumber=2"))
        Assert.Equal(2L, data.Sql("select count(*) from drprescriptioneye where entryno='2'"))
        Assert.Equal("-1.25", data.Sql("select sph1 from drprescriptioneye where entryno='1' and profilename='D.V'"))
        ' A visit picked on the screen opened again is shown, and Button6 saves it again.
        f.Close()
        fs.drprescribewindow.Button1eye.PerformClick()
        f = fs.drprescriptioneye
        f.txtentryno.SelectedIndex = f.txtentryno.Items.IndexOf(1.0)
        Assert.Equal("RAVI KUMAR", f.txtname.Text)
        Assert.Equal("-1.25", f.DataGridView10.Rows(0).Cells(1).Value)
        f.DataGridView10.Rows(0).Cells(1).Value = "-1.50"
        f.Button6.PerformClick()
        Assert.Equal("-1.50", data.Sql("select sph1 from drprescriptioneye where entryno='1' and profilename='D.V'"))
        Assert.Equal(2L, data.Sql("select count(*) from drprescriptioneye where entryno='1'"))
        Assert.Empty(data.Messages.Where(Function(m) Not m.StartsWith("S U C C E S S")))
    End Sub

    ' The eye OPD register lists the day's registrations and their fees.
    <Fact>
    Public Sub EyeRegisterListsTheDaysRegistrations()
        Dim today = Date.Today.ToString("yyyy-MM-dd") & " 00:00:00"
        data.Sql("insert into registration (regdate, regid, regbillno, namepatient, paidfee) values ('" & today & "', 1, 1, 'RAVI KUMAR', 150)")
        data.Sql("insert into registration (regdate, regid, regbillno, namepatient, paidfee) values ('" & today & "', 2, 2, 'SITA DEVI', 200)")
        LogIn("HOSPITAL_EYE")
        fs.evlazoeyehomepage.OPDRegistrationToolStripMenuItem.PerformClick()
        Dim f = fs.registrationreporteye
        Assert.Empty(data.Messages)
        Assert.Equal(2, f.DataGridView1registrationrpt.Rows.Count)
        Assert.Equal("350", f.txtpaidfee.Text)
    End Sub

    ' The eye OPD register opened on a day with no registrations: F6 (print only) on its empty grid
    ' asks for a Reg No.
    <Fact>
    Public Sub EyeRegisterF6OnAnEmptyListAsksForARegNo()
        LogIn("HOSPITAL_EYE")
        fs.evlazoeyehomepage.OPDRegistrationToolStripMenuItem.PerformClick()
        Dim f = fs.registrationreporteye
        Assert.Equal(0, f.DataGridView1registrationrpt.Rows.Count)
        Press(f.DataGridView1registrationrpt, Keys.F6)
        Assert.Equal({"< Please Select Reg No >"}, data.Messages)
    End Sub

    ' The bulk delete in sample mode removes the sample of the clicked row, not a registration.
    <Fact>
    Public Sub BulkDeleteInSampleModeDeletesTheSample()
        Dim today = Date.Today.ToString("yyyy-MM-dd") & " 00:00:00"
        For i = 1 To 2
            data.Sql("insert into registration (regdate, regid, regbillno, namepatient) values ('" & today & "', " & i & ", " & i & ", 'PATIENT " & i & "')")
            data.Sql("insert into sampleentry (idno, receivedate, paitentname, patientregno) values (" & i & ", '" & today & "', 'PATIENT " & i & "', " & i & ")")
            data.Sql("insert into sampledetails (idno, testname) values (" & i & ", 'HAEMOGLOBIN')")
        Next
        LogIn("HOSPITAL_PATHO")
        fs.homepage.MultiDeleteingToolStripMenuItem.PerformClick()
        Dim f = fs.multideleteting
        f.DateTimePicker1from.Value = Date.Today
        f.DateTimePicker1.Value = Date.Today
        f.Button4.PerformClick()
        f.DataGridView1registrationrpt.CurrentCell = f.DataGridView1registrationrpt.Rows(1).Cells(5)
        GetType(DataGridView).GetMethod("OnCellContentClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f.DataGridView1registrationrpt, {New DataGridViewCellEventArgs(5, 1)})
        Assert.Equal(0L, data.Sql("select count(*) from sampleentry where idno=2"))
        Assert.Equal(0L, data.Sql("select count(*) from sampledetails where idno=2"))
        Assert.Equal(2L, data.Sql("select count(*) from registration"))
        Assert.Equal(1L, data.Sql("select count(*) from sampleentry"))
    End Sub

    ' The bulk registration delete, with the clicked row's patient an out-patient and the other's
    ' shifted to IPD: nothing is deleted.
    <Fact>
    Public Sub BulkRegistrationDeleteKeepsAnIpdPatientsRow()
        Dim today = Date.Today.ToString("yyyy-MM-dd") & " 00:00:00"
        For i = 1 To 2
            data.Sql("insert into registration (regdate, regid, regbillno, namepatient) values ('" & today & "', " & i & ", " & i & ", 'PATIENT " & i & "')")
        Next
        data.Sql("insert into ipdservice (servicename, regnoipd, regbillno) values ('DRESSING', 1, 1)")
        LogIn("HOSPITAL_PATHO")
        fs.homepage.MultiDeleteingToolStripMenuItem.PerformClick()
        Dim f = fs.multideleteting
        f.DateTimePicker1from.Value = Date.Today
        f.DateTimePicker1.Value = Date.Today
        f.Button1.PerformClick()
        f.DataGridView1registrationrpt.CurrentCell = f.DataGridView1registrationrpt.Rows(1).Cells(0)
        f.Button3.PerformClick()
        Assert.Equal(2L, data.Sql("select count(*) from registration"))
    End Sub
    ' The lab bill's totals follow the bill-wise setting: with it off, each test is paid in full.
    <Fact>
    Public Sub LabBillSavesWhatWasPaid()
        data.Sql("insert into samplesetup (billwisecalc) values ('N')")
        data.Sql("insert into registration (regid, namepatient, age, mob1, sex, consltant, refby, address1, manualregno, agemonth, ageday) values (1, 'RAVI KUMAR', '46', '9876543210', 'MALE', 'DR SHARMA', 'DR MEHTA', '12 MG ROAD', '', 0, 0)")
        data.Sql("insert into testname (testid, testname, codeoftest, nettestcost, testgroup, nameofchech) values (1, 'HAEMOGLOBIN', 'HB', 150, 'HAEMATOLOGY', 'HAEMATOLOGY')")
        data.Sql("insert into testname (testid, testname, codeoftest, nettestcost, testgroup, nameofchech) values (2, 'ESR', 'ESR', 80, 'HAEMATOLOGY', 'HAEMATOLOGY')")
        LogIn("HOSPITAL_PATHO")
        fs.homepage.NewToolStripMenuItem7.PerformClick()
        Dim f = fs.sampleentry
        f.cmbregnoday.Text = "1"
        Press(f.cmbregnoday, Keys.Enter)
        For i = 0 To 1
            f.cmbtestname.Text = ""
            Press(f.cmbtestname, Keys.Enter)
            Dim picker = fs.inventortestnamesample.DataGridView1
            picker.CurrentCell = picker.Rows(i).Cells(0)
            Press(picker, Keys.Enter)
        Next
        Assert.Equal(2, f.DataGridView1username.Rows.Count)
        Press(f.cmbtestname, Keys.Escape)
        Assert.Equal(230.0, CDbl(data.Sql("select paidamt from sampleentry where patientregno=1")))
        Assert.Equal(0.0, CDbl(data.Sql("select dueamt from sampleentry where patientregno=1")))
    End Sub
    ' The test master saves a new test once its group is chosen and its heading filled.
    <Fact>
    Public Sub TestMasterSavesNewTests()
        data.Sql("insert into departmententry values (1, 'HAEMATOLOGY', '0')")
        LogIn("HOSPITAL_PATHO")
        fs.homepage.OldToolStripMenuItem.PerformClick()
        Dim f = fs.testname
        For Each test In {"HAEMOGLOBIN", "ESR"}
            f.txttestname.Text = test
            f.txttestcharge.Text = "150"
            f.cmbtesttax.Text = "0"
            GetType(Control).GetMethod("OnGotFocus", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f.cmbtestgroup, {EventArgs.Empty})
            f.cmbtestgroup.Text = "HAEMATOLOGY"
            Assert.True(f.cmbtestheading.Enabled) ' a user types only into an open box
            f.cmbtestheading.Text = "HAEMATOLOGY"
            f.Button1.PerformClick()
        Next
        Assert.Equal(1L, data.Sql("select count(*) from testname where testname='ESR' and testgroup='HAEMATOLOGY' and nameofchech='HAEMATOLOGY'"))
        Assert.Equal(2L, data.Sql("select count(*) from testname"))
    End Sub
    ' An edit of a test keeps its group row under the test's id, not its code.
    <Fact>
    Public Sub TestMasterEditKeepsTheGroupRowId()
        data.Sql("insert into testname values (5, 'ESR', 'E9', 80, '0', 80, 'BLOOD', '', 'BLOOD', '', 'testreport')")
        data.Sql("insert into testgroupname values (5, 'ESR', 5, 80, 'testprint')")
        LogIn("HOSPITAL_PATHO")
        fs.homepage.OldToolStripMenuItem.PerformClick()
        Dim f = fs.testname
        f.cmbtestnameedit.SelectedItem = "ESR"
        f.txttestchargeedit.Text = "90"
        f.Button4.PerformClick()
        Assert.Equal("5 90", data.Sql("select id || ' ' || rateper from testgroupname where groupname='ESR'"))
    End Sub
    ' A test deleted on the hospital test screen takes its own group row with it, and only that.
    <Fact>
    Public Sub HospitalTestDeleteRemovesItsGroupRow()
        data.Sql("insert into testname (testid, testname, testgroup) values (1, 'HAEMOGLOBIN', 'BLOOD')")
        data.Sql("insert into testgroupname values (1, 'HAEMOGLOBIN', 1, 150, 'testprint'), (1, 'LIVER PROFILE', '', 0, 'testprint')")
        LogIn("HOSPITAL_PATHO")
        fs.homepage.NewToolStripMenuItem16.PerformClick()
        Dim f = fs.testnamehospital
        GetType(Control).GetMethod("OnKeyUp", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f.DataGridView1testbooking, {New KeyEventArgs(Keys.Down)})
        f.Button3.PerformClick()
        Assert.Equal("LIVER PROFILE", data.Sql("select group_concat(groupname) from testgroupname"))
    End Sub
    ' A bed transfer of an admitted patient: the new bed from the rooms, its rent, and the new bed's
    ' charge line in the patient's IPD bill under the booking's IPD number.
    <Fact>
    Public Sub BedTransferMovesTheChargeToTheNewBed()
        For Each room In {"GENERAL-1", "GENERAL-2", "PRIVATE-1"}
            data.Sql("insert into roomname (roomname, booked, roomtype, rentamt, netame) values ('" & room & "', 0, 'WARD', 500, 500)")
        Next
        ' Bookings as the bed booking screen writes them, by position (src/Roombooking.SaveAndDelete.vb:68).
        For i = 1 To 2
            data.Sql("insert into roombooking values (" & (i + 6) & ", '2026-12-01 00:00:00', " & i & ", 'WARD', 'GENERAL-" & i & "', 500, '0', 'PATIENT " & i & "', 'ADDRESS', 'CITY', 'STATE', '98765', 'REL', '1980-01-01 00:00:00', '0', '', '46', 'MALE', '0', '', 'Admin', '10:00', '0', " & i & ")")
        Next
        LogIn("HOSPITAL_PATHO")
        fs.homepage.BedTransferToolStripMenuItem.PerformClick()
        Dim f = fs.bedtransfer
        For i = 1 To 2
            f.cmbregno.SelectedIndex = f.cmbregno.Items.IndexOf(CDbl(i))
            f.cmbnewbed.SelectedItem = "PRIVATE-1"
            Assert.Equal("500", f.txtbedrentper.Text)
            f.Button4.PerformClick()
        Next
        Assert.Empty(data.Messages.Where(Function(m) m <> "<--- Success --->"))
        Assert.Equal("PRIVATE-1", data.Sql("select newbed from bedtransfer where regno='2' and oldbed='GENERAL-2'"))
        Assert.Equal(8.0, CDbl(data.Sql("select ipdno from ipdservice where regnoipd=2 and roomname='PRIVATE-1' and doctocrname='Bed-Allow'")))
        Assert.Equal(1L, data.Sql("select count(*) from ipdservice where regnoipd=1 and doctocrname='Bed-Allow'"))
    End Sub

    ' A bed booked from Room Booking > Done: answered No at the print prompt, no print view opens;
    ' answered Yes, the view shows the booking's slip.
    <Fact>
    Public Sub BedBookingOpensThePrintViewOnlyWhenAsked()
        data.Sql("insert into roomname (roomname, booked, roomtype, rentamt, netame) values ('GENERAL-1', 0, 'WARD', 500, 500)")
        LogIn("HOSPITAL_PATHO")
        fs.homepage.RommBookingToolStripMenuItem.PerformClick()
        Dim f = fs.Roombooking
        f.txtregnumber.Text = "1"
        f.txtregmaxbillno.Text = "1"
        f.Cmbroomname.Text = "GENERAL-1"
        data.Answer = DialogResult.No
        f.btndone.PerformClick()
        Assert.Equal(1L, data.Sql("select count(*) from roombooking"))
        Assert.False(Application.OpenForms.OfType(Of tortanix.printshow)().Any())
        f.txtregnumber.Text = "2"
        f.txtname.Text = "SITA DEVI"
        data.Answer = DialogResult.Yes
        f.btndone.PerformClick()
        Dim shown = ProgramData.All(fs.printshow.CrystalReportViewer1).OfType(Of DataGridView)().SelectMany(Function(g) g.Rows.Cast(Of DataGridViewRow)()).
            SelectMany(Function(r) r.Cells.Cast(Of DataGridViewCell)()).Select(Function(c) Convert.ToString(c.Value)).ToList()
        Assert.Contains("SITA DEVI", shown)
    End Sub

    ' Two room types saved one after the other: the id list and the lookup grid hold each once.
    <Fact>
    Public Sub RoomTypesSavedAreListedOnce()
        LogIn("HOSPITAL_PATHO")
        fs.homepage.RoomTypeToolStripMenuItem.PerformClick()
        Dim f = fs.Roomtype
        For Each t In {"GENERAL WARD", "PRIVATE"}
            f.txtroomtypename.Text = t
            f.btndoneroom.PerformClick()
        Next
        Assert.Equal(2L, data.Sql("select count(*) from roomtype"))
        Assert.Equal(2, f.txtroomytpeid.Items.Count)
        Assert.Equal(2, f.DataGridView1roomtypeid.Rows.Count)
        Assert.Equal("3", f.txtroomytpeid.Text)
    End Sub

    ' A room type edited with a remark too long for its TEXT(255) column: Jet refuses the insert,
    ' and the type stays as it was; an edit that fits is saved. The stand-in keeps no column sizes,
    ' so a trigger refuses the long text with Jet's message.
    <Fact>
    Public Sub RoomTypeEditThatFailsKeepsTheType()
        data.Sql("create trigger textsize before insert on roomtype when length(new.remarks) > 255 begin select raise(abort, 'The field is too small to accept the amount of data you attempted to add.'); end")
        LogIn("HOSPITAL_PATHO")
        fs.homepage.RoomTypeToolStripMenuItem.PerformClick()
        Dim f = fs.Roomtype
        f.txtroomtypename.Text = "GENERAL WARD"
        f.txtremarks.Text = "GROUND FLOOR"
        f.btndoneroom.PerformClick()
        For Each remark In {New String("X"c, 300), "FIRST FLOOR"}
            f.txtroomytpeid.SelectedIndex = 0
            f.txtremarks.Text = remark
            f.btneditroom.PerformClick()
            Assert.Equal("GENERAL WARD " & If(remark.Length > 255, "GROUND FLOOR", remark), "" & data.Sql("select group_concat(roomtypename || ' ' || remarks) from roomtype where roomtypeid='1'"))
        Next
    End Sub

    ' The room type id box's keys act once: its KeyDown runs one of the screen's handlers (Enter
    ' sends one Tab, as each box's does), F2 opens the lookup and Escape closes the screen.
    <Fact>
    Public Sub RoomTypeIdBoxKeysActOnce()
        LogIn("HOSPITAL_PATHO")
        fs.homepage.RoomTypeToolStripMenuItem.PerformClick()
        Dim f = fs.Roomtype
        Dim events = CType(GetType(System.ComponentModel.Component).GetProperty("Events", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f.txtroomytpeid), System.ComponentModel.EventHandlerList)
        Dim keyDown = GetType(Control).GetField("KeyDownEvent", BindingFlags.NonPublic Or BindingFlags.Static).GetValue(Nothing)
        Assert.Equal(1, events(keyDown).GetInvocationList().Count(Function(h) h.Target Is f))
        Press(f.txtroomytpeid, Keys.F2)
        Assert.True(f.Groupoproomtype.Visible)
        Press(f.txtroomytpeid, Keys.Escape)
        Assert.False(f.Visible)
    End Sub
End Class
