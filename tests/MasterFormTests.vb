Imports System.Reflection
Imports Xunit

' The print-format master, the sample bill's lab picker, the property-deal dashboard, the vaccine
' certificate and the flex sale bill, each run from its caller on a data file set up by the setup screen.
Public Class MasterFormTests
    Implements IDisposable

    Private ReadOnly data As New ProgramData(runSetup:=True)
    Private ReadOnly fs As tortanix.My.MyProject.MyForms = tortanix.My.MyProject.Forms

    Public Sub New()
        data.Sql("insert into companyinfo (companyname, address1, address2) values ('TEST SHOP', 'MAIN ROAD', 'CITY')")
        data.Sql("update companyinfo set " & String.Join(", ", Enumerable.Range(3, 17).Select(Function(i) "[" & data.ColumnName("companyinfo", i) & "]=''")))
        data.Sql("insert into financialyeardate (startdate, enddate) values ('2026-04-01 00:00:00', '2027-03-31 00:00:00')")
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
        GetType(Control).GetMethod("OnKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {New KeyEventArgs(k)})
    End Sub

    Private Shared Sub Enter(f As Form, ParamArray steps As String())
        For Each s In steps
            Dim p = s.Split("="c)
            Dim c = f.Controls.Find(p(0), True)(0)
            If p.Length > 1 Then c.Text = p(1)
            Key(c, Keys.Enter)
        Next
    End Sub

    Private Shared Function Items(c As ComboBox) As String()
        Return c.Items.Cast(Of Object).Select(Function(i) CStr(i)).ToArray()
    End Function

    <Fact>
    Public Sub TwoFormatsSavedAreListedByTheirType()
        LogIn("HOSPITAL_PATHO")
        fs.homepage.InvoiceBillFoToolStripMenuItem.PerformClick()
        Dim f = fs.invoicebillformat
        f.cmbtype.Text = "VACCINE"
        For Each name In {"vaccinecert", "vaccinecert2"}
            f.TextBox1.Text = name
            f.Button1.PerformClick()
        Next
        Assert.Equal({"vaccinecert", "vaccinecert2"}, Items(f.ComboBox1))
        fs.homepage.VaccineCertificateToolStripMenuItem.PerformClick()
        Assert.Equal({"vaccinecert", "vaccinecert2"}, Items(fs.vaccinecertificatemenigitis.ComboBox2).Skip(1)) ' after the layout's own item
    End Sub

    <Fact>
    Public Sub TestsAddedWithTheirLabAreSavedWithIt()
        data.Sql("insert into registration (regid, namepatient, age, mob1, sex, consltant, refby, address1, manualregno, agemonth, ageday) values (1, 'RAVI KUMAR', '46', '9876543210', 'MALE', 'DR SHARMA', 'DR MEHTA', '12 MG ROAD', '', 0, 0)")
        data.Sql("insert into testname (testid, testname, codeoftest, nettestcost, testgroup, nameofchech) values (1, 'HAEMOGLOBIN', 'HB', 150, 'HAEMATOLOGY', 'HAEMATOLOGY')")
        data.Sql("insert into testname (testid, testname, codeoftest, nettestcost, testgroup, nameofchech) values (2, 'ESR', 'ESR', 80, 'HAEMATOLOGY', 'HAEMATOLOGY')")
        data.Sql("insert into accountnameentry (idno, accgroup, accname) values (1, 'BRANCH', 'CITY LAB')")
        data.Sql("insert into accountnameentry (idno, accgroup, accname) values (2, 'BRANCH', 'CARE LAB')")
        LogIn("HOSPITAL_PATHO")
        fs.homepage.NewToolStripMenuItem7.PerformClick()
        Dim f = fs.sampleentry
        f.cmbregnoday.Text = "1"
        Key(f.cmbregnoday, Keys.Enter)
        For Each i In {0, 1}
            f.cmbtestname.Text = ""
            Key(f.cmbtestname, Keys.Enter)
            Dim picker = fs.inventortestnamesample
            picker.chklabname.Checked = True
            picker.DataGridView1.CurrentCell = picker.DataGridView1.Rows(i).Cells(0)
            Key(picker.DataGridView1, Keys.Enter)
            Assert.True(fs.labname.Visible)
            Assert.Equal({"CITY LAB", "CARE LAB"}, Items(fs.labname.cmblabname))
            Enter(fs.labname, "cmblabname=" & {"CITY LAB", "CARE LAB"}(i))
        Next
        Assert.Equal(2, f.DataGridView1username.Rows.Count)
        Key(f.cmbtestname, Keys.Escape)
        Assert.Equal("HB CITY LAB 150,ESR CARE LAB 80", data.Sql("select group_concat(testcode || ' ' || labname || ' ' || cast(testcharge as int)) from sampledetails"))
    End Sub

    <Fact>
    Public Sub PropertyDashboardOpensItsScreensAndHeadsThePrint()
        data.Sql("update salessetup set showsaletype='P'")
        data.Sql("insert into moneyreceiptamt (recno, recdate, type, pateintname, recamt) values (1, '" & Date.Today.ToString("yyyy-MM-dd") & " 00:00:00', 'CASH', 'RAM TRADERS', 500)")
        LogIn("ACCOUNTS")
        Dim d = fs.propertiesdeal
        Assert.True(d.Visible)
        Assert.Equal({"TEST SHOP", "MAIN ROAD", "CITY"}, {d.Label1.Text, d.Label2.Text, d.Label3.Text})
        For Each b In {d.Button1, d.Button2, d.Button3, d.Button4}
            b.PerformClick()
        Next
        Assert.True(fs.saleproperties.Visible And fs.PurchaseEntryProperties.Visible And fs.sidewiseprofitreport.Visible And fs.receiptpropertiesreport.Visible)
        Dim r = fs.receiptpropertiesreport
        r.cmbparty.Text = "ALL"
        r.Button7.PerformClick()
        r.Button3.PerformClick()
        Assert.Equal("TEST SHOP|MAIN ROAD|CITY|1", data.Sql("select r1 || '|' || r2 || '|' || r3 || '|' || r5 from reporta"))
    End Sub

    ' The receipt report for today lists today's receipt 1 only; receipt 2 of 300 and voucher 3 of
    ' 100, ten days back, make its opening of 200 and are not listed or printed.
    <Fact>
    Public Sub ReceiptReportListsOnlyItsRangeAndSumsTheOpening()
        data.Sql("update salessetup set showsaletype='P'")
        Dim day = Function(n As Integer) Date.Today.AddDays(n).ToString("yyyy-MM-dd") & " 00:00:00"
        data.Sql("insert into moneyreceiptamt (recno, recdate, type, pateintname, recamt) values (1, '" & day(0) & "', 'CASH', 'RAM TRADERS', 500)")
        data.Sql("insert into moneyreceiptamt (recno, recdate, type, pateintname, recamt) values (2, '" & day(-10) & "', 'CASH', 'RAM TRADERS', 300)")
        data.Sql("insert into voucherhospital (entryno, entrydate, accountname, expamount) values (3, '" & day(-10) & "', 'RAM TRADERS', 100)")
        LogIn("ACCOUNTS")
        fs.propertiesdeal.Button4.PerformClick()
        Dim r = fs.receiptpropertiesreport
        r.cmbparty.Text = "ALL"
        r.DateTimePicker1.Value = Date.Today
        r.DateTimePicker2.Value = Date.Today
        r.Button7.PerformClick()
        r.Button3.PerformClick()
        Assert.Equal("1; 200; 1", String.Join(",", r.datagrideview1.Rows.Cast(Of DataGridViewRow).Select(Function(x) x.Cells(0).Value)) & "; " & r.txtopening.Text & "; " & data.Sql("select group_concat(r5) from reporta"))
    End Sub

    ' The vaccine certificate screen, opened on two patients registered today; two entries are then
    ' saved at another desk, so they are not in the screen's list.
    Private Function VaccineCertificate() As tortanix.vaccinecertificatemenigitis
        Dim today = Date.Today.ToString("yyyy-MM-dd") & " 00:00:00"
        data.Sql("insert into registration (regid, regdate, namepatient, address1, address2, sex, age, agemonth, ageday) values (1, '" & today & "', 'RAVI KUMAR', '12 MG ROAD', 'NAGPUR', 'MALE', '46', '0', '0')")
        data.Sql("insert into registration (regid, regdate, namepatient, address1, address2, sex, age, agemonth, ageday) values (2, '" & today & "', 'SITA DEVI', '4 PARK STREET', 'PUNE', 'FEMALE', '30', '0', '0')")
        LogIn("HOSPITAL_PATHO")
        fs.homepage.VaccineCertificateToolStripMenuItem.PerformClick()
        data.Sql("insert into vaccinecerentry values ('1', 1, '2026-12-01 00:00:00', 'RAVI KUMAR', 'P1234567', 'B-77', '31-12-2027', 'MENINGOCOCCAL')")
        data.Sql("insert into vaccinecerentry values ('2', 2, '2026-12-02 00:00:00', 'SITA DEVI', 'P7654321', 'B-78', '31-12-2027', 'YELLOW FEVER')")
        Return fs.vaccinecertificatemenigitis
    End Function

    ' An entry number typed into the box: the key goes down before the digit is in the box.
    Private Shared Sub TypeEntryNo(f As tortanix.vaccinecertificatemenigitis, digit As String)
        f.RadioButton1.Checked = True
        f.cmbentryno.Text = ""
        Key(f.cmbentryno, Keys.D0 + CInt(digit))
        f.cmbentryno.Text = digit
        GetType(Control).GetMethod("OnKeyUp", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f.cmbentryno, {New KeyEventArgs(Keys.D0 + CInt(digit))})
    End Sub

    <Fact>
    Public Sub VaccineCertificateShowsThePickedPatientsAddressOnce()
        Dim f = VaccineCertificate()
        f.cmbregno.Text = "1"
        Key(f.cmbregno, Keys.Enter)
        Assert.Equal("12 MG ROAD, NAGPUR", f.addressss.Text)
        f.cmbregno.SelectedIndex = 1
        Assert.Equal("4 PARK STREET, PUNE", f.addressss.Text)
    End Sub

    <Fact>
    Public Sub VaccineEntryTypedByNumberKeepsItsVaccineThroughUpdate()
        Dim f = VaccineCertificate()
        TypeEntryNo(f, "1")
        Assert.Equal("RAVI KUMAR MENINGOCOCCAL", f.txtpaientname.Text & " " & f.cmbvaccinename.Text)
        f.Button3.PerformClick()
        Assert.Equal("RAVI KUMAR MENINGOCOCCAL", data.Sql("select patinetname || ' ' || vaccinename from vaccinecerentry where entryno=1"))
    End Sub

    <Fact>
    Public Sub VaccineEntryDeletedIsNotPrinted()
        Dim f = VaccineCertificate()
        TypeEntryNo(f, "2")
        f.Button2.PerformClick()
        Assert.Equal("RAVI KUMAR", data.Sql("select group_concat(patinetname) from vaccinecerentry"))
        Assert.Equal(0L, data.Sql("select count(*) from reporta"))
    End Sub

    ' A bill of the items typed on the flex screen, picked through the flex item list.
    Private Sub FlexLine(f As tortanix.saleflexentry, item As String, ParamArray steps As String())
        Enter(f, "txtproductname=" & item)
        Dim picker = fs.inventoryproductlistflexwork.DataGridView1
        picker.CurrentCell = picker.Rows(0).Cells(0)
        Key(picker, Keys.Enter)
        Enter(f, steps)
    End Sub

    <Fact>
    Public Sub TwoFlexBillsAreListedByTheSaleReportAndOneUpdated()
        data.Sql("insert into productname (serialno, groupname, productname, unitname, pack2, saletax, SaleRate) values (1, 'GENERAL', 'FLEX BANNER', 'SQFT', 1, '10', 10)")
        data.Sql("insert into productname (serialno, groupname, productname, unitname, pack2, saletax, SaleRate) values (2, 'GENERAL', 'VINYL STICKER', 'PCS', 1, '10', 25)")
        LogIn("ACCOUNTS")
        fs.accountwork.EntryToolStripMenuItem8.PerformClick()
        Dim f = fs.saleflexentry
        For Each bill In {({"FLEX", "txtheight=3", "txtwight=2", "txtsalerate", "txtqty=1"}), ({"VINYL", "txtsalerate", "txtqty=4"})}
            f.txtname.Text = "RAM TRADERS"
            f.cmbinvmode.Text = "CASH"
            FlexLine(f, bill(0), bill.Skip(1).ToArray())
            f.Button1.PerformClick()
        Next
        Assert.Equal("1:1:66:66:SALE-F 2:2:110:110:SALE-F", data.Sql("select group_concat(cast(entryno as int) || ':' || cast(invno as int) || ':' || cast(netamt as int) || ':' || cast(receiveamt as int) || ':' || entrytype, ' ') from saleentryflex"))
        Assert.Equal("1 FLEX BANNER 3 2 6 60 66,2 VINYL STICKER 1 1 4 100 110", data.Sql("select group_concat(cast(entryno as int) || ' ' || productname || ' ' || heighttotal || ' ' || cast(weighttotal as int) || ' ' || cast(sqfttotal as int) || ' ' || cast(amount as int) || ' ' || cast(netamt as int)) from saleentryflexdetail"))
        fs.accountwork.btnsalereportwhosale.PerformClick()
        Dim rpt = fs.salereportwholsale
        Enter(rpt, "cmbinvmode=CASH")
        Dim g = rpt.DataGridView1registrationrpt
        Assert.Equal({"1 RAM TRADERS 66 SALE-F", "2 RAM TRADERS 110 SALE-F"}, g.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells(1).Value & " " & r.Cells(2).Value & " " & r.Cells(5).Value & " " & r.Cells(9).Value).ToArray())
        g.CurrentCell = g.Rows(0).Cells(0)
        Key(g, Keys.Enter)
        Assert.True(f.Button2.Visible)
        Assert.Equal("66", f.txtnetamt.Text)
        FlexLine(f, "VINYL", "txtsalerate", "txtqty=2")
        f.Button2.PerformClick()
        Assert.Equal(121.0, data.Sql("select netamt from saleentryflex where entryno=1"))
        Assert.Equal("FLEX BANNER 66,VINYL STICKER 55", data.Sql("select group_concat(productname || ' ' || cast(netamt as int)) from saleentryflexdetail where entryno=1"))
    End Sub

    ' F4 in the flex item list with no item listed opens the product editor and leaves the list open.
    <Fact>
    Public Sub FlexItemListTakesF4WithNoItemListed()
        LogIn("ACCOUNTS")
        fs.accountwork.EntryToolStripMenuItem8.PerformClick()
        Enter(fs.saleflexentry, "txtproductname=VINYL")
        Dim picker = fs.inventoryproductlistflexwork.DataGridView1
        Assert.Equal(0, picker.Rows.Count)
        Key(picker, Keys.F4)
        Assert.True(fs.productnameentry.Visible And fs.inventoryproductlistflexwork.Visible)
    End Sub

    ' F4 in the flex item list opens an item saved without company, maker or HSN code in the product editor whole.
    <Fact>
    Public Sub FlexItemWithEmptyFieldsOpensWholeInTheProductEditor()
        data.Sql("insert into productname (serialno, groupname, productname, unitname, pack2, saletax, SaleRate) values (1, 'GENERAL', 'FLEX BANNER', 'SQFT', 1, '10', 10)")
        LogIn("ACCOUNTS")
        fs.accountwork.EntryToolStripMenuItem8.PerformClick()
        Enter(fs.saleflexentry, "txtproductname=FLEX")
        Dim picker = fs.inventoryproductlistflexwork.DataGridView1
        picker.CurrentCell = picker.Rows(0).Cells(0)
        Key(picker, Keys.F4)
        Dim p = fs.productnameentry
        Assert.Equal("1 FLEX BANNER SQFT 1 10", p.txtserialno.Text & " " & p.cmbproductname.Text & " " & p.cmbunit.Text & " " & p.txtpack2loose.Text & " " & p.cmbsaletax.Text)
    End Sub
End Class
