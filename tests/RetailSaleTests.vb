Imports System.Reflection
Imports Xunit

' The retail sale screen saleentry and the classic wholesale screen saleentrywho, opened from the
' accounts dashboard on a data file set up by the setup screen, with an account and a stock batch.
Public Class RetailSaleTests
    Implements IDisposable

    Private ReadOnly data As New ProgramData(runSetup:=True)
    Private ReadOnly fs As tortanix.My.MyProject.MyForms = tortanix.My.MyProject.Forms

    Public Sub New()
        data.Sql("insert into companyinfo (companyname, address1, address2) values ('TEST SHOP', 'ADDRESS 1', 'ADDRESS 2')")
        data.Sql("update companyinfo set " & String.Join(", ", Enumerable.Range(3, 17).Select(Function(i) "[" & data.ColumnName("companyinfo", i) & "]=''")))
        data.Sql("insert into financialyeardate (startdate, enddate) values ('2026-04-01 00:00:00', '2027-03-31 00:00:00')")
        data.Sql("insert into accountnameentry values (1, 'PARTY-SUNDRY DEB', 'RAM TRADERS', 'MAIN ROAD', '', '', '', '9876500001', '', '', '', '', '', 0, 0, 0, '', '', '', '', 0, '', '', '2026-12-01 00:00:00', '')")
        data.Sql("insert into productname (serialno, groupname, productname, companyname, unitname, pack1, pack2, hsncode, purtax, saletax, barcodeno, packqty, minqty, Qty_Loose, Qty, totallooseqty, SaleRate, cesstaxper, cesstaxamt) values (1, 'GENERAL', 'TOMATO KETCHUP', 'RAM TRADERS', 'PCS', '1', 1, '2103', '12', '12', '890100001', 1, 0, '0', 0, 0, 110, 0, 0)")
        data.Sql("insert into stockentry (productname, serialno, batchno, expirydate, oppqty, opploose, mrprate, salerate, traderate, purrate, scheme, disper, batchmfgname, totalstock, stockvalue, batchbarcode, netsalerate, netpurrate, costrate) values ('TOMATO KETCHUP', 0, 'B1', '2027-03-10 00:00:00', 10, 0, 120, 110, 100, 80, '0', 0, '0', 10, 800, 'B1', 110, 80, 80)")
        LogIn()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        data.Dispose()
    End Sub

    Private Sub LogIn()
        data.Sql("update login set type='ACCOUNTS'")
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
    End Sub

    Private Shared Sub Enter(f As Form, ParamArray steps As String())
        For Each s In steps
            Dim p = s.Split("="c)
            Dim c = f.Controls.Find(p(0), True)(0)
            If p.Length > 1 Then c.Text = p(1)
            Key(c, Keys.Enter)
        Next
    End Sub

    ' Saves one bill of each quantity on the screen as it stands.
    Private Shared Sub SaveBills(f As tortanix.saleentrywhopos, ParamArray qtys As Integer())
        For Each q In qtys
            f.txtname.Text = "RAM TRADERS"
            f.cmbinvmode.Text = "CREDIT"
            Enter(f, "txtproductname=TOMATO KETCHUP", "DataGridView1ALLNOBATCH", "txtsalerate=110", "txtqty=" & q)
            f.Button1.PerformClick()
        Next
    End Sub

    <Fact>
    Public Sub TwoRetailBillsShowInTheSaleReportLedgerAndDayBook()
        fs.accountwork.EntryToolStripMenuItem.PerformClick()
        SaveBills(fs.saleentry, 1, 2)
        Assert.Equal("1:123 2:246", data.Sql("select group_concat(cast(entryno as int) || ':' || cast(netamt as int), ' ') from saleentry where entrytype='SALE' and accountname='RAM TRADERS'"))
        Assert.Equal(7.0, data.Sql("select totalstock from stockentry where productname='TOMATO KETCHUP'"))
        fs.accountwork.btnsalereportretail.PerformClick()
        fs.salereport.Button1.PerformClick()
        Assert.Equal({"1 RAM TRADERS", "2 RAM TRADERS"}, fs.salereport.DataGridView1registrationrpt.Rows.Cast(Of DataGridViewRow).Where(Function(r) CStr(r.Cells(9).Value) = "SALE-R").Select(Function(r) r.Cells(8).Value & " " & r.Cells(2).Value).ToArray())
        fs.accountwork.DayBookToolStripMenuItem1.PerformClick()
        fs.daybookreportwindow.ComboBox1.Text = "SALE"
        fs.daybookreportwindow.Button1.PerformClick()
        Assert.Equal(2, fs.daybook.DataGridView1.Rows.Cast(Of DataGridViewRow).Count(Function(r) CStr(r.Cells(2).Value) = "SALE"))
        fs.ladgeraccountsingle.txtname.Text = "RAM TRADERS"
        fs.ladgeraccountsingle.Show()
        fs.ladgeraccountsingle.Button2.PerformClick()
        Assert.Equal({"SALE 1 123", "SALE 2 246"}, fs.ladgeraccountsingle.DataGridView1.Rows.Cast(Of DataGridViewRow).Where(Function(r) CStr(r.Cells(1).Value) = "SALE").Select(Function(r) r.Cells(1).Value & " " & r.Cells(2).Value & " " & r.Cells(3).Value).ToArray())
    End Sub

    <Fact>
    Public Sub RetailBillOpenedFromTheSaleReportIsUpdated()
        fs.accountwork.EntryToolStripMenuItem.PerformClick()
        SaveBills(fs.saleentry, 2)
        fs.accountwork.btnsalereportretail.PerformClick()
        fs.salereport.Button1.PerformClick()
        Key(fs.salereport.DataGridView1registrationrpt, Keys.Enter)
        Dim f = fs.saleentry
        Assert.Equal("246", f.txtnetamt.Text)
        Enter(f, "txtproductname=TOMATO KETCHUP", "DataGridView1ALLNOBATCH", "txtsalerate=110", "txtqty=1")
        f.Button2.PerformClick()
        Assert.Equal(370.0, data.Sql("select netamt from saleentry where entryno=1"))
        Assert.Equal("123.2 246.4, 123.2 123.2", data.Sql("select group_concat(netrate || ' ' || netamt, ', ') from saleentrydetail where entryno=1"))
        Assert.Equal(3.0, data.Sql("select sum(saleqty) from saleentrydetail where entryno=1"))
        Assert.Equal(7.0, data.Sql("select totalstock from stockentry where productname='TOMATO KETCHUP'"))
    End Sub

    ' Sale Report's invoice search for a number no bill has empties the list; Enter pressed and
    ' released there opens nothing and fails nowhere.
    <Fact>
    Public Sub EnterOnAnEmptiedSaleReportOpensNothing()
        fs.accountwork.EntryToolStripMenuItem.PerformClick()
        SaveBills(fs.saleentry, 1)
        fs.accountwork.btnsalereportretail.PerformClick()
        fs.salereport.Button1.PerformClick()
        Dim g = fs.salereport.DataGridView1registrationrpt
        fs.salereport.TextBox2.Text = "9"
        data.Messages.Clear()
        Key(g, Keys.Enter)
        GetType(Control).GetMethod("OnKeyUp", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(g, {New KeyEventArgs(Keys.Enter)})
        Assert.Equal(0, g.Rows.Count)
        Assert.Empty(data.Messages)
    End Sub

    ' A bill found by its number is listed once, and deleting it takes its amount off the total.
    <Fact>
    Public Sub RetailBillFoundByNumberIsListedOnceAndDeleted()
        data.Sql("update userlock set saledelmed=0 where username='Admin'")
        fs.accountwork.EntryToolStripMenuItem.PerformClick()
        SaveBills(fs.saleentry, 1)
        fs.accountwork.UpdateBillWithEstimateSaleToolStripMenuItem.PerformClick()
        Dim f = fs.salewithestupdate
        Enter(f, "TextBox1=1")
        f.Button1.PerformClick()
        Assert.Equal("1 123", String.Join(" ", f.DataGridView1registrationrpt.Rows.Count, f.txtnetamt.Text))
        Key(f.DataGridView1registrationrpt, Keys.Delete)
        Assert.Equal("0 0", String.Join(" ", f.DataGridView1registrationrpt.Rows.Count, f.txtnetamt.Text))
        Assert.Equal(0L, data.Sql("select count(*) from saleentry"))
    End Sub

    ' A bill whose invoice number differs from its entry number (A1 against 1, as Bill Replace
    ' numbers it), found by that number and opened with Enter, shows invoice number A1; so it does
    ' opened from the Sale Update list, the bill finder and the Sale Report.
    <Fact>
    Public Sub RetailBillFoundByNumberOpensWithItsInvoiceNumber()
        fs.accountwork.EntryToolStripMenuItem.PerformClick()
        SaveBills(fs.saleentry, 1)
        data.Sql("update saleentry set invno='A1'")
        fs.accountwork.UpdateBillWithEstimateSaleToolStripMenuItem.PerformClick()
        Dim f = fs.salewithestupdate
        Enter(f, "TextBox1=A1")
        f.Button1.PerformClick()
        Key(f.DataGridView1registrationrpt, Keys.Enter)
        Assert.Equal({"A1", "1"}, {fs.saleentry.txtinvno.Text, fs.saleentry.txtentryno.Text})
        Dim opened As New List(Of String)
        fs.accountwork.UpdateToolStripMenuItem.PerformClick()
        Enter(fs.saleupdate, "TextBox1=A1")
        fs.saleupdate.Button1.PerformClick()
        Key(fs.saleupdate.DataGridView1registrationrpt, Keys.Enter)
        opened.Add(fs.saleentry.txtinvno.Text)
        fs.realtimebillopen.Show()
        fs.realtimebillopen.lblbillopentype.Text = "SALERET"
        fs.realtimebillopen.TextBox1.Text = "A1"
        fs.realtimebillopen.Button1.PerformClick()
        Key(fs.realtimebillopen.DataGridView1registrationrpt, Keys.Enter)
        opened.Add(fs.saleentry.txtinvno.Text)
        fs.accountwork.btnsalereportretail.PerformClick()
        fs.salereport.Button1.PerformClick()
        Key(fs.salereport.DataGridView1registrationrpt, Keys.Enter)
        opened.Add(fs.saleentry.txtinvno.Text)
        Assert.Equal({"A1", "A1", "A1"}, opened)
    End Sub

    Private Shared Sub Click(l As LinkLabel)
        GetType(LinkLabel).GetMethod("OnLinkClicked", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(l, {New LinkLabelLinkClickedEventArgs(l.Links(0))})
    End Sub

    <Fact>
    Public Sub WholesaleBillOpenedFromTheSaleUpdateListIsUpdated()
        Click(fs.accountwork.linksalewho)
        SaveBills(fs.saleentrywho, 1)
        Click(fs.accountwork.LinkLabel1)
        fs.salewhosaleupdate.Button1.PerformClick()
        Key(fs.salewhosaleupdate.DataGridView1registrationrpt, Keys.Enter)
        Dim f = fs.saleentrywho
        Enter(f, "txtproductname=TOMATO KETCHUP", "DataGridView1ALLNOBATCH", "txtsalerate=110", "txtqty=2")
        f.Button2.PerformClick()
        Assert.Equal(370.0, data.Sql("select netamt from saleentrywho where entryno=1"))
        Assert.Equal(3.0, data.Sql("select sum(saleqty) from salewhosaledetail where entryno=1"))
        Assert.Equal(7.0, data.Sql("select totalstock from stockentry where productname='TOMATO KETCHUP'"))
    End Sub

    ' A wholesale bill of 1, opened from the Sale Update list and updated twice unchanged, keeps a
    ' total quantity of 1 on its line and leaves 9 in stock.
    <Fact>
    Public Sub WholesaleBillUpdatedTwiceKeepsItsTotalQuantity()
        Click(fs.accountwork.linksalewho)
        SaveBills(fs.saleentrywho, 1)
        Click(fs.accountwork.LinkLabel1)
        fs.salewhosaleupdate.Button1.PerformClick()
        Key(fs.salewhosaleupdate.DataGridView1registrationrpt, Keys.Enter)
        Dim f = fs.saleentrywho
        f.Button2.PerformClick()
        f.Button2.PerformClick()
        Assert.Equal({1.0, 9.0}, {Val(f.DataGridView1.Rows(0).Cells(11).Value), data.Sql("select totalstock from stockentry where productname='TOMATO KETCHUP'")})
    End Sub

    ' On the Sale Retails list, a wholesale bill (which leaves the cash column empty) opened with
    ' Enter after a point-of-sale bill with a GST number and ship-to shows its own blank cash,
    ' GST number and ship-to.
    <Fact>
    Public Sub WholesaleBillOpenedOnTheRetailListShowsItsOwnHeader()
        Click(fs.accountwork.linksalewho)
        SaveBills(fs.saleentrywho, 1)
        fs.accountwork.SaleRetailsToolStripMenuItem.PerformClick()
        fs.salepointofsaleupdatejms.Button8.PerformClick()
        Dim f = fs.salewhosaleposjms
        f.txtname.Text = "RAM TRADERS"
        Enter(f, "txtproductname=TOMATO KETCHUP", "txtsalerate=110", "txtqty=1", "txtdisper", "txtdisamt", "txttaxper")
        f.Button6.PerformClick()
        f.txtgstno.Text = "29ABCDE1234F1Z5"
        f.RichTextBox2shipto.Text = "GODOWN ROAD"
        f.Button4.PerformClick()
        Dim l = fs.salepointofsaleupdatejms
        l.cmbshowtype.Text = "ALL"
        l.Button2.PerformClick()
        For Each r In {0, 1}
            l.DataGridView1registrationrpt.CurrentCell = l.DataGridView1registrationrpt.Rows(r).Cells(0)
            Key(l.DataGridView1registrationrpt, Keys.Enter)
        Next
        Assert.Equal({"1", "", "", ""}, {f.txtentryno.Text, f.txtcash.Text, f.txtgstno.Text, f.RichTextBox2shipto.Text})
    End Sub

    ' Enter on the update list of a day with no bills opens nothing.
    <Fact>
    Public Sub EnterOnAnEmptySaleUpdateListOpensNothing()
        Click(fs.accountwork.LinkLabel1)
        fs.salewhosaleupdate.Button1.PerformClick()
        Key(fs.salewhosaleupdate.DataGridView1registrationrpt, Keys.Enter)
        Assert.Equal(0, fs.salewhosaleupdate.DataGridView1registrationrpt.Rows.Count)
    End Sub

    <Fact>
    Public Sub TwoClassicBillsAreNumbered1And2()
        Click(fs.accountwork.linksalewho)
        SaveBills(fs.saleentrywho, 1, 1)
        Assert.Equal("1 2", data.Sql("select group_concat(cast(invno as int), ' ') from saleentrywho where invseries='T/'"))
    End Sub

    ' Two classic bills of a series typed in, which has no counter yet, are numbered 1 and 2.
    <Fact>
    Public Sub TwoClassicBillsOfANewSeriesAreNumbered1And2()
        Click(fs.accountwork.linksalewho)
        fs.saleentrywho.txtseries.Text = "B/"
        SaveBills(fs.saleentrywho, 1, 1)
        Assert.Equal("1 2", data.Sql("select group_concat(cast(invno as int), ' ') from saleentrywho where invseries='B/'"))
    End Sub

    ' Presses Enter on the first report row of the type in cell 9, as a user opens a bill from a report.
    Private Shared Sub Open(g As DataGridView, type As String)
        g.CurrentCell = g.Rows.Cast(Of DataGridViewRow).First(Function(r) "" & r.Cells(9).Value = type).Cells(0)
        Key(g, Keys.Enter)
    End Sub

    ' Updates of an opened credit note or purchase bill need the user's row of the User Control screen.
    <Fact>
    Public Sub CreditNoteOpenedFromTheSaleReportIsUpdated()
        data.Sql("update userlock set saledelmed=0 where username='Admin'")
        fs.homepage.NewToolStripMenuItem4.PerformClick()
        Enter(fs.creditnoteentry, "DateTimePicker3entry", "txtname=RAM TRADERS", "txtaddress1", "txtaddress2", "txtmobileno", "ComboBox1",
              "txtproductname=TOMATO KETCHUP", "txtsalerate=110", "txtqty=2", "txtdisper", "txtdisamt", "txttaxper")
        fs.creditnoteentry.Button6.PerformClick()
        fs.creditnoteentry.Button1save.PerformClick()
        fs.creditnoteentry.Close()
        fs.accountwork.btnsalereportretail.PerformClick()
        fs.salereport.Button1.PerformClick()
        Open(fs.salereport.DataGridView1registrationrpt, "CN")
        fs.creditnoteentry.DataGridView1itemsale.Rows(0).Cells(4).Value = 3
        fs.creditnoteentry.Button2update.PerformClick()
        Assert.Equal(370.0, data.Sql("select netamt from creditnoteentry where entryno=1"))
        Assert.Equal("3 369.6 B1", data.Sql("select cast(saleqty as int) || ' ' || netamt || ' ' || batchno from creditnotedetail where entryno=1"))
    End Sub

    ' Accounts' Retail Stock Pack And Amt screen: a sold line of 3 packs of 10 and 2 loose for 330
    ' at 12% tax, shown from the bills (Pakka) and from the estimates (Kacha), has 32 loose units
    ' and a net rate of 11.55 a unit (369.6 / 32).
    <Fact>
    Public Sub RetailStockPackScreenShowsTheNetRatePerLooseUnit()
        data.Sql("update productname set pack2=10")
        For Each t In {"saleentrydetail", "saleentrydetailest"}
            data.Sql("insert into " & t & " (productname, batchno, saleqty, salefree, amount, totaldis, onamt, entryno) values ('TOMATO KETCHUP', 'B1', 3, 2, 330, 0, 330, 1)")
        Next
        fs.accountwork.RetailStockPackAndAmtToolStripMenuItem.PerformClick()
        Dim f = fs.retailstockpackandamterror
        For Each b In {f.Button1, f.Button6}
            b.PerformClick()
            Dim r = f.DataGridView1.Rows(0)
            Assert.Equal({32.0, 11.55}, {CDbl(r.Cells(9).Value), Math.Round(CDbl(r.Cells(11).Value), 2)})
        Next
    End Sub

    ' On the same screen, Update Loose Qty Kacha after Show All Out Stock Kacha writes the 12 loose
    ' units of an estimate line of 1 pack of 10 and 2 loose to that estimate line, and leaves the bill
    ' line of the same number as it was.
    <Fact>
    Public Sub RetailStockPackScreenWritesTheKachaLooseQtyToTheEstimate()
        data.Sql("update productname set pack2=10")
        data.Sql("insert into saleentrydetail (productname, batchno, saleqty, salefree, amount, totaldis, onamt, entryno, totalloose) values ('TOMATO KETCHUP', 'B1', 3, 0, 330, 0, 330, 1, 30)")
        data.Sql("insert into saleentrydetailest (productname, batchno, saleqty, salefree, amount, totaldis, onamt, entryno, totalloose) values ('TOMATO KETCHUP', 'B1', 1, 2, 110, 0, 110, 1, 0)")
        fs.accountwork.RetailStockPackAndAmtToolStripMenuItem.PerformClick()
        Dim f = fs.retailstockpackandamterror
        f.Button6.PerformClick()
        f.Button2.PerformClick()
        Assert.Equal({12.0, 30.0}, {data.Sql("select totalloose from saleentrydetailest"), data.Sql("select totalloose from saleentrydetail")})
    End Sub

    <Fact>
    Public Sub PurchaseBillOpenedFromThePurchaseReportIsUpdated()
        data.Sql("update userlock set saledelmed=0 where username='Admin'")
        Click(fs.accountwork.LinkLabel2)
        Enter(fs.purchaseentry, "txtname=RAM TRADERS", "txtaddress1", "txtaddress2", "txtmobileno", "ComboBox1",
              "txtproductname=TOMATO KETCHUP", "txtmrp=120", "txtpurrate=80", "txtqty=5", "txtdisper", "txtdisamt", "txttaxper=12",
              "txtsaleratepur=110", "txttraderate=100")
        fs.purchaseentry.Button6.PerformClick()
        fs.purchaseentry.txtinvnoparty.Text = "PB-9"
        fs.purchaseentry.Button1.PerformClick()
        fs.purchaseentry.Close()
        data.Sql("update purchaseentry set entrytype='PUR'") ' as the purchase save writes it
        fs.accountwork.btnpurreport.PerformClick()
        fs.purreport.Button1.PerformClick()
        Open(fs.purreport.DataGridView1registrationrpt, "PUR")
        fs.purchaseentry.DataGridView1.Rows(0).Cells(4).Value = 6
        fs.purchaseentry.Button2.PerformClick()
        Assert.Equal("DO YOU WANT TO UPDATE", data.Messages.Last())
        Assert.Equal(537.6, data.Sql("select netamt from purchaseentry where entryno=1 and invno='PB-9'"))
        Assert.Equal("6 537.6 110", data.Sql("select cast(saleqty as int) || ' ' || netamt || ' ' || cast(salerate as int) from purchaseentrydetail where entryno=1"))
        Assert.Equal(16.0, data.Sql("select sum(totalstock) from stockentry where productname='TOMATO KETCHUP'"))
    End Sub
End Class
