Imports System.Reflection
Imports Xunit

' Sale returns, opened bills, the retail sale's party balance, the quotation, the return's and the
' wholesale bill's party balance, the lab bill's net, the balance after bill deletes, returns and
' stock-out bills saved on a default printer, the quotation's update, a quantity changed in an
' opened quotation's grid and point-of-sale bills saved with fast print on, each through its menu
' on a data file set up by the setup screen, with an account, a product and a stock batch of 10.
Public Class BillAndBalanceTests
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
        data.Sql("update userlock set saledelmed=0, purdelmed=0 where username='Admin'")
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

    Private Function Stock() As Object
        Return data.Sql("select totalstock from stockentry where productname='TOMATO KETCHUP'")
    End Function

    ' Two medicine returns of 2 and 3 (246 and 370) from Accounts' Sale Return menu, saved with the
    ' print-option screen open (on a default printer the preview prints and closes itself once its
    ' Show has returned, and the save goes on to its log row and reset), put 5 back into
    ' stock and take their amounts off the party's balance of 1000; the second, deleted from the
    ' Credinote list, takes its 3 out and puts its 370 back; the first, opened from the sale report
    ' and updated to 4 (493), takes its 2 out again and puts the 4 in, and its 246 back onto the
    ' balance and the 493 off.
    <Fact>
    Public Sub MedicineReturnsPutTheirQuantityBackIntoStock()
        data.Sql("update accountnameentry set balanceamt=1000")
        LogIn("ACCOUNTS")
        For Each q In {2, 3}
            fs.accountwork.NewToolStripMenuItem7.PerformClick()
            Enter(fs.creditnoteentry, "DateTimePicker3entry", "txtname=RAM TRADERS", "txtaddress1", "txtaddress2", "txtmobileno", "ComboBox1",
                  "txtproductname=TOMATO KETCHUP", "txtsalerate=110", "txtqty=" & q, "txtdisper", "txtdisamt", "txttaxper")
            fs.creditnoteentry.Button6.PerformClick()
            fs.printoptionpos.Show()
            fs.creditnoteentry.Button1save.PerformClick()
            fs.creditnoteentry.Close()
        Next
        Dim balance = Function() data.Sql("select balanceamt from accountnameentry where accname='RAM TRADERS'")
        Assert.Equal({15.0, 384.0}, {Stock(), balance()})
        fs.accountwork.CredinoteToolStripMenuItem.PerformClick()
        Dim l = fs.pointofcreditnoteupdate
        l.cmbsearchtype.Text = "NAME"
        l.txtsearchname.Text = "RAM TRADERS"
        l.Button7.PerformClick()
        l.DataGridView1registrationrpt.CurrentCell = l.DataGridView1registrationrpt.Rows(0).Cells(0)
        Key(l.DataGridView1registrationrpt, Keys.Delete)
        fs.salewhosaleposcreditnote.btndel.PerformClick()
        Assert.Equal({12.0, 754.0}, {Stock(), balance()})
        fs.accountwork.btnsalereportretail.PerformClick()
        fs.salereport.Button1.PerformClick()
        Dim g = fs.salereport.DataGridView1registrationrpt
        g.CurrentCell = g.Rows.Cast(Of DataGridViewRow).First(Function(r) "" & r.Cells(9).Value = "CN").Cells(0)
        Key(g, Keys.Enter)
        fs.creditnoteentry.DataGridView1itemsale.Rows(0).Cells(4).Value = 4
        fs.creditnoteentry.Button2update.PerformClick()
        Assert.Equal({14.0, 507.0}, {Stock(), balance()})
    End Sub

    ' Two vegetable returns of 2 and 3 put 5 back into stock; an update of the first from the
    ' return list keeps it.
    <Fact>
    Public Sub VegetableReturnsPutTheirQuantityBackIntoStock()
        LogIn("VEG_WORK")
        For Each q In {2, 3}
            fs.greenvegetablework.SaleReturnCnToolStripMenuItem.PerformClick()
            Dim f = fs.salegrennvegreturn
            f.txtinvnoparty.Text = "7" & q
            f.txtname.Text = "RAM TRADERS"
            f.txtproductname.Text = "TOMATO KETCHUP"
            f.txtcode.Text = "B1"
            f.txtcarry.Text = "PCS"
            f.txtqty.Text = q
            f.txtsalerate.Text = "100"
            f.Button1.PerformClick()
            f.Button5.PerformClick()
            f.Close()
        Next
        Assert.Equal(15.0, Stock())
        Assert.Equal(5.0, data.Sql("select sum(qty) from salegreenvegdetailsreturn where productname='TOMATO KETCHUP'"))
        fs.greenvegetablework.SaleReturnCnEditToolStripMenuItem.PerformClick()
        Key(fs.saleupdatevegetablereturn.DataGridView1registrationrpt, Keys.Enter)
        fs.salegrennvegreturn.txtnameedit.Text = "RAM"
        fs.salegrennvegreturn.Button4.PerformClick()
        Assert.Equal(15.0, Stock())
    End Sub

    ' A vegetable return of two lines with labour 10 and 20, its grid's labour cell then left (which
    ' totals the grid again), is saved with 30 as its labour total.
    <Fact>
    Public Sub VegetableReturnSavesTheLabourOfEveryLine()
        LogIn("VEG_WORK")
        fs.greenvegetablework.SaleReturnCnToolStripMenuItem.PerformClick()
        Dim f = fs.salegrennvegreturn
        f.txtinvnoparty.Text = "74"
        f.txtname.Text = "RAM TRADERS"
        For Each l In {"10", "20"}
            f.txtproductname.Text = "TOMATO KETCHUP"
            f.txtcode.Text = "B1"
            f.txtcarry.Text = "PCS"
            f.txtqty.Text = "2"
            f.txtweight.Text = "3"
            f.txtsalerate.Text = "100"
            f.txtlabour.Text = l
            f.Button1.PerformClick()
        Next
        GetType(DataGridView).GetMethod("OnCellValidated", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f.DataGridView1, {New DataGridViewCellEventArgs(9, 1)})
        f.Button5.PerformClick()
        Assert.Equal("630 30", data.Sql("select cast(totalamt as int) || ' ' || cast(totaltaxamt as int) from salegreenvegreturn"))
    End Sub

    ' A vegetable return line of weight 3 with a less amount of 10 typed before its rate of 100 is
    ' saved at 290.
    <Fact>
    Public Sub VegetableReturnKeepsTheLessAmountWhenTheRateIsTypedAfterIt()
        LogIn("VEG_WORK")
        fs.greenvegetablework.SaleReturnCnToolStripMenuItem.PerformClick()
        Dim f = fs.salegrennvegreturn
        f.txtinvnoparty.Text = "75"
        f.txtname.Text = "RAM TRADERS"
        f.txtproductname.Text = "TOMATO KETCHUP"
        f.txtcode.Text = "B1"
        f.txtcarry.Text = "PCS"
        f.txtqty.Text = "2"
        f.txtweight.Text = "3"
        f.txtlessamt.Text = "10"
        f.txtsalerate.Text = "100"
        f.Button1.PerformClick()
        f.Button5.PerformClick()
        Assert.Equal(290L, data.Sql("select cast(totalamt as int) from salegreenvegreturn"))
    End Sub

    ' A wholesale bill of 2 listed by Sale Report (W)'s party search opens on Enter, its line in the
    ' screen's order (net rate 123.2, net amount 246.4) and kept so when its series cell is edited,
    ' and a line of 1 added updates it, and the party's balance, to 370.
    <Fact>
    Public Sub WholesaleBillOpensFromSaleReportW()
        LogIn("ACCOUNTS")
        GetType(LinkLabel).GetMethod("OnLinkClicked", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(fs.accountwork.linksalewho, {New LinkLabelLinkClickedEventArgs(fs.accountwork.linksalewho.Links(0))})
        Dim f = fs.saleentrywho
        f.txtname.Text = "RAM TRADERS"
        f.cmbinvmode.Text = "CREDIT"
        Enter(f, "txtproductname=TOMATO KETCHUP", "DataGridView1ALLNOBATCH", "txtsalerate=110", "txtqty=2")
        f.Button1.PerformClick()
        f.Close()
        fs.accountwork.SaleReportToolStripMenuItem3.PerformClick()
        fs.salereportwholsale.TextBox3.Text = "RAM"
        Key(fs.salereportwholsale.DataGridView1registrationrpt, Keys.Enter)
        f = fs.saleentrywho
        Assert.Equal({"1", "246", "123.2 246.4"}, {f.txtentryno.Text, f.txtnetamt.Text, f.DataGridView1.Rows(0).Cells(15).Value & " " & f.DataGridView1.Rows(0).Cells(16).Value})
        f.DataGridView1.Rows(0).Cells(28).Value = "B"
        Enter(f, "txtproductname=TOMATO KETCHUP", "DataGridView1ALLNOBATCH", "txtsalerate=110", "txtqty=1")
        f.Button2.PerformClick()
        Assert.Equal({370.0, 370.0}, {data.Sql("select netamt from saleentrywho where entryno=1"), data.Sql("select balanceamt from accountnameentry where accname='RAM TRADERS'")})
        Assert.Equal("123.2 246.4, 123.2 123.2", data.Sql("select group_concat(netrate || ' ' || netamt, ', ') from salewhosaledetail where entryno=1"))
    End Sub

    ' A retail bill of 1 (123) and a wholesale bill of 2 (246), each number 1: Sale Report (W)'s
    ' invoice search for 1 lists the wholesale bill and totals it, not the retail one.
    <Fact>
    Public Sub SaleReportWInvoiceSearchListsTheWholesaleBill()
        LogIn("ACCOUNTS")
        fs.accountwork.EntryToolStripMenuItem.PerformClick()
        Dim r = fs.saleentry
        r.txtname.Text = "RAM TRADERS"
        r.cmbinvmode.Text = "CREDIT"
        Enter(r, "txtproductname=TOMATO KETCHUP", "DataGridView1ALLNOBATCH", "txtsalerate=110", "txtqty=1")
        r.Button1.PerformClick()
        r.Close()
        GetType(LinkLabel).GetMethod("OnLinkClicked", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(fs.accountwork.linksalewho, {New LinkLabelLinkClickedEventArgs(fs.accountwork.linksalewho.Links(0))})
        Dim f = fs.saleentrywho
        f.txtname.Text = "RAM TRADERS"
        f.cmbinvmode.Text = "CREDIT"
        Enter(f, "txtproductname=TOMATO KETCHUP", "DataGridView1ALLNOBATCH", "txtsalerate=110", "txtqty=2")
        f.Button1.PerformClick()
        f.Close()
        fs.accountwork.SaleReportToolStripMenuItem3.PerformClick()
        Dim w = fs.salereportwholsale
        w.TextBox2.Text = "1"
        Assert.Equal("[1 RAM TRADERS 246] 220", String.Join(" ", w.DataGridView1registrationrpt.Rows.Cast(Of DataGridViewRow).Select(Function(x) "[" & x.Cells(1).Value & " " & x.Cells(2).Value & " " & x.Cells(5).Value & "]")) & " " & w.txttotalamt.Text)
    End Sub

    ' Two point-of-sale bills of 1 and 2 and two purchases of 1 and 2 for the party; the second
    ' bill, deleted from the sale list, and the second purchase, from the purchase list, leave the
    ' balance at the remaining bills: 123 less the purchases' 269, then 123 less 90.
    <Fact>
    Public Sub DeletedBillsLeaveTheRemainingBillsInTheBalance()
        LogIn("ACCOUNTS")
        For Each q In {1, 2}
            fs.accountwork.SaleToolStripMenuItem2.PerformClick()
            fs.salepointofsaleupdate.Button8.PerformClick()
            Enter(fs.salewhosalepos, "txtname=RAM TRADERS", "txtproductname=TOMATO KETCHUP", "txtsalerate=110", "txtqty=" & q, "txtdisper", "txtdisamt", "txttaxper")
            fs.salewhosalepos.Button6.PerformClick()
            fs.salewhosalepos.btnsave.PerformClick()
            fs.salewhosalepos.Close()
            fs.accountwork.PurchaseToolStripMenuItem1.PerformClick()
            fs.pointofpurchaseupdate.Button8.PerformClick()
            Enter(fs.purwhosalepos, "txtname=RAM TRADERS", "txtproductname=TOMATO KETCHUP", "txtmrp=120", "txtpurrate=80", "txtqty=" & q, "txtdisper", "txtdisamt", "txttaxper=12", "txtsaleratepur=110", "txttraderate=100")
            fs.purwhosalepos.Button6.PerformClick()
            fs.purwhosalepos.txtinvnopur.Text = "PB-" & q
            fs.purwhosalepos.btnsave.PerformClick()
            fs.pointofpurchaseupdate.Close()
        Next
        Dim balance = Function() data.Sql("select balanceamt from accountnameentry where accname='RAM TRADERS'")
        Dim l = fs.salepointofsaleupdate
        l.cmbsearchtype.Text = "NAME"
        l.txtsearchname.Text = "RAM TRADERS"
        l.Button7.PerformClick()
        l.DataGridView1registrationrpt.CurrentCell = l.DataGridView1registrationrpt.Rows(0).Cells(0)
        l.Button6.PerformClick()
        fs.salewhosalepos.btndel.PerformClick()
        Dim afterSale = balance()
        fs.accountwork.PurchaseToolStripMenuItem1.PerformClick()
        Key(fs.pointofpurchaseupdate.DataGridView1registrationrpt, Keys.Delete)
        fs.purwhosalepos.btndel.PerformClick()
        Assert.Equal({-146.0, 33.0}, {afterSale, balance()})
    End Sub

    ' A cash credit note of 2 (246.40, rounded off to 246) from Credinote > New is paid in full:
    ' it stores 246 received and leaves the party's balance at 0.
    <Fact>
    Public Sub CashCreditNoteIsTakenInFull()
        LogIn("ACCOUNTS")
        fs.accountwork.CredinoteToolStripMenuItem.PerformClick()
        fs.pointofcreditnoteupdate.Button8.PerformClick()
        Dim f = fs.salewhosaleposcreditnote
        f.cmbbilltype.Text = "Cash"
        Enter(f, "txtname=RAM TRADERS", "txtproductname=TOMATO KETCHUP", "txtsalerate=110", "txtqty=2", "txtdisper", "txtdisamt", "txttaxper")
        f.Button6.PerformClick()
        f.Button4.PerformClick()
        Assert.Contains("<---- Success ---->", data.Messages)
        Assert.Equal({246.0, 246.0, 0.0}, {data.Sql("select netamt from creditnoteentry"), data.Sql("select receiveamt from creditnoteentry"), data.Sql("select balanceamt from accountnameentry where accname='RAM TRADERS'")})
    End Sub

    ' Enters a credit-note line of TOMATO KETCHUP, qty in the batch given, at 110.
    Private Shared Sub CreditNoteLine(f As tortanix.salewhosaleposcreditnote, batch As String, qty As Integer)
        Enter(f, "txtproductname=TOMATO KETCHUP", "txtsalerate=110", "txtqty=" & qty, "txtdisper", "txtdisamt", "txttaxper")
        f.txtbatchno.Text = batch
        f.Button6.PerformClick()
    End Sub

    ' Credinote > Update, on a note of 2 in batch B1 and 3 in B2 (stock 12 and 3): the B2 line,
    ' removed with Delete in the grid, takes its 3 back out of stock (0, not 3) and out of the
    ' note's stored lines, which keep only B1.
    <Fact>
    Public Sub CreditNoteLineRemovedOnUpdateTakesItsStockOut()
        data.Sql("insert into stockentry (productname, serialno, batchno, expirydate, oppqty, opploose, mrprate, salerate, traderate, purrate, scheme, disper, batchmfgname, totalstock, stockvalue, batchbarcode, netsalerate, netpurrate, costrate) select productname, serialno, 'B2', expirydate, oppqty, opploose, mrprate, salerate, traderate, purrate, scheme, disper, batchmfgname, 0, stockvalue, 'B2', netsalerate, netpurrate, costrate from stockentry")
        LogIn("ACCOUNTS")
        fs.accountwork.CredinoteToolStripMenuItem.PerformClick()
        fs.pointofcreditnoteupdate.Button8.PerformClick()
        Dim f = fs.salewhosaleposcreditnote
        f.txtname.Text = "RAM TRADERS"
        CreditNoteLine(f, "B1", 2)
        CreditNoteLine(f, "B2", 3)
        f.Button4.PerformClick()
        fs.pointofcreditnoteupdate.Close()
        fs.accountwork.CredinoteToolStripMenuItem.PerformClick()
        Dim l = fs.pointofcreditnoteupdate
        l.cmbsearchtype.Text = "NAME"
        l.txtsearchname.Text = "RAM TRADERS"
        l.Button7.PerformClick()
        l.DataGridView1registrationrpt.CurrentCell = l.DataGridView1registrationrpt.Rows(0).Cells(0)
        Key(l.DataGridView1registrationrpt, Keys.Return)
        Dim u = fs.salewhosaleposcreditnote
        u.DataGridView1sale.CurrentCell = u.DataGridView1sale.Rows(1).Cells(0)
        Key(u.DataGridView1sale, Keys.Delete)
        u.Button2.PerformClick()
        Assert.Equal("B1 12.0,B2 0.0", data.Sql("select group_concat(batchno || ' ' || totalstock) from (select * from stockentry order by batchno)"))
        Assert.Equal("B1", data.Sql("select group_concat(batchno) from creditnotedetail"))
    End Sub

    ' Credinote > New: a line of 4 in B1 (10 in stock), removed with Delete before the note is
    ' saved, leaves B1 at 12 (not 16) when the note is saved with a line of 2.
    <Fact>
    Public Sub CreditNoteLineRemovedBeforeSavingLeavesItsStock()
        LogIn("ACCOUNTS")
        fs.accountwork.CredinoteToolStripMenuItem.PerformClick()
        fs.pointofcreditnoteupdate.Button8.PerformClick()
        Dim f = fs.salewhosaleposcreditnote
        f.txtname.Text = "RAM TRADERS"
        CreditNoteLine(f, "B1", 4)
        f.DataGridView1sale.CurrentCell = f.DataGridView1sale.Rows(0).Cells(0)
        Key(f.DataGridView1sale, Keys.Delete)
        CreditNoteLine(f, "B1", 2)
        f.Button4.PerformClick()
        Assert.Equal(12.0, Stock())
    End Sub

    ' With barcode billing on, a credit note's barcode that matches no product fills nothing in.
    <Fact>
    Public Sub CreditNoteSkipsAnUnknownBarcode()
        LogIn("ACCOUNTS")
        fs.accountwork.CredinoteToolStripMenuItem.PerformClick()
        fs.pointofcreditnoteupdate.Button8.PerformClick()
        Dim f = fs.salewhosaleposcreditnote
        f.chkbarcodebill.Checked = True
        Enter(f, "txtproductname=999")
        Assert.Equal("999", f.txtproductname.Text)
    End Sub

    ' A point-of-sale bill of 1 (123) from Accounts' Sale Retails screen, for a party with an
    ' opening credit of 100 and no opening debit, puts the party's balance at 23.
    <Fact>
    Public Sub RetailScreenBillCountsTheOpeningCredit()
        data.Sql("update accountnameentry set oppdr=NULL, oppcr=100 where accname='RAM TRADERS'")
        LogIn("ACCOUNTS")
        fs.accountwork.SaleRetailsToolStripMenuItem.PerformClick()
        fs.salepointofsaleupdatejms.Button8.PerformClick()
        Dim f = fs.salewhosaleposjms
        f.txtname.Text = "RAM TRADERS"
        Enter(f, "txtproductname=TOMATO KETCHUP", "txtsalerate=110", "txtqty=1", "txtdisper", "txtdisamt", "txttaxper")
        f.Button6.PerformClick()
        f.Button4.PerformClick()
        Assert.Equal({123.0, 23.0}, {data.Sql("select netamt from saleentrywho"), data.Sql("select balanceamt from accountnameentry where accname='RAM TRADERS'")})
    End Sub

    ' On the same screen, a bill for a party with no e-mail and a batch with no barcode (both null,
    ' as columns added by a software update leave older rows) is printed, its line in the print
    ' table.
    <Fact>
    Public Sub RetailScreenPrintsABillWithEmptyFields()
        data.Sql("update accountnameentry set emailno=NULL where accname='RAM TRADERS'")
        data.Sql("update stockentry set batchbarcode=NULL where productname='TOMATO KETCHUP'")
        LogIn("ACCOUNTS")
        fs.accountwork.SaleRetailsToolStripMenuItem.PerformClick()
        fs.salepointofsaleupdatejms.Button8.PerformClick()
        Dim f = fs.salewhosaleposjms
        f.txtname.Text = "RAM TRADERS"
        Enter(f, "txtproductname=TOMATO KETCHUP", "txtsalerate=110", "txtqty=1", "txtdisper", "txtdisamt", "txttaxper")
        f.Button6.PerformClick()
        f.Button4.PerformClick()
        Assert.Equal("TOMATO KETCHUP", data.Sql("select group_concat(r42) from reporta"))
    End Sub

    ' On the same screen in barcode billing, a barcode that matches no product leaves the box as
    ' typed, and the product's own barcode then fills its name and a quantity of 1.
    <Fact>
    Public Sub RetailScreenSkipsAnUnknownBarcode()
        LogIn("ACCOUNTS")
        fs.accountwork.SaleRetailsToolStripMenuItem.PerformClick()
        fs.salepointofsaleupdatejms.Button8.PerformClick()
        Dim f = fs.salewhosaleposjms
        f.chkbarcodebill.Checked = True
        Enter(f, "txtproductname=999")
        Assert.Equal("999", f.txtproductname.Text)
        Enter(f, "txtproductname=890100001")
        Assert.Equal({"TOMATO KETCHUP", "1"}, {f.txtproductname.Text, f.txtqty.Text})
    End Sub

    ' On the same screen and on a new credit note, Shift pressed in the name box (for a capital
    ' letter) after "RAM " shows no error box, and after RAM TRADERS shows the party's address.
    <Fact>
    Public Sub ShiftInThePartyNameShowsNoErrorForAPartName()
        LogIn("ACCOUNTS")
        fs.accountwork.SaleRetailsToolStripMenuItem.PerformClick()
        fs.salepointofsaleupdatejms.Button8.PerformClick()
        fs.accountwork.CredinoteToolStripMenuItem.PerformClick()
        fs.pointofcreditnoteupdate.Button8.PerformClick()
        data.Messages.Clear()
        For Each f In {CType(fs.salewhosaleposjms, Form), fs.salewhosaleposcreditnote}
            Dim n = f.Controls.Find("txtname", True)(0)
            n.Text = "RAM "
            Key(n, Keys.ShiftKey)
            n.Text = "RAM TRADERS"
            Key(n, Keys.ShiftKey)
        Next
        Assert.Equal({"MAIN ROAD", "MAIN ROAD"}, {fs.salewhosaleposjms.lbladd1.Text, fs.salewhosaleposcreditnote.lbladd1.Text})
        Assert.Empty(data.Messages)
    End Sub

    ' On the same screen with Item Details & Desc ticked, a line of 1 at 110 with 12% tax, given a
    ' quantity of 2 in the grid, shows 220 and its 26.4 tax once in the footers and a net of 246.4;
    ' a second line of 1, clicked in the grid and saved, leaves the bill at its 369.6, rounded off
    ' to 370.
    <Fact>
    Public Sub RetailScreenGridEditCountsEachLineOnce()
        LogIn("ACCOUNTS")
        fs.accountwork.SaleRetailsToolStripMenuItem.PerformClick()
        fs.salepointofsaleupdatejms.Button8.PerformClick()
        Dim f = fs.salewhosaleposjms
        f.txtname.Text = "RAM TRADERS"
        Enter(f, "txtproductname=TOMATO KETCHUP", "txtsalerate=110", "txtqty=1", "txtdisper", "txtdisamt", "txttaxper")
        f.Button6.PerformClick()
        f.CheckBox4.Checked = True
        f.DataGridView1sale.Rows(0).Cells(4).Value = 2
        Assert.Equal({"220", "26.4", "246.4"}, {f.txtamountfooter.Text, f.txttaxamtfooter.Text, f.txtnetamt.Text})
        Enter(f, "txtproductname=TOMATO KETCHUP", "txtsalerate=110", "txtqty=1", "txtdisper", "txtdisamt", "txttaxper")
        f.Button6.PerformClick()
        GetType(DataGridView).GetMethod("OnCellClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f.DataGridView1sale, {New DataGridViewCellEventArgs(4, 1)})
        f.Button4.PerformClick()
        Assert.Equal(370.0, data.Sql("select netamt from saleentrywho"))
    End Sub

    ' On the same screen, a line at 110 less 10% with 12% tax, its quantity then typed as 2 under
    ' calculation T and as 3 under N, shows the amount after discount (198) and after discount
    ' with tax (332.64).
    <Fact>
    Public Sub RetailScreenAmountFollowsTheCalculationWhenTheQuantityChanges()
        LogIn("ACCOUNTS")
        fs.accountwork.SaleRetailsToolStripMenuItem.PerformClick()
        fs.salepointofsaleupdatejms.Button8.PerformClick()
        Dim f = fs.salewhosaleposjms
        Enter(f, "txtproductname=TOMATO KETCHUP", "txtsalerate=110", "txtqty=1", "txtdisper=10", "txtdisamt", "txttaxper")
        f.lblcalculation.Text = "T"
        f.txtqty.Text = "2"
        Assert.Equal("198", f.txtamount.Text)
        f.lblcalculation.Text = "N"
        f.txtqty.Text = "3"
        Assert.Equal("332.64", f.txtamount.Text)
    End Sub

    ' On Accounts' Sale point-of-sale screen with Item Details & Desc ticked, a line of 1 at 110
    ' with 12% tax, given a quantity of 2 in the grid, shows 220 and its 26.4 tax once in the
    ' footers and a net of 246.4; a second line of 1, clicked in the grid and saved, leaves the bill
    ' at its 369.6, rounded off to 370.
    <Fact>
    Public Sub PointOfSaleGridEditCountsEachLineOnce()
        LogIn("ACCOUNTS")
        fs.accountwork.SaleToolStripMenuItem2.PerformClick()
        fs.salepointofsaleupdate.Button8.PerformClick()
        Dim f = fs.salewhosalepos
        Enter(f, "txtname=RAM TRADERS", "txtproductname=TOMATO KETCHUP", "txtsalerate=110", "txtqty=1", "txtdisper", "txtdisamt", "txttaxper")
        f.Button6.PerformClick()
        f.CheckBox4.Checked = True
        f.DataGridView1sale.Rows(0).Cells(4).Value = 2
        Assert.Equal({"220", "26.4", "246.4"}, {f.txtamountfooter.Text, f.txttaxamtfooter.Text, f.txtnetamt.Text})
        Enter(f, "txtproductname=TOMATO KETCHUP", "txtsalerate=110", "txtqty=1", "txtdisper", "txtdisamt", "txttaxper")
        f.Button6.PerformClick()
        GetType(DataGridView).GetMethod("OnCellClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f.DataGridView1sale, {New DataGridViewCellEventArgs(4, 1)})
        f.btnsave.PerformClick()
        Assert.Equal(370.0, data.Sql("select netamt from saleentrywho"))
    End Sub

    ' The same on a new credit note: 220 and 26.4 tax once in the footers, a net of 246.4, and a
    ' second line of 1, clicked in the grid and saved, leaves the bill at 370.
    <Fact>
    Public Sub CreditNoteGridEditCountsEachLineOnce()
        LogIn("ACCOUNTS")
        fs.accountwork.CredinoteToolStripMenuItem.PerformClick()
        fs.pointofcreditnoteupdate.Button8.PerformClick()
        Dim f = fs.salewhosaleposcreditnote
        Enter(f, "txtname=RAM TRADERS", "txtproductname=TOMATO KETCHUP", "txtsalerate=110", "txtqty=1", "txtdisper", "txtdisamt", "txttaxper")
        f.Button6.PerformClick()
        f.CheckBox4.Checked = True
        f.DataGridView1sale.Rows(0).Cells(4).Value = 2
        Assert.Equal({"220", "26.4", "246.4"}, {f.txtamountfooter.Text, f.txttaxamtfooter.Text, f.txtnetamt.Text})
        Enter(f, "txtproductname=TOMATO KETCHUP", "txtsalerate=110", "txtqty=1", "txtdisper", "txtdisamt", "txttaxper")
        f.Button6.PerformClick()
        GetType(DataGridView).GetMethod("OnCellClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f.DataGridView1sale, {New DataGridViewCellEventArgs(4, 1)})
        f.Button4.PerformClick()
        Assert.Equal(370.0, data.Sql("select netamt from creditnoteentry"))
    End Sub

    ' Enters a line of 1 at 110 and, after R in the grid, a return line of 2 at 110, then ticks
    ' Item Details & Desc and types 3 as the return line's quantity in the grid.
    Private Shared Sub ReturnLineGivenThree(f As Form)
        Dim g = CType(f.Controls.Find("DataGridView1sale", True)(0), DataGridView)
        f.Controls.Find("txtname", True)(0).Text = "RAM TRADERS"
        Enter(f, "txtproductname=TOMATO KETCHUP", "txtsalerate=110", "txtqty=1", "txtdisper", "txtdisamt", "txttaxper")
        CType(f.Controls.Find("Button6", True)(0), Button).PerformClick()
        g.CurrentCell = g.Rows(0).Cells(0)
        Key(g, Keys.R)
        Enter(f, "txtproductname=TOMATO KETCHUP", "txtsalerate=110", "txtqty=2", "txtdisper", "txtdisamt", "txttaxper")
        CType(f.Controls.Find("Button6", True)(0), Button).PerformClick()
        CType(f.Controls.Find("CheckBox4", True)(0), CheckBox).Checked = True
        g.Rows(2).Cells(4).Value = 3
    End Sub

    ' A return line of 2 at 110 with 12% tax, given 3 in the grid, shows a return of 369.6 (330
    ' and its 39.6 tax), not 39.6 from the tax alone (the actual-rate cell summed before holds 0
    ' here): on a new credit note, on Sale Retails and on Sale point-of-sale.
    <Fact>
    Public Sub ReturnLineEditedInTheGridCountsItsQuantity()
        LogIn("ACCOUNTS")
        fs.accountwork.CredinoteToolStripMenuItem.PerformClick()
        fs.pointofcreditnoteupdate.Button8.PerformClick()
        ReturnLineGivenThree(fs.salewhosaleposcreditnote)
        fs.accountwork.SaleRetailsToolStripMenuItem.PerformClick()
        fs.salepointofsaleupdatejms.Button8.PerformClick()
        ReturnLineGivenThree(fs.salewhosaleposjms)
        fs.accountwork.SaleToolStripMenuItem2.PerformClick()
        fs.salepointofsaleupdate.Button8.PerformClick()
        ReturnLineGivenThree(fs.salewhosalepos)
        Assert.Equal({"369.6", "369.6", "369.6"}, {fs.salewhosaleposcreditnote.lblreturn.Text, fs.salewhosaleposjms.lblreturn.Text, fs.salewhosalepos.lblreturn.Text})
    End Sub

    ' The same on a new stock-out bill: 220 and 26.4 tax once in the footers, a net of 246.4, and
    ' a second line of 1, clicked in the grid and saved, leaves the bill at 370.
    <Fact>
    Public Sub StockOutGridEditCountsEachLineOnce()
        LogIn("ACCOUNTS")
        fs.accountwork.StockOutPosToolStripMenuItem.PerformClick()
        fs.estimateoutpointofsaleupdate.Button8.PerformClick()
        Dim f = fs.estimateoutwhosalepos
        Enter(f, "txtname=RAM TRADERS", "txtproductname=TOMATO KETCHUP", "txtbatchno=B1", "txtsalerate=110", "txtqty=1", "txtdisper", "txtdisamt", "txttaxper=12", "txtfreeqty=0")
        f.Button6.PerformClick()
        f.CheckBox4.Checked = True
        f.DataGridView1sale.Rows(0).Cells(4).Value = 2
        Assert.Equal({"220", "26.4", "246.4"}, {f.txtamountfooter.Text, f.txttaxamtfooter.Text, f.txtnetamt.Text})
        Enter(f, "txtproductname=TOMATO KETCHUP", "txtbatchno=B1", "txtsalerate=110", "txtqty=1", "txtdisper", "txtdisamt", "txttaxper=12", "txtfreeqty=0")
        f.Button6.PerformClick()
        GetType(DataGridView).GetMethod("OnCellClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f.DataGridView1sale, {New DataGridViewCellEventArgs(4, 1)})
        f.cmbbilltype.Text = "Credit"
        f.btnsave.PerformClick()
        Assert.Equal(370.0, data.Sql("select netamt from saleentrywhoest"))
    End Sub

    ' A point-of-sale bill of 1 (123) for a party with an opening credit of 100 and no opening debit
    ' puts the party's balance at 23.
    <Fact>
    Public Sub PointOfSaleBillCountsTheOpeningCredit()
        data.Sql("update accountnameentry set oppdr=NULL, oppcr=100 where accname='RAM TRADERS'")
        LogIn("ACCOUNTS")
        fs.accountwork.SaleToolStripMenuItem2.PerformClick()
        fs.salepointofsaleupdate.Button8.PerformClick()
        Enter(fs.salewhosalepos, "txtname=RAM TRADERS", "txtproductname=TOMATO KETCHUP", "txtsalerate=110", "txtqty=1", "txtdisper", "txtdisamt", "txttaxper")
        fs.salewhosalepos.Button6.PerformClick()
        fs.salewhosalepos.btnsave.PerformClick()
        Assert.Equal({123.0, 23.0}, {data.Sql("select netamt from saleentrywho"), data.Sql("select balanceamt from accountnameentry where accname='RAM TRADERS'")})
    End Sub

    ' A point-of-sale bill of 1, opened from the party's ledger, given a quantity of 2 and updated, is
    ' stored at 246 and its screen closes with no error shown.
    <Fact>
    Public Sub UpdatedBillIsStoredAndItsScreenCloses()
        LogIn("ACCOUNTS")
        fs.accountwork.SaleToolStripMenuItem2.PerformClick()
        fs.salepointofsaleupdate.Button8.PerformClick()
        Enter(fs.salewhosalepos, "txtname=RAM TRADERS", "txtproductname=TOMATO KETCHUP", "txtsalerate=110", "txtqty=1", "txtdisper", "txtdisamt", "txttaxper")
        fs.salewhosalepos.Button6.PerformClick()
        fs.salewhosalepos.btnsave.PerformClick()
        fs.salewhosalepos.Close()
        Dim l = fs.ladgeraccountsingle
        l.txtname.Text = "RAM TRADERS"
        l.Show()
        l.Button2.PerformClick()
        l.DataGridView1.CurrentCell = l.DataGridView1.Rows.Cast(Of DataGridViewRow).First(Function(r) "" & r.Cells(1).Value = "SALE-POS").Cells(0)
        Key(l.DataGridView1, Keys.Enter)
        Dim f = fs.salewhosalepos
        f.DataGridView1sale.Rows(0).Cells(4).Value = 2
        data.Messages.Clear()
        f.btnupdate.PerformClick()
        Assert.Equal({"DO YOU WANT TO UPDATE", "SAVE SUCCESS [ DO YOU WANT TO PRINT ]... "}, data.Messages)
        Assert.False(f.Visible)
        Assert.Equal({246.0, 8.0}, {data.Sql("select netamt from saleentrywho where entryno=1"), data.Sql("select totalstock from stockentry where productname='TOMATO KETCHUP'")})
    End Sub

    ' Each F3 export of the payment totals on the sale list leaves the totals grid as it was.
    <Fact>
    Public Sub PaymentTotalsExportedTwiceKeepTheirRows()
        LogIn("ACCOUNTS")
        fs.accountwork.SaleToolStripMenuItem2.PerformClick()
        Dim g = fs.salepointofsaleupdate.DataGridView1
        Dim rows = g.Rows.Count
        Key(g, Keys.F3)
        Key(g, Keys.F3)
        Assert.Equal(rows, g.Rows.Count)
    End Sub

    ' With fast print on (as Setting > Software Setup stores it), two point-of-sale bills of 1 and 2
    ' (123 and 246) each raise the party's balance, each with its log row, "Success" and the reset
    ' to a blank bill under the next entry number; on a default printer each bill's preview has
    ' printed and closed (with no printer its print fails and it stays open).
    <Fact>
    Public Sub FastPrintedBillsRaiseThePartysBalance()
        data.Sql("update settingoption set fastprint='Y'")
        LogIn("ACCOUNTS")
        fs.accountwork.SaleToolStripMenuItem2.PerformClick()
        fs.salepointofsaleupdate.Button8.PerformClick()
        Dim f = fs.salewhosalepos
        For Each q In {1, 2}
            data.Messages.Clear()
            Enter(f, "txtname=RAM TRADERS", "txtproductname=TOMATO KETCHUP", "txtsalerate=110", "txtqty=" & q, "txtdisper", "txtdisamt", "txttaxper")
            f.Button6.PerformClick()
            f.btnsave.PerformClick()
            Assert.Equal({If(q = 1, 123.0, 369.0), CLng(q)}, {data.Sql("select balanceamt from accountnameentry where accname='RAM TRADERS'"), data.Sql("select count(*) from userwork where entrytype='POS-SALE'")})
            Assert.Contains("<---- Success ---->", data.Messages)
            Assert.Equal(Drawing.Printing.PrinterSettings.InstalledPrinters.Count = 0, Application.OpenForms.OfType(Of tortanix.printshow)().Any())
            Assert.Equal({" ", "0", CStr(q + 1)}, {f.txtname.Text, f.txtnetamt.Text, f.txtentryno.Text})
        Next
    End Sub

    ' Two stock-out bills of 1 and 2 (110 and 220) from Stock Out Retail > New, saved with the
    ' print-option screen open as the returns above, put the party's balance at 330.
    <Fact>
    Public Sub StockOutBillsRaiseThePartysBalance()
        LogIn("ACCOUNTS")
        For Each q In {1, 2}
            fs.accountwork.NewToolStripMenuItem13.PerformClick()
            Dim f = fs.saleentryretailest
            f.cmbinvmode.Text = "CREDIT"
            Enter(f, "txtname=RAM TRADERS", "txtproductname=TOMATO KETCHUP", "txtbatchno=B1", "txtsalerate=110", "txtqty=" & q, "txtdisper", "txtdisamt", "txttaxper", "txtfreeqty=0")
            f.Button6.PerformClick()
            fs.printoptionpos.Show()
            f.Button1.PerformClick()
            f.Close()
        Next
        Assert.Equal(330.0, data.Sql("select balanceamt from accountnameentry where accname='RAM TRADERS'"))
    End Sub

    ' Two medicine sales on credit (123 and 246) put the party's balance at 369.
    <Fact>
    Public Sub RetailSalesRaiseThePartysBalance()
        LogIn("HOSPITAL_PATHO")
        fs.homepage.NewToolStripMenuItem1.PerformClick()
        Dim f = fs.saleentry
        For Each q In {1, 2}
            f.txtname.Text = "RAM TRADERS"
            f.cmbinvmode.Text = "CREDIT"
            Enter(f, "txtproductname=TOMATO KETCHUP", "DataGridView1ALLNOBATCH", "txtsalerate=110", "txtqty=" & q)
            f.Button1.PerformClick()
        Next
        Assert.Equal(369.0, data.Sql("select balanceamt from accountnameentry where accname='RAM TRADERS'"))
    End Sub

    ' Two quotations, each of a line of 2 or 3 and a line of 1 at the product's rate of 110 from its
    ' stock, are saved with their lines; each, loaded from the bill list, has its second line's
    ' quantity typed as 4 in the grid (the line's amount and the bill follow) and is updated by Update
    ' and Print with its lines stored; the first, given yesterday's date and a party, is stored under
    ' that date, and its preview opened.
    <Fact>
    Public Sub TwoQuotationsAreSavedAndUpdated()
        LogIn("ACCOUNTS")
        fs.accountwork.QuotationToolStripMenuItem.PerformClick()
        Dim f = fs.posquotationentry
        For Each q In {2, 3}
            Enter(f, "cmbproductname=TOMATO KETCHUP", "txtqty=" & q, "cmbproductname=TOMATO KETCHUP", "txtqty=1")
            f.Button6.PerformClick()
        Next
        Assert.Equal("330 440", data.Sql("select group_concat(cast(salebillamt as int), ' ') from saleposdetailsqtn"))
        Assert.Equal(4L, data.Sql("select count(*) from saleposqnt"))
        f.Close()
        For n = 0 To 1
            fs.accountwork.QuotationToolStripMenuItem.PerformClick()
            f = fs.posquotationentry
            f.txtinvno.SelectedIndex = n
            If n = 0 Then
                f.DateTimePicker1.Value = Date.Today.AddDays(-1)
                Enter(f, "cmbpartyname=RAM TRADERS")
            End If
            Dim g = f.DataGridView1saleentry
            g.CurrentCell = g.Rows(1).Cells(2)
            GetType(DataGridView).GetMethod("OnCellClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(g, {New DataGridViewCellEventArgs(2, 1)})
            g.BeginEdit(True)
            g.EditingControl.Text = "4"
            g.EndEdit()
            Assert.Equal("440", "" & g.Rows(1).Cells(3).Value)
            Assert.Equal({"660", "770"}(n), f.txtbillamt.Text)
            f.Button2.PerformClick()
            If n = 0 Then Assert.True(fs.printshow.Visible)
            f.Close()
        Next
        Dim d = "'" & Date.Today.AddDays(-1).ToString("yyyy-MM-dd") & "'"
        Assert.Equal("1 RAM TRADERS 1, 2 COUNTER SALE 0", data.Sql("select group_concat(cast(invno as int) || ' ' || partyname || ' ' || (date(saledate) = " & d & "), ', ') from saleposdetailsqtn"))
        Assert.Equal("1 2 220 1, 1 4 440 1, 2 3 330 0, 2 4 440 0", data.Sql("select group_concat(cast(invno as int) || ' ' || cast(qty as int) || ' ' || cast(amountsale as int) || ' ' || (date(saledate) = " & d & "), ', ') from saleposqnt"))
    End Sub

    ' A lab bill of two tests picked from the test list (150 and 80) shows their sum, 230, as its net.
    <Fact>
    Public Sub SampleBillShowsTheSumOfItsTests()
        data.Sql("insert into samplesetup (billwisecalc) values ('N')")
        data.Sql("insert into registration (regid, namepatient, age, mob1, sex, consltant, refby, address1, manualregno, agemonth, ageday) values (1, 'RAVI KUMAR', '46', '9876543210', 'MALE', 'DR SHARMA', 'DR MEHTA', '12 MG ROAD', '', 0, 0)")
        data.Sql("insert into testname (testid, testname, codeoftest, nettestcost, testgroup, nameofchech) values (1, 'HAEMOGLOBIN', 'HB', 150, 'HAEMATOLOGY', 'HAEMATOLOGY'), (2, 'ESR', 'ESR', 80, 'HAEMATOLOGY', 'HAEMATOLOGY')")
        LogIn("HOSPITAL_PATHO")
        fs.homepage.NewToolStripMenuItem7.PerformClick()
        Enter(fs.sampleentry, "cmbregnoday=1")
        For i = 0 To 1
            Enter(fs.sampleentry, "cmbtestname=")
            fs.inventortestnamesample.DataGridView1.CurrentCell = fs.inventortestnamesample.DataGridView1.Rows(i).Cells(0)
            Key(fs.inventortestnamesample.DataGridView1, Keys.Enter)
        Next
        Assert.Equal("230", fs.sampleentry.txtnetamt.Text)
    End Sub

    ' A patient registered as the eye prescription writes it (src/drprescriptioneye.events.vb:17: no
    ' consultant, manual number or age in months and days) is loaded into a lab bill by number.
    <Fact>
    Public Sub SampleBillLoadsAPatientWithEmptyFields()
        data.Sql("insert into samplesetup (billwisecalc) values ('N')")
        data.Sql("insert into registration (regid, namepatient, refby, address1, mob1, age, sex) values (1, 'RAVI KUMAR', 'DR MEHTA', '12 MG ROAD', '9876543210', '46', 'MALE')")
        LogIn("HOSPITAL_PATHO")
        fs.homepage.NewToolStripMenuItem7.PerformClick()
        Enter(fs.sampleentry, "cmbregnoday=1")
        Assert.Equal("RAVI KUMAR 12 MG ROAD ", fs.sampleentry.cmbpatient.Text & " " & fs.sampleentry.txtaddress.Text & " " & fs.sampleentry.txtconsl.Text)
    End Sub
End Class
