Imports System.Reflection
Imports Xunit

' Stock out, the product update, the quotation, receipt and payment vouchers, the vegetable
' purchase and quotation and the sale reports, each through the screen its menu opens, on a data
' file set up by the setup screen with a company, a financial year, two accounts and two products
' put in as test data.
Public Class TradeJobTests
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
        For Each p In {"1, 'TOMATO KETCHUP', '890100001'", "2, 'GREEN CHILLI', '890100002'"}
            data.Sql("insert into productname (serialno, productname, barcodeno, groupname, companyname, unitname, pack1, pack2, hsncode, purtax, saletax, packqty, minqty, Qty_Loose, Qty, totallooseqty, SaleRate, cesstaxper, cesstaxamt) values (" & p & ", 'GENERAL', 'RAM TRADERS', 'PCS', '1', 1, '2103', '12', '12', 1, 0, '0', 0, 0, 110, 0, 0)")
            data.Sql("insert into stockentry (productname, serialno, batchno, expirydate, oppqty, opploose, mrprate, salerate, traderate, purrate, scheme, disper, batchmfgname, totalstock, stockvalue, batchbarcode, netsalerate, netpurrate, costrate) values (" & p.Split(","c)(1) & ", " & p.Split(","c)(0) & ", '0', '2026-12-10 00:00:00', 0, 10, 120, 110, 100, 80, '0', 0, '0', 10, 800, '1PB-50" & p.Split(","c)(0) & "', 89.6, 80, 80)")
        Next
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

    ' Types each "control=value" pair's value (when one is given) into the named control and
    ' presses Enter there.
    Private Shared Sub Enter(f As Form, ParamArray steps As String())
        For Each s In steps
            Dim p = s.Split("="c)
            Dim c = f.Controls.Find(p(0), True)(0)
            If p.Length > 1 Then c.Text = p(1)
            Key(c, Keys.Enter)
        Next
    End Sub

    <Fact>
    Public Sub StockOutBillIsSavedAndTakenFromStock()
        LogIn("ACCOUNTS")
        fs.accountwork.StockOutPosToolStripMenuItem.PerformClick()
        fs.estimateoutpointofsaleupdate.Button8.PerformClick()
        Dim f = fs.estimateoutwhosalepos
        Assert.True(f.Visible And f.lblupdate.Text = "NEW")
        f.DateTimePicker3entry.Value = New Date(2026, 12, 11)
        Enter(f, "DateTimePicker3entry", "txtname=RAM TRADERS", "txtaddress1=STATION ROAD", "txtaddress2", "txtmobileno=9876500002",
              "ComboBox1", "txtproductname=TOMATO KETCHUP", "txtbatchno=0", "txtsalerate=110", "txtqty=3", "txtdisper", "txtdisamt", "txttaxper", "txtfreeqty=0")
        f.cmbbilltype.Text = "Credit"
        f.Button6.PerformClick()
        f.btnsave.PerformClick()
        Assert.Contains("<---- Success ---->", data.Messages)
        Assert.Equal(330.0, data.Sql("select netamt from saleentrywhoest where accountname='RAM TRADERS' and invmode='Credit'"))
        Assert.Equal(7.0, data.Sql("select totalstock from stockentry where productname='TOMATO KETCHUP'"))
        Assert.Equal(1L, data.Sql("select count(*) from userwork where entrytype='POS-SALE EST' and systemdate='" & Date.Today.ToString("yyyy-MM-dd") & " 00:00:00'"))
    End Sub

    ' homepage's Stock Out ▸ New saves two stock-out bills of today, of 2 and 3 at 110, from a stock
    ' of 10, each without a date question and logged with today's date, the form reset after each;
    ' its Stock Out ▸ Update & Delete lists both, and the first, opened from the list and given a
    ' quantity of 4, is updated; the second, opened from the list, is deleted and its 3 put back
    ' once, then the first, the party's balance falling by each. The accounts dashboard is never
    ' opened.
    <Fact>
    Public Sub StockOutBillsAreListedAndOneUpdated()
        data.Sql("update userlock set saledelmed=0 where username='Admin'")
        LogIn("HOSPITAL_PATHO")
        Dim h = fs.homepage
        h.NewToolStripMenuItem22.PerformClick()
        Dim f = fs.saleentryretailest
        For Each q In {2, 3}
            Enter(f, "txtname=RAM TRADERS", "txtaddress1=STATION ROAD", "txtaddress2", "txtmobileno=9876500002", "ComboBox1",
                  "txtproductname=TOMATO KETCHUP", "txtbatchno=0", "txtsalerate=110", "txtqty=" & q, "txtdisper", "txtdisamt", "txttaxper", "txtfreeqty=0")
            f.cmbbilltype.Text = "Credit"
            f.Button6.PerformClick()
            f.btnsave.PerformClick()
            Assert.Equal("0 " & q, f.DataGridView1sale.Rows.Count & " " & f.txtentryno.Text)
        Next
        Assert.DoesNotContain("Do You Want To Change Date", data.Messages)
        Assert.Equal(2, data.Messages.Where(Function(m) m = "<---- Success ---->").Count())
        Assert.Equal(2L, data.Sql("select count(*) from userwork where entrytype='POS-SALE EST' and workname='NEW' and systemdate='" & Date.Today.ToString("yyyy-MM-dd") & " 00:00:00'"))
        Assert.Equal("5.0 550.0", data.Sql("select (select totalstock from stockentry where productname='TOMATO KETCHUP') || ' ' || (select balanceamt from accountnameentry where accname='RAM TRADERS')"))
        h.UpdateDeleteToolStripMenuItem4.PerformClick()
        Dim u = fs.estimateoutpointofsaleupdate.DataGridView1registrationrpt
        Assert.Equal({"2 330", "1 220"}, u.Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow).Select(Function(r) r.Cells(4).Value & " " & r.Cells(2).Value).ToArray())
        u.CurrentCell = u.Rows(1).Cells(0)
        Key(u, Keys.Enter)
        Dim e = fs.estimateoutwhosalepos
        e.DataGridView1sale.Rows(0).Cells(4).Value = 4
        e.btnupdate.PerformClick()
        Assert.Equal("1 440 4, 2 330 3", data.Sql("select group_concat(cast(h.entryno as int) || ' ' || cast(h.netamt as int) || ' ' || cast(d.saleqty as int), ', ') from saleentrywhoest h join salewholsaleestmatedetail d on d.entryno = h.entryno"))
        Assert.Equal("3.0 770.0", data.Sql("select (select totalstock from stockentry where productname='TOMATO KETCHUP') || ' ' || (select balanceamt from accountnameentry where accname='RAM TRADERS')"))
        For Each b In {"1 440 1 6.0 440.0", "  10.0 0.0"}
            h.UpdateDeleteToolStripMenuItem4.PerformClick()
            u = fs.estimateoutpointofsaleupdate.DataGridView1registrationrpt
            u.CurrentCell = u.Rows(0).Cells(0)
            Key(u, Keys.Delete)
            fs.estimateoutwhosalepos.btndel.PerformClick()
            fs.estimateoutpointofsaleupdate.Close()
            Assert.Equal(b, data.Sql("select ifnull((select group_concat(cast(entryno as int) || ' ' || cast(netamt as int)) from saleentrywhoest), '') || ' ' || ifnull((select group_concat(cast(entryno as int)) from salewholsaleestmatedetail), '') || ' ' || (select totalstock from stockentry where productname='TOMATO KETCHUP') || ' ' || (select balanceamt from accountnameentry where accname='RAM TRADERS')"))
        Next
        Assert.Equal(5L, data.Sql("select count(*) from userwork where entrytype='POS-SALE EST' and systemdate='" & Date.Today.ToString("yyyy-MM-dd") & " 00:00:00'"))
    End Sub

    ' A stock-out bill of 3 at 110 with 1 at 110 taken back as a return line (R in the bill's
    ' grid) is saved owing 220: the return comes off the bill.
    <Fact>
    Public Sub StockOutBillWithAReturnLineIsSavedLessTheReturn()
        LogIn("ACCOUNTS")
        fs.accountwork.StockOutPosToolStripMenuItem.PerformClick()
        fs.estimateoutpointofsaleupdate.Button8.PerformClick()
        Dim f = fs.estimateoutwhosalepos
        f.DateTimePicker3entry.Value = New Date(2026, 12, 11)
        Enter(f, "DateTimePicker3entry", "txtname=RAM TRADERS", "txtaddress1=STATION ROAD", "txtaddress2", "txtmobileno=9876500002", "ComboBox1")
        For Each q In {3, 1}
            Enter(f, "txtproductname=TOMATO KETCHUP", "txtbatchno=0", "txtsalerate=110", "txtqty=" & q, "txtdisper", "txtdisamt", "txttaxper", "txtfreeqty=0")
            f.Button6.PerformClick()
            If q = 3 Then Key(f.DataGridView1sale, Keys.R)
        Next
        f.cmbbilltype.Text = "Credit"
        f.btnsave.PerformClick()
        Assert.Contains("<---- Success ---->", data.Messages)
        Assert.Equal(220.0, data.Sql("select netamt from saleentrywhoest where accountname='RAM TRADERS'"))
    End Sub

    ' The stock-out list's date search shows the total received beside its summaries: a cash
    ' bill of 3 at 110 gives 330.
    <Fact>
    Public Sub StockOutListShowsTheTotalReceived()
        LogIn("ACCOUNTS")
        fs.accountwork.StockOutPosToolStripMenuItem.PerformClick()
        fs.estimateoutpointofsaleupdate.Button8.PerformClick()
        Dim f = fs.estimateoutwhosalepos
        f.DateTimePicker3entry.Value = New Date(2026, 12, 11)
        Enter(f, "DateTimePicker3entry", "txtname=RAM TRADERS", "txtaddress1=STATION ROAD", "txtaddress2", "txtmobileno=9876500002",
              "ComboBox1", "txtproductname=TOMATO KETCHUP", "txtbatchno=0", "txtsalerate=110", "txtqty=3", "txtdisper", "txtdisamt", "txttaxper", "txtfreeqty=0")
        f.cmbbilltype.Text = "Cash"
        f.txtonline.Text = "0"
        f.Button6.PerformClick()
        f.btnsave.PerformClick()
        Dim u = fs.estimateoutpointofsaleupdate
        u.DateTimePicker1start.Value = New Date(2026, 12, 11)
        u.DateTimePicker1end.Value = New Date(2026, 12, 11)
        u.Button2.PerformClick()
        Assert.Equal("330", u.Label6.Text)
    End Sub

    ' A stock-out bill opened from the list, given a quantity of 4 and its update answered No,
    ' stays as saved, with no update logged, and stays open with the edit.
    <Fact>
    Public Sub StockOutUpdateAnsweredNoKeepsTheBill()
        data.Sql("update userlock set saledelmed=0 where username='Admin'")
        LogIn("HOSPITAL_PATHO")
        Dim h = fs.homepage
        h.NewToolStripMenuItem22.PerformClick()
        Dim f = fs.saleentryretailest
        Enter(f, "txtname=RAM TRADERS", "txtaddress1=STATION ROAD", "txtaddress2", "txtmobileno=9876500002", "ComboBox1",
              "txtproductname=TOMATO KETCHUP", "txtbatchno=0", "txtsalerate=110", "txtqty=2", "txtdisper", "txtdisamt", "txttaxper", "txtfreeqty=0")
        f.cmbbilltype.Text = "Credit"
        f.Button6.PerformClick()
        f.btnsave.PerformClick()
        h.UpdateDeleteToolStripMenuItem4.PerformClick()
        Dim u = fs.estimateoutpointofsaleupdate.DataGridView1registrationrpt
        u.CurrentCell = u.Rows(0).Cells(0)
        Key(u, Keys.Enter)
        Dim e = fs.estimateoutwhosalepos
        e.DataGridView1sale.Rows(0).Cells(4).Value = 4
        data.Answer = DialogResult.No
        e.btnupdate.PerformClick()
        data.Answer = DialogResult.Yes
        Assert.True(e.Visible)
        Assert.Equal(0L, data.Sql("select count(*) from userwork where entrytype='POS-SALE EST' and workname='UPDATE'"))
        Assert.Equal("220 2 8.0", data.Sql("select (select cast(netamt as int) from saleentrywhoest) || ' ' || (select cast(saleqty as int) from salewholsaleestmatedetail) || ' ' || (select totalstock from stockentry where productname='TOMATO KETCHUP')"))
    End Sub

    ' homepage's Current Stock opens a listed item in the product editor (Update Product), whose
    ' update is logged with today's date; the accounts dashboard is never opened.
    <Fact>
    Public Sub MedicineUpdatedFromHomepageIsLogged()
        data.Sql("update productname set " & String.Join(", ", {4, 11, 12, 13, 14}.Select(Function(i) "[" & data.ColumnName("productname", i) & "]='0'")))
        LogIn("HOSPITAL_PATHO")
        fs.homepage.CurrentStockToolStripMenuItem.PerformClick()
        Dim g = fs.stockreportretail.DataGridView1itemlist
        g.CurrentCell = g.Rows(1).Cells(1)
        fs.stockreportretail.Button8.PerformClick()
        fs.productnameentry.Button1.PerformClick()
        Assert.Equal(1L, data.Sql("select count(*) from userwork where entrytype='PRODUCT' and workname='UPDATE' and systemdate='" & Date.Today.ToString("yyyy-MM-dd") & " 00:00:00'"))
    End Sub

    ' Current Stock with the loose box ticked: typing "T" lists TOMATO KETCHUP with its stock split.
    <Fact>
    Public Sub CurrentStockSearchWithLooseBoxTicked()
        LogIn("HOSPITAL_PATHO")
        fs.homepage.CurrentStockToolStripMenuItem.PerformClick()
        Dim f = fs.stockreportretail
        f.chkqtyloose.Checked = True
        GetType(Control).GetMethod("OnKeyPress", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f.DataGridView1itemlist, {New KeyPressEventArgs("T"c)})
        Assert.Equal({"TOMATO KETCHUP"}, f.DataGridView1itemlist.Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow).Select(Function(r) CStr(r.Cells(1).Value)).ToArray())
        Assert.Equal("10 - 0", f.lblqtyloose.Text)
    End Sub

    ' homepage's Quotation Entry saves two quotations for RAM TRADERS, of 2 and 3 at 110, each
    ' without a date question, its header, line and today's log row stored and the form reset; the
    ' accounts dashboard is never opened.
    <Fact>
    Public Sub QuotationsAreSavedFromHomepage()
        LogIn("HOSPITAL_PATHO")
        fs.homepage.QuatationEntryToolStripMenuItem.PerformClick()
        Dim f = fs.quotationentry
        For Each q In {2, 3}
            Enter(f, "DateTimePicker3entry", "txtname=RAM TRADERS", "txtaddress1=STATION ROAD", "txtmobileno=9876500002",
                  "txtproductname=TOMATO KETCHUP", "txtbatchno=0", "txtmrp=120", "txtsalerate=110", "txtqty=" & q, "txtdisper=0", "txtdisamt=0", "txttaxper=0")
            f.Button6.PerformClick()
            f.Button4.PerformClick()
            Assert.Equal("0 " & q, f.DataGridView1sale.Rows.Count & " " & f.txtentryno.Text)
        Next
        Assert.DoesNotContain("Do You Want To Change Date", data.Messages)
        Assert.Equal(2, data.Messages.Where(Function(m) m = "<---- Success ---->").Count())
        Assert.Equal("posbillest", fs.printshow.Label1printshow.Text)
        Assert.Equal("1 220 2 " & Date.Today.ToString("yyyy-MM-dd") & ", 2 330 3 " & Date.Today.ToString("yyyy-MM-dd"), data.Sql("select group_concat(cast(h.entryno as int) || ' ' || cast(h.netamt as int) || ' ' || cast(d.saleqty as int) || ' ' || substr(h.invdate, 1, 10), ', ') from quatationentry h join quatationdetails d on d.entryno = h.entryno"))
        Assert.Equal(2L, data.Sql("select count(*) from userwork where entrytype='QUATATION' and workname='NEW' and systemdate='" & Date.Today.ToString("yyyy-MM-dd") & " 00:00:00'"))
    End Sub

    ' A quotation of 2 at 110 with a free line (quantity 0, free 1) is stored with its header and
    ' both lines.
    <Fact>
    Public Sub QuotationWithAFreeLineIsSaved()
        LogIn("HOSPITAL_PATHO")
        fs.homepage.QuatationEntryToolStripMenuItem.PerformClick()
        Dim f = fs.quotationentry
        Enter(f, "DateTimePicker3entry", "txtname=RAM TRADERS", "txtaddress1=STATION ROAD", "txtmobileno=9876500002",
              "txtproductname=TOMATO KETCHUP", "txtbatchno=0", "txtmrp=120", "txtsalerate=110", "txtqty=2", "txtdisper=0", "txtdisamt=0", "txttaxper=0")
        f.Button6.PerformClick()
        Enter(f, "txtproductname=GREEN CHILLI", "txtbatchno=0", "txtmrp=120", "txtsalerate=110", "txtqty=0", "txtfreeqty=1", "txtdisper=0", "txtdisamt=0", "txttaxper=0")
        f.Button6.PerformClick()
        f.Button4.PerformClick()
        Assert.Equal("220 2", data.Sql("select cast(h.netamt as int) || ' ' || count(*) from quatationentry h join quatationdetails d on d.entryno = h.entryno group by h.entryno"))
    End Sub

    ' A cash quotation of 2 at 110 whose quantity is changed to 3 in the grid before saving is
    ' stored with its net amount of 330 received in cash, not the 220 shown before the change; so
    ' is its update, entered again as 2 and changed to 4 in the grid (440, not 220).
    <Fact>
    Public Sub CashQuotationChangedInTheGridIsReceivedInFull()
        LogIn("HOSPITAL_PATHO")
        fs.homepage.QuatationEntryToolStripMenuItem.PerformClick()
        Dim f = fs.quotationentry
        For Each q In {3, 4}
            Enter(f, "DateTimePicker3entry", "txtname=RAM TRADERS", "txtaddress1=STATION ROAD", "txtmobileno=9876500002",
                  "txtproductname=TOMATO KETCHUP", "txtbatchno=0", "txtmrp=120", "txtsalerate=110", "txtqty=2", "txtdisper=0", "txtdisamt=0", "txttaxper=0")
            f.Button6.PerformClick()
            f.DataGridView1sale.Rows(0).Cells(4).Value = CStr(q)
            f.cmbbilltype.Text = "Cash"
            If q = 3 Then
                f.Button4.PerformClick()
                Assert.Equal("330 330 330", data.Sql("select cast(netamt as int) || ' ' || cast(receiveamt as int) || ' ' || cast(cashreceiveamt as int) from quatationentry"))
            Else
                f.txtentryno.Text = "1"
                f.Button2.Show()
                f.Button2.PerformClick()
                Assert.Equal("440 440 440", data.Sql("select cast(netamt as int) || ' ' || cast(receiveamt as int) || ' ' || cast(cashreceiveamt as int) from quatationentry"))
            End If
        Next
    End Sub

    ' On the quotation screen a line of 2 at 110 with 12% tax, clicked in the grid and given a
    ' quantity of 3 there, shows 330 and its 39.6 tax once in the footers and a net of 369.6; a
    ' second line of 1 at 110, clicked and saved at once, is counted once too (440, 52.8, 493).
    <Fact>
    Public Sub QuotationGridEditCountsEachLineOnce()
        LogIn("HOSPITAL_PATHO")
        fs.homepage.QuatationEntryToolStripMenuItem.PerformClick()
        Dim f = fs.quotationentry
        Enter(f, "DateTimePicker3entry", "txtname=RAM TRADERS", "txtaddress1=STATION ROAD", "txtmobileno=9876500002",
              "txtproductname=TOMATO KETCHUP", "txtbatchno=0", "txtmrp=120", "txtsalerate=110", "txtqty=2", "txtdisper=0", "txtdisamt=0", "txttaxper=12")
        f.Button6.PerformClick()
        GetType(DataGridView).GetMethod("OnCellClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f.DataGridView1sale, {New DataGridViewCellEventArgs(4, 0)})
        f.DataGridView1sale.Rows(0).Cells(4).Value = "3"
        Assert.Equal({"330", "39.6", "369.6"}, {f.txtamountfooter.Text, f.txttaxamtfooter.Text, f.txtnetamt.Text})
        Enter(f, "txtproductname=GREEN CHILLI", "txtbatchno=0", "txtmrp=120", "txtsalerate=110", "txtqty=1", "txtdisper=0", "txtdisamt=0", "txttaxper=12")
        f.Button6.PerformClick()
        GetType(DataGridView).GetMethod("OnCellClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f.DataGridView1sale, {New DataGridViewCellEventArgs(4, 1)})
        f.Button4.PerformClick()
        Assert.Equal("440.0 52.8 493.0", data.Sql("select totalamt || ' ' || totaltax || ' ' || netamt from quatationentry"))
    End Sub

    ' A receipt and a payment voucher from the Receipt / Payment menus, each for an account picked
    ' in the screen's list, come into the voucher list.
    <Fact>
    Public Sub ReceiptAndPaymentVouchersAreSaved()
        LogIn("VEG_WORK")
        For Each v In {fs.greenvegetablework.EntryToolStripMenuItem1, fs.greenvegetablework.EntryToolStripMenuItem2}
            v.PerformClick()
            Dim f = fs.paymentreceipt
            Dim party = If(v Is fs.greenvegetablework.EntryToolStripMenuItem1, "RAM TRADERS", "SHYAM SUPPLIERS")
            f.DataGridView1accname.CurrentCell = f.DataGridView1accname.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells(0).Value) = party).Cells(0)
            Key(f.DataGridView1accname, Keys.ShiftKey)
            Enter(f, "txtamount=" & If(party = "RAM TRADERS", 500, 200), "txtnotes=CASH PAID")
            f.Button3.PerformClick()
            f.Close()
        Next
        Assert.Equal(1L, data.Sql("select count(*) from incomeexp where accountname='RAM TRADERS' and incomeamt=500 and entrytype='RECEIPT' and drcrname='Cr'"))
        Assert.Equal(1L, data.Sql("select count(*) from incomeexp where accountname='SHYAM SUPPLIERS' and expamt=200 and entrytype='VOUCHER' and drcrname='Dr'"))
        fs.greenvegetablework.UpdateToolStripMenuItem1.PerformClick()
        Assert.Equal("500", fs.paymentupdate.txtcramt.Text)
        Assert.Equal("200", fs.paymentupdate.txtdramt.Text)
    End Sub

    ' A receipt against wholesale bill 7 of RAM TRADERS: the bill's amount comes up for the account.
    <Fact>
    Public Sub ReceiptFindsTheWholesaleBillOfTheAccount()
        data.Sql("insert into saleentrywho (invno, accountname, invdate, netamt, entrytype) values (7, 'RAM TRADERS', '" & Date.Today.ToString("yyyy-MM-dd") & " 00:00:00', 246, 'SALE')")
        LogIn("VEG_WORK")
        fs.greenvegetablework.EntryToolStripMenuItem1.PerformClick()
        Dim f = fs.paymentreceipt
        f.cmbaccount1.Text = "RAM TRADERS"
        f.chkbillwholsale.Checked = True
        Enter(f, "txtbillno=7")
        Assert.Equal("246", f.txtbillamt.Text)
    End Sub

    ' A grower's purchase bill of 5 bags (50 kg) of green chilli at 40 from van UP32AB1234.
    Private Sub VegPurchase()
        data.Sql("update accountnameentry set accgroup='COMPANY-SUNDRY CRE' where accname='SHYAM SUPPLIERS'")
        LogIn("VEG_WORK")
        fs.greenvegetablework.PurchaseToolStripMenuItem.PerformClick()
        Dim f = fs.purchasevegetable
        f.DATETIMEPIKERreg.Value = Date.Today
        Enter(f, "DATETIMEPIKERreg", "txtinvnoparty=PV-7", "txtname=SHYAM", "txtvanno=UP32AB1234", "txtnotes")
        f.txtproductname.Text = "GREEN CHILLI"
        Enter(f, "txtproductname", "txtcode", "txtpurrate=40", "txtqty=5", "txtweight=50")
        f.Button1.PerformClick()
        f.Button5.PerformClick()
    End Sub

    ' The purchase comes into stock under its lot code, and the bijak of that grower then finds
    ' the van and the purchase line.
    <Fact>
    Public Sub VegetablePurchaseIsSavedAndBijakFindsIt()
        VegPurchase()
        Assert.Contains("<---- Success ---->", data.Messages)
        Assert.Equal(2000.0, data.Sql("select totalnetamt from purgreenveg where accountname='SHYAM SUPPLIERS' and invno='PV-7' and vanno='UP32AB1234'"))
        Assert.Equal(1L, data.Sql("select count(*) from purchasegreenveg where productname='GREEN CHILLI' and qty=5 and weight=50 and purrate=40 and amount=2000"))
        Assert.Equal(5.0, data.Sql("select totalstock from stockentry where productname='GREEN CHILLI' and batchno='1'"))
        fs.greenvegetablework.BijakBillToolStripMenuItem.PerformClick()
        Dim b = fs.bijakentry
        b.txtname.Text = "SHYAM"
        Key(b.txtname, Keys.Enter)
        Assert.Equal({"UP32AB1234"}, b.cmbvanno.Items.Cast(Of Object)().Select(Function(v) CStr(v)).ToArray())
        b.cmbvanno.Text = "UP32AB1234"
        b.Button3.PerformClick()
        Assert.Equal("GREEN CHILLI", b.DataGridView2.Rows(0).Cells(0).Value)
    End Sub

    ' Leaving a cell of the purchase grid recomputes its lines: the line of 50 kg at 40 keeps its
    ' amount of weight times rate, 2000, and the bill is saved at 2000.
    <Fact>
    Public Sub VegetablePurchaseLineKeepsWeightTimesRateWhenACellIsLeft()
        data.Sql("update accountnameentry set accgroup='COMPANY-SUNDRY CRE' where accname='SHYAM SUPPLIERS'")
        LogIn("VEG_WORK")
        fs.greenvegetablework.PurchaseToolStripMenuItem.PerformClick()
        Dim f = fs.purchasevegetable
        f.DATETIMEPIKERreg.Value = Date.Today
        Enter(f, "DATETIMEPIKERreg", "txtinvnoparty=PV-8", "txtname=SHYAM", "txtvanno=UP32AB1234", "txtnotes")
        f.txtproductname.Text = "GREEN CHILLI"
        Enter(f, "txtproductname", "txtcode", "txtpurrate=40", "txtqty=5", "txtweight=50")
        f.Button1.PerformClick()
        GetType(DataGridView).GetMethod("OnCellValidated", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f.DataGridView1, {New DataGridViewCellEventArgs(3, 0)})
        Assert.Equal("2000", f.txtnetamt.Text)
        f.Button5.PerformClick()
        Assert.Equal(2000.0, data.Sql("select totalnetamt from purgreenveg where invno='PV-8'"))
    End Sub

    ' Bijak Edit opens two bijaks of today (2930 and 1200 of sale) and updates them unchanged: each
    ' keeps its gross and net sale; the first, opened again with its labour changed, stores the new net;
    ' the second, opened again with its line's rate changed, keeps one line, at the new rate.
    <Fact>
    Public Sub BijaksUpdatedKeepTheirSale()
        Dim today = Date.Today.ToString("yyyy-MM-dd") & " 00:00:00"
        For Each b In {"1, 'TOMATO KETCHUP', 20, 146.5, 2930, 500, 2430, 400, 2030", "2, 'GREEN CHILLI', 40, 30, 1200, 300, 900, 100, 800"}
            Dim v = b.Split(","c)
            data.Sql("insert into bijakentryshort (entryno, entrydate, accountname, vanno, stationexp, labourexp, arhatexp, truckbusexp, otherexp, miscellanceousexp, kachibikriexp, nettexp, nettsale, advanceamt, duesamt) values (" & v(0) & ", '" & today & "', 'SHYAM SUPPLIERS', 'UP32AB1234', 0, " & v(5) & ", 0, 0, 0, 0, " & v(4) & ", " & v(5) & ", " & v(6) & ", " & v(7) & ", " & v(8) & ")")
            data.Sql("insert into bijakentrydetail values (" & v(1) & ", 0, 1, " & v(2) & ", " & v(3) & ", " & v(4) & ", '1', " & v(0) & ", '" & today & "', 'SHYAM SUPPLIERS', 'UP32AB1234')")
        Next
        LogIn("VEG_WORK")
        data.Messages.Clear()
        fs.greenvegetablework.BijakEditToolStripMenuItem.PerformClick()
        Dim l = fs.bijakupdatevegetable
        Dim sale = Function(n As Integer) data.Sql("select printf('%g %g %g', kachibikriexp, nettsale, duesamt) from bijakentryshort where entryno=" & n)
        Dim open = Sub(r As Integer)
                       l.DataGridView1registrationrpt.CurrentCell = l.DataGridView1registrationrpt.Rows(r).Cells(0)
                       Key(l.DataGridView1registrationrpt, Keys.Enter)
                       Assert.Equal(CStr(r + 1), fs.bijakentry.txtentryno.Text)
                   End Sub
        open(0)
        fs.bijakentry.Button5.PerformClick()
        Assert.Equal("2930 2430 2030", sale(1))
        open(1)
        fs.bijakentry.Button5.PerformClick()
        Assert.Equal("1200 900 800", sale(2))
        open(0)
        fs.bijakentry.txtlabouramt.Text = "600"
        fs.bijakentry.Button5.PerformClick()
        Assert.Equal("2930 2330 1930", sale(1))
        Assert.Equal(Enumerable.Repeat("S U C C E S S - U P D A T E ", 3), data.Messages)
        open(1)
        fs.bijakentry.DataGridView1.Rows(0).Cells(4).Value = 35
        fs.bijakentry.Button5.PerformClick()
        Assert.Equal("GREEN CHILLI 35", data.Sql("select group_concat(printf('%s %g', productname, salerate)) from bijakentrydetail where entryno=2"))
    End Sub

    ' On the vegetable quotation the item box lists the products, the product's lots follow, and
    ' the line goes into the bill and is saved with it.
    <Fact>
    Public Sub VegetableQuotationLineIsAddedAndSaved()
        LogIn("VEG_WORK")
        fs.greenvegetablework.QuatationBillToolStripMenuItem.PerformClick()
        Dim f = fs.quatationvegetable
        f.txtinvnoparty.Text = "7"
        f.txtname.Text = "RAM TRADERS"
        f.txtproductname.Text = "TOMATO"
        Key(f.txtproductname, Keys.Down)
        Enter(f, "DataGridView2", "DataGridView3productname")
        Assert.Equal("TOMATO KETCHUP", f.txtproductname.Text)
        Assert.Equal("0", f.txtcode.Text)
        f.txtqty.Text = "2"
        f.txtweight.Text = "2"
        f.txtsalerate.Text = "105"
        f.Button1.PerformClick()
        f.Button5.PerformClick()
        Assert.Equal(1L, data.Sql("select count(*) from quagreenvegdetails where productname='TOMATO KETCHUP' and qty=2 and salerate=105 and netamt=210"))
    End Sub

    ' A vegetable quotation whose line has "2 KG" in the quantity box fails at its line and leaves
    ' no header behind; the form keeps the entry, and with the quantity put right it saves once.
    <Fact>
    Public Sub VegetableQuotationWithABadLineSavesNothingAndKeepsTheEntry()
        LogIn("VEG_WORK")
        fs.greenvegetablework.QuatationBillToolStripMenuItem.PerformClick()
        Dim f = fs.quatationvegetable
        f.txtinvnoparty.Text = "7"
        f.txtname.Text = "RAM TRADERS"
        f.txtproductname.Text = "TOMATO"
        Key(f.txtproductname, Keys.Down)
        Enter(f, "DataGridView2", "DataGridView3productname", "txtqty=2 KG", "txtweight=2", "txtsalerate=105")
        f.Button1.PerformClick()
        f.Button5.PerformClick()
        Assert.Equal("0 0", data.Sql("select (select count(*) from quagreenveg) || ' ' || (select count(*) from quagreenvegdetails)"))
        Assert.Equal({"7", "RAM TRADERS", "1"}, {f.txtinvnoparty.Text, f.txtname.Text, CStr(f.DataGridView1.Rows.Count)})
        f.DataGridView1.Rows(0).Cells(4).Value = "2"
        f.Button5.PerformClick()
        Assert.Equal("1 1", data.Sql("select (select count(*) from quagreenveg where invno='7') || ' ' || (select count(*) from quagreenvegdetails where qty=2)"))
    End Sub

    ' A point-of-sale bill of 3 at 110 with 12% tax (net 369.6), as the sale screen saves it.
    Private Sub SaleBill()
        fs.accountwork.SaleToolStripMenuItem2.PerformClick()
        fs.salepointofsaleupdate.Button8.PerformClick()
        Dim f = fs.salewhosalepos
        f.DateTimePicker3entry.Value = Date.Today
        Enter(f, "DateTimePicker3entry", "txtname=RAM TRADERS", "txtaddress1=STATION ROAD", "txtaddress2", "txtmobileno=9876500002",
              "ComboBox1", "txtproductname=TOMATO KETCHUP", "txtsalerate=110", "txtqty=3", "txtdisper=0", "txtdisamt", "txttaxper=12")
        f.Button6.PerformClick()
        f.btnsave.PerformClick()
        f.Close()
    End Sub

    <Fact>
    Public Sub SaleSummaryShowsTheSaleOfTheProduct()
        LogIn("ACCOUNTS")
        SaleBill()
        fs.accountwork.ProductCompanyGroupWiseSummaryToolStripMenuItem1.PerformClick()
        Dim f = fs.saleitemwisesummary
        f.txtreporttype.Text = "ALL"
        Key(f.txtreporttype, Keys.Enter)
        f.cmbsearchparty.Text = "ALL"
        Key(f.cmbsearchparty, Keys.Enter)
        f.Button1.PerformClick()
        Dim row = f.DataGridView1.Rows(0)
        Assert.Equal({"TOMATO KETCHUP", "3", "39.6"}, {CStr(row.Cells(0).Value), CStr(row.Cells(3).Value), CStr(row.Cells(8).Value)})
    End Sub

    ' With the estimate box unticked the footer still adds up the listed sale rows.
    <Fact>
    Public Sub SaleSummaryWithoutEstimatesTotalsTheSale()
        LogIn("ACCOUNTS")
        SaleBill()
        fs.accountwork.ProductCompanyGroupWiseSummaryToolStripMenuItem1.PerformClick()
        Dim f = fs.saleitemwisesummary
        f.txtreporttype.Text = "ALL"
        Key(f.txtreporttype, Keys.Enter)
        f.cmbsearchparty.Text = "ALL"
        Key(f.cmbsearchparty, Keys.Enter)
        f.chkestpur.Checked = False
        f.Button1.PerformClick()
        Assert.Equal("39.6", f.txttotaltax.Text)
    End Sub

    ' Delete from the purchase list removes the bill and takes its lot out of stock again.
    <Fact>
    Public Sub VegetablePurchaseDeleteTakesItsStockBack()
        VegPurchase()
        fs.greenvegetablework.PurchaseUpdateToolStripMenuItem.PerformClick()
        Key(fs.purupdatevegetable.DataGridView1registrationrpt, Keys.Delete)
        fs.purchasevegetable.btndel.PerformClick()
        Assert.Equal(0L, data.Sql("select count(*) from purgreenveg") + data.Sql("select count(*) from purchasegreenveg"))
        Assert.Equal(0.0, data.Sql("select totalstock from stockentry where productname='GREEN CHILLI' and batchno='1'"))
    End Sub
End Class
