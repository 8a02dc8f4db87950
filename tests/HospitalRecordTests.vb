Imports System.Reflection
Imports Xunit

' Hospital, doctor, eye and lab jobs and what each stores or shows, each from its
' dashboard's menu, on two items.
Public Class HospitalRecordTests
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

    Private Shared Sub Click(g As DataGridView, row As Integer)
        g.CurrentCell = g.Rows(row).Cells(0)
        GetType(DataGridView).GetMethod("OnCellClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(g, {New DataGridViewCellEventArgs(0, row)})
    End Sub

    ' A patient as the registration screen saves one, with the columns the other screens keep.
    Private Sub Register(regno As Integer, name As String)
        data.Sql("insert into registration (""group"", regdate, regid, refby, typeofpatient, namepatient, selectgroup, nameofgroup, address1, address2, city, state, mob1, mob2, occupation, dateofbirth, age, sex, height, weight, remarks, paidfee, diagnosis, consltant, patienttype, barcodeno, maritalstatus, manualregno, regbillno, righteye, lefteye, viewfee) values ('NEW', '" & today & "', " & regno & ", 'DR MEHTA', 'GENERAL', '" & name & "', 'S/O', 'RAM', 'MG ROAD', 'NEAR PARK " & regno & "', 'NAGPUR', 'MH', '9876543210', '', 'TEACHER', '1980-03-0" & regno & " 00:00:00', '46', 'MALE', 0, 0, 'DIABETIC', 0, '', 'DR SHARMA', 'GENERAL', 'RA00" & regno & "', 'MARRIED', '', " & regno & ", '6/6', '6/9', 0)")
    End Sub

    ' Two new patients' OPD visits and a second visit of each as an old patient, from Doctor
    ' Prescribe With History: each keeps its next-visit date, which the OPD reminder lists, and its
    ' own medicine, which the visit shows again.
    <Fact>
    Public Sub OpdVisitsKeepTheirNextVisitDateAndMedicines()
        Dim nextvisit = Date.Today.AddDays(7)
        LogIn("HOSPITAL_PATHO")
        fs.homepage.DoctorPrecribeWithHistoryToolStripMenuItem.PerformClick()
        Dim f = fs.drprecribeentrydetail
        For Each p In {"RAVI KUMAR|PARACETAMOL", "SITA DEVI|CETIRIZINE", "1|AMOXYCILLIN", "2|PANTOPRAZOLE"}
            Dim v = p.Split("|"c)
            If v(0).Length > 1 Then
                f.Button1.PerformClick()
                f.txtname.Text = v(0)
                f.txtpaidfee.Text = "300"
            Else
                f.Button2.PerformClick()
                f.txtregno.Text = v(0)
                Key(f.txtregno, Keys.Enter)
            End If
            f.txtremarks1.Value = nextvisit
            f.cmbmedicine.Text = v(1)
            f.Button3.PerformClick()
            If v(0).Length > 1 Then f.btnsavenew.PerformClick() Else f.btnsaveold.PerformClick()
        Next
        Assert.Empty(data.Messages.Where(Function(m) Not m.StartsWith("S U C C E S S")))
        Assert.Equal(4L, data.Sql("select count(*) from opd where remarks='" & nextvisit.ToString("dd-MM-yyyy") & "'"))
        Assert.Equal("RAVI KUMAR", data.Sql("select patientname from opddetail where opdno=3 and reegno=1 and medicinename='AMOXYCILLIN'"))
        Assert.Equal(1L, data.Sql("select count(*) from opddetail where opdno=4"))
        f.Close()
        fs.homepage.DoctorPrecribeWithHistoryToolStripMenuItem.PerformClick()
        f = fs.drprecribeentrydetail
        f.txtentryno.SelectedIndex = f.txtentryno.Items.IndexOf(4.0)
        Assert.Equal({"PANTOPRAZOLE"}, f.DataGridView1diagnocis.Rows.Cast(Of DataGridViewRow).Select(Function(x) CStr(x.Cells(0).Value)).ToArray())
        fs.homepage.Button5.PerformClick()
        Dim r = fs.remindernextvisit
        r.DateTimePicker1from.Value = nextvisit
        r.DateTimePicker1to.Value = nextvisit
        r.Button1.PerformClick()
        Assert.Equal(4, r.DataGridView1registrationrpt.Rows.Count)
        Assert.Equal("SITA DEVI", r.DataGridView1registrationrpt.Rows(3).Cells(3).Value)
    End Sub

    ' Two registered patients admitted from IPD Registration Direct keep their registration (address
    ' line 2, occupation, date of birth, remarks, barcode, marital status, eyes), and each bed is booked;
    ' each, picked again in turn, shows its own IPD number, room type, room and charge.
    <Fact>
    Public Sub DirectAdmissionsKeepTheRegistrationAndBookTheBed()
        Register(1, "RAVI KUMAR")
        Register(2, "SITA DEVI")
        data.Sql("insert into roomname values (1, 'BED 1', 'GENERAL', '', 500, 500, '', 0), (2, 'BED 2', 'PRIVATE', '', 800, 800, '', 0)")
        LogIn("HOSPITAL_PATHO")
        fs.homepage.IPDRegistrationDirectToolStripMenuItem.PerformClick()
        Dim f = fs.ipdpatientdirect
        For i = 1 To 2
            f.TextBox2.Text = CStr(i)
            Key(f.TextBox2, Keys.Enter)
            f.DataGridView3.CurrentCell = f.DataGridView3.Rows(0).Cells(1)
            GetType(DataGridView).GetMethod("OnCellClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f.DataGridView3, {New DataGridViewCellEventArgs(1, 0)})
            f.cmbroomtype.Text = {"GENERAL", "PRIVATE"}(i - 1)
            f.Cmbroomname.Text = "BED " & i
            f.Button2.PerformClick()
        Next
        data.Messages.Clear()
        For i = 1 To 2
            f.TextBox2.Text = CStr(i)
            Key(f.TextBox2, Keys.Enter)
            Click(f.DataGridView3, 0)
            Assert.Equal({CStr(i), {"GENERAL", "PRIVATE"}(i - 1), "BED " & i, {"500", "800"}(i - 1)}, {f.cmbipdentrynumber.Text, f.cmbroomtype.Text, f.Cmbroomname.Text, f.txtroomcharge.Text})
        Next
        Assert.Empty(data.Messages)
        For i = 1 To 2
            Assert.Equal(1L, data.Sql("select count(*) from registration where regid=" & i & " and address2='NEAR PARK " & i & "' and occupation='TEACHER' and dateofbirth='1980-03-0" & i & " 00:00:00' and remarks='DIABETIC' and barcodeno='RA00" & i & "' and maritalstatus='MARRIED' and righteye='6/6' and lefteye='6/9' and refroomno='BED " & i & "'"))
            Assert.Equal(New Date(1980, 3, i), CDate(data.Sql("select dateofbirth from roombooking where regnumber=" & i)))
            Assert.Equal(1.0, data.Sql("select booked from roomname where roomname='BED " & i & "'"))
        Next
    End Sub

    ' Previous Reg No + Enter on Registration > New fills each box from its own column, with the
    ' old-patient picker listing the patients, and the revisit is saved under the old reg no.
    <Fact>
    Public Sub RevisitOfTwoPatientsFillsEachBox()
        Register(1, "RAVI KUMAR")
        Register(2, "SITA DEVI")
        LogIn("HOSPITAL_PATHO")
        fs.homepage.NewToolStripMenuItem10.PerformClick()
        Dim f = fs.registration
        For Each p In {"1|RAVI KUMAR", "2|SITA DEVI"}
            Dim v = p.Split("|"c)
            f.cmbnewoldgroup.Text = "OLD"
            f.chkautoregno.Checked = True
            f.cmbregprevies.Text = v(0)
            Key(f.cmbregprevies, Keys.Enter)
            Assert.Equal({"RAVI KUMAR", "SITA DEVI"}, Application.OpenForms.OfType(Of tortanix.patientregnoold)().Last().DataGridView1.Rows.Cast(Of DataGridViewRow).Where(Function(x) Not x.IsNewRow).Select(Function(x) CStr(x.Cells(1).Value)).ToArray())
            Assert.Equal({v(1), "MG ROAD", v(0), "DR MEHTA"}, {f.txtname.Text, f.txtaddress1.Text, f.txtregno.Text, f.cmbrefby.Text})
            f.Button11.PerformClick()
        Next
        Assert.Empty(data.Messages.Where(Function(m) Not m.Contains("S U C C E S S")))
        Assert.Equal(2L, data.Sql("select count(*) from registration where regid=2 and namepatient='SITA DEVI' and refby='DR MEHTA'"))
    End Sub

    ' Two eye visits saved with no control name in opd; the delete removes the visit's refraction
    ' rows with the visit.
    <Fact>
    Public Sub EyeVisitIsDeletedWithItsRefraction()
        data.Sql("update settingoption set drprescribeon='2'")
        LogIn("DR_PRESCRIBE")
        fs.drprescribewindow.Button1eye.PerformClick()
        Dim f = fs.drprescriptioneye
        For Each name In {"RAVI KUMAR", "SITA DEVI"}
            f.Button1.PerformClick()
            f.txtname.Text = name
            f.txtpaidfee.Text = "0"
            f.DataGridView10.Rows(0).Cells(1).Value = "-1.25"
            f.btnsavenew.PerformClick()
        Next
        Assert.Equal("|", data.Sql("select group_concat(remarks || state || mail || h1 || h8 || ayshmanno, '|') from opd"))
        f.Close()
        fs.drprescribewindow.Button1eye.PerformClick()
        f = fs.drprescriptioneye
        f.txtentryno.SelectedIndex = f.txtentryno.Items.IndexOf(1.0)
        f.Button5.PerformClick()
        Assert.Equal(0L, data.Sql("select count(*) from drprescriptioneye where entryno='1'"))
        Assert.Equal(0L, data.Sql("select count(*) from opd where opdidno=1"))
        Assert.Equal(2L, data.Sql("select count(*) from drprescriptioneye where entryno='2'"))
    End Sub

    ' A receipt deleted from the receipt list (Receipts > Update/Delete, date Show) with its service
    ' lines, and a voucher from the voucher list (Voucher Report/Update, date Show), each from its
    ' own table.
    <Fact>
    Public Sub ReceiptAndVoucherAreDeletedFromTheirOwnLists()
        For i = 1 To 2
            data.Sql("insert into moneyreceiptamt (recno, recdate, pateintname, recamt, disamt, balanceamt, ""type"", cashpay, otherpay, typeof) values (" & i & ", '" & today & "', 'PATIENT " & i & "', 100, 0, 100, 'CASH', 100, 0, 'RECEIPT')")
            data.Sql("insert into voucherhospital (entryno, entrydate, accountname, expamount, paymenttype, cashpay, otherpay, otherpaytype) values (" & i & ", '" & today & "', 'ACCOUNT " & i & "', 50, 'CASH', 50, 0, '')")
            data.Sql("insert into receipttype values ('DRESSING', 100, " & i & ", " & i & ", '" & today & "', 'PATIENT " & i & "', 'RECEIPT', 1)")
        Next
        LogIn("HOSPITAL_PATHO")
        fs.homepage.UpdateDeleteToolStripMenuItem1.PerformClick()
        fs.homepage.VoucherReportUpdateToolStripMenuItem.PerformClick()
        For Each l As tortanix.receiptreporthospital In {fs.receiptreporthospital, fs.expensesreporthospital}
            l.DateTimePicker1from.Value = Date.Today
            l.DateTimePicker1to.Value = Date.Today
            l.Button7.PerformClick()
            Assert.Equal(3, l.DataGridView1registrationrpt.Rows.Count)
            l.DataGridView1registrationrpt.CurrentCell = l.DataGridView1registrationrpt.Rows(0).Cells(0)
            Key(l.DataGridView1registrationrpt, Keys.Delete)
        Next
        Assert.Equal("PATIENT 2", data.Sql("select group_concat(pateintname) from moneyreceiptamt"))
        Assert.Equal("PATIENT 2", data.Sql("select group_concat(patientname) from receipttype"))
        Assert.Equal("ACCOUNT 2", data.Sql("select group_concat(accountname) from voucherhospital"))
    End Sub

    ' Enter on a row of the voucher list opens it with no discount and the voucher's amount as its
    ' net; on a receipt of the receipt list (date Show), with the receipt's discount and net.
    <Fact>
    Public Sub VoucherAndReceiptRowsOpenWithTheirDiscountAndNet()
        data.Sql("insert into voucherhospital (entryno, entrydate, accountname, expamount, paymenttype, chddno, remarks, username, cashpay, otherpay, otherpaytype) values (1, '" & today & "', 'ELECTRICITY', 1200, 'CASH', '', '', 'Admin', 1200, 0, '')")
        data.Sql("insert into moneyreceiptamt (recno, recdate, pateintname, recamt, disamt, balanceamt, ""type"", ddchcardno, remarks, username, cashpay, otherpay, typeof) values (1, '" & today & "', 'RAVI KUMAR', 100, 10, 90, 'CASH', '', '', 'Admin', 90, 0, 'RECEIPT')")
        LogIn("HOSPITAL_PATHO")
        fs.homepage.VoucherReportUpdateToolStripMenuItem.PerformClick()
        Dim l As tortanix.receiptreporthospital = fs.expensesreporthospital
        l.DataGridView1registrationrpt.CurrentCell = l.DataGridView1registrationrpt.Rows(0).Cells(0)
        Key(l.DataGridView1registrationrpt, Keys.Enter)
        Assert.Equal("0 1200", fs.receiptentrypathoerp.txtdisamt.Text & " " & fs.receiptentrypathoerp.txtnetrecamt.Text)
        fs.receiptentrypathoerp.Close()
        fs.homepage.UpdateDeleteToolStripMenuItem1.PerformClick()
        l = fs.receiptreporthospital
        l.DateTimePicker1from.Value = Date.Today
        l.DateTimePicker1to.Value = Date.Today
        l.Button7.PerformClick()
        l.DataGridView1registrationrpt.CurrentCell = l.DataGridView1registrationrpt.Rows(0).Cells(0)
        Key(l.DataGridView1registrationrpt, Keys.Enter)
        Assert.Equal("10 90", fs.receiptentrypathoerp.txtdisamt.Text & " " & fs.receiptentrypathoerp.txtnetrecamt.Text)
    End Sub

    ' Reports > Profit and Loss, with no stock entered: sales above purchases show a gross profit,
    ' below them a loss, and the debit side then totals the credit side.
    <Fact>
    Public Sub ProfitAndLossShowsGrossProfitAndLossWithTheirSign()
        data.Sql("insert into saleentrydetail (productname, onamt, invdate) values ('TOMATO', 1000, '" & today & "')")
        data.Sql("insert into purchaseentrydetail (productname, onamt, invdate) values ('TOMATO', 600, '" & today & "')")
        LogIn("HOSPITAL_PATHO")
        For Each expected In {400.0, -200.0}
            fs.homepage.ProfitAndLossToolStripMenuItem.PerformClick()
            Dim f = fs.profitandlossreporthospital
            f.Button6.PerformClick()
            Dim rows = f.DataGridView1.Rows.Cast(Of DataGridViewRow).ToList()
            Dim gross = rows.FindIndex(Function(r) CStr(r.Cells(0).Value) = "Gross Profit")
            Assert.Equal(expected, CDbl(rows(gross).Cells(1).Value))
            Assert.Equal(1000.0, CDbl(rows(gross + 2).Cells(4).Value))
            f.Close()
            data.Sql("insert into purchaseentrydetail (productname, onamt, invdate) values ('TOMATO', 600, '" & today & "')")
        Next
    End Sub

    ' Reports > Profit and Loss over today and over the year, estimates included: sales 1000 and
    ' 300, purchases 600, direct expenses 100 and closing stock 5 at 100 give a gross profit of
    ' 1100, each side totals 1800, and the net profit is the gross profit.
    <Fact>
    Public Sub ProfitAndLossCountsEachTradingRowItShows()
        data.Sql("insert into saleentrydetail (productname, onamt, invdate) values ('TOMATO', 1000, '" & today & "')")
        data.Sql("insert into salewholsaleestmatedetail (productname, onamt, invdate) values ('TOMATO', 300, '" & today & "')")
        data.Sql("insert into purchaseentrydetail (productname, onamt, invdate) values ('TOMATO', 600, '" & today & "')")
        data.Sql("insert into stockentry (productname, oppqty, purrate, netpurrate, totalstock) values ('TOMATO', 0, 100, 100, 5)")
        data.Sql("insert into accountnameentry (accgroup, accname) values ('Expenses(Direct)', 'WAGES')")
        data.Sql("insert into incomeexp (dateentry, accountname, expamt, incomeamt) values ('" & today & "', 'WAGES', 100, 0)")
        LogIn("HOSPITAL_PATHO")
        For Each datewise In {"Y", "N"}
            fs.homepage.ProfitAndLossToolStripMenuItem.PerformClick()
            Dim f = fs.profitandlossreporthospital
            f.cmbdatewisereport.Text = datewise
            f.cmbestimatetrans.Text = "Y"
            f.Button6.PerformClick()
            Dim rows = f.DataGridView1.Rows.Cast(Of DataGridViewRow).ToList()
            Dim gross = rows.FindIndex(Function(r) CStr(r.Cells(0).Value) = "Gross Profit")
            Dim net = rows.FindIndex(Function(r) CStr(r.Cells(0).Value) = "Net Profit")
            Assert.Equal(datewise & " 1100 1800 1100", datewise & " " & rows(gross).Cells(1).Value & " " & rows(gross + 2).Cells(4).Value & " " & rows(net).Cells(1).Value)
            f.Close()
        Next
    End Sub

    ' Profit and Loss run with estimates (estimate purchases 200 against sales 1000), then opened
    ' again from RE-OPEN without them, shows the gross profit of the sales alone.
    <Fact>
    Public Sub ProfitAndLossRunAgainLeavesOutTheEstimates()
        data.Sql("insert into saleentrydetail (productname, onamt, invdate) values ('TOMATO', 1000, '" & today & "')")
        data.Sql("insert into purchaseentrydetailest (productname, onamt, invdate) values ('TOMATO', 200, '" & today & "')")
        data.Sql("insert into stockentry (productname, oppqty, purrate, netpurrate, totalstock) values ('TOMATO', 0, 0, 0, 0)")
        LogIn("HOSPITAL_PATHO")
        fs.homepage.ProfitAndLossToolStripMenuItem.PerformClick()
        Dim f = fs.profitandlossreporthospital
        For Each est In {"Y", "N"}
            f.cmbestimatetrans.Text = est
            f.Button6.PerformClick()
            Dim rows = f.DataGridView1.Rows.Cast(Of DataGridViewRow).ToList()
            Dim gross = rows.FindIndex(Function(r) CStr(r.Cells(0).Value) = "Gross Profit")
            Assert.Equal(est & " " & If(est = "Y", 800, 1000), est & " " & rows(gross).Cells(1).Value)
            GetType(LinkLabel).GetMethod("OnLinkClicked", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f.LinkLabel1, {New LinkLabelLinkClickedEventArgs(Nothing)})
        Next
    End Sub

    ' A found lab report (Updae, report no picked) is deleted with its results; the other stays.
    <Fact>
    Public Sub FoundLabReportIsDeleted()
        For Each p In {"1|RAVI KUMAR", "2|SITA DEVI"}
            Dim v = p.Split("|"c)
            data.Sql("insert into newtestdonereport (reportregno, customerid, datereport, reporttime, doctorname, remarks, patientname, address1, col13, age, sex, testname, idno, col28) values (" & v(0) & ", " & v(0) & ", '" & today & "', '10:00', 'DR MEHTA', '', '" & v(1) & "', 'MG ROAD', '" & today & "', '46', 'MALE', 'HAEMOGLOBIN', '" & v(0) & "', '')")
            data.Sql("insert into newtestdonedetail values ('HAEMOGLOBIN', '13.0 - 17.0', '13.5', '" & v(0) & "', '1', '" & v(0) & "', '17', '13', 'g/dL', '1', '0', '', '" & v(1) & "', '')")
        Next
        LogIn("PATHO")
        fs.pathodashboard.UpdaeToolStripMenuItem.PerformClick()
        Dim f = fs.testreportfindingsingle
        f.cmbtestregnumber.SelectedIndex = f.cmbtestregnumber.Items.IndexOf(1.0)
        Assert.Equal("RAVI KUMAR", f.txtpatient.Text)
        f.Button4.PerformClick()
        Assert.Equal({"<--- Success Delete --->"}, data.Messages)
        Assert.Equal(2.0, data.Sql("select reportregno from newtestdonereport"))
        Assert.Equal("SITA DEVI", data.Sql("select group_concat(patientname) from newtestdonedetail"))
    End Sub

    ' The found report's bold marks: a result above a lone lower limit, or a text result, stays plain.
    <Fact>
    Public Sub FoundLabReportBoldsOnlyResultsOutOfRange()
        LogIn("PATHO")
        fs.pathodashboard.UpdaeToolStripMenuItem.PerformClick()
        Dim f = fs.testreportfindingsingle
        f.cmbformatname.Text = "testreport"
        For Each r In {"12.5|13|17", "40|10|0", "NIL|4|10"}
            Dim v = r.Split("|"c)
            f.DataGridView1result.Rows.Add("P", "", v(0), "1", "1", "1", v(1), v(2), "g/dL", "1")
        Next
        f.calculation1()
        Assert.Equal({"<b>12.5</b>", "40", "NIL"}, f.DataGridView1result.Rows.Cast(Of DataGridViewRow).Select(Function(x) CStr(x.Cells(14).Value)).ToArray())
    End Sub

    ' An LFT worked out on the found report keeps two decimals in its A/G ratio.
    <Fact>
    Public Sub FoundLabReportLftRatioKeepsTwoDecimals()
        LogIn("PATHO")
        fs.pathodashboard.UpdaeToolStripMenuItem.PerformClick()
        Dim f = fs.testreportfindingsingle
        f.txttestname.Text = "LIVER FUNCTION TESTS (LFT)"
        For Each p In {"Total Proteins|7", "Albumin|4", "Globulin|", "A/G Ratio|"}
            f.DataGridView1result.Rows.Add(p.Split("|"c)(0), "", p.Split("|"c)(1))
        Next
        f.chkautocalculation()
        Assert.Equal("1.33", "" & f.DataGridView1result.Rows(3).Cells(2).Value)
    End Sub

    ' F3 on a result cell of the found report opens that parameter's result picker.
    <Fact>
    Public Sub FoundLabReportF3OpensTheResultPicker()
        LogIn("PATHO")
        fs.pathodashboard.UpdaeToolStripMenuItem.PerformClick()
        Dim f = fs.testreportfindingsingle
        f.DataGridView1result.Rows.Add("HAEMOGLOBIN", "", "13.5")
        f.DataGridView1result.CurrentCell = f.DataGridView1result.Rows(0).Cells(2)
        Key(f.DataGridView1result, Keys.F3)
        Assert.True(fs.testparametershowerp.Visible)
        Assert.Equal("HAEMOGLOBIN", fs.testparametershowerp.lbltestparameter.Text)
    End Sub

    ' Two eye registrations, then a money receipt from the eye dashboard finds each by reg no
    ' with no message.
    <Fact>
    Public Sub EyePatientsAreFoundByTheMoneyReceipt()
        LogIn("HOSPITAL_EYE")
        fs.evlazoeyehomepage.OPDRegistrationToolStripMenuItem.PerformClick()
        fs.registrationreporteye.Button2.PerformClick()
        Dim f = fs.registrationentryeye
        For Each name In {"RAVI KUMAR", "SITA DEVI"}
            f.txtname.Text = name
            f.txtage.Text = "46"
            f.cmbrefby.Text = "DR MEHTA"
            f.btnsave.PerformClick()
        Next
        fs.evlazoeyehomepage.NewToolStripMenuItem2.PerformClick()
        Dim m = fs.moneyreceipt
        For Each p In {"1|RAVI KUMAR", "2|SITA DEVI"}
            m.TextBox1.Text = p.Split("|"c)(0)
            Key(m.TextBox1, Keys.Enter)
            Assert.Equal(p.Split("|"c)(1), m.txtpatient.Text)
            Assert.Equal("DR MEHTA", m.txtconslant.Text)
        Next
        Assert.Empty(data.Messages.Where(Function(x) Not x.StartsWith("S U C C E S S")))
        Assert.Equal(Date.Today.AddYears(-46), CDate(data.Sql("select dateofbirth from registration where regid=2")))
    End Sub
    ' Two new patients from the doctor's prescription (DR_PRESCRIBE): the registration holds ''
    ' where the screen has no box, and the print rows hold the typed next-visit date and weight.
    <Fact>
    Public Sub NewPrescriptionPatientsKeepTypedValuesOrNone()
        data.Sql("update settingoption set drprescribeon='1'")
        LogIn("DR_PRESCRIBE")
        fs.drprescribewindow.Button2general.PerformClick()
        Dim f = fs.drprecribeentrydetail
        For i = 1 To 2
            f.Button1.PerformClick()
            f.txtname.Text = "PATIENT " & i
            f.txtpaidfee.Text = "300"
            f.txtweight.Text = CStr(60 + i)
            f.txtremarks1.Value = Date.Today.AddDays(i)
            f.btnsavenew.PerformClick()
            Assert.Equal(f.txtremarks1.Text & "|" & (60 + i), data.Sql("select r23 || '|' || r43 from reporta"))
        Next
        Assert.Equal("|", data.Sql("select group_concat(selectgroup || address2 || state || occupation || remarks || refroomno || diagnosis || patienttype || barcodeno || maritalstatus || countryname || manualregno, '|') from registration"))
    End Sub

    ' Direct IPD: a patient moved to another bed frees the old one, and a patient with no date of
    ' birth, picked after one with a date, keeps none.
    <Fact>
    Public Sub DirectRoomChangeFreesTheOldBedAndNoBirthDateStaysNone()
        Register(1, "RAVI KUMAR")
        Register(2, "SITA DEVI")
        data.Sql("update registration set dateofbirth=null where regid=2")
        data.Sql("insert into roomname values (1, 'BED 1', 'GENERAL', '', 500, 500, '', 0), (2, 'BED 2', 'GENERAL', '', 800, 800, '', 0), (3, 'BED 3', 'GENERAL', '', 800, 800, '', 0)")
        LogIn("HOSPITAL_PATHO")
        fs.homepage.IPDRegistrationDirectToolStripMenuItem.PerformClick()
        Dim f = fs.ipdpatientdirect
        For Each p In {"1|BED 1", "2|BED 2", "1|BED 3"}
            f.TextBox2.Text = p.Split("|"c)(0)
            Key(f.TextBox2, Keys.Enter)
            Click(f.DataGridView3, 0)
            f.cmbroomtype.Text = "GENERAL"
            f.Cmbroomname.Text = p.Split("|"c)(1)
            f.Button2.PerformClick()
        Next
        Assert.Equal("BED 2,BED 3", data.Sql("select group_concat(roomname) from roomname where booked=1"))
        Assert.Equal("BED 3", data.Sql("select group_concat(nameofroom) from roombooking where regnumber=1"))
        Assert.Equal(0L, data.Sql("select count(dateofbirth) from registration where regid=2"))
        Assert.Equal(0L, data.Sql("select count(dateofbirth) from roombooking where regnumber=2"))
    End Sub

    ' The next-visit reminder over a range across two months lists just the visits due in it.
    <Fact>
    Public Sub ReminderOverTwoMonthsListsTheVisitsDueInIt()
        For Each p In {"1|25-01-2027", "2|05-02-2027", "3|10-03-2027", "4|15-01-2027"}
            data.Sql("insert into opd (opdidno, testdate, nameofpaintent, remarks) values (" & p.Split("|"c)(0) & ", '" & today & "', 'PATIENT " & p.Split("|"c)(0) & "', '" & p.Split("|"c)(1) & "')")
        Next
        LogIn("HOSPITAL_PATHO")
        fs.homepage.Button5.PerformClick()
        Dim r = fs.remindernextvisit
        r.DateTimePicker1from.Value = #1/20/2027#
        r.DateTimePicker1to.Value = #2/20/2027#
        r.Button1.PerformClick()
        Assert.Equal({"PATIENT 1", "PATIENT 2"}, r.DataGridView1registrationrpt.Rows.Cast(Of DataGridViewRow).Select(Function(x) CStr(x.Cells(3).Value)).ToArray())
    End Sub

    ' A sample bill of two tests picked from the doctor's commission-test list is saved with both
    ' rows.
    <Fact>
    Public Sub CommissionListSampleBillIsSavedWithItsRows()
        Register(1, "RAVI KUMAR")
        data.Sql("insert into samplesetup (billwisecalc) values ('N')")
        data.Sql("insert into doctornameentry (doctorname, qualification, mob2) values ('DR MEHTA', 'MD', '98765')")
        data.Sql("insert into testname (testid, testname, codeoftest, nettestcost, testgroup, nameofchech) values (1, 'HAEMOGLOBIN', 'HB', 150, 'BLOOD', 'HAEMATOLOGY'), (2, 'ESR', 'ESR', 80, 'BLOOD', 'HAEMATOLOGY')")
        data.Sql("insert into commissionentry (entryno, accountname, testname, testpercentage, testamt) values (1, 'DR MEHTA', 'HAEMOGLOBIN', 0, 50), (2, 'DR MEHTA', 'ESR', 0, 20)")
        LogIn("HOSPITAL_PATHO")
        fs.homepage.NewToolStripMenuItem7.PerformClick()
        Dim f = fs.sampleentry
        f.cmbregnoday.Text = "1"
        Key(f.cmbregnoday, Keys.Enter)
        f.CheckBox8.Checked = True
        f.cmbdoctor.Text = "MEHTA"
        GetType(Control).GetMethod("OnKeyPress", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f.cmbdoctor, {New KeyPressEventArgs("A"c)})
        f.DataGridView1.CurrentCell = f.DataGridView1.Rows(0).Cells(0)
        Key(f.cmbdoctor, Keys.Enter)
        For Each t In {"HAEMOGLOBIN", "ESR"}
            f.ComboBox3.Text = t
            Key(f.ComboBox3, Keys.Enter)
        Next
        Key(f.cmbtestname, Keys.Escape)
        Assert.Equal("ESR,HAEMOGLOBIN", data.Sql("select group_concat(testname) from (select testname from sampledetails order by testname)"))
    End Sub

    ' Master Entry > Service Name Entry: three services saved, one's charge updated and one deleted
    ' from the list; the IPD service screen lists the two kept.
    <Fact>
    Public Sub ServiceNamesAreKeptAndListedByTheIpdService()
        LogIn("HOSPITAL_PATHO")
        fs.homepage.ServiceNameEntryToolStripMenuItem.PerformClick()
        Dim f = fs.servicenameentry
        For Each v In {"DRESSING=200", "NEBULIZATION=150", "OXYGEN=300"}
            f.txtservicename.Text = v.Split("="c)(0)
            f.txtcharge.Text = v.Split("="c)(1)
            f.btnsave.PerformClick()
        Next
        Click(f.DataGridView1service, 1)
        f.txtcharge.Text = "250"
        f.btnupdate.PerformClick()
        Click(f.DataGridView1service, 2)
        f.btndelete.PerformClick()
        Assert.Equal({"DRESSING=200", "NEBULIZATION=250"}, f.DataGridView1service.Rows.Cast(Of DataGridViewRow).Select(Function(x) x.Cells(0).Value & "=" & x.Cells(1).Value).ToArray())
        Assert.Equal("DRESSING=200.0,NEBULIZATION=250.0", data.Sql("select group_concat(servicename || '=' || charge) from servicename"))
        fs.homepage.NewToolStripMenuItem17.PerformClick()
        Assert.Equal({"DRESSING", "NEBULIZATION"}, fs.ipdservice.cmbservicename.Items.Cast(Of Object).Select(Function(x) CStr(x)).ToArray())
    End Sub

    ' Transporting > Driver Name: a driver picked on the edit tab, a new driver added, then the edit
    ' saved: the edit goes to the picked driver with its own van, and the new driver stays as typed.
    <Fact>
    Public Sub DriverEditAfterAnAddUpdatesThePickedDriver()
        LogIn("HOSPITAL_PATHO")
        fs.homepage.DriverNameToolStripMenuItem.PerformClick()
        Dim f = fs.drivername
        For Each v In {"RAMESH|VAN 1", "SURESH|VAN 2"}
            f.txtdrivername.Text = v.Split("|"c)(0)
            f.txtvanname.Text = v.Split("|"c)(1)
            f.Button1.PerformClick()
        Next
        f.TabControl1.SelectedTab = f.TabPage2
        f.cmbdrivername.SelectedIndex = f.cmbdrivername.Items.IndexOf("RAMESH")
        f.TabControl1.SelectedTab = f.TabPage1
        f.txtdrivername.Text = "MAHESH"
        f.txtvanname.Text = "VAN 3"
        f.Button1.PerformClick()
        f.TabControl1.SelectedTab = f.TabPage2
        f.txtmob1edit.Text = "9876500001"
        f.btnedit.PerformClick()
        Assert.Empty(data.Messages.Where(Function(m) Not m.StartsWith("S U C C E S S")))
        Assert.Equal("1 RAMESH VAN 1 9876500001,2 SURESH VAN 2 0,3 MAHESH VAN 3 0", data.Sql("select group_concat(x) from (select cast(driverid as int) || ' ' || drivername || ' ' || usevan || ' ' || mob1 as x from drivername order by driverid)"))
    End Sub

    ' HR > Employ Name Entry: an employee saved with the basic salary box left empty is refused and
    ' writes none of its rows; saved again with the salary, it is written once, with its salary
    ' head and deduction under its own id.
    <Fact>
    Public Sub EmployeeRefusedForAnEmptySalaryLeavesNoRowsOfIt()
        data.Sql("insert into salarymaster values ('BASIC')")
        data.Sql("insert into deducationmaster values ('PF', '500')")
        LogIn("HOSPITAL_PATHO")
        fs.homepage.EmployNameEntryToolStripMenuItem.PerformClick()
        Dim f = fs.employename
        f.txtfullname.Text = "RAVI KUMAR"
        f.txtbesicsalary.Text = ""
        f.btnSave.PerformClick()
        f.txtbesicsalary.Text = "15000"
        f.btnSave.PerformClick()
        Assert.Single(data.Messages.Where(Function(m) Not m.StartsWith("S U C C E S S")))
        Assert.Equal("1 RAVI KUMAR 15000", data.Sql("select group_concat(cast(empolynameid as int) || ' ' || fullname || ' ' || cast(basicsalary as int)) from employname"))
        Assert.Equal("BASIC 1", data.Sql("select group_concat(col1 || ' ' || regid) from employsalarymaster"))
        Assert.Equal("PF 500 1", data.Sql("select group_concat(col1 || ' ' || col2 || ' ' || regid) from employdeductionmaster"))
    End Sub

    ' HR > Loan Master: 10000 at 12 worked out with the months left empty is refused, then over 12
    ' months gives 933.33 a month; twelve instalments of it are added and a thirteenth refused; the
    ' loan saved and deleted leaves none of its instalments.
    <Fact>
    Public Sub LoanDeletedLeavesNoInstalments()
        LogIn("HOSPITAL_PATHO")
        fs.homepage.LoanMasterToolStripMenuItem.PerformClick()
        Dim f = fs.loanmaster
        f.txtloanamt.Text = "10000"
        f.txtintrest.Text = "12"
        f.txtnoofmonth.Text = ""
        f.Button1.PerformClick()
        f.txtnoofmonth.Text = "12"
        f.Button1.PerformClick()
        Assert.Equal("933.33", f.txttotamount.Text)
        For i = 1 To 13
            f.cmbmonth.SelectedIndex = (i - 1) Mod 12
            f.year.Text = "2026"
            f.Button4.PerformClick()
        Next
        Assert.Equal(12, f.DataGridView1.Rows.Cast(Of DataGridViewRow).Count(Function(r) Not r.IsNewRow))
        f.btnSave.PerformClick()
        Assert.Equal(12L, data.Sql("select count(*) from loanmasterdetail where empidno=1"))
        f.Close()
        fs.homepage.LoanMasterToolStripMenuItem.PerformClick()
        f = fs.loanmaster
        f.cmbentryno.SelectedIndex = 0
        f.btnDelete.PerformClick()
        Assert.Equal(0L, data.Sql("select count(*) from loanmaster") + data.Sql("select count(*) from loanmasterdetail"))
    End Sub

    ' The doctor's prescription (DR_PRESCRIBE): a new patient saved with the fee box left empty is
    ' refused, stays on screen with its medicine and is not printed; saved again with the fee, the
    ' visit is written once, with its medicine.
    <Fact>
    Public Sub PrescriptionRefusedForAnEmptyFeeStaysOnScreen()
        data.Sql("update settingoption set drprescribeon='1'")
        LogIn("DR_PRESCRIBE")
        fs.drprescribewindow.Button2general.PerformClick()
        Dim f = fs.drprecribeentrydetail
        f.Button1.PerformClick()
        f.txtname.Text = "RAVI KUMAR"
        f.cmbmedicine.Text = "PARACETAMOL 500"
        f.cmbdays.Text = "5 DAYS"
        f.Button3.PerformClick()
        f.btnsavenew.PerformClick()
        Assert.Equal(0L, data.Sql("select count(*) from reporta"))
        Assert.Equal("RAVI KUMAR", f.txtname.Text)
        f.txtpaidfee.Text = "300"
        f.btnsavenew.PerformClick()
        Assert.Single(data.Messages.Where(Function(m) Not m.StartsWith("S U C C E S S")))
        Assert.Equal("1 RAVI KUMAR", data.Sql("select group_concat(cast(regid as int) || ' ' || namepatient) from registration"))
        Assert.Equal("1 RAVI KUMAR PARACETAMOL 500", data.Sql("select group_concat(cast(opdno as int) || ' ' || patientname || ' ' || medicinename) from opddetail"))
    End Sub
End Class
