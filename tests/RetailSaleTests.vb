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
        SaveBills(fs.saleentry, 1)
        fs.accountwork.btnsalereportretail.PerformClick()
        fs.salereport.Button1.PerformClick()
        Key(fs.salereport.DataGridView1registrationrpt, Keys.Enter)
        Dim f = fs.saleentry
        Assert.Equal("123", f.txtnetamt.Text)
        Enter(f, "txtproductname=TOMATO KETCHUP", "DataGridView1ALLNOBATCH", "txtsalerate=110", "txtqty=2")
        f.Button2.PerformClick()
        Assert.Equal(370.0, data.Sql("select netamt from saleentry where entryno=1"))
        Assert.Equal(3.0, data.Sql("select sum(saleqty) from saleentrydetail where entryno=1"))
        Assert.Equal(7.0, data.Sql("select totalstock from stockentry where productname='TOMATO KETCHUP'"))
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

    <Fact>
    Public Sub TwoClassicBillsAreNumbered1And2()
        Click(fs.accountwork.linksalewho)
        SaveBills(fs.saleentrywho, 1, 1)
        Assert.Equal("1 2", data.Sql("select group_concat(cast(invno as int), ' ') from saleentrywho where invseries='T/'"))
    End Sub
End Class
