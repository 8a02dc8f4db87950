Imports System.Reflection
Imports Xunit

' The hospital jobs of a HOSPITAL_PATHO login, each from the dashboard menu that opens it: money
' receipts and their re-print, the day register, a blood request, a bed transfer and a direct IPD
' admission.
Public Class HospitalJobTests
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

    ' A patient as the registration screen saves one.
    Private Sub Register(regno As Integer, name As String)
        data.Sql("insert into registration (""group"", regdate, regid, refby, typeofpatient, namepatient, selectgroup, nameofgroup, address1, city, state, mob1, mob2, dateofbirth, age, sex, height, weight, paidfee, patienttype, consltant, barcodeno, manualregno, regbillno, cashreceive, otherreceive, othertype, entrytime, viewfee) values ('NEW', '" & Date.Today.ToString("yyyy-MM-dd") & " 00:00:00', " & regno & ", 'SELF', 'GENERAL', '" & name & "', 'S/O', 'RAM', 'MG ROAD', 'NAGPUR', 'MH', '9876543210', '', '" & Date.Today.ToString("yyyy-MM-dd") & " 00:00:00', '40', 'MALE', 0, 0, 0, 'GENERAL', 'DR SHARMA', '', '', " & regno & ", 0, 0, '', '10:00', 0)")
    End Sub

    ' Test Done Report shows the patient's balance, booked less received, with its paise.
    <Fact>
    Public Sub TestDoneReportShowsTheBalanceWithPaise()
        Register(1, "RAVI KUMAR")
        data.Sql("insert into testbooking values (1, 150.5)")
        data.Sql("insert into moneyreceiptamt (recno, pateintname, recamt) values (1, 'RAVI KUMAR', 100)")
        fs.homepage.TestDoneReportToolStripMenuItem.PerformClick()
        fs.testdonereport.cmbidnumber.SelectedIndex = 0
        Assert.Empty(data.Messages)
        Assert.Equal("50.5", fs.testdonereport.txtroomno.Text)
    End Sub

    ' Two receipts saved and printed from Accounts > Receipts > New; the second opened and updated,
    ' the first printed again from Re-Print, and both read back by the receipt register.
    <Fact>
    Public Sub MoneyReceiptsAreSavedPrintedAndReprinted()
        Register(1, "RAVI KUMAR")
        Register(2, "SITA DEVI")
        fs.homepage.NewToolStripMenuItem14.PerformClick()
        Dim f = fs.moneyreceipt
        For Each p In {"1,DRESSING,300", "2,OXYGEN,450"}
            Dim v = p.Split(","c)
            f.TextBox1.Text = v(0)
            Key(f.TextBox1, Keys.Enter)
            f.ComboBox1.Text = v(1)
            f.txtrecamttest.Text = v(2)
            f.Button7.PerformClick()
            f.cmbtype.Text = "CASH"
            f.btnok.PerformClick()
        Next
        Assert.Equal("RAVI KUMAR", data.Sql("select pateintname from moneyreceiptamt where recno=1 and regno=1 and recamt=300 and cashpay=300 and typeof='RECEIPT' and regbillno=1"))
        Assert.Equal(450.0, data.Sql("select balanceamt from moneyreceiptamt where recno=2 and regno=2"))
        Assert.Equal("OXYGEN", data.Sql("select servicename from receipttype where entryno=2 and regno=2 and amount=450"))
        Assert.Equal("SITA DEVI", data.Sql("select r6 from reporta where r2='2' and r43='OXYGEN'"))
        Assert.Equal("receipt", fs.printshow.Label1printshow.Text)
        Assert.Equal("3", f.txtrecno.Text)
        f.receiptentry.PerformClick()
        f.txtrecno.Text = "2"
        Key(f.txtrecno, Keys.Enter)
        f.txtdisamt.Text = "50"
        f.btnupdate.PerformClick()
        Assert.Equal(400.0, data.Sql("select balanceamt from moneyreceiptamt where recno=2 and disamt=50 and pateintname='SITA DEVI'"))
        Assert.Equal(1L, data.Sql("select count(*) from receipttype where entryno=2 and servicename='OXYGEN'"))

        fs.homepage.RePrintToolStripMenuItem.PerformClick()
        f.txtrecno.Text = "1"
        Key(f.txtrecno, Keys.Enter)
        Assert.True(f.Button10.Visible)
        f.Button10.PerformClick()
        Assert.Equal("RAVI KUMAR", data.Sql("select r6 from reporta where r2='1' and r8='300'"))
        Assert.Empty(data.Messages.Where(Function(m) Not m.StartsWith("DO YOU WANT")))

        fs.homepage.NormalToolStripMenuItem.PerformClick()
        fs.moneyreceiptreport.Button1.PerformClick()
        Assert.Equal(2, fs.moneyreceiptreport.DataGridView1registrationrpt.Rows.Count)
    End Sub

    ' The receipt register (Receipts > Normal, Show All): the patient cell of the second receipt
    ' shows its own patient's fee under its line, and receipts opened one after the other from it
    ' each total their own lines.
    <Fact>
    Public Sub ReceiptRegisterShowsTheClickedReceiptsFeeAndTotal()
        Dim today = Date.Today.ToString("yyyy-MM-dd") & " 00:00:00"
        Register(1, "RAVI KUMAR")
        Register(2, "SITA DEVI")
        data.Sql("update registration set patienttype='PRIVATE' where regid=2")
        data.Sql("insert into feesetup values ('GENERAL', 100, 'OPD'), ('PRIVATE', 500, 'OPD')")
        For i = 1 To 2
            data.Sql("insert into moneyreceiptamt (recno, recdate, ""type"", pateintname, recamt, disamt, balanceamt, remarks, typeof, regno, bankname, ddchcardno, adjustno, adjusttype) values (" & i & ", '" & today & "', 'CASH', 'PATIENT " & i & "', " & 300 * i & ", 0, " & 300 * i & ", '', 'RECEIPT', " & i & ", '', '', 0, '')")
            data.Sql("insert into receipttype values ('DRESSING', " & 300 * i & ", " & i & ", " & i & ", '" & today & "', 'PATIENT " & i & "', 'RECEIPT', " & i & ")")
        Next
        fs.homepage.NormalToolStripMenuItem.PerformClick()
        Dim r = fs.moneyreceiptreport
        r.Button1.PerformClick()
        Dim g = r.DataGridView1registrationrpt
        For Each c In {"1,3", "0,0", "1,0"}
            Dim v = c.Split(","c).Select(Function(x) CInt(x)).ToArray()
            g.CurrentCell = g.Rows(v(0)).Cells(v(1))
            GetType(DataGridView).GetMethod("OnCellContentClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(g, {New DataGridViewCellEventArgs(v(1), v(0))})
        Next
        Assert.Equal(500.0, CDbl(r.DataGridView1.Rows(0).Cells(4).Value))
        Assert.Equal("600", fs.moneyreceipt.txttotalamttest.Text)
    End Sub

    ' Receipts > New chosen while the receipt screen is still open from Re-Print: the screen is
    ' set for a new receipt again, and the receipt is saved.
    <Fact>
    Public Sub NewReceiptAfterReprintIsSaved()
        Register(1, "RAVI KUMAR")
        fs.homepage.RePrintToolStripMenuItem.PerformClick()
        fs.homepage.NewToolStripMenuItem14.PerformClick()
        Dim f = fs.moneyreceipt
        Assert.True(f.TextBox1.Enabled)
        f.TextBox1.Text = "1"
        Key(f.TextBox1, Keys.Enter)
        f.ComboBox1.Text = "DRESSING"
        f.txtrecamttest.Text = "300"
        f.Button7.PerformClick()
        f.cmbtype.Text = "CASH"
        f.btnok.PerformClick()
        Assert.Equal("RAVI KUMAR", data.Sql("select pateintname from moneyreceiptamt where recno=1 and regno=1 and recamt=300 and typeof='RECEIPT'"))
    End Sub

    ' A receipt begun for one patient and set aside with New Receipt: the screen stays open, cleared,
    ' and the receipt then entered for another patient is the one saved.
    <Fact>
    Public Sub NewReceiptStartsAFreshReceiptOnTheSameScreen()
        Register(1, "RAVI KUMAR")
        Register(2, "SITA DEVI")
        fs.homepage.NewToolStripMenuItem14.PerformClick()
        Dim f = fs.moneyreceipt
        For Each p In {"1,DRESSING,300", "2,OXYGEN,450"}
            Dim v = p.Split(","c)
            f.TextBox1.Text = v(0)
            Key(f.TextBox1, Keys.Enter)
            f.ComboBox1.Text = v(1)
            f.txtrecamttest.Text = v(2)
            f.Button7.PerformClick()
            If v(0) = "1" Then f.Button2.PerformClick()
        Next
        f.cmbtype.Text = "CASH"
        f.btnok.PerformClick()
        Assert.Equal("1 SITA DEVI 450", data.Sql("select ifnull(group_concat(cast(recno as int) || ' ' || pateintname || ' ' || cast(recamt as int)), '') from moneyreceiptamt"))
    End Sub

    ' With fast print on (as Setting > Software Setup stores it), a blood request for a patient
    ' registered today is saved from Blood Request Form; opened again, picked by its entry number
    ' and given another blood bank, Update stores it in its place.
    <Fact>
    Public Sub BloodRequestIsSavedAndUpdated()
        Register(1, "RAVI KUMAR")
        data.Sql("update settingoption set fastprint='Y'")
        fs.homepage.BloodRequestFormToolStripMenuItem.PerformClick()
        Dim f = fs.bloodrequestformat
        f.cmbregno.SelectedIndex = 0
        f.txtbloodbank.Text = "CITY BLOOD BANK"
        f.cmbbloodbank.Text = "B+"
        f.btndone.PerformClick()
        Assert.Equal("1 RAVI KUMAR CITY BLOOD BANK B+", data.Sql("select group_concat(cast(entryno as int) || ' ' || patientname || ' ' || bloodbank || ' ' || bloodgroup, ', ') from bloodrequerestform"))
        f.Close()
        fs.homepage.BloodRequestFormToolStripMenuItem.PerformClick()
        f = fs.bloodrequestformat
        f.txtentryno.SelectedIndex = 0
        f.txtbloodbank.Text = "RED CROSS"
        f.BTNEDIT.PerformClick()
        Assert.Equal("1 RAVI KUMAR RED CROSS B+", data.Sql("select group_concat(cast(entryno as int) || ' ' || patientname || ' ' || bloodbank || ' ' || bloodgroup, ', ') from bloodrequerestform"))
        ' An update whose insert fails (registration box left empty) keeps the stored request.
        f.cmbregno.Text = ""
        f.BTNEDIT.PerformClick()
        Assert.Equal(1L, data.Sql("select count(*) from bloodrequerestform where entryno=1 and patientname='RAVI KUMAR' and bloodbank='RED CROSS'"))
    End Sub

    ' Two patients registered from Registration > New, then Close lists the day's register.
    <Fact>
    Public Sub ClosingRegistrationListsTheDayRegister()
        fs.homepage.NewToolStripMenuItem10.PerformClick()
        Dim f = fs.registration
        For Each name In {"RAVI KUMAR", "SITA DEVI"}
            f.cmbnewoldgroup.Text = "NEW"
            f.txtname.Text = name
            f.txtyear.Text = "46"
            f.cmbgender.Text = "MALE"
            f.txtviewfee.Text = "350"
            f.txtcashpay.Text = "300"
            f.Button11.PerformClick()
        Next
        f.Button2.PerformClick()
        Dim r = fs.Registrationwithdrprescribe
        Assert.Equal(2, r.DataGridView1registrationrpt.Rows.Count)
        Assert.Equal("SITA DEVI", r.DataGridView1registrationrpt.Rows(0).Cells(5).Value)
        Assert.Equal("2", r.txttotalreg.Text)
        Assert.Empty(data.Messages.Where(Function(m) Not m.Contains("S U C C E S S")))
    End Sub

    ' A patient booked into BED 1, as the room booking saves it, moved to BED 2 by Bed Transfer.
    <Fact>
    Public Sub BedTransferChargesTheSecondBed()
        Register(1, "RAVI KUMAR")
        data.Sql("insert into roomname values (1, 'BED 1', 'GENERAL', '', 500, 500, '', 1), (2, 'BED 2', 'GENERAL', '', 800, 800, '', 0)")
        data.Sql("insert into roombooking values (1, '" & Date.Today.ToString("yyyy-MM-dd") & " 00:00:00', 1, 'GENERAL', 'BED 1', 500, '0', 'RAVI KUMAR', 'MG ROAD', 'NAGPUR', 'MH', '9876543210', 'RAM', '" & Date.Today.ToString("yyyy-MM-dd") & " 00:00:00', '0', '', '40', 'MALE', '0', 'BED 1', 'Admin', '10:00', '', 1)")
        fs.homepage.BedTransferToolStripMenuItem.PerformClick()
        Dim f = fs.bedtransfer
        f.cmbregno.SelectedIndex = 0
        Assert.Equal("BED 1", f.txtoldbed.Text)
        f.cmbnewbed.Text = "BED 2"
        f.Button4.PerformClick()
        Assert.Equal("BED 2", data.Sql("select newbed from bedtransfer where entryno=1 and oldbed='BED 1'"))
        Assert.Equal(800.0, data.Sql("select amount from ipdservice where regnoipd=1 and roomname='BED 2' and doctocrname='Bed-Allow' and regbillno=1 and ipdno=1"))
        Assert.Empty(data.Messages.Where(Function(m) Not m.Contains("Success")))
        ' Opened again, the entry updated with its rent box emptied fails at its insert and keeps the
        ' transfer and its charge.
        f.Close()
        fs.homepage.BedTransferToolStripMenuItem.PerformClick()
        f = fs.bedtransfer
        f.ComboBox1.SelectedIndex = 0
        f.txtbedrentper.Text = ""
        f.Button1.PerformClick()
        Assert.Equal("BED 2 1", data.Sql("select newbed from bedtransfer where entryno=1") & " " & data.Sql("select count(*) from ipdservice where roomname='BED 2'"))
    End Sub

    ' An IPD quotation (the screen no menu opens, shown as the program shows it) with DRESSING added
    ' twice on one day: a line removed with its Delete link, and then one with the Delete key,
    ' each leaves its twin stored, as it stays in the grid and the total.
    <Fact>
    Public Sub QuotationLineRemovedLeavesItsTwinOfTheSameDay()
        Register(1, "RAVI KUMAR")
        Dim f = fs.ipdservicequatation
        f.Show()
        f.cmbregno.Text = "1"
        Key(f.cmbregno, Keys.Enter)
        Dim g = f.DataGridView1ipd
        For Each byKey In {False, True}
            While g.Rows.Count < 2
                f.cmbservicename.Text = "DRESSING"
                f.txtqty.Text = "1"
                f.txtcharge.Text = "200"
                f.Button5.PerformClick()
            End While
            g.CurrentCell = g.Rows(0).Cells(5)
            If byKey Then
                Key(g, Keys.Delete)
            Else
                GetType(DataGridView).GetMethod("OnCellContentClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(g, {New DataGridViewCellEventArgs(5, 0)})
            End If
            Assert.Equal(1, g.Rows.Count)
            Assert.Equal(1L, data.Sql("select count(*) from ipdbillquatation where regnoipd=1 and servicename='DRESSING' and regbillno=1"))
        Next
        Assert.Equal("200", f.txtamounttotal.Text)
        Assert.Empty(data.Messages.Where(Function(m) Not m.StartsWith("DO YOU WANT")))
    End Sub

    ' The dashboard's bed panel for BED 1, whose patient has IPD services of 1000 with 400 received
    ' on them and no money receipt: paid 400, balance 600.
    <Fact>
    Public Sub BedPanelCountsIpdPaymentsWithoutReceipts()
        Register(1, "RAVI KUMAR")
        data.Sql("insert into roomname values (1, 'BED 1', 'GENERAL', '', 500, 500, '', 1)")
        data.Sql("insert into roombooking values (1, '" & Date.Today.ToString("yyyy-MM-dd") & " 00:00:00', 1, 'GENERAL', 'BED 1', 500, '0', 'RAVI KUMAR', 'MG ROAD', 'NAGPUR', 'MH', '9876543210', 'RAM', '" & Date.Today.ToString("yyyy-MM-dd") & " 00:00:00', '0', '', '40', 'MALE', '0', 'BED 1', 'Admin', '10:00', '', 1)")
        data.Sql("insert into ipdservice (servicename, amount, receiveamt, regnoipd, dischargeyesno) values ('DRESSING', 1000, 400, 1, 0)")
        fs.homepage.TextBox1.Text = "BED 1"
        Assert.Equal("1000 400 600", fs.homepage.TextBox7.Text & " " & fs.homepage.TextBox8.Text & " " & fs.homepage.TextBox9.Text)
    End Sub

    ' BED 1 freed after its patient left while BED 2 is taken: BED 1's panel shows no patient.
    <Fact>
    Public Sub BedPanelOfAFreedBedShowsNoPatient()
        data.Sql("insert into roomname values (1, 'BED 1', 'GENERAL', '', 500, 500, '', 0), (2, 'BED 2', 'GENERAL', '', 500, 500, '', 1)")
        data.Sql("insert into roombooking values (1, '" & Date.Today.ToString("yyyy-MM-dd") & " 00:00:00', 1, 'GENERAL', 'BED 1', 500, '0', 'RAVI KUMAR', 'MG ROAD', 'NAGPUR', 'MH', '9876543210', 'RAM', '" & Date.Today.ToString("yyyy-MM-dd") & " 00:00:00', '0', '', '40', 'MALE', '0', 'BED 1', 'Admin', '10:00', '', 1)")
        fs.homepage.TextBox1.Text = "BED 1"
        Assert.Equal("", fs.homepage.TextBox3.Text)
    End Sub

    ' Two registered patients admitted to beds from Indoor > IPD Registration Direct: each found
    ' by reg no, picked from the visit list and saved with Save Room Booking.
    <Fact>
    Public Sub DirectIpdBooksARoomForEachPatient()
        Register(1, "RAVI KUMAR")
        Register(2, "SITA DEVI")
        data.Sql("insert into roomname values (1, 'BED 1', 'GENERAL', '', 500, 500, '', 0), (2, 'BED 2', 'GENERAL', '', 800, 800, '', 0)")
        fs.homepage.IPDRegistrationDirectToolStripMenuItem.PerformClick()
        Dim f = fs.ipdpatientdirect
        For Each p In {"1,BED 1", "2,BED 2"}
            f.TextBox2.Text = p.Split(","c)(0)
            Key(f.TextBox2, Keys.Enter)
            f.DataGridView3.CurrentCell = f.DataGridView3.Rows(0).Cells(1)
            GetType(DataGridView).GetMethod("OnCellClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f.DataGridView3, {New DataGridViewCellEventArgs(1, 0)})
            f.cmbroomtype.Text = "GENERAL"
            f.Cmbroomname.Text = p.Split(","c)(1)
            f.Button2.PerformClick()
        Next
        Assert.Equal("RAVI KUMAR", data.Sql("select patientname from roombooking where ipdno=1 and regnumber=1 and nameofroom='BED 1' and roomcharge=500 and regbillno=1"))
        Assert.Equal("SITA DEVI", data.Sql("select patientname from roombooking where ipdno=2 and regnumber=2 and nameofroom='BED 2' and roomcharge=800 and regbillno=2"))
        Assert.Equal("BED 2", data.Sql("select refroomno from registration where regid=2"))
        Assert.Equal("SITA DEVI", data.Sql("select r10 from reporta"))
        Assert.True(fs.regview.Visible)
        Assert.Empty(data.Messages.Where(Function(m) Not m.Contains("UPDATE") And Not m.Contains("PRINT")))
    End Sub

    ' Two room bookings listed by Room Booking > Update/Delete with ALL, then Print: a report row
    ' for each booking, with the total of their charges.
    <Fact>
    Public Sub RoomBookingListPrintsEachBooking()
        For Each p In {"1,RAVI KUMAR,500", "2,SITA DEVI,800"}
            Dim v = p.Split(","c)
            data.Sql("insert into roombooking values (" & v(0) & ", '" & Date.Today.ToString("yyyy-MM-dd") & " 00:00:00', " & v(0) & ", 'GENERAL', 'BED " & v(0) & "', " & v(2) & ", '0', '" & v(1) & "', 'MG ROAD', 'NAGPUR', 'MH', '9876543210', 'RAM', '" & Date.Today.ToString("yyyy-MM-dd") & " 00:00:00', '0', '', '40', 'MALE', '0', 'BED " & v(0) & "', 'Admin', '10:00', '', " & v(0) & ")")
        Next
        fs.homepage.UpdateDeleteToolStripMenuItem.PerformClick()
        Dim r = fs.roombookingreport
        r.cmbshowtype.Text = "ALL"
        r.Button2.PerformClick()
        r.Button3.PerformClick()
        Assert.Equal("RAVI KUMAR,SITA DEVI", data.Sql("select group_concat(r18) from (select r18 from reporta order by r10)"))
        Assert.Equal(2L, data.Sql("select count(*) from reporta where r29='1300'"))
    End Sub
End Class
