Imports System.Reflection
Imports Xunit

' Bills opened from the party ledger, the quotation's bill list, Save and Print and Delete, the POS
' print, the vegetable return's update and Item Edit/Delete, each through the screen its menu opens,
' on a data file set up by the setup screen with a company, a financial year, an account and two
' products in stock put in as test data.
Public Class LedgerStockTests
    Implements IDisposable

    Private ReadOnly data As New ProgramData(runSetup:=True)
    Private ReadOnly fs As tortanix.My.MyProject.MyForms = tortanix.My.MyProject.Forms

    Public Sub New()
        data.Sql("insert into companyinfo (companyname, address1, address2) values ('TEST SHOP', 'ADDRESS 1', 'ADDRESS 2')")
        data.Sql("update companyinfo set " & String.Join(", ", Enumerable.Range(3, 17).Select(Function(i) "[" & data.ColumnName("companyinfo", i) & "]=''")))
        data.Sql("insert into financialyeardate (startdate, enddate) values ('2026-04-01 00:00:00', '2027-03-31 00:00:00')")
        data.Sql("insert into accountnameentry values (1, 'PARTY-SUNDRY DEB', 'RAM TRADERS', 'MAIN ROAD', '', '', '', '9876500001', '', '', '', '', '', 0, 0, 0, '', '', '', '', 0, '', '', '2026-12-01 00:00:00', '')")
        For Each p In {"1, 'TOMATO KETCHUP', '890100001'", "2, 'MANGO PICKLE', '890100002'"}
            data.Sql("insert into productname (serialno, productname, barcodeno, groupname, companyname, unitname, pack1, pack2, hsncode, purtax, saletax, packqty, minqty, Qty_Loose, Qty, totallooseqty, SaleRate, cesstaxper, cesstaxamt) values (" & p & ", 'GENERAL', 'RAM TRADERS', 'PCS', '1', 1, '2103', '12', '12', 1, 0, '0', 0, 0, 110, 0, 0)")
            data.Sql("insert into stockentry (productname, serialno, batchno, expirydate, oppqty, opploose, mrprate, salerate, traderate, purrate, scheme, disper, batchmfgname, totalstock, stockvalue, batchbarcode, netsalerate, netpurrate, costrate) values (" & p.Split(","c)(1) & ", " & p.Split(","c)(0) & ", 'B1', '2027-03-10 00:00:00', 10, 0, 120, 110, 100, 80, '0', 0, '0', 10, 800, 'B1', 110, 80, 80)")
        Next
        data.Sql("update userlock set saledelmed=0 where username='Admin'")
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

    ' A wholesale bill of 2 (246, ROAD LINES, vehicle MH12, invoice 71 of its series), one of 1 (123,
    ' SPEED CARGO, MH14) and a flex bill of 3 (370) for RAM TRADERS, listed by the party's ledger (Account
    ' Update & Delete, F5, Show) with the wholesale bill's vehicle, each showing its own line at the foot
    ' when a key is let go on it, and open on Enter with their own header (the wholesale bills with their
    ' own transport and vehicle) and line.
    <Fact>
    Public Sub BillsOpenFromThePartyLedger()
        data.Sql("update invno set invno=70 where invname='T/'")
        LogIn("VEG_WORK")
        Dim w As tortanix.saleentrywho
        For Each b In {"2,ROAD LINES,MH12", "1,SPEED CARGO,MH14"}
            GetType(LinkLabel).GetMethod("OnLinkClicked", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(fs.accountwork.linksalewho, {New LinkLabelLinkClickedEventArgs(fs.accountwork.linksalewho.Links(0))})
            w = fs.saleentrywho
            w.txtname.Text = "RAM TRADERS"
            w.cmbinvmode.Text = "CREDIT"
            w.txttranportname.Text = b.Split(","c)(1)
            w.txtvehicalno.Text = b.Split(","c)(2)
            Enter(w, "txtproductname=TOMATO KETCHUP", "DataGridView1ALLNOBATCH", "txtsalerate=110", "txtqty=" & b.Split(","c)(0))
            w.Button1.PerformClick()
            w.Close()
        Next
        fs.accountwork.EntryToolStripMenuItem8.PerformClick()
        Dim x = fs.saleflexentry
        x.txtname.Text = "RAM TRADERS"
        x.cmbinvmode.Text = "CREDIT"
        x.txtproductname.Text = "MANGO PICKLE"
        Enter(x, "txtheight=1", "txtwight=1", "txtsalerate=110", "txtqty=3")
        x.Button1.PerformClick()
        x.Close()
        fs.greenvegetablework.UpdateDeleteToolStripMenuItem.PerformClick()
        Dim u = fs.ladzerenteryupdate.DataGridView1
        u.CurrentCell = u.Rows.Cast(Of DataGridViewRow).First(Function(r) "" & r.Cells(1).Value = "RAM TRADERS").Cells(1)
        Key(u, Keys.F5)
        Dim l = fs.ladgeraccountsingle
        l.datefromsale.Value = Date.Today.AddDays(-1)
        l.datetosale.Value = Date.Today.AddDays(1)
        l.Button2.PerformClick()
        Dim foot = ""
        For Each t In {"SALE-W", "SALE-F"}
            l.DataGridView1.CurrentCell = l.DataGridView1.Rows.Cast(Of DataGridViewRow).First(Function(r) "" & r.Cells(1).Value = t).Cells(0)
            GetType(Control).GetMethod("OnKeyUp", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(l.DataGridView1, {New KeyEventArgs(Keys.Down)})
            foot &= String.Join(",", l.datagrideview1itemname.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells(0).Value & " " & r.Cells(4).Value)) & ";"
            If t = "SALE-W" Then foot &= l.DataGridView1.CurrentRow.Cells(8).Value & ";"
            Key(l.DataGridView1, Keys.Enter)
        Next
        Assert.Equal("TOMATO KETCHUP 2;MH12;MANGO PICKLE 3;", foot)
        w = fs.saleentrywho
        x = fs.saleflexentry
        Assert.Equal("1 246 TOMATO KETCHUP 2 ROAD LINES MH12", w.txtentryno.Text & " " & w.txtnetamt.Text & " " & w.DataGridView1.Rows(0).Cells(0).Value & " " & w.DataGridView1.Rows(0).Cells(4).Value & " " & w.txttranportname.Text & " " & w.txtvehicalno.Text)
        Assert.Equal("1 1 370 MANGO PICKLE 3", x.txtentryno.Text & " " & x.txtinvno.Text & " " & x.txtnetamt.Text & " " & x.DataGridView1itemsale.Rows(0).Cells(0).Value & " " & x.DataGridView1itemsale.Rows(0).Cells(4).Value)
        Assert.DoesNotContain("There is no row at position 0.", data.Messages)
        l.DataGridView1.CurrentCell = l.DataGridView1.Rows.Cast(Of DataGridViewRow).Last(Function(r) "" & r.Cells(1).Value = "SALE-W").Cells(0)
        Key(l.DataGridView1, Keys.Enter)
        Assert.Equal("2 123 TOMATO KETCHUP 1 SPEED CARGO MH14", w.txtentryno.Text & " " & w.txtnetamt.Text & " " & w.DataGridView1.Rows(0).Cells(0).Value & " " & w.DataGridView1.Rows(0).Cells(4).Value & " " & w.txttranportname.Text & " " & w.txtvehicalno.Text)
    End Sub

    ' A purchase return of 2 from RAM TRADERS, listed by the party's ledger, opens on Enter with its line.
    <Fact>
    Public Sub DebitNoteOpensFromThePartyLedger()
        LogIn("HOSPITAL_PATHO")
        fs.homepage.NewToolStripMenuItem5.PerformClick()
        Dim f = fs.debitnoteentry
        f.txtname.Text = "RAM TRADERS"
        Key(f.txtproductname, Keys.Enter)
        GetType(Control).GetMethod("OnKeyPress", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(fs.inventoryproductlistdn.DataGridView1, {New KeyPressEventArgs("T"c)})
        Key(fs.inventoryproductlistdn.DataGridView1, Keys.Enter)
        Enter(f, "DataGridView1ALLNOBATCH", "txtqty=2")
        f.Button1.PerformClick()
        f.Close()
        fs.homepage.UpdateAndDeleteToolStripMenuItem.PerformClick()
        Dim u = fs.ladzerenteryupdate.DataGridView1
        u.CurrentCell = u.Rows.Cast(Of DataGridViewRow).First(Function(r) "" & r.Cells(1).Value = "RAM TRADERS").Cells(1)
        Key(u, Keys.F5)
        Dim l = fs.ladgeraccountsingle
        l.Button2.PerformClick()
        l.DataGridView1.CurrentCell = l.DataGridView1.Rows(0).Cells(0)
        Key(l.DataGridView1, Keys.Enter)
        f = fs.debitnoteentry
        Assert.Equal("1 179 TOMATO KETCHUP 2", f.txtentryno.Text & " " & f.txtnetamt.Text & " " & f.DataGridView1debitnoteitemdetail.Rows(0).Cells(0).Value & " " & f.DataGridView1debitnoteitemdetail.Rows(0).Cells(4).Value)
    End Sub

    ' RAM TRADERS, opening 300 Dr, billed 100 today and paid 500 with it, stands at 100 Cr: the party
    ' ledger's running balance for the dates around today ends at -100 like its closing balance, and
    ' so does the property ledger's for a deal of 100 and a receipt of 500.
    <Fact>
    Public Sub PartyLedgerRunningBalanceEndsAtTheClosingBalance()
        Dim today = Date.Today.ToString("yyyy-MM-dd") & " 00:00:00"
        data.Sql("update accountnameentry set oppdr=300 where accname='RAM TRADERS'")
        data.Sql("insert into saleentry (entryno, invdate, entrytype, invno, netamt, receiveamt, accountname, invnotes, vehicalname) values (1, '" & today & "', 'SALE', '1', 100, 500, 'RAM TRADERS', '', '')")
        data.Sql("insert into saleproperties (entryno, entrydate, partyname, totalamt, paymentamt, agentname, sidename) values (1, '" & today & "', 'RAM TRADERS', 100, 0, '', '')")
        data.Sql("insert into moneyreceiptamt (recno, recdate, typeof, pateintname, recamt, remarks) values (1, '" & today & "', 'RECEIPT', 'RAM TRADERS', 500, '')")
        LogIn("HOSPITAL_PATHO")
        fs.homepage.UpdateAndDeleteToolStripMenuItem.PerformClick()
        Dim u = fs.ladzerenteryupdate.DataGridView1
        u.CurrentCell = u.Rows.Cast(Of DataGridViewRow).First(Function(r) "" & r.Cells(1).Value = "RAM TRADERS").Cells(1)
        Key(u, Keys.F5)
        Dim l = fs.ladgeraccountsingle
        l.datefromsale.Value = Date.Today.AddDays(-1)
        l.datetosale.Value = Date.Today.AddDays(1)
        l.Button2.PerformClick()
        Dim bal = l.txtbal.Text & " " & l.DataGridView1.Rows(l.DataGridView1.Rows.Count - 1).Cells(5).Value
        Dim p = fs.ladgeraccountsingleproperties
        p.txtname.Text = "RAM TRADERS"
        p.TextBox1.Text = "PARTY-SUNDRY DEB"
        p.Show()
        bal &= "; " & p.txtbal.Text & " " & p.DataGridView1.Rows(p.DataGridView1.Rows.Count - 1).Cells(5).Value
        Assert.Equal("-100 -100; -100 -100", bal)
    End Sub

    ' RAM TRADERS, with no bill, deleted from Account Update & Delete is deleted, and the data file
    ' is first copied to BACKUP under its name.
    <Fact>
    Public Sub AccountDeletedIsBackedUpFirst()
        LogIn("HOSPITAL_PATHO")
        fs.homepage.UpdateAndDeleteToolStripMenuItem.PerformClick()
        Dim u = fs.ladzerenteryupdate.DataGridView1
        u.CurrentCell = u.Rows.Cast(Of DataGridViewRow).First(Function(r) "" & r.Cells(1).Value = "RAM TRADERS").Cells(1)
        Key(u, Keys.Delete)
        Assert.Equal(0L, data.Sql("select count(*) from accountnameentry where accname='RAM TRADERS'"))
        Assert.Single(IO.Directory.GetFiles(IO.Path.Combine(Application.StartupPath, "BACKUP"), "*Account name DeleteRAM TRADERS.mdb"))
    End Sub

    ' Quotation: one of 2 saved, one of 3 saved by Save and Print with the print-option screen open
    ' (as a wholesale bill's print leaves it), which prints straight away on a default printer;
    ' reopened, its bill list holds both, and Delete on the first loaded leaves the second.
    <Fact>
    Public Sub QuotationsAreListedAndDeleted()
        LogIn("ACCOUNTS")
        fs.accountwork.QuotationToolStripMenuItem.PerformClick()
        Dim f = fs.posquotationentry
        For Each q In {2, 3}
            Enter(f, "cmbproductname=TOMATO KETCHUP", "txtqty=" & q)
            If q = 2 Then f.Button6.PerformClick() Else fs.printoptionpos.Show() : f.Button3.PerformClick()
        Next
        f.Close()
        fs.accountwork.QuotationToolStripMenuItem.PerformClick()
        f = fs.posquotationentry
        Assert.Equal({1.0, 2.0}, f.txtinvno.Items.Cast(Of Object).Select(Function(o) CDbl(o)).ToArray())
        f.txtinvno.SelectedIndex = 0
        f.Button4.PerformClick()
        Assert.Equal("2 330", data.Sql("select group_concat(cast(invno as int) || ' ' || cast(salebillamt as int), ' ') from saleposdetailsqtn"))
        Assert.Equal("2 3", data.Sql("select group_concat(cast(invno as int) || ' ' || cast(qty as int), ' ') from saleposqnt"))
    End Sub

    ' Quotation: one for RAM TRADERS, whose account holds a GST number, then one for the counter
    ' (no account), each by Save and Print: the second's print rows carry no GST number.
    <Fact>
    Public Sub QuotationPrintTakesNoGstNumberFromTheLastParty()
        data.Sql("update accountnameentry set gstin='27AAAPR1234A1Z5' where accname='RAM TRADERS'")
        LogIn("ACCOUNTS")
        fs.accountwork.QuotationToolStripMenuItem.PerformClick()
        Dim f = fs.posquotationentry
        Enter(f, "cmbpartyname=RAM TRADERS", "cmbproductname=TOMATO KETCHUP", "txtqty=2")
        fs.printoptionpos.Show() : f.Button3.PerformClick()
        Assert.Equal("RAM TRADERS 27AAAPR1234A1Z5", data.Sql("select r6 || ' ' || r5 from reporta"))
        Enter(f, "cmbproductname=TOMATO KETCHUP", "txtqty=3")
        fs.printoptionpos.Show() : f.Button3.PerformClick()
        Assert.Equal("COUNTER SALE ", data.Sql("select r6 || ' ' || r5 from reporta"))
    End Sub

    ' Quotation Print (DOS) for RAM TRADERS, whose account holds no phone or licence number: the
    ' print rows are written with its GST number.
    <Fact>
    Public Sub QuotationDosPrintTakesAPartyWithNoPhone()
        data.Sql("insert into accmaster (accname, address2, gstin) values ('RAM TRADERS', 'MAIN ROAD', '27AAAPR1234A1Z5')")
        LogIn("ACCOUNTS")
        fs.accountwork.QuotationToolStripMenuItem.PerformClick()
        Dim f = fs.posquotationentry
        Enter(f, "cmbpartyname=RAM TRADERS", "cmbproductname=TOMATO KETCHUP")
        f.TextBox1.Text = "PCS"
        Enter(f, "txtqty=2", "ComboBox1=PCS")
        f.Button12.PerformClick()
        Assert.Equal("RAM TRADERS 27AAAPR1234A1Z5", data.Sql("select partyname || ' ' || partyregno from reporsale"))
    End Sub

    ' Pos Retail Bill: a bill of 2 by Save and Print with the print-option screen open (which prints
    ' straight away on a default printer) is saved, and its print rows hold no control name.
    <Fact>
    Public Sub PosPrintHasNoControlName()
        LogIn("ACCOUNTS")
        fs.accountwork.NewToolStripMenuItem17.PerformClick()
        Enter(fs.salebillprint, "cmbproductname=TOMATO KETCHUP", "txtqty=2")
        fs.printoptionpos.Show() : fs.salebillprint.Button3.PerformClick()
        Assert.Equal("TOMATO KETCHUP ", data.Sql("select r17 || ' ' || r13 from reporta"))
        Assert.Equal(1L, data.Sql("select count(*) from saleposdetails"))
    End Sub

    ' Vegetable sale return of 1, opened from the return list and updated to 3: stock rises by 2.
    <Fact>
    Public Sub VegetableReturnUpdateAppliesTheNewQuantity()
        LogIn("VEG_WORK")
        fs.greenvegetablework.SaleReturnCnToolStripMenuItem.PerformClick()
        Dim f = fs.salegrennvegreturn
        f.txtinvnoparty.Text = "71"
        f.txtname.Text = "RAM TRADERS"
        f.txtproductname.Text = "TOMATO KETCHUP"
        f.txtcode.Text = "B1"
        f.txtcarry.Text = "PCS"
        f.txtqty.Text = "1"
        f.txtsalerate.Text = "100"
        f.Button1.PerformClick()
        f.Button5.PerformClick()
        f.Close()
        Assert.Equal(11.0, Stock())
        fs.greenvegetablework.SaleReturnCnEditToolStripMenuItem.PerformClick()
        Key(fs.saleupdatevegetablereturn.DataGridView1registrationrpt, Keys.Enter)
        fs.salegrennvegreturn.DataGridView1.Rows(0).Cells(4).Value = 3
        fs.salegrennvegreturn.txtnameedit.Text = "RAM"
        fs.salegrennvegreturn.Button4.PerformClick()
        Assert.Equal(13.0, Stock())
        Assert.Equal(3.0, data.Sql("select qty from salegreenvegdetailsreturn"))
    End Sub

    ' Vegetable sale return of 1 in batch B1, opened from the return list, its line's batch changed
    ' to B2 and updated: the return keeps one line, in B2.
    <Fact>
    Public Sub VegetableReturnUpdateReplacesAChangedLine()
        LogIn("VEG_WORK")
        fs.greenvegetablework.SaleReturnCnToolStripMenuItem.PerformClick()
        Dim f = fs.salegrennvegreturn
        f.txtinvnoparty.Text = "71"
        f.txtname.Text = "RAM TRADERS"
        f.txtproductname.Text = "TOMATO KETCHUP"
        f.txtcode.Text = "B1"
        f.txtcarry.Text = "PCS"
        f.txtqty.Text = "1"
        f.txtsalerate.Text = "100"
        f.Button1.PerformClick()
        f.Button5.PerformClick()
        f.Close()
        fs.greenvegetablework.SaleReturnCnEditToolStripMenuItem.PerformClick()
        Key(fs.saleupdatevegetablereturn.DataGridView1registrationrpt, Keys.Enter)
        fs.salegrennvegreturn.DataGridView1.Rows(0).Cells(1).Value = "B2"
        fs.salegrennvegreturn.txtnameedit.Text = "RAM"
        fs.salegrennvegreturn.Button4.PerformClick()
        Assert.Equal("1 B2", data.Sql("select count(*) || ' ' || max(batchno) from salegreenvegdetailsreturn"))
    End Sub

    ' Item Edit/Delete (Master Creation > Entry): with its blank last row clicked (its current cell
    ' then on the grid's new row), Show with an empty search lists both items.
    <Fact>
    Public Sub ItemEditDeleteListsEveryItem()
        LogIn("ACCOUNTS")
        fs.accountwork.EntryToolStripMenuItem10.PerformClick()
        Dim f = Application.OpenForms.OfType(Of tortanix.stockreportshort)().First(Function(o) o.Visible)
        Dim g = f.DataGridView1productlist
        g.CurrentCell = g.Rows(g.NewRowIndex).Cells(0)
        f.Button2.PerformClick()
        Assert.Equal({"MANGO PICKLE", "TOMATO KETCHUP"}, g.Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow).Select(Function(r) CStr(r.Cells(0).Value)).OrderBy(Function(s) s).ToArray())
    End Sub

    ' The discharge advice, IPD, discharge summary, eye discharge summary, advice medicine,
    ' discharge bill, OPD, OPD advice set, OPD current medicine and opening stock product lists
    ' fill the sale screen's batch list with the stocked batch of a product in loose stock chosen
    ' in their grid; with no pack size set, the batch's cases column shows 0.
    <Fact>
    Public Sub ProductListsShowTheBatchesOfAProductInStock()
        data.Sql("update productname set Qty_Loose='10', pack2=0")
        fs.saleentry.txtproductname.Text = "TOMATO KETCHUP"
        For Each l As Object In {fs.inventoryproductlistdamalama, fs.inventoryproductlistipd, fs.inventoryproductlistdischargesummary, fs.inventoryproductlistdischargesumaryeye,
                                 fs.inventoryproductlistadvicemed, fs.inventoryproductlistdischargebill, fs.inventoryproductlistopd, fs.inventoryproductlistopdadviceset, fs.inventoryproductlistopdcurrentmed, fs.inventoryproductlistopening}
            l.Show()
            GetType(Control).GetMethod("OnKeyPress", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(l.Controls.Find("DataGridView1", True)(0), {New KeyPressEventArgs("T"c)})
            fs.saleentry.DataGridView1ALLNOBATCH.Rows.Clear()
            l.productbatchdetails()
            Assert.Equal(l.Name & " 0 B1", l.Name & String.Concat(fs.saleentry.DataGridView1ALLNOBATCH.Rows.Cast(Of DataGridViewRow)().Select(Function(r) " " & Convert.ToString(r.Cells(0).Value) & " " & Convert.ToString(r.Cells(1).Value))))
        Next
    End Sub

    ' Stock Selected Product (batch-wise verify): Finish on both batches of a product, 10 and 5 in
    ' stock, leaves the product's total loose quantity at their sum, 15.
    <Fact>
    Public Sub BatchVerifyKeepsTheProductsTotalLooseQuantity()
        data.Sql("insert into stockentry (productname, serialno, batchno, expirydate, oppqty, opploose, mrprate, salerate, traderate, purrate, scheme, disper, batchmfgname, totalstock, stockvalue, batchbarcode, netsalerate, netpurrate, costrate) values ('TOMATO KETCHUP', 1, 'B2', '2027-03-10 00:00:00', 5, 0, 120, 110, 100, 80, '0', 0, '0', 5, 400, 'B2', 110, 80, 80)")
        data.Sql("update productname set totallooseqty=15 where productname='TOMATO KETCHUP'")
        LogIn("ACCOUNTS")
        fs.accountwork.StockSelectedProductToolStripMenuItem.PerformClick()
        Dim f = fs.productbatchwiseverify
        For Each b In {"B1", "B2"}
            Enter(f, "txtproductname=TOMATO KETCHUP")
            f.cmbbatchno.Text = b
            f.Button4.PerformClick()
        Next
        f.Button1.PerformClick()
        Assert.Contains("<-- Success -->", data.Messages)
        Assert.Equal(15.0, CDbl(data.Sql("select totallooseqty from productname where productname='TOMATO KETCHUP'")))
    End Sub

    ' homepage's Quotation Entry: a quotation of 2 saved, then entered again as 3 under its number
    ' and updated, is stored as 3, logged as an update, and the form closes with no error box.
    <Fact>
    Public Sub QuotationUpdateSavesAndCloses()
        LogIn("HOSPITAL_PATHO")
        fs.homepage.QuatationEntryToolStripMenuItem.PerformClick()
        Dim f = fs.quotationentry
        For Each q In {2, 3}
            Enter(f, "DateTimePicker3entry", "txtname=RAM TRADERS", "txtaddress1=STATION ROAD", "txtmobileno=9876500002",
                  "txtproductname=TOMATO KETCHUP", "txtbatchno=B1", "txtmrp=120", "txtsalerate=110", "txtqty=" & q, "txtdisper=0", "txtdisamt=0", "txttaxper=0")
            f.Button6.PerformClick()
            If q = 2 Then f.Button4.PerformClick()
        Next
        f.txtentryno.Text = "1"
        f.Button2.Show()
        f.Button2.PerformClick()
        Assert.DoesNotContain("Invalid attempt to call Read when reader is closed.", data.Messages)
        Assert.False(f.Visible)
        Assert.Equal("330 3", data.Sql("select cast(h.netamt as int) || ' ' || group_concat(cast(d.saleqty as int)) from quatationentry h join quatationdetails d on d.entryno = h.entryno"))
        Assert.Equal(1L, data.Sql("select count(*) from userwork where entrytype='QUATATION' and workname='UPDATE'"))
    End Sub
End Class
