Imports Xunit

' The data rules the jobs rest on, through the program's own screens: setup run again on a used
' data file, text dates read day first and found by #MM-dd-yyyy# ranges, amounts read back as
' numbers, and '' refused by a number column.
Public Class DataRulesTests
    Implements IDisposable

    Private ReadOnly data As New ProgramData(runSetup:=True)

    Public Sub Dispose() Implements IDisposable.Dispose
        data.Dispose()
    End Sub

    ' Setup's CREATEs and ALTERs fail on what is already there, inside their Try blocks, so the
    ' defaults that follow them are not written again over kept rows.
    <Fact>
    Public Sub SetupRunAgainKeepsTablesAndRows()
        data.Sql("insert into employname (fullname, remarkstiming) values ('RAVI', 'LATE 10 MIN')")
        Dim columns = data.Sql("select count(*) from pragma_table_info('employname')")
        Dim setup = tortanix.My.MyProject.Forms.updatesoftware
        setup.Show()
        setup.Button1.PerformClick()
        Assert.Equal("LATE 10 MIN", data.Sql("select remarkstiming from employname where fullname='RAVI'"))
        Assert.Equal(1L, data.Sql("select count(*) from employname"))
        Assert.Equal(columns, data.Sql("select count(*) from pragma_table_info('employname')"))
        Assert.Equal("<---- SUCCESS UPDATE NEW VERSION ----> ", data.Messages.Last())
        Assert.All(data.Messages.Take(data.Messages.Count - 1), Sub(m) Assert.Contains("already exists", m))
    End Sub

    ' Check-in writes the picker's short date into a date column; check-out finds the day with a
    ' #MM-dd-yyyy# range, and check-in compares it back as a date.
    <Fact>
    Public Sub CheckInDateIsReadDayFirstAndFoundByCheckOut()
        data.Sql("insert into employname (fullname) values ('RAVI')")
        Dim checkin = tortanix.My.MyProject.Forms.attandancein
        checkin.DateTimePicker1depa.Value = #1/2/2026#
        checkin.Show()
        checkin.Button1.PerformClick()
        Assert.Equal(#1/2/2026#, CDate(data.Sql("select attdate from staffattandance where staffname='RAVI'")))
        checkin.Button1.PerformClick()
        Assert.Equal({"TODAY ATTANTANCE SUCCESS", "NO ALLOW ATTANDANCE ALL READY CREATED"}, data.Messages)
        Dim checkout = tortanix.My.MyProject.Forms.attandancecheckout
        checkout.DateTimePicker1depa.Value = #1/2/2026#
        checkout.Show()
        Assert.Equal(1, checkout.DataGridView1.Rows.Count)
        Assert.Equal("RAVI", checkout.DataGridView1.Rows(0).Cells(0).Value)
    End Sub

    ' The day book's BETWEEN spans the year end as dates, and its totals add the amounts as
    ' numbers (text would be joined: "0.00" + "1500").
    <Fact>
    Public Sub DayBookFindsRowsAcrossTheYearEndAndAddsTheirAmounts()
        data.Sql("insert into accountnameentry (idno, accname) values (1, 'CASH')")
        data.Sql("insert into incomeexp (billno, dateentry, accountname, entrytype, incomeamt, expamt, remarks) values (1, '2026-01-02 00:00:00', 'CASH', 'RECEIPT', 1500, 0, ''), (2, '2025-12-10 00:00:00', 'CASH', 'VOUCHER', 0, 400, ''), (3, '2026-02-01 00:00:00', 'CASH', 'RECEIPT', 999, 0, '')")
        Dim f = tortanix.My.MyProject.Forms.daybookreportwindow
        f.Show()
        f.DateTimePicker1.Value = #12/1/2025#
        f.DateTimePicker2.Value = #1/31/2026#
        f.Button1.PerformClick()
        Dim book = tortanix.My.MyProject.Forms.daybook
        Assert.Empty(data.Messages)
        Assert.Equal(2, book.DataGridView1.Rows.Count)
        Assert.Equal(1500.0, Val(book.txtcramt.Text))
        Assert.Equal(400.0, Val(book.txtdramt.Text))
        Assert.Equal("1100", book.txtbalance.Text)
    End Sub

    ' A fee saved with its amount left empty: Jet refuses '' in the number column; the screen
    ' shows the message and lists no fee that was not saved.
    <Fact>
    Public Sub EmptyAmountIsRefusedByTheNumberColumn()
        Dim before = data.Sql("select count(*) from feesetup")
        Dim f = tortanix.My.MyProject.Forms.feesetup
        f.Show()
        Dim rows = f.DataGridView2.Rows.Count
        f.cmbpatienttype.Text = "NIGHT EMERGENCY"
        f.txtpaidfee.Text = ""
        f.Button5.PerformClick()
        Assert.StartsWith("Data type mismatch", data.Messages.Last())
        Assert.Equal(before, data.Sql("select count(*) from feesetup"))
        Assert.Equal(rows, f.DataGridView2.Rows.Count)
    End Sub

    ' The attendance report run twice for one day lists that day's row once, so Save does not
    ' store it twice.
    <Fact>
    Public Sub AttendanceReportRunTwiceListsTheDayOnce()
        data.Sql("insert into attanedance values ('2026-01-02 00:00:00', 'RAVI', 'STAFF', '02-Jan-2026', '10:00:00 AM', '06:00:00 PM', 'P')")
        Dim f = tortanix.My.MyProject.Forms.attendance
        f.Show()
        f.DateTimePicker2report.Value = #1/2/2026#
        f.Button3.PerformClick()
        f.Button3.PerformClick()
        Assert.Equal(1, f.DataGridView1att.Rows.Count)
        Assert.Equal("RAVI", f.DataGridView1att.Rows(0).Cells(1).Value)
    End Sub

    ' Setup run on a data file whose table lacks a column that setup adds: the default goes into
    ' the new column only, and the rows' other values stay as they were.
    <Fact>
    Public Sub SetupAddingPartyNameKeepsTheBillNumbers()
        data.Sql("insert into saleposdetails (invno, partyname) values (7, 'RAM')")
        data.Sql("alter table saleposdetails drop column partyname")
        Dim setup = tortanix.My.MyProject.Forms.updatesoftware
        setup.Show()
        setup.Button1.PerformClick()
        Assert.Equal(7.0, data.Sql("select invno from saleposdetails"))
        Assert.Equal("0", data.Sql("select partyname from saleposdetails"))
    End Sub

    <Fact>
    Public Sub SetupAddingLabourAmountGivesOldRowsZero()
        data.Sql("insert into salegreenvegdetails (productname, labouramt) values ('TOMATO', 5)")
        data.Sql("alter table salegreenvegdetails drop column labouramt")
        Dim setup = tortanix.My.MyProject.Forms.updatesoftware
        setup.Show()
        setup.Button1.PerformClick()
        Assert.Equal(0.0, data.Sql("select labouramt from salegreenvegdetails where productname='TOMATO'"))
    End Sub

    ' Setup renames the tax accounts to their rates: GST12 becomes 12.
    <Fact>
    Public Sub SetupRenamesTheGst12AccountTo12()
        data.Sql("insert into accountnameentry (accname) values ('GST12')")
        Dim setup = tortanix.My.MyProject.Forms.updatesoftware
        setup.Show()
        setup.Button1.PerformClick()
        Assert.Equal(1L, data.Sql("select count(*) from accountnameentry where accname='12'"))
        Assert.Equal(0L, data.Sql("select count(*) from accountnameentry where accname='5'"))
    End Sub

    ' Setup run on an older data file whose quotation lines lack ipddate: the column is added and
    ' each line keeps its own service date.
    <Fact>
    Public Sub SetupAddingIpdDateKeepsQuotationServiceDates()
        data.Sql("alter table ipdbillquatation drop column ipddate")
        data.Sql("insert into ipdbillquatation (servicename, servicedate) values ('DRESSING', '2026-01-02 00:00:00')")
        Dim setup = tortanix.My.MyProject.Forms.updatesoftware
        setup.Show()
        setup.Button1.PerformClick()
        Assert.Equal(#1/2/2026#, CDate(data.Sql("select servicedate from ipdbillquatation where servicename='DRESSING'")))
    End Sub

    ' Setup run on older tables that lack later columns: the default written after each ADD
    ' reaches the column just added, so the rows kept from before hold it, not Null.
    <Fact>
    Public Sub SetupFillsTheTreatmentColumnsItAddsToKeptRows()
        data.Sql("drop table treatmententry")
        data.Sql("create table treatmententry (servicename TEXT(255) COLLATE NOCASE)")
        data.Sql("insert into treatmententry values ('DRESSING')")
        Dim setup = tortanix.My.MyProject.Forms.updatesoftware
        setup.Show()
        setup.Button1.PerformClick()
        Assert.Equal("0 0 0", data.Sql("select ifnull(remarks, 'Null') || ' ' || ifnull(timeentry, 'Null') || ' ' || ifnull(doctorname, 'Null') from treatmententry where servicename='DRESSING'"))
    End Sub

    ' The same for a kept sale line's discount and a kept print format's head size.
    <Fact>
    Public Sub SetupFillsTheDiscountAndPrintColumnsItAddsToKeptRows()
        data.Sql("drop table saleentrydetail")
        data.Sql("create table saleentrydetail (ascno DOUBLE)")
        data.Sql("insert into saleentrydetail values (1)")
        data.Sql("drop table printsetupcui")
        data.Sql("create table printsetupcui (formatname TEXT(255) COLLATE NOCASE)")
        data.Sql("insert into printsetupcui values ('DEFULT')")
        Dim setup = tortanix.My.MyProject.Forms.updatesoftware
        setup.Show()
        setup.Button1.PerformClick()
        Assert.Equal("0.0", data.Sql("select ifnull(disper1 || '', 'Null') from saleentrydetail where ascno=1"))
        Assert.Equal("9", data.Sql("select ifnull(printheadsize, 'Null') from printsetupcui where formatname='DEFULT'"))
    End Sub

    ' Setup run on an older data file whose user rights rows lack userpassword: the column's
    ' 'Admin' goes to the built-in Admin alone, not to each kept user.
    <Fact>
    Public Sub SetupAddingUserPasswordGivesItToAdminAlone()
        data.Sql("alter table userlock drop column userpassword")
        data.Sql("insert into userlock (username) values ('RAVI')")
        Dim setup = tortanix.My.MyProject.Forms.updatesoftware
        setup.Show()
        setup.Button1.PerformClick()
        Assert.Equal("Admin", data.Sql("select userpassword from userlock where username='Admin'"))
        Assert.Equal(DBNull.Value, data.Sql("select userpassword from userlock where username='RAVI'"))
    End Sub
End Class
