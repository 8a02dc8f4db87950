Imports System.Reflection
Imports Xunit

' The saves that rest on the layouts' starting values and grid columns: the account and
' product masters, the vegetable sale return, the classic test result and the patient receipt,
' each through the screen its menu opens.
Public Class LayoutTests
    Implements IDisposable

    Private ReadOnly data As New ProgramData(runSetup:=True)
    Private ReadOnly fs As tortanix.My.MyProject.MyForms = tortanix.My.MyProject.Forms

    Public Sub New()
        data.Sql("insert into companyinfo (companyname, address1, address2) values ('TEST SHOP', 'ADDRESS 1', 'ADDRESS 2')")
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
        c.Focus()
        GetType(Control).GetMethod("OnKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {New KeyEventArgs(k)})
        If k = Keys.Enter Then GetType(Control).GetMethod("OnKeyPress", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {New KeyPressEventArgs(ChrW(13))})
    End Sub

    ' Two accounts typed one after the other take ids 1 and 2, the opening balances at their 0.
    <Fact>
    Public Sub TwoAccountsAreSaved()
        LogIn("ACCOUNTS")
        fs.accountwork.AccountNameToolStripMenuItem1.PerformClick()
        Dim f = fs.ladzerentery
        For Each n In {"RAM TRADERS", "SHYAM SUPPLIERS"}
            f.cmbgroup.Text = "PARTY-SUNDRY DEB"
            f.txtname.Text = n
            f.Button1.PerformClick()
        Next
        Assert.Equal(2, data.Messages.Where(Function(m) m = "SUCCESS ITEM NAME ENTRY").Count())
        Assert.Equal(2L, data.Sql("select count(*) from accountnameentry where oppdr=0 and oppcr=0"))
        Assert.Equal("SHYAM SUPPLIERS", data.Sql("select accname from accountnameentry where idno=2"))
    End Sub

    ' Each dashboard's way to the product master saves two products with the form's starting values.
    <Theory>
    <InlineData("ACCOUNTS")>
    <InlineData("VEG_WORK")>
    <InlineData("DR_PRESCRIBE")>
    Public Sub TwoProductsAreSavedFromTheDashboard(type As String)
        LogIn(type)
        Select Case type
            Case "ACCOUNTS" ' Stock Whosale 2025, then F3 on its item list
                fs.accountwork.btnstockreportwhoerp2025.PerformClick()
                Key(fs.stockreportshortwhoerp2025.DataGridView1itemlist, Keys.F3)
            Case "VEG_WORK"
                fs.greenvegetablework.EntryToolStripMenuItem.PerformClick()
            Case "DR_PRESCRIBE"
                fs.drprescribewindow.NewToolStripMenuItem.PerformClick()
        End Select
        Dim f = fs.productnameentry
        Assert.True(f.Visible)
        For Each n In {"TOMATO", "POTATO"}
            f.cmbproductname.Text = n
            f.txtcompanyname.Text = "RAM TRADERS"
            f.cmbunit.Text = "KG"
            f.cmbsaletax.Text = "0"
            f.cmbpurtax.Text = "0"
            f.Button7.PerformClick()
        Next
        Assert.DoesNotContain("< Please Check Product Entry >", data.Messages)
        Assert.Equal(2L, data.Sql("select count(*) from productname where productname in ('TOMATO', 'POTATO') and minqty=0 and cesstaxper=0"))
    End Sub

    ' A vegetable sale return bill is saved with its line.
    <Fact>
    Public Sub VegetableSaleReturnIsSaved()
        data.Sql("insert into accountnameentry values (1, 'PARTY-SUNDRY DEB', 'RAM TRADERS', 'MAIN ROAD', '', '', '', '9876500001', '', '', '', '', '', 0, 0, 0, '', '', '', '', 0, '', '', '2026-12-01 00:00:00', '')")
        data.Sql("insert into productname (serialno, groupname, productname, companyname, unitname, pack1, pack2, hsncode, purtax, saletax, barcodeno, packqty, minqty, Qty_Loose, Qty, totallooseqty, SaleRate, cesstaxper, cesstaxamt) values (1, 'GENERAL', 'TOMATO', 'RAM TRADERS', 'KG', '1', 1, '0702', '0', '0', '1', 1, 0, '0', 0, 0, 20, 0, 0)")
        LogIn("VEG_WORK")
        fs.greenvegetablework.SaleReturnCnToolStripMenuItem.PerformClick()
        Dim f = fs.salegrennvegreturn
        f.txtname.Text = "RAM TRADERS"
        Key(f.txtname, Keys.Enter)
        f.txtinvnoparty.Text = "45"
        f.txtproductname.Text = "TOMATO"
        f.txtcarry.Text = "1"
        f.txtqty.Text = "5"
        f.txtweight.Text = "5"
        f.txtsalerate.Text = "20"
        f.Button1.PerformClick()
        f.Button5.PerformClick()
        Assert.Contains("DO YOU WANT TO SAVE", data.Messages)
        Assert.Equal(1L, data.Sql("select count(*) from salegreenvegreturn where accountname='RAM TRADERS'"))
        Assert.Equal(1L, data.Sql("select count(*) from salegreenvegdetailsreturn where productname='TOMATO'"))
    End Sub

    ' Two saved reports opened on the classic result screen take corrected results with its Fast
    ' Print tick on: the first with fast print on (as Setting > Software Setup stores it), which
    ' ticks it, the second with fast print off and the tick left on. No box shows but the print's
    ' own where no printer is installed. Each range is stored as the lab screens store it, the lower
    ' bound in uppervalue (cell 6).
    <Fact>
    Public Sub ClassicTestResultIsSaved()
        For Each p In {"1,RAVI KUMAR", "2,SITA DEVI"}
            Dim n = p.Split(","c)(0), name = p.Split(","c)(1)
            data.Sql("insert into registration (regid, namepatient, age, mob1, sex, consltant, refby, address1, manualregno, agemonth, ageday) values (" & n & ", '" & name & "', '46', '9876543210', 'MALE', 'DR SHARMA', 'DR MEHTA', '12 MG ROAD', '', 0, 0)")
            data.Sql("insert into newtestdonereport (reportregno, customerid, datereport, reporttime, doctorname, remarks, patientname, address1, col13, age, sex, testname, idno, col28) values (" & n & ", " & n & ", '2026-11-03 00:00:00', '10:00', 'DR MEHTA', '', '" & name & "', '12 MG ROAD', '2026-11-05 00:00:00', '46', 'MALE', 'HAEMOGLOBIN', '" & n & "', '')")
            data.Sql("insert into newtestdonedetail values ('HAEMOGLOBIN', '13.0 - 17.0', '13.5', '" & n & "', '1', '" & n & "', '13', '17', 'g/dL', '1', '0', '', '" & name & "', '')")
            data.Sql("insert into newtestdonedetail values ('TRIGLYCERIDES', '25 - 150', '100', '" & n & "', '1', '" & n & "', '25', '150', 'mg/dL', '2', '0', '', '" & name & "', '')")
        Next
        data.Sql("update settingoption set fastprint='Y'")
        LogIn("HOSPITAL_PATHO")
        Dim f = fs.newtestdone
        f.Show()
        Assert.True(f.CheckBox1.Checked)
        For i = 0 To 1
            f.cmbtestregnumber.SelectedIndex = i
            Assert.Equal({"RAVI KUMAR", "SITA DEVI"}(i), f.txtname.Text)
            f.MaskedTextimetime.Rows(0).Cells(2).Value = {"14.2", "12.8"}(i)
            f.MaskedTextimetime.Rows(1).Cells(2).Value = {"143", "160"}(i)
            f.Button3.PerformClick()
            ' Only the results outside their range print in bold (143 is inside 25-150, though "143" < "25" as text).
            Assert.Equal({"14.2, 143", "<b>12.8</b>, <b>160</b>"}(i), data.Sql("select group_concat(r40, ', ') from reporta"))
            data.Sql("update settingoption set fastprint='N'")
            Application.DoEvents()
        Next
        Assert.Empty(data.Messages.Where(Function(m) m <> "No printers are installed."))
        Assert.Equal("1 14.2, 2 12.8", data.Sql("select group_concat(testdonreg || ' ' || result, ', ') from newtestdonedetail where parameter='HAEMOGLOBIN'"))
    End Sub

    ' A test group named on the classic result screen for a child (sex in capitals, as the
    ' registration stores it) lists the group's lines; a test with no lines gets one line whose
    ' result can be typed.
    <Fact>
    Public Sub ClassicResultScreenListsAChildsTestGroup()
        data.Sql("insert into testnameerp (id, ascno, testgroupname, testname, unitname, defultvalue, malevalue, malelower, maleupper, femalevalue, femalelower, femaleupper) values (1, 1, 'CBC', 'HAEMOGLOBIN', 'g/dL', '0', '13 - 17', '13', '17', '11 - 16', '11', '16'), (1, 2, 'CBC', 'PLATELETS', 'lakh', '0', '1.5 - 4', '1.5', '4', '2 - 4.5', '2', '4.5')")
        LogIn("HOSPITAL_PATHO")
        Dim f = fs.newtestdone
        f.Show()
        f.ComboBox1.Text = "CHILD MALE"
        f.cmbtestname.Text = "CBC"
        Key(f.cmbtestname, Keys.Enter)
        Assert.Equal("HAEMOGLOBIN 11 - 16|PLATELETS 2 - 4.5", String.Join("|", f.MaskedTextimetime.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells(0).Value & " " & r.Cells(1).Value)))
        f.cmbtestname.Text = "ESR"
        Key(f.cmbtestname, Keys.Enter)
        Assert.False(f.MaskedTextimetime.Rows(0).Cells(2).ReadOnly)
    End Sub

    ' A patient's receipt from the hospital menu is saved with its service line.
    <Fact>
    Public Sub PatientReceiptIsSaved()
        data.Sql("insert into registration (regid, regbillno, namepatient, age, mob1, sex, consltant, refby, address1, manualregno, agemonth, ageday, dateofbirth, patienttype, barcodeno, nameofgroup) values (1, 1, 'RAVI KUMAR', '46', '9876543210', 'MALE', 'DR SHARMA', 'DR MEHTA', '12 MG ROAD', '', 0, 0, '1980-03-05 00:00:00', 'OPD', '1', '')")
        LogIn("HOSPITAL_PATHO")
        fs.homepage.NewToolStripMenuItem11.PerformClick()
        Dim f = fs.receiptentrypathoerp
        f.txtregno.Text = "1"
        Key(f.txtregno, Keys.Enter)
        Assert.Equal("RAVI KUMAR", f.txtpatient.Text)
        f.cmbcashcredit.Text = "CASH"
        f.cmbservicename.Text = "HAEMOGLOBIN"
        f.txtadjustno.Text = "1"
        f.txtamount.Text = "500"
        f.txtmaxbillno.Text = "1"
        f.btnok.PerformClick()
        Assert.Equal(500.0, data.Sql("select cashpay from moneyreceiptamt where regno=1 and pateintname='RAVI KUMAR'"))
        Assert.Equal(1L, data.Sql("select count(*) from receipttype where servicename='HAEMOGLOBIN'"))
    End Sub
End Class
