Imports System.IO
Imports System.Reflection
Imports Xunit

' The POS retail bill, the stock statement, the vegetable entry numbers, Item Edit/Delete,
' Medicine > Update under DR_PRESCRIBE, the test master's empty save, the opening stock imported
' from Excel and the Stock > Whosale list, each through the screen its menu opens, on a data file
' set up by the setup screen with a company, a financial year, two accounts and two products in
' stock put in as test data.
Public Class PosBillAndStockTests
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

    ' Pos Retail Bill > New: a bill of 2 ketchup saved, a bill of 3 puree printed (which saves it
    ' too); Update lists both and opens the first. With fast print on and the POS stock kept (as the
    ' settings store them), each, with no party, its line's quantity changed to 4 and 5, Update and
    ' Print prints and stores the line and takes the quantity out of stock.
    <Fact>
    Public Sub TwoPosRetailBillsAreSavedListedAndPrinted()
        LogIn("ACCOUNTS")
        fs.accountwork.NewToolStripMenuItem17.PerformClick()
        Dim f = fs.salebillprint
        For Each b In {"TOMATO KETCHUP=2", "TOMATO PUREE=3"}
            Enter(f, "cmbproductname=" & b.Split("="c)(0), "txtqty=" & b.Split("="c)(1))
            If b.EndsWith("2") Then f.Button6.PerformClick() Else f.Button3.PerformClick()
        Next
        Assert.Equal("1 246.0 2 370.0", data.Sql("select group_concat(cast(invno as int) || ' ' || salebillamt, ' ') from saleposdetails"))
        Assert.Equal("1 TOMATO KETCHUP 2 TOMATO PUREE", data.Sql("select group_concat(cast(invno as int) || ' ' || productname, ' ') from salepos"))
        Assert.Equal("TOMATO PUREE 2 3", data.Sql("select r17 || ' ' || r12 || ' ' || r28 from reporta"))
        Assert.True(fs.printshow.Visible)
        fs.printshow.Close()
        f.Close()
        fs.accountwork.UpdateToolStripMenuItem8.PerformClick()
        f = fs.salebillprint
        Assert.Equal({1.0, 2.0}, f.txtinvno.Items.Cast(Of Object).Select(Function(o) CDbl(o)).ToArray())
        f.txtinvno.SelectedIndex = 0
        Assert.Equal("TOMATO KETCHUP 2", f.DataGridView1saleentry.Rows(0).Cells(0).Value & " " & f.DataGridView1saleentry.Rows(0).Cells(2).Value)
        data.Sql("update settingoption set fastprint='Y'")
        data.Sql("update salessetup set posstockmaintain='1'")
        For Each b In {0, 1}
            f.txtinvno.SelectedIndex = b
            f.DataGridView1saleentry.Rows(0).Cells(2).Value = 4 + b
            f.Button2.PerformClick()
            Assert.Equal(If(b = 0, "TOMATO KETCHUP 1 4", "TOMATO PUREE 2 5"), data.Sql("select r17 || ' ' || r12 || ' ' || r28 from reporta"))
        Next
        Assert.Equal("1 TOMATO KETCHUP 4 2 TOMATO PUREE 5", data.Sql("select group_concat(cast(invno as int) || ' ' || productname || ' ' || cast(qty as int), ' ') from salepos"))
        Assert.Equal("6.0 5.0", data.Sql("select group_concat(totalstock, ' ') from stockentry"))
    End Sub

    ' Pos Retail Bill > Update: a saved bill of 2 ketchup opened and its line's quantity changed to
    ' 0; Update and Print prints the line's rate per unit as 0.
    <Fact>
    Public Sub PosBillUpdatedToAZeroQuantityPrintsAZeroUnitRate()
        LogIn("ACCOUNTS")
        fs.accountwork.NewToolStripMenuItem17.PerformClick()
        Dim f = fs.salebillprint
        Enter(f, "cmbproductname=TOMATO KETCHUP", "txtqty=2")
        f.Button6.PerformClick()
        f.Close()
        fs.accountwork.UpdateToolStripMenuItem8.PerformClick()
        f = fs.salebillprint
        f.txtinvno.SelectedIndex = 0
        f.DataGridView1saleentry.Rows(0).Cells(2).Value = 0
        f.Button2.PerformClick()
        Assert.Equal("TOMATO KETCHUP 0 0", data.Sql("select r17 || ' ' || r28 || ' ' || r34 from reporta"))
    End Sub

    ' Pos Retail Bill > Update: a saved bill of 2 ketchup opened and its number changed to 7; Update
    ' and Print moves both the bill and its line to number 7.
    <Fact>
    Public Sub PosBillRenumberedOnUpdateMovesTheBillAndItsLine()
        LogIn("ACCOUNTS")
        fs.accountwork.NewToolStripMenuItem17.PerformClick()
        Dim f = fs.salebillprint
        Enter(f, "cmbproductname=TOMATO KETCHUP", "txtqty=2")
        f.Button6.PerformClick()
        f.Close()
        fs.accountwork.UpdateToolStripMenuItem8.PerformClick()
        f = fs.salebillprint
        f.txtinvno.SelectedIndex = 0
        f.txtinvno.Text = "7"
        f.Button2.PerformClick()
        Assert.Equal("7 246.0", data.Sql("select group_concat(cast(invno as int) || ' ' || salebillamt, ' ') from saleposdetails"))
        Assert.Equal("7 TOMATO KETCHUP", data.Sql("select group_concat(cast(invno as int) || ' ' || productname, ' ') from salepos"))
    End Sub

    ' Pos Retail Bill > New: a bill of 2 ketchup at 12% (246.40) is saved at 246, with -0.40 as
    ' its round-off.
    <Fact>
    Public Sub PosBillRoundedDownSavesANegativeRoundOff()
        LogIn("ACCOUNTS")
        fs.accountwork.NewToolStripMenuItem17.PerformClick()
        Dim f = fs.salebillprint
        Enter(f, "cmbproductname=TOMATO KETCHUP", "txtqty=2")
        f.Button6.PerformClick()
        Assert.Equal("246.0 -0.4", data.Sql("select salebillamt || ' ' || roundedoff from saleposdetails"))
    End Sub

    ' Pos Retail Bill > New: a line of ketchup entered with its quantity left empty goes into the
    ' bill at an amount of 0.
    <Fact>
    Public Sub PosLineWithAnEmptyQuantityGoesInAtZero()
        LogIn("ACCOUNTS")
        fs.accountwork.NewToolStripMenuItem17.PerformClick()
        Dim f = fs.salebillprint
        Enter(f, "cmbproductname=TOMATO KETCHUP", "txtqty=")
        Assert.Equal("TOMATO KETCHUP 0", f.DataGridView1saleentry.Rows(0).Cells(0).Value & " " & f.DataGridView1saleentry.Rows(0).Cells(3).Value)
        Assert.Equal("0", f.txtbillamt.Text)
    End Sub

    ' Stock Statement, as it opens: a purchase of 5 ketchup at 80 and a retail sale of 2 at 110
    ' come into its purchase and sale quantities, its in and out values, and its in (5), out (2)
    ' and stock (3) quantities.
    <Fact>
    Public Sub StockStatementShowsThePurchaseAndTheSale()
        LogIn("ACCOUNTS")
        fs.accountwork.PurchaseToolStripMenuItem1.PerformClick()
        fs.pointofpurchaseupdate.Button8.PerformClick()
        Dim p = fs.purwhosalepos
        p.DateTimePicker3entry.Value = Date.Today
        Enter(p, "DateTimePicker3entry", "txtname=SHYAM SUPPLIERS", "txtaddress1", "txtaddress2", "txtmobileno", "ComboBox1", "txtproductname=TOMATO KETCHUP",
              "txtmrp=120", "txtpurrate=80", "txtqty=5", "txtdisper", "txtdisamt", "txttaxper=12", "txtsaleratepur=110", "txttraderate=100")
        p.Button6.PerformClick()
        p.txtinvnopur.Text = "PB-501"
        p.btnsave.PerformClick()
        fs.accountwork.EntryToolStripMenuItem.PerformClick()
        Dim s = fs.saleentry
        s.txtname.Text = "RAM TRADERS"
        s.cmbinvmode.Text = "CREDIT"
        Enter(s, "txtproductname=TOMATO KETCHUP", "DataGridView1ALLNOBATCH", "txtsalerate=110", "txtqty=2")
        s.Button1.PerformClick()
        fs.accountwork.StockStatmentToolStripMenuItem.PerformClick()
        fs.stockstatment.Button7.PerformClick()
        Dim r = fs.stockstatment.DataGridView1registrationrpt.Rows(0)
        Assert.Equal("TOMATO KETCHUP P.Q 5 S.Q 2 in 400 out 220", r.Cells(0).Value & " P.Q " & r.Cells(22).Value & " S.Q " & r.Cells(18).Value & " in " & r.Cells(12).Value & " out " & r.Cells(15).Value)
        Assert.Equal("in 5 out 2 - 0 stock 3 - 0", "in " & r.Cells(10).Value & " out " & r.Cells(13).Value & " stock " & r.Cells(16).Value)
    End Sub

    ' Vegetable quotation "Q-1", sale return "CN-1" (dated today, saved with no date warning) and a
    ' sale (party invoice 1, as the screen proposes) each take entry number 1 on their empty tables.
    <Fact>
    Public Sub VegetableBillsAreNumberedFrom1()
        LogIn("VEG_WORK")
        Dim g = fs.greenvegetablework
        g.QuatationBillToolStripMenuItem.PerformClick()
        Dim q = fs.quatationvegetable
        q.txtinvnoparty.Text = "Q-1"
        q.txtname.Text = "RAM TRADERS"
        q.txtproductname.Text = "TOMATO"
        Key(q.txtproductname, Keys.Down)
        Enter(q, "DataGridView2", "DataGridView3productname", "txtqty=2", "txtweight=2", "txtsalerate=105")
        q.Button1.PerformClick()
        q.Button5.PerformClick()
        g.SaleReturnCnToolStripMenuItem.PerformClick()
        Dim r = fs.salegrennvegreturn
        Enter(r, "txtname=RAM TRADERS")
        r.txtinvnoparty.Text = "CN-1"
        r.txtproductname.Text = "TOMATO KETCHUP"
        r.txtcarry.Text = "1"
        r.txtqty.Text = "1"
        r.txtweight.Text = "1"
        r.txtsalerate.Text = "105"
        r.Button1.PerformClick()
        r.Button5.PerformClick()
        g.SaleToolStripMenuItem.PerformClick()
        Dim v = fs.salevegetable
        Enter(v, "DATETIMEPIKERreg", "txtname=RAM TRADERS", "txtnotes=FRESH LOT")
        v.txtproductname.Text = "TOMATO KETCHUP"
        Key(v.txtproductname, Keys.Down)
        Enter(v, "DataGridView2", "DataGridView3productname", "txtcode", "txttrademarkcompany", "txtcarry", "txtqty=2", "txtweight=2",
              "txtsalerate=105", "txtgexp", "txtlabour", "txtlessamt")
        v.Button1.PerformClick()
        v.Button5.PerformClick()
        Assert.Equal("1 Q-1", data.Sql("select cast(entryno as int) || ' ' || invno from quagreenveg"))
        Assert.Equal("1 CN-1", data.Sql("select cast(entryno as int) || ' ' || invno from salegreenvegreturn"))
        Assert.Equal("1 1", data.Sql("select cast(entryno as int) || ' ' || invno from salegreenveg"))
        Assert.DoesNotContain("<-- Please Check BIll Date -->", data.Messages)
    End Sub

    ' A vegetable sale return "CN-1" and a quotation "Q-1" answered No at the save question keep
    ' their party, invoice number and line on the form; answered Yes then, each saves once.
    <Fact>
    Public Sub VegetableBillsDeclinedAtSaveStayOnTheForm()
        LogIn("VEG_WORK")
        Dim g = fs.greenvegetablework
        g.SaleReturnCnToolStripMenuItem.PerformClick()
        Dim r = fs.salegrennvegreturn
        Enter(r, "txtname=RAM TRADERS")
        r.txtinvnoparty.Text = "CN-1"
        r.txtproductname.Text = "TOMATO KETCHUP"
        r.txtcarry.Text = "1"
        r.txtqty.Text = "1"
        r.txtweight.Text = "1"
        r.txtsalerate.Text = "105"
        r.Button1.PerformClick()
        g.QuatationBillToolStripMenuItem.PerformClick()
        Dim q = fs.quatationvegetable
        q.txtinvnoparty.Text = "Q-1"
        q.txtname.Text = "RAM TRADERS"
        q.txtproductname.Text = "TOMATO"
        Key(q.txtproductname, Keys.Down)
        Enter(q, "DataGridView2", "DataGridView3productname", "txtqty=2", "txtweight=2", "txtsalerate=105")
        q.Button1.PerformClick()
        data.Answer = DialogResult.No
        r.Button5.PerformClick()
        q.Button5.PerformClick()
        data.Answer = DialogResult.Yes
        Assert.Equal("CN-1 RAM TRADERS 1", r.txtinvnoparty.Text & " " & r.txtname.Text & " " & r.DataGridView1.Rows.Count)
        Assert.Equal("Q-1 RAM TRADERS 1", q.txtinvnoparty.Text & " " & q.txtname.Text & " " & q.DataGridView1.Rows.Count)
        r.Button5.PerformClick()
        q.Button5.PerformClick()
        Assert.Equal("CN-1 1", data.Sql("select group_concat(invno) || ' ' || (select count(*) from salegreenvegdetailsreturn) from salegreenvegreturn"))
        Assert.Equal("Q-1 1", data.Sql("select group_concat(invno) || ' ' || (select count(*) from quagreenvegdetails) from quagreenveg"))
    End Sub

    ' A vegetable sale return saved with its transport charge box emptied fails at its header and
    ' leaves no line behind; with the box back at 0 it saves one header and one line.
    <Fact>
    Public Sub VegetableReturnThatFailsAtItsHeaderLeavesNoLine()
        LogIn("VEG_WORK")
        fs.greenvegetablework.SaleReturnCnToolStripMenuItem.PerformClick()
        Dim r = fs.salegrennvegreturn
        Enter(r, "txtname=RAM TRADERS")
        r.txtinvnoparty.Text = "CN-1"
        r.txtproductname.Text = "TOMATO KETCHUP"
        r.txtcarry.Text = "1"
        r.txtqty.Text = "1"
        r.txtweight.Text = "1"
        r.txtsalerate.Text = "105"
        r.Button1.PerformClick()
        r.txttransportcharge.Text = ""
        r.Button5.PerformClick()
        Assert.Contains("<-- Please Check sale Entery -->", data.Messages)
        Assert.Equal(0L, data.Sql("select count(*) from salegreenvegdetailsreturn"))
        r.txttransportcharge.Text = "0"
        r.Button5.PerformClick()
        Assert.Equal("1 1", data.Sql("select count(*) || ' ' || (select count(*) from salegreenvegdetailsreturn) from salegreenvegreturn"))
    End Sub

    ' Item Edit/Delete (Master Creation > Entry): its search lists both items.
    <Fact>
    Public Sub ItemEditDeleteFindsTheItems()
        LogIn("ACCOUNTS")
        fs.accountwork.EntryToolStripMenuItem10.PerformClick()
        Dim f = Application.OpenForms.OfType(Of tortanix.stockreportshort)().First(Function(o) o.Visible)
        f.Button2.PerformClick()
        Assert.Equal({"TOMATO KETCHUP", "TOMATO PUREE"}, f.DataGridView1productlist.Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow).Select(Function(r) CStr(r.Cells(0).Value)).ToArray())
    End Sub

    ' Medicine > Update on the doctor's dashboard lists the two medicines in stock.
    <Fact>
    Public Sub MedicineUpdateUnderDrPrescribeListsTheStock()
        LogIn("DR_PRESCRIBE")
        fs.drprescribewindow.UpdateToolStripMenuItem.PerformClick()
        Dim f = Application.OpenForms.OfType(Of tortanix.stockreportshort)().First(Function(o) o.Visible)
        Assert.Equal({"TOMATO KETCHUP 10", "TOMATO PUREE 10"}, f.DataGridView1productlist.Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow).Select(Function(r) r.Cells(1).Value & " " & r.Cells(5).Value).ToArray())
    End Sub

    ' The test master refuses a save with no test name by its message.
    <Fact>
    Public Sub EmptyTestSaveIsRefused()
        LogIn("HOSPITAL_PATHO")
        fs.homepage.TestNameToolStripMenuItem.PerformClick()
        fs.testname.Button1.PerformClick()
        Assert.Equal("PLEASE TYPE OF TEST NAME", data.Messages.Last())
        Assert.Equal(0L, data.Sql("select count(*) from testname"))
    End Sub

    ' Import > Opening Stock Import By Excel: a sheet of 5 ketchup (10 in stock), 7 of a new mango
    ' pickle and 4 puree in a new batch, loaded, the pickle's row deleted with the Delete key, and
    ' saved as stock-in, raises ketchup's and puree's stock by 5 and 4 and adds no pickle; the new
    ' batch takes the sheet's sale rate, trade rate and expiry, as does its stored line.
    <Fact>
    Public Sub OpeningStockImportedFromExcelRaisesTheStock()
        Dim xf = Path.Combine(Path.GetTempPath(), "openingstock47.xlsx")
        Dim wb = New Microsoft.Office.Interop.Excel.ApplicationClass().Workbooks.Add()
        Dim ws As Microsoft.Office.Interop.Excel._Worksheet = wb.ActiveSheet
        ws.Name = "ExportedFromDatGrid"
        Dim sheet = {New Object() {"ascno", "productname", "Batch", "Mrp Rate", "Pur Rate", "Qty", "Free", "Dis%-1", "Dis Amt-1", "Gst%", "Amount", "Expiry", "Cess%", "Cess Amt", "Item Scheme", "Actual Rate", "Trade Rate", "Sale Rate"},
                     New Object() {1, "TOMATO KETCHUP", "0", 120, 80, 5, 0, 0, 0, 12, 400, "10-12-2026", 0, 0, 0, 80, 100, 110},
                     New Object() {2, "MANGO PICKLE", "B1", 60, 40, 7, 0, 0, 0, 12, 280, "31-12-2028", 0, 0, 0, 40, 50, 55},
                     New Object() {3, "TOMATO PUREE", "B2", 120, 80, 4, 0, 0, 0, 12, 320, "31-12-2027", 0, 0, 0, 80, 100, 110}}
        For r = 0 To 3
            For c = 0 To 17
                ws.Cells(r + 1, c + 1) = sheet(r)(c)
            Next
        Next
        wb.SaveAs(xf)
        Try
            LogIn("ACCOUNTS")
            fs.accountwork.OpeningStockImportByExcelToolStripMenuItem.PerformClick()
            data.PickFile = xf
            fs.stockimportfrompur.Button1.PerformClick()
            fs.stockimportfrompur.DataGridView1.CurrentCell = fs.stockimportfrompur.DataGridView1.Rows(1).Cells(1)
            Key(fs.stockimportfrompur.DataGridView1, Keys.Delete)
            fs.stockimportfrompur.Button2.PerformClick()
            Dim p = fs.purchaseentryestimate
            p.txtname.Text = "SHYAM SUPPLIERS"
            p.Button1save.PerformClick()
            Assert.Equal("<---- Success ---->", data.Messages.Last())
            Assert.Equal("15.0 0", data.Sql("select (select totalstock from stockentry where productname='TOMATO KETCHUP') || ' ' || (select count(*) from stockentry where productname='MANGO PICKLE')"))
            Assert.Equal("B2 110.0 100.0 2027-12-31 4.0", data.Sql("select group_concat(batchno || ' ' || salerate || ' ' || traderate || ' ' || date(expirydate) || ' ' || totalstock, ', ') from (select * from stockentry where batchno like 'B%' order by batchno)"))
            Assert.Equal("B2 110.0 100.0", data.Sql("select group_concat(batchno || ' ' || salerate || ' ' || traderate, ', ') from (select * from purchaseentrydetailest where batchno like 'B%' order by batchno)"))
        Finally
            File.Delete(xf)
        End Try
    End Sub

    ' Stock > Whosale: Show as opened lists nothing; the two items found by typing "T" into the list
    ' show, with real-time stock at purchase rate, their stock, rate and value, under a header naming
    ' each column. With TOMATO KETCHUP's stock down to 0 and TOMATO SAUCE (no stock) added, "Zero"
    ' lists those two and "Available" the one between them with stock, each with its own figures.
    ' With TOMATO SOUP (no stock) added, "All" with TOMATO SAUCE deleted by the Delete key lists the
    ' other three with their own figures.
    <Fact>
    Public Sub WhosaleStockListsTheItemsWithStockRateAndValue()
        LogIn("ACCOUNTS")
        fs.accountwork.WhosaleToolStripMenuItem.PerformClick()
        Dim f = fs.stockreportshortwho
        f.Button7.PerformClick()
        Assert.Equal(0, f.DataGridView1itemlist.Rows.Count)
        GetType(Control).GetMethod("OnKeyPress", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f.DataGridView1itemlist, {New KeyPressEventArgs("T"c)})
        f.cmbrealtimestock.SelectedItem = "Y"
        f.cmbrate.SelectedItem = "PUR"
        f.Button7.PerformClick()
        Assert.Equal({"TOMATO KETCHUP 10 80 800", "TOMATO PUREE 10 80 800"}, f.DataGridView1itemlist.Rows.Cast(Of DataGridViewRow)().Select(Function(r) r.Cells(0).Value & " " & r.Cells(1).Value & " " & r.Cells(2).Value & " " & r.Cells(7).Value).ToArray())
        Assert.Equal("1600", f.txttotalstockvalue.Text)
        Assert.Equal("Product Name,Qty,PUR,Unit,Company,Serial No,Packing,Value", String.Join(",", f.DataGridView1itemlist.Columns.Cast(Of DataGridViewColumn)().Select(Function(c) c.HeaderText)))
        data.Sql("update stockentry set totalstock=0 where productname='TOMATO KETCHUP'")
        data.Sql("insert into productname (serialno, productname, SaleRate) values (3, 'TOMATO SAUCE', 0)")
        Dim listed = ""
        For Each choice In {"Zero", "Available"}
            For Each c In {ChrW(8), "T"c}
                GetType(Control).GetMethod("OnKeyPress", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f.DataGridView1itemlist, {New KeyPressEventArgs(c)})
            Next
            f.ComboBox1.SelectedItem = choice
            f.Button7.PerformClick()
            listed &= String.Join(",", f.DataGridView1itemlist.Rows.Cast(Of DataGridViewRow)().Select(Function(r) r.Cells(0).Value & " " & r.Cells(1).Value & " " & r.Cells(7).Value)) & ";"
        Next
        Assert.Equal("TOMATO KETCHUP 0 0,TOMATO SAUCE 0 0;TOMATO PUREE 10 800;", listed)
        data.Sql("insert into productname (serialno, productname, SaleRate) values (4, 'TOMATO SOUP', 45)")
        For Each c In {ChrW(8), "T"c}
            GetType(Control).GetMethod("OnKeyPress", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f.DataGridView1itemlist, {New KeyPressEventArgs(c)})
        Next
        f.ComboBox1.SelectedItem = "All"
        f.Button7.PerformClick()
        f.DataGridView1itemlist.CurrentCell = f.DataGridView1itemlist.Rows(2).Cells(0)
        Key(f.DataGridView1itemlist, Keys.Delete)
        Assert.Equal("TOMATO KETCHUP 0 80 0,TOMATO PUREE 10 80 800,TOMATO SOUP 0 45 0", String.Join(",", f.DataGridView1itemlist.Rows.Cast(Of DataGridViewRow)().Select(Function(r) r.Cells(0).Value & " " & r.Cells(1).Value & " " & r.Cells(2).Value & " " & r.Cells(7).Value)))
    End Sub

    ' Item Edit/Delete: an item in two stock rows (2 boxes of 5, then 10 loose) shows 20 loose.
    <Fact>
    Public Sub ItemEditDeleteCountsEachStockRowOnce()
        data.Sql("update productname set packqty=5")
        data.Sql("insert into stockentry (productname, oppqty, opploose) values ('TOMATO KETCHUP', 2, 0)")
        LogIn("ACCOUNTS")
        fs.accountwork.EntryToolStripMenuItem10.PerformClick()
        Dim f = Application.OpenForms.OfType(Of tortanix.stockreportshort)().First(Function(o) o.Visible)
        f.Button2.PerformClick()
        Assert.Equal("20", CStr(f.DataGridView1productlist.Rows(0).Cells(6).Value))
    End Sub

    ' Stock > Whosale: typed "TO" totals the two items once, the first one's profit is on its
    ' purchase rate (80 to 110), and Print totals their stored stock values.
    <Fact>
    Public Sub WhosaleTotalsAndProfitFollowTheItems()
        LogIn("ACCOUNTS")
        fs.accountwork.WhosaleToolStripMenuItem.PerformClick()
        Dim f = fs.stockreportshortwho
        f.cmbrealtimestock.SelectedItem = "Y"
        f.cmbrate.SelectedItem = "PUR"
        For Each c In "TO"
            GetType(Control).GetMethod("OnKeyPress", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f.DataGridView1itemlist, {New KeyPressEventArgs(c)})
        Next
        Assert.Equal("1600", f.txttotalstockvalue.Text)
        Key(f.DataGridView1itemlist, Keys.ShiftKey)
        Assert.Equal("37.5 (Profit Amt:.30)", f.lblprofitper.Text)
        f.Button6.PerformClick()
        Assert.Equal("1600", f.txttotalstockvalue.Text)
    End Sub
End Class
