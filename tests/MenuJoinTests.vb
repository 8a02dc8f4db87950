Imports System.Reflection
Imports Xunit

' The dashboards' menu items and buttons joined to the screens and routines they name (issue 42),
' on a data file set up by the setup screen, with two medicines in stock, a product, a test name,
' a purchase line and a sale line each entered twice, and a room.
Public Class MenuJoinTests
    Implements IDisposable

    Private ReadOnly data As New ProgramData(runSetup:=True)
    Private ReadOnly fs As tortanix.My.MyProject.MyForms = tortanix.My.MyProject.Forms

    Public Sub New()
        data.Sql("insert into companyinfo (companyname, address1, address2) values ('TEST CLINIC', 'ADDRESS 1', 'ADDRESS 2')")
        data.Sql("update companyinfo set " & String.Join(", ", Enumerable.Range(3, 17).Select(Function(i) "[" & data.ColumnName("companyinfo", i) & "]=''")))
        data.Sql("insert into financialyeardate (startdate, enddate) values ('2026-04-01 00:00:00', '2027-03-31 00:00:00')")
        For Each p In {"1|CROCIN", "2|PARACETAMOL", "3|DIGENE", "4|DIGENE"}
            Dim v = p.Split("|"c)
            data.Sql("insert into productname (serialno, groupname, productname, companyname, unitname, pack1, pack2, Qty_Loose, SaleRate) values (" & v(0) & ", 'GENERAL', '" & v(1) & "', 'CIPLA', 'STRIP', '1', 10, '0', 20)")
            If v(0) < 3 Then data.Sql("insert into stockentry (productname, serialno, batchno, totalstock) values ('" & v(1) & "', " & v(0) & ", 'B1', 10)")
        Next
        For Each t In {"testname", "purchaseentrydetail", "saleentrydetail", "testname", "purchaseentrydetail", "saleentrydetail"}
            data.Sql(If(t = "testname", "insert into testname (testid, testname) values (1, 'CBC')", "insert into " & t & " (productname, batchno, saleqty, salefree, ascno) values ('CROCIN', 'B1', 1, 0, 1)"))
        Next
        data.Sql("insert into roomname (roomidno, roomname, booked) values (1, 'GENERAL BED 1', 1)")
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

    ' Clicks each item and finds its screen open, with the "control=text" its handler sets; closes it.
    Private Shared Sub Opens(ParamArray items As Object())
        For k = 0 To items.Length - 1 Step 3
            If TypeOf items(k) Is Button Then
                GetType(Button).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(items(k), {EventArgs.Empty})
            Else
                CType(items(k), ToolStripItem).PerformClick()
            End If
            Dim f = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(o) o.GetType().Name = CStr(items(k + 1)) AndAlso o.Visible)
            Assert.True(f IsNot Nothing, CStr(items(k + 1)))
            Dim c = CStr(items(k + 2)).Split("="c)
            If c.Length > 1 Then Assert.Equal(c(1), f.Controls.Find(c(0), True)(0).Text)
            If c(0) = "TabControl1" Then Assert.Equal("TabPage2", CType(f.Controls.Find(c(0), True)(0), TabControl).SelectedTab.Name)
            f.Close()
        Next
    End Sub

    Private Shared Sub Key(c As Control, k As Keys)
        c.Focus()
        GetType(Control).GetMethod("OnKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {New KeyEventArgs(k)})
        If k = Keys.Enter Then GetType(Control).GetMethod("OnKeyPress", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {New KeyPressEventArgs(ChrW(13))})
        GetType(Control).GetMethod("OnKeyUp", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {New KeyEventArgs(k)})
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

    ' Medicine Update lists the two medicines in stock, Branch/Lab Name saves two accounts under
    ' BRANCH, &Refresh shows the room, and the clean-ups leave one of each twice-entered row.
    <Fact>
    Public Sub JoinedDashboardItemsOpenTheirScreensAndRunTheirRoutines()
        LogIn("HOSPITAL_PATHO")
        Dim h = fs.homepage
        h.MedicineUpdateToolStripMenuItem.PerformClick()
        Dim m = Application.OpenForms.OfType(Of tortanix.stockreportshort)().Last().DataGridView1productlist
        Assert.Equal({"CROCIN", "PARACETAMOL"}, m.Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow).Select(Function(r) CStr(r.Cells(1).Value)).Distinct().ToArray())
        For Each n In {"CITY LAB", "TOWN LAB"}
            h.BranchNameToolStripMenuItem.PerformClick()
            fs.ladzerentery.txtname.Text = n
            fs.ladzerentery.Button1.PerformClick()
        Next
        Assert.Equal("CITY LAB TOWN LAB", data.Sql("select group_concat(accname, ' ') from accountnameentry where accgroup='BRANCH'"))
        Opens(h.InsuranceAayushmanToolStripMenuItem, "ladzerentery", "cmbgroup=INSURANCE", h.DublicateTestNameToolStripMenuItem, "sampleerrorsetup", "",
              h.AllToolStripMenuItem, "veryficitionaccountandstockcurrent", "", h.XRayReportEntryToolStripMenuItem, "ultrasoundtestprint", "",
              h.ListToolStripMenuItem, "patientopbbillwise", "", h.SingleToolStripMenuItem, "patientopbbillwise", "",
              h.PatientDocumentToolStripMenuItem, "patienthistoryopd", "", h.RegistrationToolStripMenuItem4, "registration", "TabControl1",
              h.ReceiptSampleEntryToolStripMenuItem1, "receiptentrypathoerp", "Label9=RECEIPT_PATHO", h.SettingToolStripMenuItem4, "softwaresetup", "")
        Assert.Equal(1L, data.Sql("select count(*) from testname"))
        GetType(Button).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(h.Button67, {EventArgs.Empty})
        Assert.Equal({"GENERAL BED 1", "LawnGreen"}, {h.bt1.Text, h.bt1.BackColor.Name})
        LogIn("ACCOUNTS")
        Dim a = fs.accountwork
        Opens(a.DeletePurchaseItemDublicateToolStripMenuItem, "errorsetupmain", "", a.IfBillAmtAndHsnAmtNoMatchRetailToolStripMenuItem, "errorsetupmain", "",
              a.ProductPackConvert1ToolStripMenuItem, "gsthsnproduct", "", a.ProductConvtStrip0To1ToolStripMenuItem, "stockpurnetrateupdate", "",
              a.VenderAccountToolStripMenuItem, "ladzerentery", "cmbgroup=VENDER", a.TakeJobToolStripMenuItem, "newjobentry", "",
              a.RetailBillGstAmtToolStripMenuItem, "saleentryretailerror", "", a.AllToolStripMenuItem, "veryficitionaccountandstock", "",
              a.UpdateDeleteToolStripMenuItem12, "salereport", "", a.UpdateToolStripMenuItem6, "salereportwholsale", "",
              a.OpeningStockImportByExcelToolStripMenuItem, "stockimportfrompur", "ComboBox1=STOCKIN_OPP",
              a.PurBillImportStockoutTransferToolStripMenuItem, "stockimportfrompur", "ComboBox1=EVLAZO_2_EVLAZO STOCKOUT_2_PURBILL_IMPORT")
        a.DeleteDublicateItemNameToolStripMenuItem.PerformClick()
        Assert.Equal("1 1 3", data.Sql("select (select count(*) from purchaseentrydetail) || ' ' || (select count(*) from saleentrydetail) || ' ' || (select count(*) from productname)"))
    End Sub

    ' Stock Out ▸ New saves two stock-out bills of today, of 2 and 3 at 110, from a stock of 10;
    ' Stock Out ▸ Update & Delete lists both, and the first, opened from the list and given a
    ' quantity of 4, is updated. The accounts dashboard is opened first, as the stock-out screen
    ' logs its work with that dashboard's date.
    <Fact>
    Public Sub StockOutBillsAreListedAndOneUpdated()
        data.Sql("insert into accountnameentry values (1, 'PARTY-SUNDRY DEB', 'RAM TRADERS', 'MAIN ROAD', '', '', '', '9876500001', '', '', '', '', '', 0, 0, 0, '', '', '', '', 0, '', '', '2026-12-01 00:00:00', '')")
        data.Sql("insert into productname (serialno, groupname, productname, companyname, unitname, pack1, pack2, hsncode, purtax, saletax, barcodeno, packqty, minqty, Qty_Loose, Qty, totallooseqty, SaleRate, cesstaxper, cesstaxamt) values (5, 'GENERAL', 'TOMATO KETCHUP', 'RAM TRADERS', 'PCS', '1', 1, '2103', '12', '12', '890100001', 1, 0, '0', 0, 0, 110, 0, 0)")
        data.Sql("insert into stockentry (productname, serialno, batchno, expirydate, oppqty, opploose, mrprate, salerate, traderate, purrate, scheme, disper, batchmfgname, totalstock, stockvalue, batchbarcode, netsalerate, netpurrate, costrate) values ('TOMATO KETCHUP', 5, 'B1', '2027-03-10 00:00:00', 0, 10, 120, 110, 100, 80, '0', 0, '0', 10, 800, 'B1', 110, 80, 80)")
        data.Sql("insert into userlock (username, saledelmed) values ('Admin', 0)")
        LogIn("ACCOUNTS")
        LogIn("HOSPITAL_PATHO")
        Dim h = fs.homepage
        h.NewToolStripMenuItem22.PerformClick()
        Dim f = fs.saleentryretailest
        For Each q In {2, 3}
            Enter(f, "txtname=RAM TRADERS", "txtaddress1=STATION ROAD", "txtaddress2", "txtmobileno=9876500002", "ComboBox1",
                  "txtproductname=TOMATO KETCHUP", "txtbatchno=B1", "txtsalerate=110", "txtqty=" & q, "txtdisper", "txtdisamt", "txttaxper", "txtfreeqty=0")
            f.cmbbilltype.Text = "Credit"
            f.Button6.PerformClick()
            f.btnsave.PerformClick()
        Next
        h.UpdateDeleteToolStripMenuItem4.PerformClick()
        Dim u = fs.estimateoutpointofsaleupdate.DataGridView1registrationrpt
        Assert.Equal({"2 330", "1 220"}, u.Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow).Select(Function(r) r.Cells(4).Value & " " & r.Cells(2).Value).ToArray())
        u.CurrentCell = u.Rows(1).Cells(0)
        Key(u, Keys.Enter)
        Dim e = fs.estimateoutwhosalepos
        e.DataGridView1sale.Rows(0).Cells(4).Value = 4
        e.btnupdate.PerformClick()
        Assert.Equal("1 440 4, 2 330 3", data.Sql("select group_concat(cast(h.entryno as int) || ' ' || cast(h.netamt as int) || ' ' || cast(d.saleqty as int), ', ') from saleentrywhoest h join salewholsaleestmatedetail d on d.entryno = h.entryno"))
        Assert.Equal(3.0, data.Sql("select totalstock from stockentry where productname='TOMATO KETCHUP'"))
    End Sub
End Class
