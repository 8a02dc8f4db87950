Imports System.Reflection
Imports Xunit

' Jobs whose saves meet their tables by position (insert into T values (...) with no column list),
' each through the screen its menu opens, on a data file set up by the program's setup screen.
Public Class ShapeTests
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

    ' Logs in as a user of the given type, answering No to the prompts it asks.
    Private Sub LogIn(type As String)
        data.Sql("update login set type='" & type & "'")
        data.Answer = DialogResult.No
        fs.login.Show()
        fs.login.txtuserid.Text = "Admin"
        fs.login.Txtpassword.Text = "Admin"
        fs.login.btnform1ok.PerformClick()
    End Sub

    <Fact>
    Public Sub BedBookingKeepsRoomNameAndTypeInTheirColumns()
        data.Sql("insert into roomname (roomname, booked, roomtype, rentamt) values ('BED-7', 0, 'GENERAL WARD', 900)")
        LogIn("HOSPITAL_PATHO")
        fs.homepage.NewToolStripMenuItem9.PerformClick()
        Dim f = fs.Roombooking
        f.cmbipdentrynumber.Text = "1"
        f.txtregnumber.Text = "5"
        f.txtregmaxbillno.Text = "5"
        f.cmbroomtype.Text = "GENERAL WARD"
        f.Cmbroomname.Text = "BED-7"
        f.txtroomcharge.Text = "900"
        f.txtname.Text = "RAVI KUMAR"
        f.txtaddress1.Text = "12 MG ROAD"
        f.btndone.PerformClick()
        Assert.Contains("ENTRY SUCCESS-> DO YOU WANT TO PRINT ..... ", data.Messages)
        Assert.Equal("BED-7", data.Sql("select nameofroom from roombooking where regnumber=5"))
        Assert.Equal("GENERAL WARD", data.Sql("select typeofroom from roombooking where regnumber=5"))
        Assert.Equal("12 MG ROAD", data.Sql("select [add] from roombooking where regnumber=5"))
        Assert.Equal(1.0, data.Sql("select booked from roomname where roomname='BED-7'"))
    End Sub

    ' An edit of a booking whose new row is refused (the room charge cleared) keeps the booking.
    <Fact>
    Public Sub BedBookingEditThatFailsKeepsTheBooking()
        data.Sql("insert into roombooking values (1, '2026-12-01 00:00:00', 5, 'GENERAL WARD', 'BED-7', 900, '0', 'RAVI KUMAR', '12 MG ROAD', 'NAGPUR', 'MH', '9876543210', 'RAM', '1980-01-01 00:00:00', '0', '', '46', 'MALE', '0', 'BED-7', 'Admin', '10:00', '', 5)")
        LogIn("HOSPITAL_PATHO")
        fs.homepage.NewToolStripMenuItem9.PerformClick()
        Dim f = fs.Roombooking
        f.cmbipdentrynumber.Text = "1"
        Assert.Equal("RAVI KUMAR", f.txtname.Text)
        f.txtroomcharge.Text = ""
        f.BTNEDIT.PerformClick()
        Assert.Equal(1L, data.Sql("select count(*) from roombooking where ipdno=1 and regnumber=5 and roomcharge=900 and patientname='RAVI KUMAR'"))
    End Sub

    ' A taken bed picked with Room Booked Msg unticked shows as booked, with its patient.
    <Fact>
    Public Sub BedBookingShowsTheTakenBedsPatient()
        data.Sql("insert into roomname (roomname, booked, roomtype, rentamt, netame) values ('BED-7', 1, 'GENERAL WARD', 900, 900)")
        data.Sql("insert into ipdservice (servicename, ipdno, patientname, regnoipd, roomname, dischargeyesno) values ('Bed-Allow', 1, 'RAVI KUMAR', 5, 'BED-7', 0)")
        LogIn("HOSPITAL_PATHO")
        fs.homepage.NewToolStripMenuItem9.PerformClick()
        Dim f = fs.Roombooking
        f.Cmbroomname.Text = "BED-7"
        Assert.Equal("YES", f.txtroombooked.Text)
        Assert.Equal("RAVI KUMAR", f.TextBox12.Text)
    End Sub

    <Fact>
    Public Sub LeaveEntryKeepsDesignationAndDays()
        LogIn("HOSPITAL_PATHO")
        fs.homepage.LeaveMasterToolStripMenuItem.PerformClick()
        Dim f = fs.leavemaster
        f.cmbname.Text = "ANITA SHARMA"
        f.txtdes.Text = "STAFF NURSE"
        f.txtdep.Text = "WARD"
        f.txtpurposeofleave.Text = "FAMILY FUNCTION"
        f.txtnoofdays.Text = "3"
        data.Answer = DialogResult.Yes
        f.btnSave.PerformClick()
        Assert.DoesNotContain("Data type mismatch in criteria expression.", data.Messages)
        Assert.Equal("STAFF NURSE", data.Sql("select des from leavemaster where idno=1 and nameof='ANITA SHARMA'"))
        Assert.Equal(3.0, data.Sql("select noofday from leavemaster where idno=1"))
        Assert.Equal("2", f.cmbregid.Text)
    End Sub

    ' An employee with 12 days allowed and no leave yet, picked from the name list, shows a balance
    ' of 12 with no error; an entry of 3 saved for her and then deleted leaves her in the name list.
    <Fact>
    Public Sub LeaveDeletedLeavesTheEmployeeToPick()
        data.Sql("insert into employname (empolynameid, fullname, leaveallwono) values (1, 'ANITA SHARMA', '12')")
        LogIn("HOSPITAL_PATHO")
        fs.homepage.LeaveMasterToolStripMenuItem.PerformClick()
        Dim f = fs.leavemaster
        f.cmbname.SelectedIndex = 0
        Assert.Empty(data.Messages)
        Assert.Equal("12", f.txtbalanceleave.Text)
        f.txtnoofdays.Text = "3"
        data.Answer = DialogResult.Yes
        f.btnSave.PerformClick()
        f.Close()
        fs.homepage.LeaveMasterToolStripMenuItem.PerformClick()
        f = fs.leavemaster
        f.cmbregid.SelectedIndex = 0
        f.btnDelete.PerformClick()
        Assert.Equal(0L, data.Sql("select count(*) from leavemaster"))
        Assert.Equal({"ANITA SHARMA"}, f.cmbname.Items.Cast(Of Object).Select(Function(o) CStr(o)).ToArray())
        Assert.Equal({"S U C C E S S - E N T R Y", "S U C C E S S  D E L E T E"}, data.Messages.ToArray())
    End Sub

    <Fact>
    Public Sub FetalStudyKeepsItsHeartRateText()
        LogIn("HOSPITAL_PATHO")
        fs.homepage.UltrasoundToolStripMenuItem.PerformClick()
        fs.ultrasoundpage.Button4.PerformClick()
        Dim f = fs.fetalstudyreport
        f.txtname.Text = "SITA DEVI"
        f.txtage.Text = "28"
        f.txtgender.Text = "FEMALE"
        f.txtftheartrate.Text = "142 B/M"
        data.Answer = DialogResult.Yes
        f.Button3.PerformClick()
        Assert.DoesNotContain("Data type mismatch in criteria expression.", data.Messages)
        Assert.Equal("142 B/M", data.Sql("select ftheartrate from fetalstudy where entryno=1 and patientname='SITA DEVI'"))
        Assert.Equal("2", f.txtentryno.Text)
    End Sub

    ' An update of a saved study that cannot be saved (its payment left empty) keeps the study.
    <Fact>
    Public Sub FetalStudyUpdateThatFailsKeepsTheSavedStudy()
        LogIn("HOSPITAL_PATHO")
        fs.homepage.UltrasoundToolStripMenuItem.PerformClick()
        fs.ultrasoundpage.Button4.PerformClick()
        Dim f = fs.fetalstudyreport
        f.txtname.Text = "SITA DEVI"
        f.txtftheartrate.Text = "142 B/M"
        data.Answer = DialogResult.Yes
        f.Button3.PerformClick()
        f.Close()
        fs.ultrasoundpage.Button4.PerformClick()
        f = fs.fetalstudyreport
        f.cmbrednoedit.SelectedIndex = 0
        f.ComboBox2.SelectedIndex = 0
        Assert.Equal("142 B/M", f.txtftheartrate.Text)
        f.txtftheartrate.Text = "150 B/M"
        f.txtpayment.Text = ""
        f.Button4.PerformClick()
        Assert.Equal("Conversion from string """" to type 'Double' is not valid.", data.Messages.Last())
        Assert.Equal("142 B/M", data.Sql("select ftheartrate from fetalstudy where entryno=1 and patientname='SITA DEVI'"))
    End Sub

    ' An update of a saved pregnancy report that cannot be saved (its entry number box emptied) keeps the report.
    <Fact>
    Public Sub PregnancyReportUpdateThatFailsKeepsTheSavedReport()
        LogIn("HOSPITAL_PATHO")
        fs.homepage.UltrasoundToolStripMenuItem.PerformClick()
        fs.ultrasoundpage.Button2.PerformClick()
        Dim f = fs.wholeabdomnewithpregnancy
        f.txtregno.Text = "7"
        f.txtname.Text = "SITA DEVI"
        f.txtimp1.Text = "SINGLE LIVE FETUS"
        data.Answer = DialogResult.Yes
        f.Button3.PerformClick()
        f.Close()
        fs.ultrasoundpage.Button2.PerformClick()
        f = fs.wholeabdomnewithpregnancy
        f.cmbrednoedit.SelectedIndex = 0
        f.cmbentryno.SelectedIndex = 0
        Assert.Equal("SINGLE LIVE FETUS", f.txtimp1.Text)
        f.txtimp1.Text = "TWIN LIVE FETUSES"
        f.txtentryno.Text = ""
        f.Button4.PerformClick()
        Assert.Equal("Data type mismatch in criteria expression.", data.Messages.Last())
        Assert.Equal("SINGLE LIVE FETUS", data.Sql("select imp1 from wholeabdomenpregnancy where entryno=1 and patientname='SITA DEVI'"))
    End Sub

    ' A saved ultrasound entry reopened from the list keeps its own remarks, and an update saves them.
    <Fact>
    Public Sub UltrasoundEntryReopenedKeepsItsRemarks()
        data.Sql("insert into testname (testid, testname, testgroup) values (7, 'LIVER SCAN', 'ULTRASOUND')")
        data.Sql("insert into testnamedetail (parameter, normalvalue, testid, ascno) values ('LIVER', 'NORMAL SIZE', 7, 1)")
        data.Sql("insert into ultrasoundreport values ('LIVER', 'ENLARGED', '1', '7', '5', '1', '17-12-2026', 'SELF')")
        LogIn("HOSPITAL_PATHO")
        fs.homepage.UltrasoundToolStripMenuItem.PerformClick()
        fs.ultrasoundpage.PrintReportToolStripMenuItem.PerformClick()
        Dim f = fs.ultrasoundtestprint
        f.ComboBox3.SelectedIndex = 0
        Assert.Equal("LIVER SCAN", f.ComboBox2.Text)
        Assert.Equal("ENLARGED", f.DataGridView1.Rows(0).Cells(1).Value)
        f.Button3.PerformClick()
        Assert.Equal("ENLARGED", data.Sql("select remarksname from ultrasoundreport where entryno='1'"))
    End Sub

    ' Another test's report picked by its number in the Whole Abdomen screen is neither replaced
    ' by Update nor erased by Delete.
    <Fact>
    Public Sub WholeAbdomenKeepsAnotherTestsReport()
        data.Sql("insert into newultrasoundreport values (1, 'Lower Abdomen', '2026-12-17 00:00:00', 'MR', 'RAVI KUMAR', '40', 'DR MEHTA', 'UTERUS NORMAL')")
        LogIn("HOSPITAL_PATHO")
        fs.homepage.UltrasoundToolStripMenuItem.PerformClick()
        fs.ultrasoundpage.NewToolStripMenuItem.PerformClick()
        fs.newultrasound.txtname.Text = "SITA DEVI"
        fs.ultrasoundpage.Button1.PerformClick()
        Dim f = fs.wholeabdomen
        f.ComboBox1.SelectedIndex = 0
        f.Button2.PerformClick()
        f.Button3.PerformClick()
        Assert.Equal("UTERUS NORMAL", "" & data.Sql("select group_concat(testdetail) from newultrasoundreport where sno=1"))
    End Sub

    ' The van loading report offers the series of the sale bills, each ticked.
    <Fact>
    Public Sub VanLoadingReportListsTheSaleSeries()
        data.Sql("insert into saleentry (entryno, invno, series) values (1, '1', 'A')")
        LogIn("ACCOUNTS")
        fs.accountwork.VToolStripMenuItem.PerformClick()
        Dim f = fs.vanlading
        Assert.Empty(data.Messages.Where(Function(m) m.Contains("no such column")))
        Assert.Equal({"A"}, f.chkinvtype.Items.Cast(Of Object)().Select(Function(x) CStr(x)))
        Assert.True(f.chkinvtype.GetItemChecked(0))
    End Sub

    ' Types each "control=value" pair's value (when one is given) into the named control of the
    ' form and presses Enter there, as a user moves through the bill.
    Private Shared Sub Enter(f As Form, ParamArray steps As String())
        For Each s In steps
            Dim p = s.Split("="c)
            Dim c = f.Controls.Find(p(0), True)(0)
            If p.Length > 1 Then c.Text = p(1)
            c.Focus()
            For Each m In {"OnKeyDown", "OnKeyUp"}
                GetType(Control).GetMethod(m, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {New KeyEventArgs(Keys.Enter)})
            Next
        Next
    End Sub

    <Fact>
    Public Sub PointOfSaleCreditNoteIsSaved()
        data.Sql("insert into financialyeardate (startdate, enddate) values ('2026-04-01 00:00:00', '2027-03-31 00:00:00')")
        data.Sql("insert into accountnameentry values (1, 'PARTY-SUNDRY DEB', 'RAM TRADERS', 'MAIN ROAD', '', '', '', '9876500001', '', '', '', '', '', 0, 0, 0, '', '', '', '', 0, '', '', '2026-12-01 00:00:00', '')")
        data.Sql("insert into productname (serialno, groupname, productname, companyname, unitname, pack1, pack2, hsncode, purtax, saletax, barcodeno, packqty, minqty, Qty_Loose, Qty, totallooseqty, SaleRate, cesstaxper, cesstaxamt) values (1, 'GENERAL', 'TOMATO KETCHUP', 'RAM TRADERS', 'PCS', '1', 1, '2103', '12', '12', '890100001', 1, 0, '0', 0, 0, 110, 0, 0)")
        data.Sql("insert into stockentry (productname, serialno, batchno, expirydate, oppqty, opploose, mrprate, salerate, traderate, purrate, scheme, disper, batchmfgname, totalstock, stockvalue, batchbarcode, netsalerate, netpurrate, costrate) values ('TOMATO KETCHUP', 0, '0', '2026-12-10 00:00:00', 0, 0, 120, 110, 100, 80, '0', 0, '0', 10, 800, '1PB-501', 89.6, 80, 80)")
        LogIn("ACCOUNTS")
        fs.accountwork.CredinoteToolStripMenuItem.PerformClick()
        fs.pointofcreditnoteupdate.Button8.PerformClick()
        Dim f = fs.salewhosaleposcreditnote
        Enter(f, "txtname=RAM TRADERS", "txtaddress1=STATION ROAD", "txtaddress2", "txtmobileno=9876500002",
              "txtproductname=TOMATO KETCHUP", "txtsalerate=110", "txtqty=2", "txtdisper=0", "txtdisamt", "txttaxper=12")
        f.Button6.PerformClick()
        data.Answer = DialogResult.Yes
        f.Button4.PerformClick()
        Assert.Contains("<---- Success ---->", data.Messages)
        Assert.Equal(246.0, data.Sql("select netamt from creditnoteentry where accountname='RAM TRADERS' and mobileno='9876500002' and entrytype='SALE-POS'"))
        Assert.Equal(1L, data.Sql("select count(*) from creditnotedetail where productname='TOMATO KETCHUP' and saleqty=2 and salerate=110"))
    End Sub

    ' Today's credit note of two lines, opened for update from the Credinote list with Enter, shows
    ' its 2 items.
    <Fact>
    Public Sub CreditNoteOpenedForUpdateCountsItsLines()
        data.Sql("insert into creditnoteentry (entryno, invno, invdate, accountname, netamt) values (1, '1', '" & Date.Today.ToString("yyyy-MM-dd") & " 00:00:00', 'RAM TRADERS', 246)")
        For Each n In {1, 2}
            data.Sql("insert into creditnotedetail (ascno, productname, saleqty, entryno) values (" & n & ", 'TOMATO KETCHUP', " & n & ", 1)")
        Next
        LogIn("ACCOUNTS")
        fs.accountwork.CredinoteToolStripMenuItem.PerformClick()
        Dim l = fs.pointofcreditnoteupdate
        l.DataGridView1registrationrpt.CurrentCell = l.DataGridView1registrationrpt.Rows(0).Cells(0)
        Enter(l, "DataGridView1registrationrpt")
        Assert.Equal("2", fs.salewhosaleposcreditnote.lblnoofitem.Text)
    End Sub

    ' A new patient with two medicines: the registration, the OPD visit and both medicine lines.
    <Fact>
    Public Sub OpdPrescriptionOfANewPatientWithTwoMedicinesIsSaved()
        LogIn("HOSPITAL_PATHO")
        fs.homepage.DoctorPrecribeWithHistoryToolStripMenuItem.PerformClick()
        Dim f = fs.drprecribeentrydetail
        f.Button1.PerformClick()
        f.txtname.Text = "RAVI KUMAR"
        f.txtage.Text = "46"
        f.cmbgender.Text = "MALE"
        f.cmbrefby.Text = "DR MEHTA"
        f.txtpaidfee.Text = "300"
        For Each m In {"PARACETAMOL 500", "CETIRIZINE 10"}
            f.cmbmedicine.Text = m
            f.cmbdays.Text = "5 DAYS"
            f.cmbtime.Text = "1-0-1"
            f.cnbdose.Text = "AFTER FOOD"
            f.Button3.PerformClick()
        Next
        data.Answer = DialogResult.Yes
        f.btnsavenew.PerformClick()
        Assert.Equal("RAVI KUMAR", data.Sql("select namepatient from registration where regid=1 and consltant='DR MEHTA'"))
        Assert.Equal(1L, data.Sql("select count(*) from opd where opdidno=1"))
        Assert.Equal(2L, data.Sql("select count(*) from opddetail where patientname='RAVI KUMAR' and days='5 DAYS'"))
        Assert.Equal(2L, data.Sql("select count(*) from dischargemedicine where patientname='RAVI KUMAR' and doctorname='DR MEHTA'"))
    End Sub
End Class
