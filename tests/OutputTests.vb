Imports System.IO
Imports System.Reflection
Imports Xunit

' What the program hands out: a pass shown in its report viewer, the stock sheet written to Excel
' and read back, a product's barcode label image, and the software type the settings screen sets.
Public Class OutputTests
    Implements IDisposable

    Private ReadOnly data As New ProgramData(runSetup:=True)

    Public Sub Dispose() Implements IDisposable.Dispose
        data.Dispose()
    End Sub

    <Fact>
    Public Sub GatePassIsShownInTheReportViewer()
        Dim f = tortanix.My.MyProject.Forms.gatepass
        f.Show()
        f.txtpatientname.Text = "SITA DEVI"
        f.txtage.Text = "32"
        f.txtroomname.Text = "WARD-2"
        f.txtvisitorname.Text = "RAM KUMAR"
        f.txtvisitorrelation.Text = "HUSBAND"
        f.Button3.PerformClick()
        Dim show = tortanix.My.MyProject.Forms.printshow
        Assert.True(show.Visible)
        Assert.Equal("gatepass", show.Label1printshow.Text)
        Dim viewer = show.CrystalReportViewer1
        Assert.NotNull(viewer.ReportSource)
        Assert.Equal("gatepass", viewer.Controls.OfType(Of Label)().First().Text)
        Dim shown = ProgramData.All(viewer).OfType(Of DataGridView)().SelectMany(Function(g) g.Rows.Cast(Of DataGridViewRow)()).
            SelectMany(Function(r) r.Cells.Cast(Of DataGridViewCell)()).Select(Function(c) Convert.ToString(c.Value)).ToList()
        Assert.Contains("SITA DEVI", shown)
        Assert.Contains("WARD-2", shown)
        Assert.Contains("RAM KUMAR", shown)
        Assert.Equal("HUSBAND", data.Sql("select r22 from reporta"))
        Assert.Equal(1L, data.Sql("select count(*) from gatepass where patientname='SITA DEVI' and visitorname='RAM KUMAR'"))
    End Sub

    <Fact>
    Public Sub StockSheetIsWrittenToExcelAndReadBack()
        Dim desk = Environment.GetFolderPath(Environment.SpecialFolder.Desktop)
        Directory.CreateDirectory(desk)
        Dim xf = Path.Combine(desk, "Stock_Import.xlsx")
        If File.Exists(xf) Then File.Delete(xf)
        Try
            Dim f = tortanix.My.MyProject.Forms.stockimportfrompur
            f.Show()
            Dim g = f.DataGridView1saleabw
            g.Rows(0).Cells(1).Value = "PARACETAMOL 500"
            g.Rows(0).Cells(2).Value = "B-1001"
            g.Rows(0).Cells(3).Value = "12.5"
            f.Button4.PerformClick()
            Assert.Contains("Export Successfull", data.Messages)
            Assert.True(File.Exists(xf))

            data.PickFile = xf
            f.Button1.PerformClick()
            Assert.Equal(xf, f.TextBox1.Text)
            Dim d = f.DataGridView1
            Assert.Equal(g.Columns.Count, d.Columns.Count)
            Assert.Equal(g.Columns(1).HeaderText, d.Columns(1).HeaderText)
            Dim row = d.Rows(0)
            Assert.Equal("PARACETAMOL 500", Convert.ToString(row.Cells(1).Value))
            Assert.Equal("B-1001", Convert.ToString(row.Cells(2).Value))
            Assert.Equal("12.5", Convert.ToString(row.Cells(3).Value))
            Assert.Equal("4", Convert.ToString(row.Cells(4).Value))
        Finally
            File.Delete(xf)
        End Try
    End Sub

    ' The template's own sheet, 18 columns, passes Check Data: its row is numbered and saving offered.
    <Fact>
    Public Sub TemplateSheetPassesCheckData()
        Dim xf = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.Desktop), "Stock_Import.xlsx")
        Directory.CreateDirectory(Path.GetDirectoryName(xf))
        Try
            Dim f = tortanix.My.MyProject.Forms.stockimportfrompur
            f.Show()
            f.Button4.PerformClick()
            data.PickFile = xf
            f.Button1.PerformClick()
            f.Button5.PerformClick()
            Assert.Equal("1", Convert.ToString(f.DataGridView1.Rows(0).Cells(0).Value))
            Assert.False(f.Button1.Visible)
        Finally
            File.Delete(xf)
        End Try
    End Sub

    <Fact>
    Public Sub ProductBarcodeIsDrawnAsCode128()
        data.Sql("insert into productname (serialno, productname, barcodeno, pack2) values (501, 'PARACETAMOL 500', 'PCM500-8901', 10)")
        Dim f = tortanix.My.MyProject.Forms.barcodesetdynemic
        f.Show()
        f.cmbproductshow.Text = "PARACETAMOL 500"
        f.txtprintqty.Text = "0"
        ' Button7 is shown only once a product is picked; its Click is raised as a press would.
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f.Button7, {EventArgs.Empty})
        Assert.Equal("PCM500-8901", f.lblbcode.Text)
        Dim res = New ZXing.BarcodeReader().Decode(DirectCast(f.PictureBox1.Image, System.Drawing.Bitmap))
        Assert.NotNull(res)
        Assert.Equal(ZXing.BarcodeFormat.CODE_128, res.BarcodeFormat)
        Assert.Equal("PCM500-8901", res.Text)

        ' The label takes the looked-up product's batch, MRP and sale rate from its stock.
        data.Sql("insert into stockentry (productname, serialno, batchno, expirydate, mrprate, salerate, totalstock, disper) values ('PARACETAMOL 500', 501, 'B-7', '2027-06-30 00:00:00', 25, 22, 40, 0)")
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f.Button7, {EventArgs.Empty})
        Assert.Equal({"B-7", "25", "22", "40"}, {f.txtsize.Text, f.txtmrp.Text, f.txtsalerate.Text, f.txtcurrentqty.Text})
        Assert.Equal(f.Label29.Text & ":22", f.lblsize.Text)
    End Sub

    <Fact>
    Public Sub SoftwareTypeSetInSettingsOpensItsDashboardAtLogin()
        Dim lg = tortanix.My.MyProject.Forms.login
        lg.Show()
        lg.txtuserid.Text = "Admin"
        lg.Txtpassword.Text = "Admin"
        lg.btnform1ok.PerformClick()
        tortanix.My.MyProject.Forms.ultrasoundpage.SettingToolStripMenuItem.PerformClick()
        Dim s = tortanix.My.MyProject.Forms.softwaresetup
        Assert.True(s.Visible)
        s.ComboBox1.Text = "ACCOUNTS"
        s.Button5.PerformClick()
        Assert.Contains("<----- SUCCESS- SETUP ---->", data.Messages)
        Assert.Equal("ACCOUNTS", data.Sql("select type from login where username='Admin'"))

        tortanix.My.MyProject.Forms.login = Nothing
        tortanix.My.MyProject.Forms.accountwork = Nothing
        data.Messages.Clear()
        data.Answer = DialogResult.No
        lg = tortanix.My.MyProject.Forms.login
        lg.Show()
        lg.txtuserid.Text = "Admin"
        lg.Txtpassword.Text = "Admin"
        lg.btnform1ok.PerformClick()
        Assert.True(tortanix.My.MyProject.Forms.accountwork.Visible)
        Assert.Contains(data.Messages, Function(m) m.StartsWith("DO YOU WANT TO STOCK MAINTAIN OPEN"))
    End Sub
End Class
