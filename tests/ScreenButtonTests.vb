Imports System.IO
Imports System.Reflection
Imports Xunit

' Buttons that do the work their captions name, each on the screen its dashboard opens, on a data
' file set up by the setup screen.
Public Class ScreenButtonTests
    Implements IDisposable

    Private ReadOnly data As New ProgramData(runSetup:=True)
    Private ReadOnly fs As tortanix.My.MyProject.MyForms = tortanix.My.MyProject.Forms
    Private ReadOnly today As String = Date.Today.ToString("yyyy-MM-dd") & " 00:00:00"

    Public Sub New()
        data.Sql("insert into companyinfo (companyname, address1, address2) values ('TEST CLINIC', 'ADDRESS 1', 'ADDRESS 2')")
        data.Sql("update companyinfo set " & String.Join(", ", Enumerable.Range(3, 17).Select(Function(i) "[" & data.ColumnName("companyinfo", i) & "]=''")))
        data.Sql("insert into financialyeardate (startdate, enddate) values ('2026-04-01 00:00:00', '2027-03-31 00:00:00')")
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
        GetType(Control).GetMethod("OnKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {New KeyEventArgs(k)})
    End Sub

    ' Quick lab reports 2 and 1, each picked first in its screen's report list, are deleted from
    ' the two quick report screens, 2 leaving 1; of purchase bills 1 (3 pcs) and 2 (4 pcs), 2, first
    ' in the purchase list, is deleted and its 4 taken out of stock; the Back buttons close.
    <Fact>
    Public Sub DeleteButtonsRemoveTheShownReportAndBill()
        For Each n In {1, 2}
            data.Sql("insert into newtestdonereport (reportregno, customerid, datereport, doctorname, patientname, address1, age, sex, testname) values (" & n & ", " & n & ", '" & today & "', 'SELF', 'PATIENT " & n & "', 'CBC', '30', 'MALE', 'CBC')")
            data.Sql("insert into newtestdonedetail values ('HB', '12-16', '13', '" & n & "', '1', '" & n & "', '16', '12', 'g/dl', '1', 'HB', '', 'PATIENT " & n & "', 'testreport')")
            data.Sql("insert into purchaseentry (entryno, invno, invseries, invdate, invtime, accountname, address1, address2, mobileno, drname, invnotes, totalamt, totaldis, totaltax, adjamt, frieghtamt, cashdisper, cashdisamt, roundedamt, netamt, invmode, entrytype) values (" & n & ", 'P" & n & "', '', '" & today & "', '10:00', 'RAM TRADERS', '', '', '', '', '', 100, 0, 0, 0, 0, 0, 0, 0, 100, 'CASH', 'PUR')")
            data.Sql("insert into purchaseentrydetail (ascno, productname, batchno, saleqty, salefree, entryno) values (1, 'TOMATO KETCHUP', 'B1', " & n + 2 & ", 0, " & n & ")")
        Next
        data.Sql("insert into accountnameentry values (1, 'PARTY-SUNDRY CRE', 'RAM TRADERS', 'MAIN ROAD', '', '', '', '9876500001', '', '', '', '', '', 0, 0, 0, '', '', '', '', 0, '', '', '2026-12-01 00:00:00', '')")
        data.Sql("insert into stockentry (productname, batchno, totalstock) values ('TOMATO KETCHUP', 'B1', 17)")
        data.Sql("update companyinfo set [" & data.ColumnName("companyinfo", 4) & "]='" & Date.Today.AddYears(1).ToString("dd-MM-yyyy") & "'")
        LogIn("PATHO")
        fs.pathodashboard.CkToolStripMenuItem.PerformClick()
        fs.lanviniapathoerp.Button10.PerformClick()
        fs.labreportingquickerpnew.CheckBox1.Checked = True
        fs.labreportingquickerpnew.cmbtestregnumber.SelectedIndex = 0
        fs.labreportingquickerpnew.Button4.PerformClick()
        Assert.Equal(1L, data.Sql("select count(*) from newtestdonereport"))
        Assert.Equal("1", data.Sql("select testdonreg from newtestdonedetail"))
        fs.lanviniapathoerp.Button5.PerformClick()
        fs.labreportingquick.CheckBox1.Checked = True
        fs.labreportingquick.cmbtestregnumber.SelectedIndex = 0
        fs.labreportingquick.Button4.PerformClick()
        Assert.Equal(0L, data.Sql("select count(*) from newtestdonereport") + data.Sql("select count(*) from newtestdonedetail"))
        fs.lanviniapathoerp.ErrorCheckToolStripMenuItem.PerformClick()
        fs.pathotestreporterp.Button2.PerformClick()
        Assert.False(fs.pathotestreporterp.Visible)

        LogIn("ACCOUNTS")
        fs.accountwork.PurchaseToolStripMenuItem1.PerformClick()
        Key(fs.pointofpurchaseupdate.DataGridView1registrationrpt, Keys.Delete)
        fs.purwhosalepos.btndel.PerformClick()
        Assert.Equal("1.0/1.0", data.Sql("select group_concat(entryno) from purchaseentry") & "/" & data.Sql("select group_concat(entryno) from purchaseentrydetail"))
        Assert.Equal(13.0, data.Sql("select totalstock from stockentry"))
        fs.accountwork.StockStatmentToolStripMenuItem1.PerformClick()
        fs.stockstatmentmain2023.Button9.PerformClick()
        Assert.False(fs.stockstatmentmain2023.Visible)
    End Sub

    ' Show lists today's patients 1 and 2, of two users, in the user collection report, Print puts
    ' the shown rows into the print table reporta, Excel writes it out and Back closes it; of the
    ' two, listed by the registration screen's Today Registation, 2 is deleted; Update Product
    ' opens the chosen stock item in the product editor.
    <Fact>
    Public Sub ButtonsListExportDeleteAndOpen()
        For Each n In {1, 2}
            data.Sql("insert into registration (regdate, regid, namepatient, regbillno, mob1, paidfee, cashreceive, otherreceive, remarks, consltant, username, entrytime, patientno, refby) values ('" & today & "', " & n & ", 'PATIENT " & n & "', " & n & ", '98765', 100, 100, 0, '', 'DR MEHTA', '" & {"Admin", "RECEPTION"}(n - 1) & "', '10:00', " & n & ", 'SELF')")
            data.Sql("insert into productname (serialno, groupname, productname, companyname, unitname, pack1, pack2, hsncode, purtax, saletax, barcodeno, packqty, minqty, Qty_Loose, Qty, totallooseqty, SaleRate, cesstaxper, cesstaxamt) values (" & n & ", 'GENERAL', '" & {"MANGO JAM", "TOMATO KETCHUP"}(n - 1) & "', 'RAM TRADERS', 'PCS', '1', 1, '2103', '12', '12', '89010000" & n & "', 1, 0, '0', 0, 0, 110, 0, 0)")
        Next
        Dim xf = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.Desktop), "USER_PAYMENT_REPORT.xlsx")
        Directory.CreateDirectory(Path.GetDirectoryName(xf))
        If File.Exists(xf) Then File.Delete(xf)
        LogIn("HOSPITAL_PATHO")
        fs.homepage.DailyCollectionAndExpenseToolStripMenuItem.PerformClick()
        fs.dailycollection.Button12.PerformClick()
        Dim u = fs.userpaymentreport2
        u.datetimepicker1estbooking.Value = Date.Today
        u.DateTimePicker1.Value = Date.Today
        u.Button2.PerformClick()
        Assert.Equal({"PATIENT 1", "PATIENT 2"}, u.DataGridView1all.Rows.Cast(Of DataGridViewRow).Where(Function(x) "" & x.Cells(2).Value = "REG_RECEIPT").Select(Function(x) "" & x.Cells(3).Value))
        Assert.Equal("200", u.txttotalamt.Text)
        u.Button1.PerformClick()
        Assert.Equal(String.Join("|", u.DataGridView1all.Rows.Cast(Of DataGridViewRow).Select(Function(x) x.Cells(2).Value & ":" & x.Cells(3).Value & ":" & x.Cells(4).Value)), data.Sql("select group_concat(r4 || ':' || r5 || ':' || r6, '|') from (select * from reporta order by r60)"))
        u.Button4.PerformClick()
        Assert.True(File.Exists(xf))
        u.Button3.PerformClick()
        Assert.False(u.Visible)

        fs.homepage.NewToolStripMenuItem10.PerformClick()
        Dim r = fs.registration
        r.TabControl1.SelectedTab = r.TabPage3
        r.Button16.PerformClick()
        Assert.Equal(2, r.DataGridView1registrationrpt.Rows.Count)
        r.DataGridView1registrationrpt.CurrentCell = r.DataGridView1registrationrpt.Rows(1).Cells(0)
        r.Button5.PerformClick()
        Assert.Equal("PATIENT 1", data.Sql("select group_concat(namepatient) from registration"))
        Assert.Equal(1, r.DataGridView1registrationrpt.Rows.Count)

        fs.homepage.CurrentStockToolStripMenuItem.PerformClick()
        Dim g = fs.stockreportretail.DataGridView1itemlist
        g.CurrentCell = g.Rows(1).Cells(1)
        fs.stockreportretail.Button8.PerformClick()
        Assert.True(fs.productnameentry.Visible)
        Assert.Equal("TOMATO KETCHUP", fs.productnameentry.txtproductnamedit.Text)
        fs.homepage.Gstr1ToolStripMenuItem.PerformClick()
        fs.gstr1hospital.Button3.PerformClick()
        Assert.False(fs.gstr1hospital.Visible)
    End Sub
End Class
