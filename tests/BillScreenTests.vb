Imports System.Reflection
Imports Xunit

' The classic bill screens, each opened by its dashboard link or menu on a data file set up by the
' setup screen, with an account, a product and an opening stock batch put straight into it.
Public Class BillScreenTests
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
        data.Sql("insert into stockentry (productname, serialno, batchno, expirydate, oppqty, opploose, mrprate, salerate, traderate, purrate, scheme, disper, batchmfgname, totalstock, stockvalue, batchbarcode, netsalerate, netpurrate, costrate) values ('TOMATO KETCHUP', 0, 'B1', '2027-03-10 00:00:00', 10, 0, 120, 110, 100, 80, '0', 0, '0', 10, 800, 'B1', 110, 80, 80)")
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

    Private Shared Sub Click(l As LinkLabel)
        GetType(LinkLabel).GetMethod("OnLinkClicked", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(l, {New LinkLabelLinkClickedEventArgs(l.Links(0))})
    End Sub

    <Fact>
    Public Sub WholesaleSaleEntrySavesTheBillAndTakesItFromStock()
        LogIn("ACCOUNTS")
        Click(fs.accountwork.linksalewho)
        Dim f = fs.saleentrywho
        f.txtname.Text = "RAM TRADERS"
        f.cmbinvmode.Text = "CREDIT"
        Enter(f, "txtproductname=TOMATO KETCHUP", "DataGridView1ALLNOBATCH", "txtsalerate=110", "txtqty=3")
        Assert.Equal("370", f.txtnetamt.Text)
        f.Button1.PerformClick()
        Assert.Equal(369.6, data.Sql("select netamt from salewhosaledetail where productname='TOMATO KETCHUP' and batchno='B1' and saleqty=3 and gstamt=39.6"))
        Assert.Equal(370.0, data.Sql("select netamt from saleentrywho where accountname='RAM TRADERS' and entrytype='SALE-W' and receiveamt=0"))
        Assert.Equal(7.0, data.Sql("select totalstock from stockentry where productname='TOMATO KETCHUP'"))
    End Sub

    <Fact>
    Public Sub PurchaseLinkSavesAPurchaseBillAndItsStock()
        LogIn("ACCOUNTS")
        Click(fs.accountwork.LinkLabel2)
        Dim f = fs.purchaseentry
        Assert.Equal("1", f.txtinvnoauoto.Text)
        Enter(f, "txtname=SHYAM SUPPLIERS", "txtaddress1", "txtaddress2", "txtmobileno", "ComboBox1",
              "txtproductname=TOMATO KETCHUP", "txtmrp=120", "txtpurrate=80", "txtqty=5", "txtdisper", "txtdisamt", "txttaxper=12",
              "txtsaleratepur=110", "txttraderate=100")
        f.Button6.PerformClick()
        f.txtinvnoparty.Text = "PB-9"
        f.Button1.PerformClick()
        Assert.Equal(448.0, data.Sql("select netamt from purchaseentry where invno='PB-9' and accountname='SHYAM SUPPLIERS' and entryno=1"))
        Assert.Equal(1L, data.Sql("select count(*) from purchaseentrydetail where productname='TOMATO KETCHUP' and saleqty=5 and purrate=80"))
        Assert.Equal(15.0, data.Sql("select sum(totalstock) from stockentry where productname='TOMATO KETCHUP'"))
    End Sub

    ' The credit note screen logs its work with the accounts dashboard's date, so that dashboard is
    ' open (an accounts login) when the medicine menu's Sale Return is used.
    <Fact>
    Public Sub SaleReturnMenuSavesACreditNote()
        LogIn("ACCOUNTS")
        fs.homepage.NewToolStripMenuItem4.PerformClick()
        Dim f = fs.creditnoteentry
        Enter(f, "DateTimePicker3entry", "txtname=RAM TRADERS", "txtaddress1", "txtaddress2", "txtmobileno", "ComboBox1",
              "txtproductname=TOMATO KETCHUP", "txtsalerate=110", "txtqty=2", "txtdisper", "txtdisamt", "txttaxper")
        f.Button6.PerformClick()
        f.Button1save.PerformClick()
        Assert.Equal(246.4, data.Sql("select netamt from creditnotedetail where productname='TOMATO KETCHUP' and saleqty=2"))
        Assert.Equal(246.0, data.Sql("select netamt from creditnoteentry where accountname='RAM TRADERS'"))
    End Sub

    <Fact>
    Public Sub MedicineSaleMenuSavesASaleBill()
        LogIn("HOSPITAL_PATHO")
        fs.homepage.NewToolStripMenuItem1.PerformClick()
        Dim f = fs.saleentry
        f.txtname.Text = "RAM TRADERS"
        Enter(f, "txtproductname=TOMATO KETCHUP", "DataGridView1ALLNOBATCH", "txtsalerate=110", "txtqty=1")
        f.Button1.PerformClick()
        Assert.Equal(123.0, data.Sql("select netamt from saleentry where accountname='RAM TRADERS' and entrytype='SALE'"))
        Assert.Equal(9.0, data.Sql("select totalstock from stockentry where productname='TOMATO KETCHUP'"))
    End Sub

    <Fact>
    Public Sub PurchaseReturnMenuSavesADebitNoteAndTakesTheStockOut()
        LogIn("HOSPITAL_PATHO")
        fs.homepage.NewToolStripMenuItem5.PerformClick()
        Dim f = fs.debitnoteentry
        f.txtname.Text = "SHYAM SUPPLIERS"
        Enter(f, "txtproductname")
        Dim list = fs.inventoryproductlistdn.DataGridView1
        GetType(Control).GetMethod("OnKeyPress", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(list, {New KeyPressEventArgs("T"c)})
        Key(list, Keys.Enter)
        Enter(f, "DataGridView1ALLNOBATCH", "txtqty=2")
        f.Button1.PerformClick()
        Assert.Equal(179.0, data.Sql("select netamt from debitnoteentry where accountname='SHYAM SUPPLIERS' and entryno=1"))
        Assert.Equal(1L, data.Sql("select count(*) from debitnoteentrydetail where productname='TOMATO KETCHUP' and batchno='B1' and totalloose=2 and returnmode='RETURN'"))
        Assert.Equal(8.0, data.Sql("select totalstock from stockentry where productname='TOMATO KETCHUP'"))
    End Sub

    <Fact>
    Public Sub EstimateInSavesAPurchaseEstimateAndItsStock()
        LogIn("ACCOUNTS")
        fs.accountwork.NewToolStripMenuItem12.PerformClick()
        Dim f = fs.purchaseentryestimate
        f.txtname.Text = "SHYAM SUPPLIERS"
        f.txtinvnoparty.Text = "E-7"
        Enter(f, "txtproductname=TOMATO KETCHUP", "txtbatchno=B2", "txtmrp=120", "txtpurrate=80", "txtqty=4", "txttaxper=12")
        f.Button1save.PerformClick()
        Assert.Equal(358.0, data.Sql("select netamt from purchaseentryestimate where accountname='SHYAM SUPPLIERS' and invno='E-7'"))
        Assert.Equal(358.4, data.Sql("select netamt from purchaseentrydetailest where productname='TOMATO KETCHUP' and batchno='B2' and totalloose=4"))
        Assert.Equal(14.0, data.Sql("select sum(totalstock) from stockentry where productname='TOMATO KETCHUP'"))
    End Sub

    <Fact>
    Public Sub PurchaseOrderIsSavedWithoutStock()
        LogIn("ACCOUNTS")
        fs.accountwork.NewToolStripMenuItem11.PerformClick()
        Dim f = fs.purchaseentryorder
        f.txtname.Text = "SHYAM SUPPLIERS"
        f.txtinvnoparty.Text = "PO-3"
        Enter(f, "txtproductname=TOMATO KETCHUP", "txtbatchno=B1", "txtmrp=120", "txtpurrate=80", "txtqty=4", "txttaxper=12")
        f.Button1.PerformClick()
        Assert.Equal(358.0, data.Sql("select netamt from purchaseentryorder where accountname='SHYAM SUPPLIERS' and invno='PO-3'"))
        Assert.Equal(1L, data.Sql("select count(*) from purchaseentrydetailorder where productname='TOMATO KETCHUP' and saleqty=4"))
        Assert.Equal(10.0, data.Sql("select totalstock from stockentry where productname='TOMATO KETCHUP'"))
    End Sub

    <Fact>
    Public Sub QuickSaleOrderSavesItsLines()
        LogIn("ACCOUNTS")
        fs.accountwork.NewToolStripMenuItem10.PerformClick()
        Dim f = fs.saleorderquick
        f.txtname.Text = "RAM TRADERS"
        Enter(f, "txtitemname=TOMATO KETCHUP", "txtsuppliername=SHYAM SUPPLIERS", "txtorderqty=6")
        f.Button1.PerformClick()
        Assert.Equal(1L, data.Sql("select count(*) from saleorderquick where entryno=1 and customername='RAM TRADERS' and itemname='TOMATO KETCHUP' and orderqty='6'"))
    End Sub
End Class
