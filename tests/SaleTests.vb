Imports System.Reflection
Imports Xunit

' The trading jobs: a purchase bill, a point-of-sale bill and a vegetable sale bill, each through
' the screen its menu opens, on a data file set up by the program's setup screen. The account and
' product masters and the financial year are test data put straight into the data file.
Public Class SaleTests
    Implements IDisposable

    Private ReadOnly data As New ProgramData(runSetup:=True)
    Private ReadOnly fs As tortanix.My.MyProject.MyForms = tortanix.My.MyProject.Forms

    Public Sub New()
        data.Sql("insert into companyinfo (companyname, address1, address2) values ('TEST SHOP', 'ADDRESS 1', 'ADDRESS 2')")
        data.Sql("update companyinfo set " & String.Join(", ", Enumerable.Range(3, 17).Select(Function(i) "[" & data.ColumnName("companyinfo", i) & "]=''")))
        data.Sql("insert into financialyeardate (startdate, enddate) values ('2026-04-01 00:00:00', '2027-03-31 00:00:00')")
        For Each acc In {"1, 'PARTY-SUNDRY DEB', 'RAM TRADERS'", "2, 'PARTY-SUNDRY CRE', 'SHYAM SUPPLIERS'"}
            data.Sql("insert into accountnameentry values (" & acc & ", 'MAIN ROAD', '', '', '', '9876500001', '', '', '', '', '', 0, 0, 0, '', '', '', '', 0, '', '', '2026-12-01 00:00:00', '')")
        Next
        data.Sql("insert into productname (serialno, groupname, productname, companyname, unitname, pack1, pack2, hsncode, purtax, saletax, barcodeno, packqty, minqty, Qty_Loose, Qty, totallooseqty, SaleRate, cesstaxper, cesstaxamt) values (1, 'GENERAL', 'TOMATO KETCHUP', 'RAM TRADERS', 'PCS', '1', 1, '2103', '12', '12', '890100001', 1, 0, '0', 0, 0, 110, 0, 0)")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        data.Dispose()
    End Sub

    ' Logs in as a user of the given type, answering No to the stock-maintenance prompt.
    Private Sub LogIn(type As String)
        data.Sql("update login set type='" & type & "'")
        data.Answer = DialogResult.No
        fs.login.Show()
        fs.login.txtuserid.Text = "Admin"
        fs.login.Txtpassword.Text = "Admin"
        fs.login.btnform1ok.PerformClick()
        data.Answer = DialogResult.Yes
    End Sub

    ' Puts a stock batch of the product into the data file, as a purchase leaves it.
    Private Sub Stock(qty As Integer)
        data.Sql("insert into stockentry (productname, serialno, batchno, expirydate, oppqty, opploose, mrprate, salerate, traderate, purrate, scheme, disper, batchmfgname, totalstock, stockvalue, batchbarcode, netsalerate, netpurrate, costrate) values ('TOMATO KETCHUP', 0, '0', '2026-12-10 00:00:00', 0, 0, 120, 110, 100, 80, '0', 0, '0', " & qty & ", 800, '1PB-501', 89.6, 80, 80)")
    End Sub

    Private Shared Sub Key(c As Control, k As Keys)
        c.Focus()
        GetType(Control).GetMethod("OnKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {New KeyEventArgs(k)})
        If k = Keys.Enter Then GetType(Control).GetMethod("OnKeyPress", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {New KeyPressEventArgs(ChrW(13))})
        GetType(Control).GetMethod("OnKeyUp", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {New KeyEventArgs(k)})
    End Sub

    ' Types each "control=value" pair's value (when one is given) into the named control of the
    ' form and presses Enter there, as a user moves through the bill.
    Private Shared Sub Enter(f As Form, ParamArray steps As String())
        For Each s In steps
            Dim p = s.Split("="c)
            Dim c = f.Controls.Find(p(0), True)(0)
            If p.Length > 1 Then c.Text = p(1)
            Key(c, Keys.Enter)
        Next
    End Sub

    ' Opens a new purchase bill dated d for SHYAM SUPPLIERS.
    Private Function NewPurchase(d As Date) As tortanix.purwhosalepos
        LogIn("ACCOUNTS")
        fs.accountwork.PurchaseToolStripMenuItem1.PerformClick()
        fs.pointofpurchaseupdate.Button8.PerformClick()
        Dim f = fs.purwhosalepos
        f.DateTimePicker3entry.Value = d
        Enter(f, "DateTimePicker3entry", "txtname=SHYAM SUPPLIERS", "txtaddress1", "txtaddress2", "txtmobileno", "ComboBox1")
        Return f
    End Function

    ' Enters a line of TOMATO KETCHUP, qty in the batch given, at 80 with 12% tax.
    Private Shared Sub PurchaseLine(f As tortanix.purwhosalepos, batch As String, qty As Integer)
        Enter(f, "txtproductname=TOMATO KETCHUP", "txtbatchno=" & batch, "txtmrp=120", "txtpurrate=80", "txtqty=" & qty, "txtdisper", "txtdisamt",
              "txttaxper=12", "txtsaleratepur=110", "txttraderate=100")
        f.Button6.PerformClick()
    End Sub

    <Fact>
    Public Sub PurchaseBillIsSavedAndStocked()
        LogIn("ACCOUNTS")
        fs.accountwork.PurchaseToolStripMenuItem1.PerformClick()
        fs.pointofpurchaseupdate.Button8.PerformClick()
        Dim f = fs.purwhosalepos
        f.DateTimePicker3entry.Value = New Date(2026, 12, 10)
        Enter(f, "DateTimePicker3entry", "txtname=SHYAM SUPPLIERS", "txtaddress1", "txtaddress2", "txtmobileno", "ComboBox1",
              "txtproductname=TOMATO KETCHUP", "txtmrp=120", "txtpurrate=80", "txtqty=10", "txtdisper", "txtdisamt", "txttaxper=12",
              "txtsaleratepur=110", "txttraderate=100")
        f.Button6.PerformClick()
        f.txtinvnopur.Text = "PB-501"
        f.btnsave.PerformClick()
        Assert.Contains("<---- Success ---->", data.Messages)
        Assert.Equal(896.0, data.Sql("select netamt from purchaseentry where invno='PB-501' and accountname='SHYAM SUPPLIERS'"))
        Assert.Equal(1L, data.Sql("select count(*) from purchaseentrydetail where productname='TOMATO KETCHUP' and saleqty=10 and purrate=80 and gstamt=96"))
        Assert.Equal(10.0, data.Sql("select totalstock from stockentry where productname='TOMATO KETCHUP'"))
    End Sub

    ' A batch opened with 2 packs of 12 and 3 loose (27) takes a purchase of 10 into it: 37.
    <Fact>
    Public Sub PurchaseIntoABatchWithOpeningPacksCountsThePackSize()
        data.Sql("update productname set pack2=12")
        data.Sql("insert into stockentry (productname, serialno, batchno, expirydate, oppqty, opploose, mrprate, salerate, traderate, purrate, scheme, disper, batchmfgname, totalstock, stockvalue, batchbarcode, netsalerate, netpurrate, costrate) values ('TOMATO KETCHUP', 0, '0', '2026-12-10 00:00:00', 2, 3, 120, 110, 100, 80, '0', 0, '0', 27, 800, '1PB-500', 89.6, 80, 80)")
        LogIn("ACCOUNTS")
        fs.accountwork.PurchaseToolStripMenuItem1.PerformClick()
        fs.pointofpurchaseupdate.Button8.PerformClick()
        Dim f = fs.purwhosalepos
        f.DateTimePicker3entry.Value = New Date(2026, 12, 10)
        Enter(f, "DateTimePicker3entry", "txtname=SHYAM SUPPLIERS", "txtaddress1", "txtaddress2", "txtmobileno", "ComboBox1",
              "txtproductname=TOMATO KETCHUP", "txtmrp=120", "txtpurrate=80", "txtqty=10", "txtdisper", "txtdisamt", "txttaxper=12",
              "txtsaleratepur=110", "txttraderate=100")
        f.Button6.PerformClick()
        f.txtinvnopur.Text = "PB-502"
        f.btnsave.PerformClick()
        Assert.Equal("0 37.0", data.Sql("select group_concat(batchno || ' ' || totalstock) from stockentry where productname='TOMATO KETCHUP'"))
    End Sub

    ' Freight of 50 on a purchase bill of 896 is in the net the bill is saved with: 946.
    <Fact>
    Public Sub PurchaseBillIsSavedWithItsFreight()
        LogIn("ACCOUNTS")
        fs.accountwork.PurchaseToolStripMenuItem1.PerformClick()
        fs.pointofpurchaseupdate.Button8.PerformClick()
        Dim f = fs.purwhosalepos
        f.DateTimePicker3entry.Value = New Date(2026, 12, 10)
        Enter(f, "DateTimePicker3entry", "txtname=SHYAM SUPPLIERS", "txtaddress1", "txtaddress2", "txtmobileno", "ComboBox1",
              "txtproductname=TOMATO KETCHUP", "txtmrp=120", "txtpurrate=80", "txtqty=10", "txtdisper", "txtdisamt", "txttaxper=12",
              "txtsaleratepur=110", "txttraderate=100")
        f.Button6.PerformClick()
        f.txtinvnopur.Text = "PB-503"
        Enter(f, "txtfrieghtamt=50")
        f.btnsave.PerformClick()
        Assert.Equal(946.0, data.Sql("select netamt from purchaseentry where invno='PB-503'"))
    End Sub

    ' Purchase > Update, on a bill of 10 in batch B1 and 5 in B2: the B2 line, removed with Delete
    ' in the grid and entered again in batch B3, takes B2's 5 out of stock (0, not 10) and the
    ' bill keeps B1 and B3.
    <Fact>
    Public Sub PurchaseLineMovedToAnotherBatchTakesItsStockOut()
        data.Sql("update userlock set saledelmed=0, purdelmed=0 where username='Admin'")
        Dim f = NewPurchase(Date.Today)
        PurchaseLine(f, "B1", 10)
        PurchaseLine(f, "B2", 5)
        f.txtinvnopur.Text = "PB-504"
        f.btnsave.PerformClick()
        fs.pointofpurchaseupdate.Close()
        fs.accountwork.PurchaseToolStripMenuItem1.PerformClick()
        Dim l = fs.pointofpurchaseupdate.DataGridView1registrationrpt
        l.CurrentCell = l.Rows(0).Cells(0)
        Key(l, Keys.Enter)
        Dim u = fs.purwhosalepos
        u.DataGridView1sale.CurrentCell = u.DataGridView1sale.Rows(1).Cells(0)
        Key(u.DataGridView1sale, Keys.Delete)
        u.txtbatchno.Text = "B3"
        u.Button6.PerformClick()
        u.btnupdate.PerformClick()
        Assert.Equal("B1 10.0,B2 0.0,B3 5.0", data.Sql("select group_concat(batchno || ' ' || totalstock) from (select * from stockentry order by batchno)"))
        Assert.Equal("B1,B3", data.Sql("select group_concat(batchno) from (select * from purchaseentrydetail order by ascno)"))
    End Sub

    ' Purchase > New: a line of 4 in batch 0 (10 in stock), removed with Delete before the bill is
    ' saved, leaves that batch at 10 (not 14) when the bill is saved with a line in B1.
    <Fact>
    Public Sub PurchaseLineRemovedBeforeSavingLeavesItsBatchStock()
        Stock(10)
        Dim f = NewPurchase(New Date(2026, 12, 10))
        PurchaseLine(f, "0", 4)
        f.DataGridView1sale.CurrentCell = f.DataGridView1sale.Rows(0).Cells(0)
        Key(f.DataGridView1sale, Keys.Delete)
        PurchaseLine(f, "B1", 4)
        f.txtinvnopur.Text = "PB-505"
        f.btnsave.PerformClick()
        Assert.Equal("0 10.0,B1 4.0", data.Sql("select group_concat(batchno || ' ' || totalstock) from (select * from stockentry order by batchno)"))
    End Sub

    ' Purchase > New: TOMATO KETCHUP, picked from the product list with Enter, shows the history
    ' grid beside the line.
    <Fact>
    Public Sub PurchaseProductPickedFromTheListShowsTheHistory()
        Dim f = NewPurchase(New Date(2026, 12, 10))
        Enter(f, "txtproductname=TOMATO KETCHUP")
        Key(f.txtproductname, Keys.Enter)
        Assert.True(f.DataGridView1purinfo.Visible)
    End Sub

    ' Purchase > New: a line of 10 at 80 with 12% tax (896), a return line of 2 (179.2) after R in
    ' the grid and, after S, a line of 1 (89.6) leave the return at 179.2 and the net at 806.4.
    <Fact>
    Public Sub PurchaseBillKeepsAnEarlierReturnInTheNet()
        Dim f = NewPurchase(New Date(2026, 12, 10))
        PurchaseLine(f, "B1", 10)
        f.DataGridView1sale.CurrentCell = f.DataGridView1sale.Rows(0).Cells(0)
        Key(f.DataGridView1sale, Keys.R)
        PurchaseLine(f, "B1", 2)
        Key(f.DataGridView1sale, Keys.S)
        PurchaseLine(f, "B1", 1)
        Assert.Equal({"179.2", "806.4"}, {f.lblreturn.Text, f.txtnetamt.Text})
    End Sub

    ' Purchase > New with Item Details ticked: a line of 1 at 80 with 12% tax, given a quantity of 2
    ' in the grid, shows 160 and its 19.2 tax once in the footers and a net of 179.2.
    <Fact>
    Public Sub PurchaseGridEditCountsEachLineOnce()
        Dim f = NewPurchase(New Date(2026, 12, 10))
        PurchaseLine(f, "B1", 1)
        f.CheckBox4.Checked = True
        f.DataGridView1sale.Rows(0).Cells(4).Value = 2
        Assert.Equal({"160", "19.2", "179.2"}, {f.txtamountfooter.Text, f.txttaxamtfooter.Text, f.txtnetamt.Text})
    End Sub

    ' Purchase > New: lines of 1 and 2 at 80 with 12% tax, saved with Item Details ticked, are
    ' saved at their 268.8, not twice that.
    <Fact>
    Public Sub PurchaseBillSavedWithItemDetailsTickedCountsEachLineOnce()
        Dim f = NewPurchase(New Date(2026, 12, 10))
        PurchaseLine(f, "B1", 1)
        PurchaseLine(f, "B2", 2)
        f.CheckBox4.Checked = True
        f.txtinvnopur.Text = "PB-506"
        f.btnsave.PerformClick()
        Assert.Equal(268.8, data.Sql("select netamt from purchaseentry where invno='PB-506'"))
    End Sub

    <Fact>
    Public Sub PointOfSaleBillIsSavedWithItsNetAndTakenFromStock()
        Stock(10)
        LogIn("ACCOUNTS")
        fs.accountwork.SaleToolStripMenuItem2.PerformClick()
        fs.salepointofsaleupdate.Button8.PerformClick()
        Dim f = fs.salewhosalepos
        f.DateTimePicker3entry.Value = New Date(2026, 12, 11)
        Enter(f, "DateTimePicker3entry", "txtname=RAM TRADERS", "txtaddress1=STATION ROAD", "txtaddress2", "txtmobileno=9876500002",
              "ComboBox1", "txtproductname=TOMATO KETCHUP", "txtsalerate=110", "txtqty=3", "txtdisper=5", "txtdisamt", "txttaxper")
        f.Button6.PerformClick()
        Assert.Equal("351.12", f.txtnetamt.Text)
        f.btnsave.PerformClick()
        Assert.Contains("<---- Success ---->", data.Messages)
        Assert.Equal(351.0, data.Sql("select netamt from saleentrywho where accountname='RAM TRADERS' and mobileno='9876500002' and entrytype='SALE-POS'"))
        Assert.Equal(351.12, data.Sql("select netamt from salewhosaledetail where productname='TOMATO KETCHUP' and saleqty=3 and totaldis=16.5 and gstamt=37.62"))
        Assert.Equal(7.0, data.Sql("select totalstock from stockentry where productname='TOMATO KETCHUP'"))
    End Sub

    ' Pos Retail Bill > New: of two lines of 2 and 1 at 110 with 12% tax, the first, removed with
    ' Delete in the grid, leaves the bill at the second's 110, the product discount at 0 and the
    ' net at its 123.2.
    <Fact>
    Public Sub PosRetailBillLineDeletedInTheGridLeavesTheOtherLinesTotals()
        Stock(10)
        LogIn("ACCOUNTS")
        fs.accountwork.NewToolStripMenuItem17.PerformClick()
        Dim f = fs.salebillprint
        Enter(f, "cmbproductname=TOMATO KETCHUP", "txtqty=2", "cmbproductname=TOMATO KETCHUP", "txtqty=1")
        f.DataGridView1saleentry.CurrentCell = f.DataGridView1saleentry.Rows(0).Cells(0)
        Key(f.DataGridView1saleentry, Keys.Delete)
        Assert.Equal({"110", "0", "123.2"}, {f.txtbillamt.Text, f.txtproductdis.Text, f.txtnetamt.Text})
    End Sub

    <Fact>
    Public Sub VegetableSaleBillIsSaved()
        Stock(10)
        LogIn("VEG_WORK")
        fs.greenvegetablework.SaleToolStripMenuItem.PerformClick()
        Dim f = fs.salevegetable
        f.DATETIMEPIKERreg.Value = New Date(2026, 12, 12)
        Enter(f, "DATETIMEPIKERreg", "txtname=RAM TRADERS", "txtnotes=FRESH LOT")
        f.txtproductname.Text = "TOMATO KETCHUP"
        Key(f.txtproductname, Keys.Down)
        Enter(f, "DataGridView2", "DataGridView3productname", "txtcode", "txttrademarkcompany", "txtcarry", "txtqty=2", "txtweight=2",
              "txtsalerate=105", "txtgexp", "txtlabour", "txtlessamt")
        f.Button1.PerformClick()
        f.Button5.PerformClick()
        Assert.Contains("DO YOU WANT TO SAVE", data.Messages)
        Assert.Equal(210.0, data.Sql("select totalnetamt from salegreenveg where accountname='RAM TRADERS' and billnotes='FRESH LOT' and entrytype='SALE-VEG'"))
        Assert.Equal(1L, data.Sql("select count(*) from salegreenvegdetails where productname='TOMATO KETCHUP' and qty=2 and salerate=105 and netamt=210"))
        Assert.Equal(8.0, data.Sql("select totalstock from stockentry where productname='TOMATO KETCHUP'"))
    End Sub

    ' A vegetable sale of two lines with labour 10 and 20, its grid's labour cell then left (which
    ' totals the grid again), is saved with 30 as its labour total.
    <Fact>
    Public Sub VegetableSaleSavesTheLabourOfEveryLine()
        Stock(10)
        LogIn("VEG_WORK")
        fs.greenvegetablework.SaleToolStripMenuItem.PerformClick()
        Dim f = fs.salevegetable
        Enter(f, "DATETIMEPIKERreg", "txtname=RAM TRADERS", "txtnotes=FRESH LOT")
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
        Assert.Equal(30L, data.Sql("select cast(totaltaxamt as int) from salegreenveg where billnotes='FRESH LOT'"))
    End Sub

    ' The vegetable sale of 210 shows as that day's Sale in the party's ledger for the month.
    <Fact>
    Public Sub VegetableSaleShowsInThePartyLedgerForThePeriod()
        Stock(10)
        LogIn("VEG_WORK")
        fs.greenvegetablework.SaleToolStripMenuItem.PerformClick()
        Dim f = fs.salevegetable
        f.DATETIMEPIKERreg.Value = New Date(2026, 12, 12)
        Enter(f, "DATETIMEPIKERreg", "txtname=RAM TRADERS", "txtnotes=FRESH LOT")
        f.txtproductname.Text = "TOMATO KETCHUP"
        Key(f.txtproductname, Keys.Down)
        Enter(f, "DataGridView2", "DataGridView3productname", "txtcode", "txttrademarkcompany", "txtcarry", "txtqty=2", "txtweight=2",
              "txtsalerate=105", "txtgexp", "txtlabour", "txtlessamt")
        f.Button1.PerformClick()
        f.Button5.PerformClick()
        Dim l = fs.ladgeraccountsingleveg
        l.txtname.Text = "RAM TRADERS"
        l.Show()
        l.datefromsale.Value = New Date(2026, 12, 1)
        l.datetosale.Value = New Date(2026, 12, 31)
        l.Button2.PerformClick()
        Assert.Equal({"Sale 210"}, l.DataGridView1.Rows.Cast(Of DataGridViewRow).Where(Function(r) CStr(r.Cells(1).Value) = "Sale").Select(Function(r) r.Cells(1).Value & " " & r.Cells(3).Value).ToArray())
    End Sub

    ' With the inclusive-rate setting the point-of-sale screen carves the tax out of the rate
    ' (share 12/112 rounded to 0.107) instead of adding it, so the net stays at rate x qty.
    <Fact>
    Public Sub InclusiveRateKeepsTheNetAtTheRate()
        Stock(10)
        data.Sql("update salessetup set pointofsaleinclusiverate='1'")
        LogIn("ACCOUNTS")
        fs.accountwork.SaleToolStripMenuItem2.PerformClick()
        fs.salepointofsaleupdate.Button8.PerformClick()
        Dim f = fs.salewhosalepos
        Enter(f, "txtname=RAM TRADERS", "txtproductname=TOMATO KETCHUP", "txtsalerate=112", "txtqty=1", "txtdisper=0", "txtdisamt", "txttaxper=12")
        f.Button6.PerformClick()
        Assert.Equal("11.984", f.txttaxamtfooter.Text)
        Assert.Equal("112", f.txtnetamt.Text)
    End Sub

    ' Saved with the inclusive-rate setting, the line of 112 at 12% is stored as 100 taxable,
    ' 12 tax and 112 net.
    <Fact>
    Public Sub InclusiveRateBillSavesTheLineAtTheRate()
        Stock(10)
        data.Sql("update salessetup set pointofsaleinclusiverate='1'")
        LogIn("ACCOUNTS")
        fs.accountwork.SaleToolStripMenuItem2.PerformClick()
        fs.salepointofsaleupdate.Button8.PerformClick()
        Dim f = fs.salewhosalepos
        Enter(f, "txtname=RAM TRADERS", "txtproductname=TOMATO KETCHUP", "txtsalerate=112", "txtqty=1", "txtdisper=0", "txtdisamt", "txttaxper=12")
        f.Button6.PerformClick()
        f.btnsave.PerformClick()
        Assert.Equal({100.0, 12.0, 112.0}, {data.Sql("select onamt from salewhosaledetail"), data.Sql("select gstamt from salewhosaledetail"), data.Sql("select netamt from salewhosaledetail")})
    End Sub
End Class
