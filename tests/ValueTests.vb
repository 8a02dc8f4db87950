Imports System.Reflection
Imports Xunit

' Values that one part of the program writes and another reads: the company details,
' today's date, the receipt type, the journal's columns, the lab bills of a patient, starting
' values, table shapes and the test-wise dates, each through the screen its menu opens, on a data
' file set up by the setup screen with a company saved in full.
Public Class ValueTests
    Implements IDisposable

    Private ReadOnly data As New ProgramData(runSetup:=True)
    Private ReadOnly fs As tortanix.My.MyProject.MyForms = tortanix.My.MyProject.Forms
    Private ReadOnly day As String = Date.Today.ToString("yyyy-MM-dd") & " 00:00:00"

    Public Sub New()
        data.Sql("insert into companyinfo (companyname, address1, address2, emailid, website, regno, mobileno) values ('SHANTI CLINIC', 'MG ROAD', 'NAGPUR', 'care@shanti.example', 'shanti.example', 'REG-77', '9876500010')")
        data.Sql("update companyinfo set " & String.Join(", ", Enumerable.Range(3, 17).Select(Function(i) data.ColumnName("companyinfo", i)).Select(Function(c) "[" & c & "]=ifnull([" & c & "],'')")))
        data.Sql("insert into financialyeardate (startdate, enddate) values ('2026-04-01 00:00:00', '2027-03-31 00:00:00')")
        For Each acc In {"1, 'PARTY-SUNDRY DEB', 'RAM TRADERS'", "2, 'PARTY-SUNDRY CRE', 'SHYAM SUPPLIERS'"}
            data.Sql("insert into accountnameentry values (" & acc & ", 'MAIN ROAD', '', '', '', '9876500001', '', '', '', '', '', 0, 0, 0, '', '', '', '', 0, '', '', '2026-12-01 00:00:00', '')")
        Next
        data.Sql("insert into productname (serialno, groupname, productname, companyname, unitname, pack1, pack2, hsncode, purtax, saletax, barcodeno, packqty, minqty, Qty_Loose, Qty, totallooseqty, SaleRate, cesstaxper, cesstaxamt) values (1, 'GENERAL', 'TOMATO KETCHUP', 'RAM TRADERS', 'PCS', '1', 1, '2103', '12', '12', '890100001', 1, 0, '0', 0, 0, 110, 0, 0)")
        data.Sql("insert into stockentry (productname, serialno, batchno, expirydate, oppqty, opploose, mrprate, salerate, traderate, purrate, scheme, disper, batchmfgname, totalstock, stockvalue, batchbarcode, netsalerate, netpurrate, costrate) values ('TOMATO KETCHUP', 0, 'B1', '2027-03-10 00:00:00', 10, 0, 120, 110, 100, 80, '0', 0, '0', 10, 800, 'B1', 110, 80, 80)")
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
    End Sub

    Private Shared Sub Key(c As Control, k As Keys)
        c.Focus()
        GetType(Control).GetMethod("OnKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {New KeyEventArgs(k)})
        If k = Keys.Enter Then GetType(Control).GetMethod("OnKeyPress", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {New KeyPressEventArgs(ChrW(13))})
        GetType(Control).GetMethod("OnKeyUp", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {New KeyEventArgs(k)})
    End Sub

    ' Types each "control=value" pair's value (when one is given) and presses Enter there.
    Private Shared Sub Enter(f As Form, ParamArray steps As String())
        For Each s In steps
            Dim p = s.Split("="c)
            Dim c = f.Controls.Find(p(0), True)(0)
            If p.Length > 1 Then c.Text = p(1)
            Key(c, Keys.Enter)
        Next
    End Sub

    ' The test list and the package print carry the company's address, e-mail, website and reg no.
    <Fact>
    Public Sub HospitalPrintsShowTheCompanyDetails()
        data.Sql("insert into testname (testid, testname, testgroup, nettestcost, testcharge, codeoftest) values (1, 'HAEMOGLOBIN', 'BLOOD', 80, 100, 'HB')")
        data.Sql("insert into diagnosticname (diagnosticid, diagnosticname, diagnosticgroup, netdiagnosticcost) values (1, 'DELIVERY PACKAGE', 'PACKAGE', 15000)")
        data.Sql("insert into packageentry (treatmentname, servicename, charge, qty, totalamount, remarks, ascno) values ('DELIVERY PACKAGE', 'ROOM', 5000, 3, 15000, '', 1)")
        LogIn("HOSPITAL_PATHO")
        fs.homepage.UpdateToolStripMenuItem4.PerformClick()
        fs.testgrouplisthospital.Button2.PerformClick()
        fs.testgrouplisthospital.Button6.PerformClick()
        Assert.Equal(1L, data.Sql("select count(*) from reporta where r1='SHANTI CLINIC' and r7='REG-77' and r8='1'"))
        fs.homepage.PackaeSeupToolStripMenuItem.PerformClick()
        fs.packagesetupentry.cmbpackagename.SelectedIndex = 0
        fs.packagesetupentry.Button6.PerformClick()
        Assert.Equal(1L, data.Sql("select count(*) from reporta where r2='MG ROAD' and r3='NAGPUR' and r4='care@shanti.example' and r5='shanti.example' and r6='REG-77' and r7='9876500010' and r9='ROOM'"))
    End Sub

    ' Under DR_PRESCRIBE (no hospital dashboard open) a new patient's prescription saves its visit.
    <Fact>
    Public Sub PrescriptionUnderDrPrescribeSavesTheVisit()
        LogIn("DR_PRESCRIBE")
        fs.drprescribewindow.Button2general.PerformClick()
        Dim f = fs.drprecribeentrydetail
        f.Button1.PerformClick()
        f.txtname.Text = "RAVI KUMAR"
        f.txtage.Text = "46"
        f.cmbrefby.Text = "DR MEHTA"
        f.txtpaidfee.Text = "300"
        f.cmbmedicine.Text = "PARACETAMOL 500"
        f.cmbdays.Text = "5 DAYS"
        f.Button3.PerformClick()
        f.btnsavenew.PerformClick()
        Assert.Equal(1L, data.Sql("select count(*) from opd where opdidno=1"))
        Assert.Equal(1L, data.Sql("select count(*) from opddetail where patientname='RAVI KUMAR'"))
        Assert.Equal(1L, data.Sql("select count(*) from userwork where entrytype='REG' and systemdate='" & day & "'"))
    End Sub

    ' The ultrasound dashboard's registration saves the patient and logs it with today's date.
    <Fact>
    Public Sub RegistrationUnderUltrasoundDashboardIsLogged()
        LogIn("")
        fs.ultrasoundpage.PatientNameRegistrationToolStripMenuItem.PerformClick()
        Dim f = fs.registration
        f.cmbnewoldgroup.Text = "NEW"
        f.txtname.Text = "SITA DEVI"
        f.txtcashpay.Text = "200"
        f.Button11.PerformClick()
        Assert.Equal("SITA DEVI", data.Sql("select namepatient from registration where regid=1"))
        Assert.Equal(1L, data.Sql("select count(*) from userwork where entrytype='REG' and systemdate='" & day & "'"))
    End Sub

    ' Under HOSPITAL_PATHO a medicine purchase saves as PUR, opens from the purchase report, and a
    ' sale return saves.
    <Fact>
    Public Sub PurchaseAndSaleReturnUnderHospitalPatho()
        LogIn("HOSPITAL_PATHO")
        fs.homepage.NewToolStripMenuItem2.PerformClick()
        Dim f = fs.purchaseentry
        Enter(f, "txtname=SHYAM SUPPLIERS", "txtaddress1", "txtaddress2", "txtmobileno", "ComboBox1",
              "txtproductname=TOMATO KETCHUP", "txtmrp=120", "txtpurrate=80", "txtqty=5", "txtdisper", "txtdisamt", "txttaxper=12",
              "txtsaleratepur=110", "txttraderate=100")
        f.Button6.PerformClick()
        f.txtinvnoparty.Text = "PB-9"
        f.Button1.PerformClick()
        Assert.Equal("PUR", data.Sql("select entrytype from purchaseentry where invno='PB-9' and entrydate='" & day & "'"))
        fs.homepage.BillWiseToolStripMenuItem.PerformClick()
        Dim r = fs.purreport
        r.DateTimePicker1from.Value = Date.Today.AddDays(-7)
        r.chkpur.Checked = True
        r.Button1.PerformClick()
        f.txtname.Text = ""
        Key(r.DataGridView1registrationrpt, Keys.Enter)
        Assert.Equal("SHYAM SUPPLIERS", f.txtname.Text)
        fs.homepage.NewToolStripMenuItem4.PerformClick()
        Dim c = fs.creditnoteentry
        Enter(c, "DateTimePicker3entry", "txtname=RAM TRADERS", "txtaddress1", "txtaddress2", "txtmobileno", "ComboBox1",
              "txtproductname=TOMATO KETCHUP", "txtsalerate=110", "txtqty=2", "txtdisper", "txtdisamt", "txttaxper")
        c.Button6.PerformClick()
        c.Button1save.PerformClick()
        Assert.Equal(246.0, data.Sql("select netamt from creditnoteentry where accountname='RAM TRADERS'"))
        Assert.Equal(1L, data.Sql("select count(*) from userwork where entrytype='POS-SALE' and systemdate='" & day & "'"))
        Assert.DoesNotContain("Do You Want To Change Date", data.Messages)
    End Sub

    ' A vegetable sale dated today saves with no bill-date warning.
    <Fact>
    Public Sub VegetableSaleOfTodayGivesNoDateWarning()
        LogIn("VEG_WORK")
        fs.greenvegetablework.SaleToolStripMenuItem.PerformClick()
        Dim f = fs.salevegetable
        f.DATETIMEPIKERreg.Value = Date.Today
        Enter(f, "DATETIMEPIKERreg", "txtname=RAM TRADERS", "txtnotes=FRESH LOT")
        f.txtproductname.Text = "TOMATO KETCHUP"
        Key(f.txtproductname, Keys.Down)
        Enter(f, "DataGridView2", "DataGridView3productname", "txtcode", "txttrademarkcompany", "txtcarry", "txtqty=2", "txtweight=2",
              "txtsalerate=105", "txtgexp", "txtlabour", "txtlessamt")
        f.Button1.PerformClick()
        f.Button5.PerformClick()
        Assert.DoesNotContain("<-- Please Check BIll Date -->", data.Messages)
        Assert.Equal(210.0, data.Sql("select totalnetamt from salegreenveg where accountname='RAM TRADERS' and billnotes='FRESH LOT'"))
    End Sub

    Private Sub Patient()
        data.Sql("insert into registration (regid, regbillno, namepatient, age, mob1, sex, consltant, refby, address1, manualregno, agemonth, ageday, dateofbirth, patienttype, barcodeno, nameofgroup, regdate) values (1, 1, 'RAVI KUMAR', '46', '9876543210', 'MALE', 'DR SHARMA', 'DR MEHTA', '12 MG ROAD', '', 0, 0, '1980-03-05 00:00:00', 'OPD', '1', '', '" & day & "')")
    End Sub

    ' Two lab receipts from the hospital menu are stored as lab receipts, as the lab bill list reads them.
    <Fact>
    Public Sub LabReceiptsAreStoredWithTheirType()
        Patient()
        LogIn("HOSPITAL_PATHO")
        For Each amt In {"500", "300"}
            fs.homepage.NewToolStripMenuItem11.PerformClick()
            Dim f = fs.receiptentrypathoerp
            f.txtregno.Text = "1"
            Key(f.txtregno, Keys.Enter)
            f.cmbcashcredit.Text = "CASH"
            f.cmbservicename.Text = "HAEMOGLOBIN"
            f.txtadjustno.Text = "1"
            f.txtamount.Text = amt
            f.txtmaxbillno.Text = "1"
            f.btnok.PerformClick()
            f.Close()
        Next
        Assert.Equal(2L, data.Sql("select count(*) from moneyreceiptamt where typeof='Receipt_Patho'"))
    End Sub

    ' The lab ERP's receipt is typed as a lab receipt, and its Receipt & Voucher list shows it with a journal entry.
    <Fact>
    Public Sub ReceiptAndVoucherListShowsReceiptsAndJournal()
        Patient()
        data.Sql("insert into journalentry (billno, dateentry, accountname, remarks, cramt, dramt, mode, type, chno, billadj) values (4, '" & day & "', 'RAM TRADERS', 'ADJUST', 150, 0, 'JOURNAL', 'SHYAM SUPPLIERS', '', '0')")
        LogIn("PATHO_ERP")
        fs.softwizpathoerp.EntryToolStripMenuItem.PerformClick()
        Dim f = fs.receiptentrypathoerp
        f.txtregno.Text = "1"
        Key(f.txtregno, Keys.Enter)
        f.cmbcashcredit.Text = "CASH"
        f.txtadjustno.Text = "1"
        f.txtamount.Text = "250"
        f.txtmaxbillno.Text = "1"
        f.btnok.PerformClick()
        Assert.Equal("RECEIPT_PATHO", data.Sql("select typeof from moneyreceiptamt where regno=1"))
        fs.softwizpathoerp.ReceiptVoucherReportToolStripMenuItem.PerformClick()
        Dim r = fs.receiptpropertiesreport
        r.cmbparty.Text = "ALL"
        r.Button7.PerformClick()
        Assert.Equal({"RAVI KUMAR 250", "RAM TRADERS 150"}, r.datagrideview1.Rows.Cast(Of DataGridViewRow).Select(Function(x) x.Cells(2).Value & " " & x.Cells(3).Value).ToArray())
    End Sub

    ' The Receipt & Voucher list for one party lists that party's receipt and journal entry, and its
    ' opening figure counts only that party's earlier receipts.
    <Fact>
    Public Sub ReceiptAndVoucherListForOnePartyShowsItsRowsAndOpening()
        Dim yesterday = Date.Today.AddDays(-1).ToString("yyyy-MM-dd") & " 00:00:00"
        For Each v In {"1|" & day & "|RAM TRADERS|250", "2|" & yesterday & "|RAM TRADERS|100", "3|" & yesterday & "|SHYAM SUPPLIERS|70"}
            Dim p = v.Split("|"c)
            data.Sql("insert into moneyreceiptamt (recno, recdate, pateintname, recamt, disamt, balanceamt, ""type"", cashpay, otherpay, typeof) values (" & p(0) & ", '" & p(1) & "', '" & p(2) & "', " & p(3) & ", 0, " & p(3) & ", 'CASH', " & p(3) & ", 0, 'RECEIPT')")
        Next
        data.Sql("insert into journalentry (billno, dateentry, accountname, remarks, cramt, dramt, mode, type, chno, billadj) values (4, '" & day & "', 'RAM TRADERS', 'ADJUST', 150, 0, 'JOURNAL', 'SHYAM SUPPLIERS', '', '0')")
        LogIn("PATHO_ERP")
        fs.softwizpathoerp.ReceiptVoucherReportToolStripMenuItem.PerformClick()
        Dim r = fs.receiptpropertiesreport
        r.cmbparty.Text = "RAM TRADERS"
        r.Button7.PerformClick()
        Assert.Equal({"RAM TRADERS 250", "RAM TRADERS 150"}, r.datagrideview1.Rows.Cast(Of DataGridViewRow).Select(Function(x) x.Cells(2).Value & " " & x.Cells(3).Value).ToArray())
        Assert.Equal("100", r.txtopening.Text)
    End Sub

    ' A voucher in the Receipt & Voucher list opens its voucher when its row is clicked.
    <Fact>
    Public Sub ReceiptAndVoucherListOpensAClickedVoucher()
        data.Sql("insert into voucherhospital (entryno, entrydate, accountname, expamount, paymenttype, cashpay, otherpay, otherpaytype) values (7, '" & day & "', 'SHYAM SUPPLIERS', 50, 'CASH', 50, 0, '')")
        LogIn("PATHO_ERP")
        fs.softwizpathoerp.ReceiptVoucherReportToolStripMenuItem.PerformClick()
        Dim r = fs.receiptpropertiesreport
        r.cmbparty.Text = "ALL"
        r.Button7.PerformClick()
        Dim g = r.datagrideview1
        g.CurrentCell = g.Rows(0).Cells(11)
        GetType(DataGridView).GetMethod("OnCellContentClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(g, {New DataGridViewCellEventArgs(11, 0)})
        Assert.Equal("7", Application.OpenForms.OfType(Of tortanix.voucherproperties)().Single().txtentryno.Text)
    End Sub

    ' The patient ledger finds lab bills that sample entry left without a stay number.
    <Fact>
    Public Sub PatientLedgerShowsLabBillsAndDues()
        Patient()
        data.Sql("insert into sampleentry (idno, paitentname, netamt, paidamt, patientregno, regbillno) values (1, 'RAVI KUMAR', 230, 100, 1, 0)")
        data.Sql("insert into sampleentry (idno, paitentname, netamt, paidamt, patientregno, regbillno) values (2, 'RAVI KUMAR', 70, 80, 1, 0)")
        LogIn("HOSPITAL_PATHO")
        fs.homepage.RegNoWiseToolStripMenuItem.PerformClick()
        Dim f = fs.patientstatus
        f.cmbregno.Text = "1"
        Key(f.cmbregno, Keys.Enter)
        Assert.Equal("300", f.txtsampleamt.Text)
        Assert.Equal("120", f.txtdues.Text)
    End Sub

    ' The test master saves two tests whose Tax was left as the screen starts it.
    <Fact>
    Public Sub TestMasterSavesTwoTestsWithTaxLeftAlone()
        LogIn("PATHO")
        For Each t In {"HAEMOGLOBIN", "BLOOD SUGAR"}
            fs.pathodashboard.TestNameToolStripMenuItem.PerformClick()
            Dim f = fs.testname
            f.txttestname.Text = t
            f.cmbtestheading.Text = "BLOOD"
            f.cmbtestgroup.Text = "HAEMATOLOGY"
            f.txttestcharge.Text = "100"
            f.Button1.PerformClick()
        Next
        Assert.Equal(2L, data.Sql("select count(*) from testname where testcharge=100 and nettestcost=100"))
    End Sub

    ' A quotation line goes into the bill on Enter at the quantity.
    <Fact>
    Public Sub QuotationLineIsAddedOnEnter()
        LogIn("ACCOUNTS")
        fs.accountwork.QuotationToolStripMenuItem.PerformClick()
        Dim f = fs.posquotationentry
        f.cmbproductname.Text = "TOMATO KETCHUP"
        f.txtrate.Text = "110"
        Enter(f, "txtqty=2")
        Assert.Equal("220", CStr(f.DataGridView1saleentry.Rows(0).Cells(3).Value))
        Assert.Equal("1", f.Txtnoofitemsale.Text)
    End Sub

    ' With rounding ticked, a quotation line at 12% tax whose quantity is changed in the bill from 2
    ' to 3 gives a net of 369.60, shown as 370 with 0.40 rounded off, as ticking the box shows it.
    <Fact>
    Public Sub QuotationNetStaysRoundedWhenALineIsChanged()
        LogIn("ACCOUNTS")
        fs.accountwork.QuotationToolStripMenuItem.PerformClick()
        Dim f = fs.posquotationentry
        f.cmbproductname.Text = "TOMATO KETCHUP"
        f.txtrate.Text = "110"
        f.cmbtaxper.Text = "12"
        Enter(f, "txtqty=2")
        f.CheckBox1rounded.Checked = True
        Dim g = f.DataGridView1saleentry
        g.CurrentCell = g.Rows(0).Cells(2)
        GetType(DataGridView).GetMethod("OnCellClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(g, {New DataGridViewCellEventArgs(2, 0)})
        g.Rows(0).Cells(2).Value = "3"
        Assert.Equal("370 0.4", f.txtnetamt.Text & " " & f.txtroundedoffsale.Text)
    End Sub

    ' The stock statement adds up the period's purchases of each product.
    <Fact>
    Public Sub StockStatementShowsThePurchases()
        data.Sql("insert into purchaseentrydetail (productname, invdate, saleqty, salefree, amount) values ('TOMATO KETCHUP', '" & day & "', 5, 0, 400)")
        LogIn("ACCOUNTS")
        fs.accountwork.StockStatmentToolStripMenuItem.PerformClick()
        Dim f = fs.stockstatment
        f.DateTimePicker1from.Value = Date.Today.AddDays(-7)
        f.DateTimePicker1to.Value = Date.Today
        f.Button7.PerformClick()
        Assert.Equal("400", CStr(f.DataGridView1registrationrpt.Rows(0).Cells(12).Value))
    End Sub

    ' Lab reports of the week: the test-wise list finds both, and the patient-wise print copies the
    ' clicked patient's results into the print table.
    <Fact>
    Public Sub TestReportsOfTheWeekAreListedAndPrinted()
        For Each r In {"1, 'RAVI KUMAR', '" & day & "', 'HAEMOGLOBIN'", "2, 'SITA DEVI', '" & Date.Today.AddDays(-3).ToString("yyyy-MM-dd") & " 00:00:00', 'BLOOD SUGAR'"}
            data.Sql("insert into newtestdonereport (reportregno, patientname, datereport, testname, idno, address1, mobno, age, sex, doctorname) values (" & r & ", '" & r.Split(","c)(0) & "', 'MG ROAD', '98765', '40', 'MALE', 'DR MEHTA')")
        Next
        data.Sql("insert into newtestdonedetail (parameter, normalvalue, result, testdonreg, testidno, regno, uppervalue, lowervalue, unitname, patientname) values ('HB', '12 - 16', '13.5', '1', '1', '1', '16', '12', 'g/dl', 'RAVI KUMAR')")
        LogIn("PATHO")
        fs.pathodashboard.TestReportNameWiseToolStripMenuItem.PerformClick()
        Dim t = fs.testreportdoneproduct
        t.DateTimePicker1from.Value = Date.Today.AddDays(-7)
        t.DateTimePicker1to.Value = Date.Today
        t.Button1.PerformClick()
        Assert.Equal(2, t.DataGridView1testreport.Rows.Cast(Of DataGridViewRow).Count(Function(x) Not x.IsNewRow))
        fs.pathodashboard.PatientWiseTestReportToolStripMenuItem.PerformClick()
        Dim p = fs.patientwisetest
        p.DataGridView1.CurrentCell = p.DataGridView1.Rows(0).Cells(0)
        GetType(DataGridView).GetMethod("OnCellClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(p.DataGridView1, {New DataGridViewCellEventArgs(0, 0)})
        Assert.Equal("13.5", data.Sql("select result from newtestdonereportdetailprint where parameter='HB' and normalvalue='12 - 16' and testdonreg=1"))
    End Sub

    ' A listed lab report saved with no mobile number is exported to Excel with the others.
    <Fact>
    Public Sub TestReportListExportsAReportWithNoMobile()
        data.Sql("insert into newtestdonereport (reportregno, patientname, datereport, testname, idno, doctorname) values (1, 'RAVI KUMAR', '" & day & "', 'HAEMOGLOBIN', 1, 'DR MEHTA')")
        Dim xf = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.Desktop), "TEST REPORT.xlsx")
        IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(xf))
        IO.File.Delete(xf)
        LogIn("PATHO")
        fs.pathodashboard.TestReportNameWiseToolStripMenuItem.PerformClick()
        Dim t = fs.testreportdoneproduct
        t.DateTimePicker1from.Value = Date.Today
        t.DateTimePicker1to.Value = Date.Today
        t.Button1.PerformClick()
        data.Messages.Clear()
        t.Button7.PerformClick()
        Assert.Equal({"Export Successfull-> TEST REPORT"}, data.Messages)
        Assert.True(IO.File.Exists(xf))
        IO.File.Delete(xf)
    End Sub

    ' The properties stock report lists the product and its totals row for "ALL WITHOUT DATE";
    ' "ALL DATE WISE", shown twice after it, adds no further totals rows.
    <Fact>
    Public Sub PropertiesStockReportShowsOneTotalsRow()
        Dim f = fs.stockreportproperties
        f.Show()
        For Each c In {"ALL WITHOUT DATE", "ALL DATE WISE", "ALL DATE WISE"}
            f.GroupBox3.Show()
            f.cmbparty.Text = c
            f.Button7.PerformClick()
        Next
        Assert.Equal({"TOMATO KETCHUP", "Total :"}, f.DataGridView1registrationrpt.Rows.Cast(Of DataGridViewRow)().Select(Function(r) If(CStr(r.Cells(0).Value) = "-", CStr(r.Cells(3).Value), CStr(r.Cells(0).Value))).ToArray())
    End Sub
End Class
