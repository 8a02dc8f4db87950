Imports System.Reflection
Imports Xunit

' The accounts jobs: the optical bill, opening stock in the product master, the stock reports,
' GSTR-1, the debit note and the dashboard's menu items, links and buttons, each through the
' screen its menu opens, on a data file set up by the setup screen with a company, a financial year,
' two accounts and two products put in as test data.
Public Class AccountsJobTests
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
        For Each p In {"1, 'TOMATO KETCHUP', '890100001'", "2, 'TOMATO PUREE', '890100002'"}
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

    ' Two optical bills, each with a frame, a lens and one item line, are saved with their sale bills.
    <Fact>
    Public Sub TwoOpticalBillsAreSaved()
        LogIn("ACCOUNTS")
        fs.accountwork.NewToolStripMenuItem19.PerformClick()
        Dim f = fs.opticalbill
        For Each p In {"SITA DEVI", "RAM LAL"}
            f.txtpatientname.Text = p
            f.txtframe.Text = "500"
            f.txtlens.Text = "700"
            f.CheckBox3.Checked = True
            f.DataGridView3.CurrentCell = f.DataGridView3.Rows(0).Cells(0)
            Key(f.DataGridView3, Keys.Enter)
            f.txtqty.Text = "2"
            f.Button6.PerformClick()
            f.Button4.PerformClick()
        Next
        Assert.Equal(2L, data.Sql("select count(*) from saleentryoptical where totalamt=1200 and framerate=500"))
        Assert.Equal(1L, data.Sql("select count(*) from saleentryoptical where entryno=2 and patientname='RAM LAL'"))
        Assert.Equal(2L, data.Sql("select count(*) from saleentrywho where netamt=246.4"))
        Assert.Equal(2L, data.Sql("select count(*) from salewhosaledetail where productname='TOMATO KETCHUP' and saleqty=2"))
    End Sub

    ' Two items with an opening batch each, from Master Creation > Item Name, are in stock, each
    ' saved with pack 1 as the screen starts it; each loaded from Saved Items and given a new
    ' company changes its own row and no other, keeping its barcode, sale rate, composition and
    ' rack; a new item saved after them takes the next barcode.
    <Fact>
    Public Sub OpeningStockOfTwoItemsIsSaved()
        LogIn("ACCOUNTS")
        fs.accountwork.ItemNameToolStripMenuItem.PerformClick()
        Dim f = fs.productnameentry
        For Each p In {"MANGO PICKLE", "LIME PICKLE"}
            f.cmbproductname.Text = p
            f.txtcompanyname.Text = "RAM TRADERS"
            f.cmbunit.Text = "PCS"
            f.cmbsaletax.Text = "12"
            f.cmbpurtax.Text = "12"
            f.txtcomposition.Text = p.Split(" "c)(0)
            f.txtrackno.Text = "R" & p.Length
            f.CheckBox3.Checked = True
            Assert.True(f.GroupBox4.Visible)
            f.txtbatch.Text = "B1"
            f.txtoppqty.Text = "5"
            f.txtloose.Text = "0"
            f.txtmrp.Text = "60"
            f.txtsale.Text = "55"
            f.txttrade.Text = "50"
            f.txtpur.Text = "40"
            f.DateTimePicker1exp.Text = "12/2028"
            Key(f.DateTimePicker1exp, Keys.Enter)
            f.Button7.PerformClick()
        Next
        Assert.Equal(2L, data.Sql("select count(*) from stockentry where productname like '%PICKLE' and batchno='B1' and oppqty=5 and purrate=40"))
        Assert.Equal(2L, data.Sql("select count(*) from productname where productname like '%PICKLE' and pack1=1"))
        For Each p In {"MANGO PICKLE", "LIME PICKLE"}
            fs.accountwork.ItemNameToolStripMenuItem.PerformClick()
            f = fs.productnameentry
            f.CheckBox3.Checked = False
            f.CheckBox1.Checked = True
            f.cmbproductname.Text = p
            f.DataGridView1showitem.CurrentCell = f.DataGridView1showitem.Rows(0).Cells(0)
            GetType(DataGridView).GetMethod("OnCellContentClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f.DataGridView1showitem, {New DataGridViewCellEventArgs(0, 0)})
            f.txtcompanyname.Text = "SHYAM TRADERS"
            f.Button1.PerformClick()
        Next
        Assert.Equal("LIME PICKLE SHYAM TRADERS, MANGO PICKLE SHYAM TRADERS, TOMATO KETCHUP RAM TRADERS, TOMATO PUREE RAM TRADERS", data.Sql("select group_concat(productname || ' ' || companyname, ', ') from (select * from productname order by productname)"))
        fs.accountwork.ItemNameToolStripMenuItem.PerformClick()
        f = fs.productnameentry
        f.chkpack1.Checked = False
        For Each p In {"AMLA PICKLE=10", "KOKUM PICKLE=6"}
            f.cmbproductname.Text = p.Split("="c)(0)
            f.txtcompanyname.Text = "RAM TRADERS"
            f.cmbunit.Text = "PCS"
            f.cmbsaletax.Text = "12"
            f.cmbpurtax.Text = "12"
            f.txtpack1.Text = p.Split("="c)(1)
            f.Button7.PerformClick()
        Next
        Assert.Equal("AMLA PICKLE 10 1.0, KOKUM PICKLE 6 1.0", data.Sql("select group_concat(productname || ' ' || pack1 || ' ' || packqty, ', ') from (select * from productname where productname in ('AMLA PICKLE', 'KOKUM PICKLE') order by productname)"))
        Assert.Equal("AMLA PICKLE 50005 0.0  , KOKUM PICKLE 60006 0.0 0 0, LIME PICKLE 40004 55.0 LIME R11, MANGO PICKLE 30003 55.0 MANGO R12", data.Sql("select group_concat(productname || ' ' || barcodeno || ' ' || SaleRate || ' ' || compositionname || ' ' || rackno, ', ') from (select * from productname where productname like '%PICKLE' order by productname)"))
    End Sub

    ' A new item saved with opening batches of 3 and 5 at purchase rate 40 stores each batch's own
    ' value, 120 and 200.
    <Fact>
    Public Sub OpeningBatchesOfOneItemKeepTheirOwnValues()
        LogIn("ACCOUNTS")
        fs.accountwork.ItemNameToolStripMenuItem.PerformClick()
        Dim f = fs.productnameentry
        f.cmbproductname.Text = "MANGO PICKLE"
        f.txtcompanyname.Text = "RAM TRADERS"
        f.cmbunit.Text = "PCS"
        f.cmbsaletax.Text = "12"
        f.cmbpurtax.Text = "12"
        f.CheckBox3.Checked = True
        For Each b In {"B1=3", "B2=5"}
            f.txtbatch.Text = b.Split("="c)(0)
            f.txtoppqty.Text = b.Split("="c)(1)
            f.txtloose.Text = "0"
            f.txtmrp.Text = "60"
            f.txtsale.Text = "55"
            f.txttrade.Text = "50"
            f.txtpur.Text = "40"
            f.DateTimePicker1exp.Text = "12/2028"
            Key(f.DateTimePicker1exp, Keys.Enter)
        Next
        f.Button7.PerformClick()
        Assert.Equal("B1 120.0, B2 200.0", data.Sql("select group_concat(batchno || ' ' || stockvalue, ', ') from (select * from stockentry where productname='MANGO PICKLE' order by batchno)"))
    End Sub

    ' A new item named as a saved one in other letter case, "tomato ketchup", is refused.
    <Fact>
    Public Sub ItemNamedAsASavedOneInOtherCaseIsRefused()
        LogIn("ACCOUNTS")
        fs.accountwork.ItemNameToolStripMenuItem.PerformClick()
        Dim f = fs.productnameentry
        f.cmbproductname.Text = "tomato ketchup"
        f.txtcompanyname.Text = "RAM TRADERS"
        f.cmbunit.Text = "PCS"
        f.cmbsaletax.Text = "12"
        f.cmbpurtax.Text = "12"
        f.Button7.PerformClick()
        Assert.Equal(1L, data.Sql("select count(*) from productname where productname like 'tomato ketchup'"))
    End Sub

    ' An item opened from the Price List (F4) with its batch of 10 in stock and updated with a new
    ' batch of 3 keeps 10 in its old batch and stores 3 in the new one.
    <Fact>
    Public Sub ItemUpdatedWithANewBatchKeepsItsOldStock()
        data.Sql("update productname set " & String.Join(", ", {4, 11, 12, 13, 14}.Select(Function(i) "[" & data.ColumnName("productname", i) & "]='0'")))
        LogIn("ACCOUNTS")
        fs.accountwork.PriceListToolStripMenuItem.PerformClick()
        Dim l = fs.productpricelist
        l.RadioButton1.Checked = True
        l.Button3.PerformClick()
        Dim g = l.DataGridView1testbooking
        g.CurrentCell = g.Rows.Cast(Of DataGridViewRow).First(Function(r) "" & r.Cells(0).Value = "TOMATO KETCHUP").Cells(0)
        Key(g, Keys.F4)
        Dim f = fs.productnameentry
        f.txtbatch.Text = "B2"
        f.txtoppqty.Text = "3"
        f.txtloose.Text = "0"
        f.txtmrp.Text = "60"
        f.txtsale.Text = "55"
        f.txttrade.Text = "50"
        f.txtpur.Text = "40"
        f.DateTimePicker1exp.Text = "12/2028"
        Key(f.DateTimePicker1exp, Keys.Enter)
        f.Button1.PerformClick()
        Assert.Equal("0 10.0, B2 3.0", data.Sql("select group_concat(batchno || ' ' || totalstock, ', ') from (select * from stockentry where productname='TOMATO KETCHUP' order by batchno)"))
    End Sub

    ' An HSN code saved at SGST 6 from Master Creation > New HSN/SAC Code, loaded and updated to SGST 9,
    ' is kept once, at IGST 18.
    <Fact>
    Public Sub HsnCodeUpdatedToNewRateIsKeptOnce()
        LogIn("ACCOUNTS")
        fs.accountwork.NewHsnHasCodeToolStripMenuItem.PerformClick()
        Dim f = fs.hsncodelist
        f.Button4.PerformClick()
        f.txthsncodename.Text = "2106"
        f.txtshortname.Text = "FOOD"
        f.txtsgstper.Text = "6"
        f.txtcessper.Text = "0"
        f.txtcessamt.Text = "0"
        f.Button5.PerformClick()
        Assert.Equal("12.0", data.Sql("select group_concat(igstper) from hsnsaccodename where hsnsaccode='2106'").ToString())
        f.DataGridView1.CurrentCell = f.DataGridView1.Rows(0).Cells(0)
        f.Button1.PerformClick()
        f.txtsgstper.Text = "9"
        f.Button7.PerformClick()
        Assert.Equal("18.0", data.Sql("select group_concat(igstper) from hsnsaccodename where hsnsaccode='2106'").ToString())
    End Sub

    ' Product Pack Convert 1 lists the items; F6 on the second row, given HSN 2104 and sale GST 18,
    ' saves them to that item only.
    <Fact>
    Public Sub HsnProductF6SavesTheRowsItem()
        LogIn("ACCOUNTS")
        fs.accountwork.ProductPackConvert1ToolStripMenuItem.PerformClick()
        Dim f = fs.gsthsnproduct
        f.Button1.PerformClick()
        Dim r = f.DataGridView1.Rows(1)
        r.Cells(1).Value = "2104"
        r.Cells(6).Value = "18"
        f.DataGridView1.CurrentCell = r.Cells(1)
        Key(f.DataGridView1, Keys.F6)
        Assert.Equal("2103 12|2104 18", data.Sql("select group_concat(x, '|') from (select hsncode || ' ' || saletax as x from productname order by serialno)"))
    End Sub

    ' Product Pack Convert 1 lists the items of HSN 2103 (Show or Find) or of unit PCS (Show Unit);
    ' UPDATE on the first row keeps the item's tax, packs and barcode.
    <Fact>
    Public Sub HsnProductUpdateAfterShowKeepsTheBarcode()
        LogIn("ACCOUNTS")
        fs.accountwork.ProductPackConvert1ToolStripMenuItem.PerformClick()
        Dim f = fs.gsthsnproduct
        f.TextBox1.Text = "2103"
        f.txtfindhsncode.Text = "2103"
        f.cmbunitname.Text = "PCS"
        For Each b In {f.Button2, f.Button7, f.Button3}
            b.PerformClick()
            f.DataGridView1.CurrentCell = f.DataGridView1.Rows(0).Cells(8)
            GetType(DataGridView).GetMethod("OnCellContentClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f.DataGridView1, {New DataGridViewCellEventArgs(8, 0)})
            Assert.Equal(b.Name & " 12 12 1 1.0 890100001", b.Name & " " & data.Sql("select saletax || ' ' || purtax || ' ' || pack1 || ' ' || pack2 || ' ' || barcodeno from productname where serialno=1"))
        Next
    End Sub

    ' Bill Rate's "Update Zero Rate To Actual Mrp Rate" gives the zero-rate product its stock MRP of
    ' 120 and leaves the other product's sale rate of 110.
    <Fact>
    Public Sub ZeroSaleRateIsReplacedByMrp()
        data.Sql("update productname set SaleRate=0 where productname='TOMATO PUREE'")
        LogIn("ACCOUNTS")
        fs.accountwork.BillRateToolStripMenuItem.PerformClick()
        Dim f = fs.billingratereplace
        f.Button1.PerformClick()
        f.Button4.PerformClick()
        Assert.Equal("TOMATO KETCHUP 110, TOMATO PUREE 120", data.Sql("select group_concat(printf('%s %g', productname, SaleRate), ', ') from (select * from productname order by productname)"))
    End Sub

    ' A purchase return of 2 of a batch bought at 80 (sale rate 110) goes back at 80.
    <Fact>
    Public Sub DebitNoteIsAtPurchaseRate()
        data.Sql("insert into purchaseentrydetail (ascno, productname, batchno, mrprate, purrate, saleqty, salefree, disper1, disamt1, amount, gstper, expirydate, entryno, invdate, accountname, salerate) values (1, 'TOMATO KETCHUP', '0', 120, 80, 10, 0, 0, 0, 800, 0, '2026-12-10 00:00:00', 1, '2026-12-01 00:00:00', 'SHYAM SUPPLIERS', 110)")
        LogIn("ACCOUNTS")
        fs.accountwork.NewToolStripMenuItem8.PerformClick()
        Dim f = fs.debitnoteentry
        f.txtname.Text = "SHYAM SUPPLIERS"
        Key(f.txtproductname, Keys.Enter)
        Dim l = fs.inventoryproductlistdn.DataGridView1
        GetType(Control).GetMethod("OnKeyPress", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(l, {New KeyPressEventArgs("T"c)})
        Key(l, Keys.Enter)
        Key(f.DataGridView1ALLNOBATCH, Keys.Enter)
        f.txtqty.Text = "2"
        Key(f.txtqty, Keys.Enter)
        f.Button1.PerformClick()
        Assert.Equal(160.0, data.Sql("select netamt from debitnoteentry where accountname='SHYAM SUPPLIERS'"))
        Assert.Equal(8.0, data.Sql("select totalstock from stockentry where productname='TOMATO KETCHUP'"))
    End Sub

    ' GSTR-1 (Gstr 1 G / All Trade) lists two point-of-sale bills of 3 at 110 with 12% tax.
    <Fact>
    Public Sub Gstr1ListsTwoBills()
        LogIn("ACCOUNTS")
        For b = 1 To 2
            fs.accountwork.SaleToolStripMenuItem2.PerformClick()
            fs.salepointofsaleupdate.Button8.PerformClick()
            Dim s = fs.salewhosalepos
            s.DateTimePicker3entry.Value = Date.Today
            For Each st In {"DateTimePicker3entry", "txtname=RAM TRADERS", "txtaddress1=STATION ROAD", "txtaddress2", "txtmobileno=9876500002", "ComboBox1", "txtproductname=TOMATO KETCHUP", "txtsalerate=110", "txtqty=3", "txtdisper=0", "txtdisamt", "txttaxper=12"}
                Dim p = st.Split("="c)
                Dim c = s.Controls.Find(p(0), True)(0)
                If p.Length > 1 Then c.Text = p(1)
                Key(c, Keys.Enter)
            Next
            s.Button6.PerformClick()
            s.btnsave.PerformClick()
            s.Close()
        Next
        fs.accountwork.Gstr1ToolStripMenuItem.PerformClick()
        Dim g = fs.gstr1allnew
        g.datefromgstr1.Value = Date.Today.AddDays(-1)
        g.datetogstr1.Value = Date.Today
        g.Button8.PerformClick()
        Assert.Equal({"1 330 369.6", "2 330 369.6", " 660 739.2"}, g.DataGridView1.Rows.Cast(Of DataGridViewRow)().Select(Function(r) r.Cells(3).Value & " " & r.Cells(8).Value & " " & r.Cells(17).Value).ToArray())
    End Sub

    ' GSTR-1's Unreg report (Whosale And All Trade) shows a return bill of a party with no GSTIN
    ' with a negative taxable value and tax at its rate, so that its rows add up to the TOTAL row.
    <Fact>
    Public Sub Gstr1UnregShowsAReturnBillNegative()
        data.Sql("update accountnameentry set gstin='0'")
        Dim today = Date.Today.ToString("yyyy-MM-dd") & " 00:00:00"
        For Each b In {"1, 'SALE', 100, 12", "2, 'RETURN', 50, 6"}
            data.Sql("insert into saleentrywho (entryno, accountname, invdate, totaltax) values (" & b.Split(","c)(0) & ", 'RAM TRADERS', '" & today & "', 0)")
            data.Sql("insert into salewhosaledetail (entryno, seriesname, onamt, gstamt, gstper, netamt, invdate, accountname) values (" & b & ", 12, 0, '" & today & "', 'RAM TRADERS')")
        Next
        LogIn("ACCOUNTS")
        fs.accountwork.Gstr1ToolStripMenuItem.PerformClick()
        Dim g = fs.gstr1allnew
        g.datefromgstr1.Value = Date.Today.AddDays(-1)
        g.datetogstr1.Value = Date.Today
        g.Button10.PerformClick()
        Assert.Equal({"1 100 6 6", "2 -50 -3 -3", " 50 3 3"}, g.DataGridView1.Rows.Cast(Of DataGridViewRow)().Select(Function(r) r.Cells(3).Value & " " & r.Cells(8).Value & " " & r.Cells(9).Value & " " & r.Cells(10).Value).ToArray())
    End Sub

    ' GSTR-1's Reg report (Whosale And All Trade) shows a return bill of a registered party with a
    ' negative taxable value and tax at its rate, so that its rows add up to the TOTAL row.
    <Fact>
    Public Sub Gstr1RegShowsAReturnBillNegative()
        data.Sql("update accountnameentry set gstin='27ABCDE1234F1Z5'")
        Dim today = Date.Today.ToString("yyyy-MM-dd") & " 00:00:00"
        For Each b In {"1, 'SALE', 100, 12", "2, 'RETURN', 50, 6"}
            data.Sql("insert into saleentrywho (entryno, accountname, invdate, totaltax) values (" & b.Split(","c)(0) & ", 'RAM TRADERS', '" & today & "', 0)")
            data.Sql("insert into salewhosaledetail (entryno, seriesname, onamt, gstamt, gstper, netamt, invdate, accountname) values (" & b & ", 12, 0, '" & today & "', 'RAM TRADERS')")
        Next
        LogIn("ACCOUNTS")
        fs.accountwork.Gstr1ToolStripMenuItem.PerformClick()
        Dim g = fs.gstr1allnew
        g.datefromgstr1.Value = Date.Today.AddDays(-1)
        g.datetogstr1.Value = Date.Today
        g.Button11.PerformClick()
        Assert.Equal({"1 100 6 6", "2 -50 -3 -3", " 50 3 3"}, g.DataGridView1.Rows.Cast(Of DataGridViewRow)().Select(Function(r) r.Cells(3).Value & " " & r.Cells(8).Value & " " & r.Cells(9).Value & " " & r.Cells(10).Value).ToArray())
    End Sub

    ' GSTR-1 Summary (the dashboard's link), Next: a sale return at 12% on a wholesale bill is listed
    ' under its rate in the bill return table, and a credit note whose line has no gst amount is
    ' totalled at its taxable value.
    <Fact>
    Public Sub Gstr1SummaryListsTheBillReturnAndTheCreditNote()
        Dim today = "'" & Date.Today.ToString("yyyy-MM-dd") & " 00:00:00'"
        data.Sql("insert into salewhosaledetail (seriesname, gstper, onamt, saleqty, salefree, gstamt, invdate) values ('RETURN', 12, 200, 2, 0, 24, " & today & ")")
        data.Sql("insert into creditnotedetail (seriesname, gstper, onamt, saleqty, salefree, invdate) values ('SALE', 12, 50, 1, 0, " & today & ")")
        LogIn("ACCOUNTS")
        GetType(LinkLabel).GetMethod("OnLinkClicked", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(fs.accountwork.LinkLabel12, {New LinkLabelLinkClickedEventArgs(Nothing)})
        Dim g = fs.gstr1summarywhosale
        g.DateTimePicker1from.Value = Date.Today.AddDays(-1)
        g.DateTimePicker1to.Value = Date.Today
        g.Button1.PerformClick()
        Dim r = g.DataGridView1registrationrpt.Rows(2)
        Assert.Equal("12 200 2-0 12 12", r.Cells(0).Value & " " & r.Cells(1).Value & " " & r.Cells(2).Value & " " & r.Cells(3).Value & " " & r.Cells(4).Value)
        Assert.Equal({"50"}, g.DataGridView1creditnote.Rows.Cast(Of DataGridViewRow)().Where(Function(x) CStr(x.Cells(0).Value) = "Total CN").Select(Function(x) CStr(x.Cells(1).Value)).ToArray())
    End Sub

    ' GSTR-1's SHOW (retail bills of the company's state) totals the taxed lines' net amount and
    ' their whole tax in its TOTAL row.
    <Fact>
    Public Sub Gstr1ShowTotalsTheWholeTax()
        data.Sql("update accountnameentry set statename=''")
        Dim today = Date.Today.ToString("yyyy-MM-dd") & " 00:00:00"
        For Each b In {"1, 100, 12, 112", "2, 200, 24, 224"}
            Dim no = b.Split(","c)(0)
            data.Sql("insert into saleentry (entryno, accountname, invdate, totaltax) values (" & no & ", 'RAM TRADERS', '" & today & "', " & b.Split(","c)(2) & ")")
            data.Sql("insert into saleentrydetail (entryno, onamt, gstamt, netamt, gstper) values (" & b & ", 12)")
        Next
        LogIn("ACCOUNTS")
        fs.accountwork.Gstr1ToolStripMenuItem.PerformClick()
        Dim g = fs.gstr1allnew
        g.datefromgstr1.Value = Date.Today.AddDays(-1)
        g.datetogstr1.Value = Date.Today
        g.Button1.PerformClick()
        Assert.Equal({"1 100 112 12", "2 200 224 24", " 300 336 36"}, g.DataGridView1.Rows.Cast(Of DataGridViewRow)().Select(Function(r) r.Cells(3).Value & " " & r.Cells(8).Value & " " & r.Cells(17).Value & " " & r.Cells(18).Value).ToArray())
    End Sub

    ' GSTR-1 online's HSN table, over two wholesale bills of 3 at a net rate of 110 (taxable 330),
    ' gives HSN 2103 a quantity of 6, a value of 660 and a taxable value of 660.
    <Fact>
    Public Sub Gstr1OnlineHsnCountsEachBillOnce()
        Dim today = Date.Today.ToString("yyyy-MM-dd") & " 00:00:00"
        For Each no In {1, 2}
            data.Sql("insert into saleentrywho (entryno, accountname, invdate, totaltax) values (" & no & ", 'RAM TRADERS', '" & today & "', 0)")
            data.Sql("insert into salewhosaledetail (entryno, productname, saleqty, netrate, onamt, gstamt, gstper, invdate, accountname) values (" & no & ", 'TOMATO KETCHUP', 3, 110, 330, 0, 0, '" & today & "', 'RAM TRADERS')")
        Next
        fs.gstr1.DateTimePicker1from.Value = Date.Today.AddDays(-1)
        fs.gstr1.DateTimePicker1to.Value = Date.Today
        Dim g = fs.gstr1ontıme
        g.Show()
        g.Button25.PerformClick()
        Dim r = g.DataGridView1hsn.Rows(0)
        Assert.Equal("2103 6 660 660", r.Cells(0).Value & " " & r.Cells(3).Value & " " & r.Cells(4).Value & " " & r.Cells(5).Value)
    End Sub

    ' GSTR-1 online, for a firm in MAHARASHTRA: a nil-rated sale of 100 to a registered party of
    ' MAHARASHTRA is an intra-state supply, and one of 50 to an unregistered party of GUJARAT an
    ' inter-state supply (the exempt rows are inter/intra-state to registered, then to unregistered).
    <Fact>
    Public Sub Gstr1OnlineNilRatedSalesGoToTheirStateRows()
        data.Sql("update companyinfo set statename='MAHARASHTRA'")
        data.Sql("update accountnameentry set statename='MAHARASHTRA', gstin='27ABCDE1234F1Z5' where accname='RAM TRADERS'")
        data.Sql("update accountnameentry set statename='GUJARAT', gstin='0' where accname='SHYAM SUPPLIERS'")
        Dim today = Date.Today.ToString("yyyy-MM-dd") & " 00:00:00"
        For Each b In {"1, 'RAM TRADERS', 100", "2, 'SHYAM SUPPLIERS', 50"}
            data.Sql("insert into saleentrywho (entryno, accountname, invdate, totaltax) values (" & b.Split(","c)(0) & "," & b.Split(","c)(1) & ", '" & today & "', 0)")
            data.Sql("insert into salewhosaledetail (entryno, accountname, onamt, productname, saleqty, netrate, gstamt, gstper, invdate) values (" & b & ", 'TOMATO KETCHUP', 1, 0, 0, 0, '" & today & "')")
        Next
        LogIn("ACCOUNTS")
        fs.gstr1.DateTimePicker1from.Value = Date.Today.AddDays(-1)
        fs.gstr1.DateTimePicker1to.Value = Date.Today
        Dim g = fs.gstr1ontıme
        g.Show()
        g.Button25.PerformClick()
        Assert.Equal({"0", "100", "50", "0"}, g.DataGridView1exemp.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(1).Value)).ToArray())
    End Sub

    ' GSTR-1's HSN screen, with its month box on, fills JAN as January of the current year.
    <Fact>
    Public Sub Gstr1HsnMonthIsInTheCurrentYear()
        Dim g = fs.gstr1gov
        g.Show()
        g.RadioButton1.Checked = True
        g.ComboBox2.SelectedIndex = 0
        Assert.Equal({New Date(Date.Today.Year, 1, 1), New Date(Date.Today.Year, 1, 31)}, {g.datefromsale.Value.Date, g.datetosale.Value.Date})
    End Sub

    ' Stock Whosale 2025 lists each item in stock with its stock.
    <Fact>
    Public Sub StockWhosale2025ListsTheItems()
        LogIn("ACCOUNTS")
        fs.accountwork.btnstockreportwhoerp2025.PerformClick()
        Dim g = fs.stockreportshortwhoerp2025.DataGridView1itemlist
        Assert.True(g.Visible)
        Assert.Equal({"TOMATO KETCHUP 10", "TOMATO PUREE 10"}, g.Rows.Cast(Of DataGridViewRow)().Select(Function(r) r.Cells(0).Value & " " & r.Cells(5).Value).ToArray())
    End Sub

    ' Stock Statement by item: an item with a second opening batch, 5 at purchase rate 100 beside 10
    ' at 80, opens at 1300, each batch at its own rate; F4 opens that item in the product editor.
    <Fact>
    Public Sub StockStatementValuesEachBatchAndOpensTheItem()
        data.Sql("insert into stockentry (productname, batchno, oppqty, opploose, purrate, totalstock) values ('TOMATO KETCHUP', 'B2', 0, 5, 100, 5)")
        LogIn("ACCOUNTS")
        fs.accountwork.StockStatmentToolStripMenuItem1.PerformClick()
        Dim s = fs.stockstatmentmain2023
        s.cmbcompanyname.SelectedItem = "Y"
        s.DataGridView3selecteditemlist.Rows.Add("TOMATO KETCHUP")
        s.Button6.PerformClick()
        Assert.Equal(1300.0, Val(s.DataGridView1.Rows(0).Cells(5).Value))
        s.DataGridView1.CurrentCell = s.DataGridView1.Rows(0).Cells(1)
        Key(s.DataGridView1, Keys.F4)
        Assert.Equal("TOMATO KETCHUP", fs.productnameentry.txtproductnamedit.Text)
    End Sub

    ' Stock Statement by item at TAXABLE rate: a purchase return (debit note) of 2 worth 160 in the
    ' range is in both the Out Qty and the Out Value of the item.
    <Fact>
    Public Sub StockStatementCountsADebitNoteInOutQtyAndValue()
        data.Sql("insert into debitnoteentrydetail (entryno, productname, batchno, totalloose, onamt, returnmode, invdate) values (1, 'TOMATO KETCHUP', '0', 2, 160, 'RETURN', '" & Date.Today.ToString("yyyy-MM-dd") & " 00:00:00')")
        LogIn("ACCOUNTS")
        fs.accountwork.StockStatmentToolStripMenuItem1.PerformClick()
        Dim s = fs.stockstatmentmain2023
        s.datefromgstr1.Value = Date.Today.AddDays(-1)
        s.datetogstr1.Value = Date.Today
        s.cmbrate.SelectedItem = "TAXABLE"
        s.cmbcompanyname.SelectedItem = "Y"
        s.DataGridView3selecteditemlist.Rows.Add("TOMATO KETCHUP")
        s.Button6.PerformClick()
        Assert.Equal("2 160", s.DataGridView1.Rows(0).Cells(8).Value & " " & s.DataGridView1.Rows(0).Cells(9).Value)
    End Sub

    ' Stock Statement: JAN picked in the financial year from 1 April 2020 is January 2021.
    <Fact>
    Public Sub StockStatementMonthIsInTheYear()
        LogIn("ACCOUNTS")
        fs.accountwork.DateTimePicker4startfinan.Value = New Date(2020, 4, 1)
        fs.accountwork.StockStatmentToolStripMenuItem1.PerformClick()
        fs.stockstatmentmain2023.ComboBox2.SelectedItem = "JAN"
        Assert.Equal(New Date(2021, 1, 1), fs.stockstatmentmain2023.datefromgstr1.Value.Date)
    End Sub

    ' Stock Whosale 2025: the item moved to shows its own stock (4), and with no pack size stored
    ' its split shows all of it loose, with no message.
    <Fact>
    Public Sub StockWhosale2025ShowsTheCurrentItemsStock()
        data.Sql("update stockentry set totalstock=4 where productname='TOMATO PUREE'")
        data.Sql("update productname set packqty=null")
        LogIn("ACCOUNTS")
        fs.accountwork.btnstockreportwhoerp2025.PerformClick()
        Dim f = fs.stockreportshortwhoerp2025
        f.DataGridView1itemlist.CurrentCell = f.DataGridView1itemlist.Rows(1).Cells(0)
        data.Messages.Clear()
        Key(f.DataGridView1itemlist, Keys.ShiftKey)
        Assert.Equal({"4", "0 - 4"}, {f.lblqtydata.Text, f.TextBox1.Text})
        Assert.Empty(data.Messages)
    End Sub

    ' Stock Valuation (Stock Value Batch Wise): Show as opened lists nothing; after a search it lists
    ' both items with their batch, their stock read afresh (real-time stock), written into its
    ' table-bound grid, and their value at purchase rate, with the purchase total. Searched again by
    ' PRODUCT and the rate picked from their boxes, each batch is valued at sale rate, then purchase rate;
    ' Show at SALE, then at N.PUR, values each batch at its purchase rate again, with no message box.
    <Fact>
    Public Sub StockValuationListsTheItems()
        LogIn("ACCOUNTS")
        fs.accountwork.StockValueBatchWiseToolStripMenuItem.PerformClick()
        Dim v = fs.stockvaluebatchwise
        v.Button4.PerformClick()
        Assert.Equal(0, v.DataGridView1itemsale.Rows.Count)
        v.ComboBox2.SelectedItem = "PRODUCT"
        v.lblsearch.Text = "T"
        v.cmbrealtimestock.SelectedItem = "Y"
        v.cmbrate.SelectedItem = "PUR"
        v.Button4.PerformClick()
        Assert.Equal({"TOMATO KETCHUP 0 10 800", "TOMATO PUREE 0 10 800"}, v.DataGridView1itemsale.Rows.Cast(Of DataGridViewRow)().Select(Function(r) r.Cells(0).Value & " " & r.Cells(1).Value & " " & r.Cells(5).Value & " " & r.Cells(6).Value).ToArray())
        Assert.Equal("1600", v.lblpurstock.Text)
        Dim values = Function() String.Join(",", v.DataGridView1itemsale.Rows.Cast(Of DataGridViewRow)().Select(Function(r) r.Cells(0).Value & " " & r.Cells(6).Value))
        Dim listed = ""
        For Each choice In {"SALE", "PUR"}
            v.cmbrate.SelectedItem = choice
            v.lblsearch.Text = "TOMATO".Substring(0, v.lblsearch.Text.Length + 1)
            listed &= values() & " " & v.lblsalestock.Text & "/" & v.lblpurstock.Text & ";"
        Next
        Assert.Equal("TOMATO KETCHUP 1100,TOMATO PUREE 1100 2200/0;TOMATO KETCHUP 800,TOMATO PUREE 800 0/1600;", listed)
        data.Messages.Clear()
        For Each choice In {"SALE", "N.PUR"}
            v.cmbrate.SelectedItem = choice
            v.Button4.PerformClick()
        Next
        Assert.Equal("TOMATO KETCHUP 800,TOMATO PUREE 800 1600", values() & " " & v.lblpurstock.Text)
        Assert.Empty(data.Messages)
    End Sub

    ' Stock Whosale lists both items found by their first letter with their names and stock.
    <Fact>
    Public Sub StockWhosaleListsTheItems()
        LogIn("ACCOUNTS")
        fs.accountwork.WhosaleToolStripMenuItem.PerformClick()
        Dim w = fs.stockreportshortwho
        w.cmbrealtimestock.Text = "Y"
        GetType(Control).GetMethod("OnKeyPress", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(w.DataGridView1itemlist, {New KeyPressEventArgs("T"c)})
        w.Button7.PerformClick()
        Assert.Equal({"TOMATO KETCHUP 10", "TOMATO PUREE 10"}, w.DataGridView1itemlist.Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow).Select(Function(r) r.Cells(0).Value & " " & r.Cells(1).Value).ToArray())
    End Sub

    ' Collection Head Quarter Wise lists each party of the checked territory with its sales in the
    ' range and a total under it, the last party's too; the party with no sale is exported as 0.00.
    <Fact>
    Public Sub HqtWiseCollectionTotalsEachPartyAndIsExported()
        data.Sql("update accountnameentry set hqtname='NORTH'")
        data.Sql("insert into saleentrywho (invno, invdate, accountname, netamt, roundedamt) values (1, '2026-12-05 00:00:00', 'RAM TRADERS', 99.6, 0.4)")
        Dim xf = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.Desktop), "hqt waie sale report.xlsx")
        IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(xf))
        If IO.File.Exists(xf) Then IO.File.Delete(xf)
        LogIn("ACCOUNTS")
        fs.accountwork.CollectionHeadQuaterWiseToolStripMenuItem.PerformClick()
        Dim f = fs.hqtwisesalecollection
        f.datefromsale.Value = New Date(2026, 12, 1)
        f.datetosale.Value = New Date(2026, 12, 31)
        f.chkstep2hqt.SetItemChecked(0, True)
        f.Button1.PerformClick()
        Assert.Equal({"100", "0"}, f.DataGridView1hqtbillwiseparty.Rows.Cast(Of DataGridViewRow)().Where(Function(r) Convert.ToString(r.Cells(1).Value) = "Total:").Select(Function(r) Convert.ToString(r.Cells(7).Value)).ToArray())
        f.Button4.PerformClick()
        Assert.Contains("Export Successful", data.Messages)
        Assert.True(IO.File.Exists(xf))
        IO.File.Delete(xf)
    End Sub

    ' The dashboard's menu items, links and buttons open the screens their captions name.
    <Fact>
    Public Sub DashboardItemsOpenTheirScreens()
        LogIn("ACCOUNTS")
        Dim a = fs.accountwork
        Dim items As Object() = {a.AccountNameToolStripMenuItem, "ladzerentery", a.ItemNameToolStripMenuItem, "productnameentry", a.Gstr1ToolStripMenuItem, "gstr1allnew",
                                 a.LinkLabel12, "gstr1summarywhosale", a.Button1, "ladzerentery", a.Button2, "productnameentry", a.Button3, "purchaseentryestimate",
                                 a.Button4, "saleentryretailest", a.Button5, "stockvaluebatchwise", a.Button6, "stockstatment", a.btndailyreport, "dailycollection",
                                 a.SaleReportBillWiseAndUpdateToolStripMenuItem, "salereport", a.PurchaseReportBillWiseAndUpdateToolStripMenuItem, "purreport",
                                 a.ItemGroupWiseSummaryToolStripMenuItem, "groupwisereport",
                                 a.CollectionHeadQuaterWiseSummaryToolStripMenuItem, "hqtbillwisecollection", a.HqtAccountToolStripMenuItem, "Hqt",
                                 a.AreaWiseToolStripMenuItem, "groupwiseoutstanding", a.UpdateToolStripMenuItem5, "estimateoutpointofsaleupdate",
                                 a.SaleReportToolStripMenuItem3, "salereportwholsale", a.NewToolStripMenuItem17, "salebillprint",
                                 a.UpdateToolStripMenuItem8, "salebillprint", a.PurchaseStockToolStripMenuItem, "stockimportfrompur"}
        For k = 0 To items.Length - 1 Step 2
            Dim j = {items(k), items(k + 1)}
            If TypeOf j(0) Is LinkLabel Then
                GetType(LinkLabel).GetMethod("OnLinkClicked", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(j(0), {New LinkLabelLinkClickedEventArgs(Nothing)})
            ElseIf TypeOf j(0) Is Button Then
                GetType(Button).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(j(0), {EventArgs.Empty})
            Else
                CType(j(0), ToolStripItem).PerformClick()
            End If
            Dim f = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(o) o.GetType().Name = CStr(j(1)))
            Assert.True(f IsNot Nothing AndAlso f.Visible, CStr(j(1)))
            f.Close()
        Next
    End Sub

    ' Item Group Wise Summary by item group: an item's net amount is the sum of its lines' net
    ' amounts, and the side grid totals the chosen group.
    <Fact>
    Public Sub ItemGroupSummaryTotalsTheGroup()
        Dim today = Date.Today.ToString("yyyy-MM-dd") & " 00:00:00"
        For Each l In {"2, 10, 20, 20", "3, 12, 36, 36"}
            data.Sql("insert into salewhosaledetail (productname, saleqty, netrate, amount, netamt, salefree, totaldis, gstamt, invdate, accountname) values ('TOMATO KETCHUP', " & l & ", 0, 0, 0, '" & today & "', 'RAM TRADERS')")
        Next
        LogIn("ACCOUNTS")
        fs.accountwork.ItemGroupWiseSummaryToolStripMenuItem.PerformClick()
        Dim r = fs.groupwisereport
        r.RadioButton1.Checked = True
        r.cmbitemgroup.Text = "GENERAL"
        r.datefromsale.Value = Date.Today.AddDays(-1)
        r.datetosale.Value = Date.Today
        r.Button1.PerformClick()
        Assert.Equal({"TOMATO KETCHUP 5 56", "TOMATO PUREE 0 0"}, r.DataGridView1item.Rows.Cast(Of DataGridViewRow)().Select(Function(x) x.Cells(1).Value & " " & x.Cells(6).Value & " " & x.Cells(11).Value).ToArray())
        Assert.Equal("GENERAL 56 5", String.Join(" ", r.DataGridView1.Rows(0).Cells.Cast(Of DataGridViewCell)().Select(Function(c) c.Value)))
    End Sub

    ' Bills found by their invoice number X1 (of 150 and 50) in the debit notes, the retail estimate
    ' sales and the credit notes are each listed once, with a net total of 200.
    <Fact>
    Public Sub BillsFoundByInvoiceNumberAreListedOnce()
        For Each t In {"debitnoteentry", "saleentryest", "creditnoteentry"}
            For Each b In {"1, 150", "2, 50"}
                data.Sql("insert into " & t & " (entryno, netamt, invno, invdate, accountname) values (" & b & ", 'X1', '2026-12-01 00:00:00', 'RAM TRADERS')")
            Next
        Next
        Dim f = fs.realtimebillopen
        f.Show()
        For Each c In {"DN", "SALERETEST", "CNRET"}
            f.lblbillopentype.Text = c
            f.TextBox1.Text = "X1"
            f.Button1.PerformClick()
            Assert.Equal(c & " 2 200", c & " " & f.DataGridView1registrationrpt.Rows.Count & " " & f.txtnetamt.Text)
        Next
    End Sub
End Class
