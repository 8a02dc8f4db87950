Imports System.Reflection
Imports Xunit

' The dashboards' menu items and buttons open the screens and run the routines they name,
' on a data file set up by the setup screen, with two medicines in stock, a product, a test name,
' a purchase line and a sale line each entered twice, and a room.
Public Class DashboardItemTests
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

    ' Medicine Update lists the two medicines in stock, Branch/Lab Name saves two accounts under
    ' BRANCH, &Refresh shows the room, and the clean-ups leave one of each twice-entered row.
    <Fact>
    Public Sub DashboardItemsOpenTheirScreensAndRunTheirRoutines()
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
End Class
