Imports System.IO
Imports System.Reflection
Imports Xunit

' The discharge summary, the IPD admitted report, the X-ray patient-wise report, the quick lab
' report and the eye prescription's old-patient visit, each from the login and its dashboard's
' menu or button.
Public Class ClinicJobTests
    Implements IDisposable

    Private ReadOnly data As New ProgramData(runSetup:=True)
    Private ReadOnly fs As tortanix.My.MyProject.MyForms = tortanix.My.MyProject.Forms
    Private ReadOnly today As String = Date.Today.ToString("yyyy-MM-dd") & " 00:00:00"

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

    Private Shared Sub Key(c As Control, k As Keys)
        GetType(Control).GetMethod("OnKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {New KeyEventArgs(k)})
    End Sub

    ' Patients registered, admitted to a bed and given one IPD service each, as those screens save them.
    Private Sub Admit(ParamArray names As String())
        For i = 1 To names.Length
            data.Sql("insert into registration (""group"", regdate, regid, refby, typeofpatient, namepatient, selectgroup, nameofgroup, address1, mob1, age, sex, weight, paidfee, consltant, manualregno, regbillno) values ('NEW', '" & today & "', " & i & ", 'SELF', 'GENERAL', '" & names(i - 1) & "', 'S/O', 'RAM', 'MG ROAD', '9876543210', '40', 'MALE', 0, 0, 'DR SHARMA', '', " & i & ")")
            data.Sql("insert into roombooking (ipdno, dateadmitt, regnumber, nameofroom, ""add"", roomcharge, entrytime, patientname, regbillno) values (" & i & ", '" & today & "', " & i & ", 'GENERAL WARD', 'BED " & i & "', 500, '10:00', '" & names(i - 1) & "', " & i & ")")
            data.Sql("insert into ipdservice (servicename, doctocrname, chargername, qty, amount, col6, ipdno, servicedate, ipddate, patientname, regnoipd, roomname, dischargeyesno, receiveamt, username, entrytime, ayushmanopdno, servicegroup, regbillno, ascno, taxper, taxamt) values ('DRESSING', 'DR SHARMA', " & 100 * i & ", 1, " & 100 * i & ", 'delete', " & i & ", '" & today & "', '" & today & "', '" & names(i - 1) & "', " & i & ", 'GENERAL WARD', 0, 0, 'Admin', '10:00', '0', 'NO GROUP', " & i & ", 1, 0, 0)")
        Next
    End Sub

    ' Two admitted patients picked from the reg no list, each summary saved under the next entry no.
    <Fact>
    Public Sub DischargeSummariesOfTwoPatientsAreSaved()
        Admit("RAVI KUMAR", "SITA DEVI")
        LogIn("HOSPITAL_PATHO")
        fs.homepage.DischargeSummaryToolStripMenuItem.PerformClick()
        Dim f = fs.dischargesummary
        For i = 0 To 1
            f.cmbregno.SelectedIndex = i
            Key(f.cmbregno, Keys.Enter)
            f.RichTextBoxdisgnosis.Text = "FEVER " & i
            f.Button4.PerformClick()
        Next
        Assert.Equal({"S U C C E S S - E N T R Y ", "S U C C E S S - E N T R Y "}, data.Messages)
        Assert.Equal("FEVER 0", data.Sql("select Diagnosis from dischargesummary where entryno=1 and regno='1'"))
        Assert.Equal("FEVER 1", data.Sql("select Diagnosis from dischargesummary where entryno=2 and regno='2'"))
        Assert.Equal("3", f.cmbentryno.Text)
    End Sub
    ' The medicine picker of the OPD advice set lists a name with an ampersand as its name is typed.
    <Fact>
    Public Sub AdviceSetPickerFindsANameTypedWithAnAmpersand()
        data.Sql("insert into productname (serialno, groupname, productname, companyname, unitname, pack1, pack2, hsncode, purtax, saletax, barcodeno, packqty, minqty, Qty_Loose, Qty, totallooseqty, SaleRate, cesstaxper, cesstaxamt) values (1, 'GENERAL', 'A&B SYRUP', 'RAM TRADERS', 'PCS', '1', 1, '3004', '12', '12', '890100001', 1, 0, '0', 0, 0, 110, 0, 0)")
        LogIn("HOSPITAL_PATHO")
        fs.homepage.OpdAdviceMedicineAutoSetToolStripMenuItem.PerformClick()
        Dim f = fs.opdadvicemedicineauto
        Key(f.cmbmedicine, Keys.Enter)
        Dim picker = f.OwnedForms.OfType(Of tortanix.inventoryproductlistopdadviceset)().Single()
        For Each c In "A&B"
            GetType(Control).GetMethod("OnKeyPress", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(picker.DataGridView1, {New KeyPressEventArgs(c)})
        Next
        Assert.Equal({"A&B SYRUP"}, picker.DataGridView1.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow).Select(Function(r) "" & r.Cells(0).Value))
    End Sub
    ' Two lines of an advice set saved; the first taken back with Edit and saved again keeps its
    ' quantity, dose and usage time.
    <Fact>
    Public Sub AdviceSetLineEditedKeepsItsDoseAndQuantity()
        LogIn("HOSPITAL_PATHO")
        fs.homepage.OpdAdviceMedicineAutoSetToolStripMenuItem.PerformClick()
        Dim f = fs.opdadvicemedicineauto
        f.ComboBox1.Text = "FEVER"
        For Each m In {"PARACETAMOL|10 TAB|1 -- 0 -- 1|MORNING NIGHT", "CETIRIZINE|5 TAB|0 -- 0 -- 1|NIGHT"}
            Dim v = m.Split("|"c)
            f.cmbmedicine.Text = v(0)
            f.cmbdays.Text = "5 DAYS"
            f.cmbtime.Text = "AFTER FOOD"
            f.ComboBox3.Text = v(1)
            f.cnbdose.Text = v(2)
            f.ComboBox2.Text = v(3)
            f.Button1.PerformClick()
        Next
        f.DataGridView1diagnocis.CurrentCell = f.DataGridView1diagnocis.Rows(0).Cells(0)
        GetType(DataGridView).GetMethod("OnCellContentClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f.DataGridView1diagnocis, {New DataGridViewCellEventArgs(0, 0)})
        f.Button1.PerformClick()
        Assert.Equal("CETIRIZINE 5 TAB 0 -- 0 -- 1 NIGHT|PARACETAMOL 10 TAB 1 -- 0 -- 1 MORNING NIGHT", data.Sql("select group_concat(x, '|') from (select medicinename || ' ' || qtyname || ' ' || dosename || ' ' || usetime as x from opdadvicemedicineauto order by medicinename)"))
    End Sub
    ' The admitted patients' dues shown, printed through the report viewer and exported to Excel.
    <Fact>
    Public Sub AdmittedReportIsPrintedAndExported()
        Admit("RAVI KUMAR", "SITA DEVI")
        Dim xf = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.Desktop), "IPD_ADMIT_REPORT.xlsx")
        Directory.CreateDirectory(Path.GetDirectoryName(xf))
        If File.Exists(xf) Then File.Delete(xf)
        LogIn("HOSPITAL_PATHO")
        fs.homepage.IPDSERVICEADMITREPORTToolStripMenuItem.PerformClick()
        Dim f = fs.ipdadmitreport
        Assert.Equal(2, f.ComboBox1.Items.Count)
        f.Button1.PerformClick()
        f.Button2.PerformClick()
        Assert.Equal("ipdadmitreport", fs.printshow.Label1printshow.Text)
        Assert.True(fs.printshow.Visible)
        Assert.Equal(2L, data.Sql("select count(*) from reporta"))
        Assert.Equal("SITA DEVI", data.Sql("select r6 from reporta where r7='2'"))
        f.btnok.PerformClick()
        Assert.Contains("Export Successfull-> IPD ADMIT REPORT", data.Messages)
        Assert.True(File.Exists(xf))
        File.Delete(xf)
    End Sub

    ' An AAYUSHMAN patient's OPD bill listed by the Insurance/Aayushman report and exported to Excel.
    <Fact>
    Public Sub InsuranceReportIsExported()
        data.Sql("insert into registration (""group"", regdate, regid, refby, typeofpatient, namepatient, address1, paidfee, consltant, regbillno) values ('NEW', '" & today & "', 1, 'SELF', 'AAYUSHMAN', 'RAVI KUMAR', 'MG ROAD', 0, 'DR SHARMA', 1)")
        data.Sql("insert into opdbill (regno, regbillno, opddate, regdate, totalpay) values (1, 1, '" & today & "', '" & today & "', 300)")
        Dim xf = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.Desktop), "INSURANCE_AAYUSHMAN_REPORT.xlsx")
        Directory.CreateDirectory(Path.GetDirectoryName(xf))
        If File.Exists(xf) Then File.Delete(xf)
        LogIn("HOSPITAL_PATHO")
        fs.homepage.InsuranceInToolStripMenuItem.PerformClick()
        Dim f = fs.insuranceaayushmanreport
        f.cmbsearchtype.Text = "ALL"
        f.DateTimePicker1start.Value = Date.Today
        f.DateTimePicker1end.Value = Date.Today
        f.Button2.PerformClick()
        Assert.Equal("RAVI KUMAR", f.DataGridView1insuranceaayshman.Rows(0).Cells(3).Value)
        f.Button4.PerformClick()
        Assert.Contains("Export Successfull-> INSURANCE/AAYUSHMAN REPORT", data.Messages)
        Assert.True(File.Exists(xf))
        File.Delete(xf)
    End Sub

    ' An X-ray/ultrasound entry saved with no referrer is listed by the patient-wise report and
    ' exported to Excel.
    <Fact>
    Public Sub XrayPatientWiseReportExportsAnEntryWithNoReferrer()
        data.Sql("insert into ultrasoundreport (parametername, remarksname, ascno, testid, regno, entryno, entrydate) values ('LIVER', 'ENLARGED', '1', '7', '5', '1', '" & Date.Today & "')")
        Dim xf = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.Desktop), "REPROT.xlsx")
        Directory.CreateDirectory(Path.GetDirectoryName(xf))
        If File.Exists(xf) Then File.Delete(xf)
        LogIn("HOSPITAL_PATHO")
        fs.homepage.XRayReportToolStripMenuItem.PerformClick()
        Dim f = fs.ultasoundxraypatientwise
        f.Button2.PerformClick()
        Assert.Equal("1", CStr(f.DataGridView1registrationrpt.Rows(0).Cells(0).Value))
        f.Button3.PerformClick()
        Assert.Contains("Export Successfull->REPROT", data.Messages)
        Assert.True(File.Exists(xf))
        File.Delete(xf)
    End Sub

    ' Two patients' booked tests listed from the test master, each result saved under its test.
    <Fact>
    Public Sub QuickReportsSaveEachBookedTest()
        For Each t In {"1, 'HAEMOGLOBIN', 'HB'", "2, 'BLOOD SUGAR', 'BSF'"}
            data.Sql("insert into testname values (" & t & ", 150, '0', 150, 'HAEMATOLOGY', '', 'HAEMATOLOGY', '', 'testreport')")
            data.Sql("insert into testnamedetail (parameter, normalvalue, testid, lowervalue, uppervalue, unit, ascno, parameter2print, remarks, remarks2, savepametertestname) values (" & t.Split(","c)(1) & ", '10 - 20', " & t.Split(","c)(0) & ", '10', '20', 'mg', 1, " & t.Split(","c)(1) & ", '', '', " & t.Split(","c)(1) & ")")
        Next
        For Each p In {"1, 'RAVI KUMAR', 'HB', 'HAEMOGLOBIN'", "2, 'SITA DEVI', 'BSF', 'BLOOD SUGAR'"}
            Dim v = p.Split(","c)
            data.Sql("insert into sampleentry (idno, receivedate, paitentname, ageday, ageyeear, geneder, phone1, nic, add1, selectdoctor, person, reportdate, patientregno) values (" & v(0) & ", '" & today & "', " & v(1) & ", 40, 'YEAR', 'MALE', '98765', '', 'MG ROAD', 'DR MEHTA', '', '" & today & "', " & v(0) & ")")
            data.Sql("insert into sampledetails (testcode, testname, testcharge, receivetestamt, idno, entrydate, patientname, regno) values (" & v(2) & ", " & v(3) & ", 150, 150, " & v(0) & ", '" & today & "', " & v(1) & ", '" & v(0) & "')")
        Next
        ' Its dashboard (PATHO_ERP) closes on the validity check with no validity date, so the
        ' screen is opened as the lab tests open it.
        Dim f = fs.labreportingquickerpnew
        f.Show()
        For Each name In {"RAVI", "SITA"}
            f.txtpatientname.Text = name
            Key(f.txtpatientname, Keys.Enter)
            Assert.Equal(1, f.DataGridView1confirmtest.Rows.Count)
            Assert.Equal(1, f.DataGridView1result.Rows.Count)
            f.DataGridView1result.Rows(0).Cells(2).Value = "12"
            f.Button5.PerformClick()
        Next
        Assert.Empty(data.Messages)
        Assert.Equal("HAEMOGLOBIN", data.Sql("select testname from newtestdonereport where customerid=1 and reportregno=1"))
        Assert.Equal("BLOOD SUGAR", data.Sql("select testname from newtestdonereport where customerid=2 and reportregno=2"))
        Assert.Equal("12", data.Sql("select result from newtestdonedetail where parameter='BLOOD SUGAR' and testidno='BSF' and regno='2' and testdonreg='2'"))
    End Sub

    ' Two registered patients come back: each old-patient visit takes the next visit number.
    <Fact>
    Public Sub OldPatientEyeVisitsTakeTheNextNumber()
        data.Sql("update settingoption set drprescribeon='2'")
        LogIn("DR_PRESCRIBE")
        fs.drprescribewindow.Button1eye.PerformClick()
        Dim f = fs.drprescriptioneye
        For Each name In {"RAVI KUMAR", "SITA DEVI"}
            f.Button1.PerformClick()
            f.txtname.Text = name
            f.txtpaidfee.Text = "0"
            f.btnsavenew.PerformClick()
        Next
        f.Button2.PerformClick()
        For Each regno In {"1", "2"}
            f.txtregno.Text = regno
            Key(f.txtregno, Keys.Enter)
            f.btnsaveold.PerformClick()
        Next
        Assert.Equal(4L, data.Sql("select count(*) from opd"))
        Assert.Equal("SITA DEVI", data.Sql("select nameofpaintent from opd where opdidno=2 and idnumber=2"))
        Assert.Equal("RAVI KUMAR", data.Sql("select nameofpaintent from opd where opdidno=3 and idnumber=1"))
        Assert.Equal("SITA DEVI", data.Sql("select nameofpaintent from opd where opdidno=4 and idnumber=2"))
    End Sub

    ' Treatment Chart 2023: a reg no with no registration, entered after a patient was loaded,
    ' leaves the patient fields empty, so the chart isn't printed with the other patient's details.
    <Fact>
    Public Sub TreatmentChartUnknownRegNoLoadsNoEarlierPatient()
        data.Sql("insert into registration (regid, regbillno, namepatient, address1, age, sex, mob2, consltant) values (1, 1, 'RAVI KUMAR', 'DELHI', '46', 'MALE', 'YEARS', 'DR SHARMA')")
        LogIn("HOSPITAL_PATHO")
        fs.homepage.Entry2023ToolStripMenuItem.PerformClick()
        Dim f = fs.treatmentchartnew2023
        f.txtregno.Text = "1"
        Key(f.txtregno, Keys.Enter)
        Assert.Equal("RAVI KUMAR", f.txtpatient.Text)
        f.txtregno.Text = "7"
        Key(f.txtregno, Keys.Enter)
        Assert.Equal("", f.txtpatient.Text)
        Assert.Equal("", f.txtdoctroname.Text)
    End Sub

    ' Two opening cash entries of the same amount on today's date: Delete on one removes that entry
    ' only, and the other stays saved.
    <Fact>
    Public Sub OpeningCashEntryDeletedLeavesItsTwinOfTheSameAmount()
        LogIn("ACCOUNTS")
        fs.accountwork.OpeningCashEntryToolStripMenuItem.PerformClick()
        Dim f = fs.dailyopeningcashentry
        For Each p In {"TEA|RAM", "MILK|SHYAM"}
            f.txtamount.Text = "500"
            f.txtremarks.Text = p.Split("|"c)(0)
            f.cmbpersonname.Text = p.Split("|"c)(1)
            f.Button2.PerformClick()
        Next
        Dim g = f.DataGridView1registrationrpt
        g.CurrentCell = g.Rows(g.Rows.Count - 1).Cells(0)
        Key(g, Keys.Delete)
        Assert.Equal("TEA RAM", data.Sql("select ifnull(group_concat(remarks || ' ' || personname), '') from dailycashopening where amounttotal=500"))
    End Sub
End Class
