Imports System.Reflection
Imports Xunit

' The patient jobs of a HOSPITAL_PATHO login, each through the menu or link that opens it: a new
' patient's registration, the IPD service bill, the discharge bill and summary, the patient ledger
' and the daily collection.
Public Class PatientJobTests
    Implements IDisposable

    Private ReadOnly data As New ProgramData(runSetup:=True)
    Private ReadOnly fs As tortanix.My.MyProject.MyForms = tortanix.My.MyProject.Forms

    Public Sub New()
        data.Sql("insert into companyinfo (companyname, address1, address2) values ('TEST CLINIC', 'ADDRESS 1', 'ADDRESS 2')")
        data.Sql("update companyinfo set " & String.Join(", ", Enumerable.Range(3, 17).Select(Function(i) "[" & data.ColumnName("companyinfo", i) & "]=''")))
        data.Sql("update login set type='HOSPITAL_PATHO'")
        fs.login.Show()
        fs.login.txtuserid.Text = "Admin"
        fs.login.Txtpassword.Text = "Admin"
        fs.login.btnform1ok.PerformClick()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        data.Dispose()
    End Sub

    Private Shared Sub Key(c As Control, k As Keys)
        GetType(Control).GetMethod("OnKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {New KeyEventArgs(k)})
    End Sub

    ' Two new patients saved through Save and Save & Print; the second is then picked for edit,
    ' renamed and updated.
    <Fact>
    Public Sub RegisteringPatientsSavesAndUpdatesThem()
        fs.homepage.NewToolStripMenuItem10.PerformClick()
        Dim f = fs.registration
        Assert.True(f.Visible)
        f.Button11.PerformClick()
        Assert.Equal("PLEASE ENTER NAME", fs.massagealert.lblalertname.Text)
        f.cmbnewoldgroup.Text = "NEW"
        f.txtname.Text = "RAVI KUMAR"
        f.txtyear.Text = "46"
        f.cmbgender.Text = "MALE"
        f.txtviewfee.Text = "350"
        f.txtcashpay.Text = "300"
        f.Button11.PerformClick()
        f.txtname.Text = "SITA DEVI"
        f.Button13.PerformClick()
        Assert.Equal("RAVI KUMAR", data.Sql("select namepatient from registration where regid=1 and regbillno=1"))
        Assert.Equal(300.0, data.Sql("select paidfee from registration where regid=1"))
        Assert.Equal("SITA DEVI", data.Sql("select namepatient from registration where regid=2 and regbillno=2"))
        Assert.Equal("SITA DEVI", data.Sql("select r1 from reporta where r6='2'"))
        Assert.True(fs.regview.Visible)
        Assert.Equal("3", f.txtregno.Text)
        f.TabControl1.SelectedTab = f.TabPage2
        f.RadioButton5.Checked = True
        f.cmbbarcodeserach.Text = "2"
        Key(f.cmbbarcodeserach, Keys.Enter)
        f.DataGridView3.CurrentCell = f.DataGridView3.Rows(0).Cells(1)
        GetType(DataGridView).GetMethod("OnCellClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f.DataGridView3, {New DataGridViewCellEventArgs(1, 0)})
        Assert.Equal("SITA DEVI", f.txtnameedit.Text)
        f.txtnameedit.Text = "SITA RANI"
        f.Button3.PerformClick()
        Assert.Equal("SITA RANI", data.Sql("select namepatient from registration where regid=2"))
        Assert.Equal(2L, data.Sql("select count(*) from registration"))
        Assert.Equal("SITA RANI", data.Sql("select r1 from reporta"))
        Assert.Equal(3L, data.Sql("select count(*) from userwork where entrytype='REG'"))
        f.txtcashpayedit.Text = "250"
        f.Button15.PerformClick()
        Assert.Equal(250.0, data.Sql("select cashreceive from registration where regid=2"))
    End Sub

    ' A patient type picked on Registration > New fills cash with its fee, so the patient is saved
    ' as having paid it.
    <Fact>
    Public Sub PatientTypeFeeIsSavedAsCashPaid()
        data.Sql("insert into feesetup values ('GENERAL', 200, 'OPD')")
        fs.homepage.NewToolStripMenuItem10.PerformClick()
        Dim f = fs.registration
        f.cmbnewoldgroup.Text = "NEW"
        f.txtname.Text = "RAVI KUMAR"
        Key(f.cmbpatienttype, Keys.F5)
        f.cmbpatienttype.SelectedItem = "GENERAL"
        f.Button11.PerformClick()
        Assert.Equal(200.0, data.Sql("select cashreceive from registration where regid=1"))
        Assert.Equal(200.0, data.Sql("select paidfee from registration where regid=1"))
    End Sub

    ' A doctor saved on the consultant screen's add tab is offered by the registration's edit list.
    <Fact>
    Public Sub ConsultantSavedIsOfferedByTheRegistrationEditList()
        fs.homepage.DoToolStripMenuItem.PerformClick()
        Dim f = fs.Doctorconstlantname
        f.txtdoctorname.Text = "DR MEHTA"
        f.Button1.PerformClick()
        Assert.Equal({"DR MEHTA"}, fs.registration.cmbconsltantbyedit.Items.Cast(Of Object).Select(Function(o) CStr(o)).ToArray())
        Assert.Equal("DR MEHTA", fs.registration.cmbconsltantbyedit.Text)
    End Sub

    ' A doctor chosen in the delete tab's list and deleted leaves both the edit and delete lists,
    ' and no other name is added to them.
    <Fact>
    Public Sub ConsultantDeletedLeavesTheEditAndDeleteLists()
        fs.homepage.DoToolStripMenuItem.PerformClick()
        Dim f = fs.Doctorconstlantname
        For Each name In {"DR MEHTA", "DR RAO"}
            f.txtdoctorname.Text = name
            f.Button1.PerformClick()
        Next
        f.TabControl1.SelectedTab = f.TabPage2
        f.cmbdoctoredit.SelectedItem = "DR RAO"
        f.TabControl1.SelectedTab = f.TabPage3
        f.cmbdoctordelete.SelectedItem = "DR MEHTA"
        f.Button5.PerformClick()
        Assert.Equal(0L, data.Sql("select count(*) from doctorconsltantnameentry where doctorname='DR MEHTA'"))
        Assert.Equal("DR RAO|DR RAO", String.Join(",", f.cmbdoctoredit.Items.Cast(Of Object)) & "|" & String.Join(",", f.cmbdoctordelete.Items.Cast(Of Object)))
    End Sub
    ' A registered patient, as the registration screen leaves one, admitted to a bed.
    Private Sub Admit(regno As Integer, name As String)
        data.Sql("insert into registration (""group"", regdate, regid, refby, typeofpatient, namepatient, selectgroup, nameofgroup, address1, mob1, age, sex, weight, paidfee, consltant, manualregno, regbillno) values ('NEW', '" & Date.Today.ToString("yyyy-MM-dd") & " 00:00:00', " & regno & ", 'SELF', 'GENERAL', '" & name & "', 'S/O', 'RAM', 'MG ROAD', '9876543210', '40', 'MALE', 0, 0, 'DR SHARMA', '', " & regno & ")")
        data.Sql("insert into roombooking (ipdno, dateadmitt, regnumber, nameofroom, ""add"", roomcharge, entrytime, patientname, regbillno) values (" & regno & ", '" & Date.Today.ToString("yyyy-MM-dd") & " 00:00:00', " & regno & ", 'GENERAL WARD', 'BED " & regno & "', 500, '10:00', '" & name & "', " & regno & ")")
    End Sub

    ' Two admitted patients: the first's bed is added from its room booking, then a service line
    ' for each is saved and the first's bill printed.
    <Fact>
    Public Sub IpdServiceBillSavesTheBedAndServicesOfAdmittedPatients()
        Admit(1, "RAVI KUMAR")
        Admit(2, "SITA DEVI")
        fs.homepage.NewToolStripMenuItem17.PerformClick()
        Dim f = fs.ipdservice
        Assert.Equal(2, f.cmbregno.Items.Count)
        f.cmbregno.Text = "1"
        Key(f.cmbregno, Keys.Enter)
        Assert.Equal("RAVI KUMAR", f.txtname.Text)
        Assert.True(fs.ipdserviceadd.Visible)
        fs.ipdserviceadd.Button6.PerformClick()
        Assert.Equal(500.0, data.Sql("select amount from ipdservice where regnoipd=1 and doctocrname='Bed-Allow'"))
        f.cmbservicename.Text = "DRESSING"
        f.txtcharge.Text = "200"
        f.txtqty.Text = "2"
        f.Button5.PerformClick()
        Assert.Equal(400.0, data.Sql("select amount from ipdservice where regnoipd=1 and servicename='DRESSING' and regbillno=1 and ascno=2"))
        f.Button3.PerformClick()
        Assert.Equal(2L, data.Sql("select count(*) from reporta where r4='RAVI KUMAR'"))
        Assert.True(fs.ipdserviceview.Visible)
        f.cmbregno.Text = "2"
        Key(f.cmbregno, Keys.Enter)
        Assert.Equal("SITA DEVI", f.txtname.Text)
        f.cmbservicename.Text = "OXYGEN"
        f.txtcharge.Text = "300"
        f.txtqty.Text = "1"
        f.Button5.PerformClick()
        Assert.Equal("SITA DEVI", data.Sql("select patientname from ipdservice where regnoipd=2 and servicename='OXYGEN' and amount=300"))
        Assert.Equal("300", f.txtamounttotal.Text)
        Assert.Empty(data.Messages)
    End Sub

    ' An admitted patient's bed, registration fee and sample added to the bill together: the fee
    ' counts as paid and the rest as dues.
    <Fact>
    Public Sub IpdServiceAddCountsTheRegistrationFeeAsPaid()
        Admit(1, "RAVI KUMAR")
        data.Sql("update registration set paidfee=100 where regid=1")
        data.Sql("insert into sampledetails (testname, receivetestamt, entrydate, patientname, regno, regbillno) values ('HAEMOGLOBIN', 150, '" & Date.Today.ToString("yyyy-MM-dd") & " 00:00:00', 'RAVI KUMAR', '1', 1)")
        fs.homepage.NewToolStripMenuItem17.PerformClick()
        Dim f = fs.ipdservice
        f.cmbregno.Text = "1"
        Key(f.cmbregno, Keys.Enter)
        fs.ipdserviceadd.Button2.PerformClick()
        Assert.Equal(3, fs.ipdserviceadd.DataGridView1ipdaddnew.Rows.Count)
        fs.ipdserviceadd.Button6.PerformClick()
        Assert.Equal("750", f.txtamounttotal.Text)
        Assert.Equal("100", f.txtpay.Text)
        Assert.Equal("650", f.txtdues.Text)
    End Sub

    ' A service line of the day before removed with Delete: the line added next still carries the
    ' bill's date, the admitted patient's registration date.
    <Fact>
    Public Sub IpdServiceLineAddedAfterARemovalKeepsTheBillDate()
        Admit(1, "RAVI KUMAR")
        fs.homepage.NewToolStripMenuItem17.PerformClick()
        Dim f = fs.ipdservice
        f.cmbregno.Text = "1"
        Key(f.cmbregno, Keys.Enter)
        f.datetimepickerservicedt.Value = Date.Today.AddDays(-1)
        f.cmbservicename.Text = "DRESSING"
        f.txtcharge.Text = "200"
        f.txtqty.Text = "1"
        f.Button5.PerformClick()
        f.DataGridView1ipd.CurrentCell = f.DataGridView1ipd.Rows(0).Cells(0)
        Key(f.DataGridView1ipd, Keys.Delete)
        f.cmbservicename.Text = "OXYGEN"
        f.txtcharge.Text = "300"
        f.Button5.PerformClick()
        Assert.Equal(Date.Today, CDate(data.Sql("select ipddate from ipdservice where regnoipd=1 and servicename='OXYGEN'")))
    End Sub

    ' An admitted patient's two service lines: the one removed with Delete leaves the other in the
    ' bill's total.
    <Fact>
    Public Sub IpdServiceLineRemovedLeavesTheOtherInTheTotal()
        Admit(1, "RAVI KUMAR")
        fs.homepage.NewToolStripMenuItem17.PerformClick()
        Dim f = fs.ipdservice
        f.cmbregno.Text = "1"
        Key(f.cmbregno, Keys.Enter)
        For Each s In {"DRESSING|200", "OXYGEN|300"}
            f.cmbservicename.Text = s.Split("|"c)(0)
            f.txtcharge.Text = s.Split("|"c)(1)
            f.txtqty.Text = "1"
            f.Button5.PerformClick()
        Next
        Assert.Equal("500", f.txtamounttotal.Text)
        f.DataGridView1ipd.CurrentCell = f.DataGridView1ipd.Rows(0).Cells(0)
        Key(f.DataGridView1ipd, Keys.Delete)
        Assert.Equal("300", f.txtamounttotal.Text)
        Assert.Equal(1L, data.Sql("select count(*) from ipdservice where regnoipd=1"))
    End Sub

    ' The date-wise IPD service entry: an admitted patient's bill is picked, then a reg no with no
    ' registration is entered; no bill is shown for it.
    <Fact>
    Public Sub IpdServiceDateWiseShowsNoBillForAnUnknownRegNo()
        Admit(1, "RAVI KUMAR")
        Service(1, "RAVI KUMAR", "DRESSING", 400)
        fs.homepage.EntryDateWiseToolStripMenuItem.PerformClick()
        Dim f = fs.ipdserviceentrydatewise
        f.cmbrednoedit.Text = "1"
        Key(f.cmbrednoedit, Keys.Enter)
        Assert.Equal("RAVI KUMAR", f.txtname.Text)
        Assert.Equal(1, f.DataGridView1ipd.Rows.Count)
        f.cmbrednoedit.Text = "5"
        Key(f.cmbrednoedit, Keys.Enter)
        Assert.Equal(0, f.DataGridView1ipd.Rows.Count)
        Assert.Equal("0", f.txtamounttotal.Text)
        Assert.Contains("< Reg No Not Find Please Check Registration Edit >", data.Messages)
    End Sub
    ' An IPD service line of an admitted patient, as the IPD service bill saves it.
    Private Sub Service(regno As Integer, name As String, service As String, amount As Integer, Optional received As Integer = 0)
        data.Sql("insert into ipdservice (servicename, doctocrname, chargername, qty, amount, col6, ipdno, servicedate, ipddate, patientname, regnoipd, roomname, dischargeyesno, receiveamt, username, entrytime, ayushmanopdno, servicegroup, regbillno, ascno, taxper, taxamt) values ('" & service & "', 'DR SHARMA', " & amount & ", 1, " & amount & ", 'delete', " & regno & ", '" & Date.Today.ToString("yyyy-MM-dd") & " 00:00:00', '" & Date.Today.ToString("yyyy-MM-dd") & " 00:00:00', '" & name & "', " & regno & ", 'GENERAL WARD', 0, " & received & ", 'Admin', '10:00', '0', 'NO GROUP', " & regno & ", 1, 0, 0)")
    End Sub

    ' Two admitted patients discharged: the bill loads each one's IPD charges and saves them, and
    ' the summary of one is saved.
    <Fact>
    Public Sub DischargeBillAndSummarySaveTheDischarge()
        Admit(1, "RAVI KUMAR")
        Admit(2, "SITA DEVI")
        Service(1, "RAVI KUMAR", "DRESSING", 400, 100)
        Service(1, "RAVI KUMAR", "OXYGEN", 500)
        Service(2, "SITA DEVI", "DRESSING", 250)
        fs.homepage.DischargeBillToolStripMenuItem1.PerformClick()
        Dim f = fs.dischargebill
        For Each p In {"1", "2"}
            f.CheckBox2.Checked = True
            f.CheckBox2.Checked = False
            f.cmbregno.Text = p
            Key(f.cmbregno, Keys.Enter)
            f.cmbpatientstatus.Text = "RECOVERED"
            f.Button3.PerformClick()
            f.txtintamt.Text = "50"
            f.txtcashamt.Text = "100"
            f.Button7.PerformClick()
            If p = "1" Then
                ' RAVI KUMAR's printed bill: 100 received before, 100 cash and 50 interest, each
                ' counted once against his 900.
                Assert.Equal("250", data.Sql("select distinct r32 from reporta"))
                Assert.Equal("650", data.Sql("select distinct r33 from reporta"))
            End If
        Next
        Assert.Equal(2L, data.Sql("select count(*) from dischargebill where regnoipd=1"))
        Assert.Equal(900.0, data.Sql("select sum(amount) from dischargebill where regnoipd=1"))
        Assert.Equal(250.0, data.Sql("select sum(amount) from dischargebill where regnoipd=2 and patientname='SITA DEVI'"))
        Assert.Equal(3.0, data.Sql("select sum(dischargeyesno) from ipdservice"))
        Assert.True(fs.dischargebillview.Visible)
        f.Button14.PerformClick()
        Assert.True(fs.defultprintdischarebill.Visible)

        fs.homepage.DischargeSummaryToolStripMenuItem.PerformClick()
        Dim s = fs.dischargesummary
        s.cmbregno.Text = "2"
        Key(s.cmbregno, Keys.Enter)
        Assert.Equal("SITA DEVI", s.txtname.Text)
        s.RichTextBoxdisgnosis.Text = "FEVER"
        s.Button4.PerformClick()
        Assert.Equal("FEVER", data.Sql("select Diagnosis from dischargesummary where entryno=1 and regno='2'"))
    End Sub

    ' A discharge bill printed for an admitted patient names the patient's consultant as referred by.
    <Fact>
    Public Sub DischargeBillPrintNamesTheConsultantAsRefBy()
        Admit(1, "RAVI KUMAR")
        Service(1, "RAVI KUMAR", "DRESSING", 400)
        fs.homepage.DischargeBillToolStripMenuItem1.PerformClick()
        Dim f = fs.dischargebill
        f.cmbregno.Text = "1"
        Key(f.cmbregno, Keys.Enter)
        f.Button14.PerformClick()
        Dim shown = ProgramData.All(fs.defultprintdischarebill.CrystalReportViewer1).OfType(Of DataGridView)().SelectMany(Function(g) g.Rows.Cast(Of DataGridViewRow)()).
            Select(Function(r) Convert.ToString(r.Cells(0).Value) & " " & Convert.ToString(r.Cells(1).Value)).ToList()
        Assert.Contains("refby DR SHARMA", shown)
    End Sub

    ' The consolidated bill of a discharged patient whose IPD services carry tax: the bill shows
    ' the tax of those services.
    <Fact>
    Public Sub ConsolidatedBillShowsTheTaxOfTheServices()
        Admit(1, "RAVI KUMAR")
        Service(1, "RAVI KUMAR", "DRESSING", 400)
        data.Sql("update ipdservice set taxper=18, taxamt=72 where regnoipd=1")
        data.Sql("insert into dischargebill (servicedate, servicename, doctocrname, chargername, qty, amount, ipdno, patientname, regnoipd, dischargedate, cardamt, cashamt, disamt, dischargeyesno, regbillno) values ('" & Date.Today.ToString("yyyy-MM-dd") & " 00:00:00', 'DRESSING', 'DR SHARMA', '400', 1, 400, '1', 'RAVI KUMAR', 1, '" & Date.Today.ToString("yyyy-MM-dd") & " 00:00:00', 0, 0, 0, 1, 1)")
        fs.homepage.ConsolidatedSummaryBillToolStripMenuItem1.PerformClick()
        Dim f = fs.ipdconsolidatedbill
        f.cmbrednoedit.SelectedIndex = 0
        f.DataGridView3regietails.CurrentCell = f.DataGridView3regietails.Rows(0).Cells(1)
        GetType(DataGridView).GetMethod("OnCellClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f.DataGridView3regietails, {New DataGridViewCellEventArgs(1, 0)})
        Assert.Equal("RAVI KUMAR", f.txtname.Text)
        Assert.Equal("400", f.txtamounttotal.Text)
        Assert.Equal("72", f.txttotaltaxamt.Text)
        Assert.Empty(data.Messages)
    End Sub

    ' The ledger of two patients, each reg no typed and entered: lab bills, receipts and dues.
    <Fact>
    Public Sub PatientLedgerShowsEachPatientsBillsReceiptsAndDues()
        Admit(1, "RAVI KUMAR")
        Admit(2, "SITA DEVI")
        Service(1, "RAVI KUMAR", "DRESSING", 400)
        data.Sql("insert into sampleentry (idno, paitentname, netamt, paidamt, patientregno, regbillno) values (1, 'RAVI KUMAR', 230, 150, 1, 1)")
        data.Sql("insert into sampleentry (idno, paitentname, netamt, paidamt, patientregno, regbillno) values (2, 'SITA DEVI', 80, 80, 2, 2)")
        data.Sql("insert into moneyreceiptamt (recno, recdate, ""type"", pateintname, recamt, typeof, regno, regbillno) values (1, '" & Date.Today.ToString("yyyy-MM-dd") & " 00:00:00', 'CASH', 'RAVI KUMAR', 100, 'Receipt', 1, 1)")
        fs.homepage.Linkpatientreport.Links(0).Enabled = True
        GetType(LinkLabel).GetMethod("OnLinkClicked", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(fs.homepage.Linkpatientreport, {New LinkLabelLinkClickedEventArgs(fs.homepage.Linkpatientreport.Links(0))})
        Dim f = fs.patientstatus
        Assert.Equal(2, f.cmbregno.Items.Count)
        f.cmbregno.Text = "1"
        Key(f.cmbregno, Keys.Enter)
        Assert.Equal("230", f.txtsampleamt.Text)
        Assert.Equal("250", f.txttotalreceiveamt.Text)
        Assert.Equal("480", f.txtdues.Text)
        f.cmbregno.Text = "2"
        Key(f.cmbregno, Keys.Enter)
        Assert.Equal("80", f.txtsamplepayment.Text)
        Assert.Equal("0", f.txtdues.Text)
        Assert.Empty(data.Messages)
    End Sub

    ' A patient's sample ledger, listed and printed: the print carries the clinic's address.
    <Fact>
    Public Sub SampleLedgerPrintCarriesTheClinicsAddress()
        Admit(1, "RAVI KUMAR")
        data.Sql("insert into testname (testid, testname, testgroup, nameofchech) values (1, 'HAEMOGLOBIN', 'HAEMATOLOGY', 'HAEMATOLOGY')")
        data.Sql("insert into sampledetails (testcode, testname, testcharge, receivetestamt, idno, entrydate, patientname, regno) values ('HB', 'HAEMOGLOBIN', 150, 100, 1, '" & Date.Today.ToString("yyyy-MM-dd") & " 00:00:00', 'RAVI KUMAR', '1')")
        fs.homepage.Linkpatientreport.Links(0).Enabled = True
        GetType(LinkLabel).GetMethod("OnLinkClicked", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(fs.homepage.Linkpatientreport, {New LinkLabelLinkClickedEventArgs(fs.homepage.Linkpatientreport.Links(0))})
        Dim f = fs.patientstatus
        f.cmbregno.Text = "1"
        Key(f.cmbregno, Keys.Enter)
        f.Button12.PerformClick()
        f.Button4.PerformClick()
        Assert.Equal("ADDRESS 1|ADDRESS 2", data.Sql("select r2 || '|' || r3 from reporta"))
    End Sub

    ' The day's collection of all types: two lab bills and two money receipts.
    <Fact>
    Public Sub DailyCollectionOfAllTypesCountsLabBillsAndReceipts()
        Dim today = "'" & Date.Today.ToString("yyyy-MM-dd") & " 00:00:00'"
        For Each bill In {"1, 'RAVI KUMAR', 150", "2, 'SITA DEVI', 80"}
            data.Sql("insert into sampleentry (idno, paitentname, paidamt, receivedate, cashpay, otherpay, dueamt, disamt) values (" & bill & ", " & today & ", " & bill.Split(","c)(2) & ", 0, 0, 0)")
        Next
        For Each rec In {"1, 'RAVI KUMAR', 100", "2, 'SITA DEVI', 70"}
            data.Sql("insert into moneyreceiptamt (recno, pateintname, balanceamt, recdate, recamt, cashpay, otherpay, typeof) values (" & rec & ", " & today & ", " & rec.Split(","c)(2) & ", " & rec.Split(","c)(2) & ", 0, 'Receipt')")
        Next
        GetType(LinkLabel).GetMethod("OnLinkClicked", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(fs.homepage.Linkdailyreg, {New LinkLabelLinkClickedEventArgs(fs.homepage.Linkdailyreg.Links(0))})
        Dim f = fs.dailycollection
        f.RadioButton1.Checked = True
        f.Button1.PerformClick()
        Assert.Equal("170", f.txtreceiptamt.Text)
        Assert.Equal("230", f.txtsampleamttotal.Text)
        Assert.Equal("400", f.txttotalamt.Text)
        Assert.Equal(5, f.datagrideview1.Rows.Cast(Of DataGridViewRow)().Count(Function(r) Not r.IsNewRow))
        Assert.Empty(data.Messages)
    End Sub

    ' One consultant's collection for the day: a registration fee, an IPD receipt and a discharge
    ' bill of DR SHARMA all count in its Total Amount row.
    <Fact>
    Public Sub ConsultantCollectionTotalsRegistrationIpdAndDischarge()
        Dim today = "'" & Date.Today.ToString("yyyy-MM-dd") & " 00:00:00'"
        data.Sql("insert into registration (regdate, regid, namepatient, paidfee, consltant) values (" & today & ", 1, 'RAVI KUMAR', 300, 'DR SHARMA')")
        data.Sql("insert into ipdservice (servicedate, regnoipd, patientname, receiveamt, doctocrname) values (" & today & ", 1, 'RAVI KUMAR', 200, 'DR SHARMA')")
        data.Sql("insert into dischargebill (dischargedate, regnoipd, patientname, cashamt, cardamt, doctocrname, sponsarname) values (" & today & ", 1, 'RAVI KUMAR', 400, 100, 'DR SHARMA', 'GENERAL')")
        GetType(LinkLabel).GetMethod("OnLinkClicked", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(fs.homepage.Linkdailyreg, {New LinkLabelLinkClickedEventArgs(fs.homepage.Linkdailyreg.Links(0))})
        Dim f = fs.dailycollection
        f.cmbdoctorconstlat.Text = "DR SHARMA"
        f.Button9.PerformClick()
        Assert.Equal("1000", CStr(f.datagrideview1.Rows.Cast(Of DataGridViewRow)().Single(Function(r) CStr(r.Cells(3).Value) = "Total Amount :").Cells(4).Value))
    End Sub

    ' One test's collection for the day: a money receipt and a lab bill line for HAEMOGLOBIN both
    ' count in its Total Amount row.
    <Fact>
    Public Sub SingleTestCollectionTotalsReceiptsAndLabBills()
        Dim today = "'" & Date.Today.ToString("yyyy-MM-dd") & " 00:00:00'"
        data.Sql("insert into receipttype (servicename, amount, entryno, regno, receiptdate, patientname) values ('HAEMOGLOBIN', 100, 1, 1, " & today & ", 'RAVI KUMAR')")
        data.Sql("insert into sampledetails (testcode, testname, testcharge, receivetestamt, idno, entrydate, patientname, regno) values ('1', 'HAEMOGLOBIN', 150, 150, 1, " & today & ", 'SITA DEVI', '2')")
        GetType(LinkLabel).GetMethod("OnLinkClicked", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(fs.homepage.Linkdailyreg, {New LinkLabelLinkClickedEventArgs(fs.homepage.Linkdailyreg.Links(0))})
        Dim f = fs.dailycollection
        f.RadioButton2.Checked = True
        f.cmbtestname.Text = "HAEMOGLOBIN"
        f.Button5.PerformClick()
        Assert.Equal("250", CStr(f.datagrideview1.Rows.Cast(Of DataGridViewRow)().Single(Function(r) CStr(r.Cells(3).Value) = "Total Amount :").Cells(4).Value))
    End Sub

    ' Zero Reg No Error: discharge rows saved under reg no 0 get the reg no typed in each row,
    ' and each keeps its own Acs No.
    <Fact>
    Public Sub ZeroRegNoRepairKeepsEachDischargeRowsAcsNo()
        Dim today = Date.Today.ToString("yyyy-MM-dd") & " 00:00:00"
        data.Sql("insert into dischargebill (servicedate, servicename, patientname, regnoipd, regbillno, ascno) values ('" & today & "', 'DRESSING', 'RAVI KUMAR', 0, 1, 1)")
        data.Sql("insert into dischargebill (servicedate, servicename, patientname, regnoipd, regbillno, ascno) values ('" & today & "', 'INJECTION', 'RAVI KUMAR', 0, 1, 2)")
        fs.homepage.ZeroRegNoErrorToolStripMenuItem.PerformClick()
        Dim f = fs.zeroregnoerror
        f.cmbrednoedit.SelectedIndex = 0
        Assert.Equal(2, f.DataGridView1ipd.Rows.Count)
        For Each r As DataGridViewRow In f.DataGridView1ipd.Rows
            r.Cells(4).Value = "5"
        Next
        f.Button4.PerformClick()
        Assert.Equal("DRESSING 5 1|INJECTION 5 2", data.Sql("select group_concat(servicename || ' ' || cast(regnoipd as int) || ' ' || cast(ascno as int), '|') from (select * from dischargebill order by servicename)"))
    End Sub

    ' Zero Reg No Error: a bill with no registration, picked after one that has one, has its
    ' service rows saved with reg no 0 and name 0, not the other patient's.
    <Fact>
    Public Sub ZeroRegNoBillWithoutRegistrationTakesNoOtherName()
        data.Sql("insert into registration (regid, regbillno, namepatient) values (1, 1, 'RAVI KUMAR')")
        data.Sql("insert into ipdservice (servicename, patientname, regnoipd, regbillno) values ('DRESSING', '0', 0, 1)")
        data.Sql("insert into ipdservice (servicename, patientname, regnoipd, regbillno) values ('INJECTION', '0', 0, 2)")
        fs.homepage.ZeroRegNoErrorToolStripMenuItem.PerformClick()
        Dim f = fs.zeroregnoerror
        f.ComboBox1.SelectedIndex = 0
        Assert.Equal("RAVI KUMAR", f.lblpatietname.Text)
        f.ComboBox1.SelectedIndex = 1
        f.Button5.PerformClick()
        Assert.Equal("0 0", data.Sql("select cast(regnoipd as int) || ' ' || patientname from ipdservice where regbillno=2"))
    End Sub
End Class
