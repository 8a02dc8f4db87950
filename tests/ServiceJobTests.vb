Imports Xunit

' The service job card (login type SERVICEWORK) and the admin's Show and Lock One Time of the user
' rights screen, on a data file set up by the setup screen.
Public Class ServiceJobTests
    Implements IDisposable

    Private ReadOnly data As New ProgramData(runSetup:=True)
    Private ReadOnly fs As tortanix.My.MyProject.MyForms = tortanix.My.MyProject.Forms

    Public Sub Dispose() Implements IDisposable.Dispose
        data.Dispose()
    End Sub

    Private Sub LogIn()
        data.Answer = DialogResult.No
        fs.login.Show()
        fs.login.txtuserid.Text = "Admin"
        fs.login.Txtpassword.Text = "Admin"
        fs.login.btnform1ok.PerformClick()
        data.Answer = DialogResult.Yes
    End Sub

    Private Shared Sub Job(f As tortanix.newjobentry, name As String, brand As String, service As String, received As String)
        f.txtaccountname.Text = name
        f.txtmobileno.Text = "9876500001"
        f.cmbbrand.Text = brand
        f.txtmodel.Text = "INSPIRON 15"
        f.RichTextBox1.Text = "NO DISPLAY"
        f.txtserviceamt.Text = service
        f.txtrecamt.Text = received
    End Sub

    ' Two jobs saved and printed from the job card, the first then updated by its entry number.
    <Fact>
    Public Sub JobCardSavesAndPrintsTwoJobsAndUpdatesOne()
        data.Sql("update login set type='SERVICEWORK'")
        LogIn()
        fs.serviceform.JobEntryToolStripMenuItem.PerformClick()
        Dim f = fs.newjobentry
        Assert.Equal("1", f.txtentryno.Text)
        Job(f, "MOHAN LAL", "DELL", "1500", "500")
        Assert.Equal("1000", f.txtbalanceamt.Text)
        f.btnsave.PerformClick()
        Assert.True(fs.printshow.Visible)
        Assert.Equal("jobentry", fs.printshow.Label1printshow.Text)
        Assert.Equal("MOHAN LAL", data.Sql("select partyname from reporta where partybillno='1'"))
        fs.printshow.Close()
        Assert.Equal("2", f.txtentryno.Text)
        Job(f, "SITA RAM", "HP", "800", "800")
        f.btnsave.PerformClick()
        Assert.Equal("SITA RAM", data.Sql("select partyname from reporta where partybillno='2'"))
        Assert.Contains("DELL", f.cmbbrand.Items.Cast(Of Object)().Select(Function(x) CStr(x)))
        f.txtentryno.Text = "1"
        Job(f, "MOHAN LAL", "DELL", "1500", "1500")
        f.btnupdate.PerformClick()
        Assert.Equal(2L, data.Sql("select count(*) from jobentrynew"))
        Assert.Equal(1500.0, data.Sql("select recamt from jobentrynew where entryno=1 and accountname='MOHAN LAL' and jobstatus='NEW'"))
        Assert.Equal("HP", data.Sql("select brandname from jobentrynew where entryno=2 and serviceamt=800"))
    End Sub

    ' A job printed with the UPI QR code option ticked: the sheet's row is there with its three QR images.
    <Fact>
    Public Sub JobCardPrintsTheSheetWithItsQrCodes()
        data.Sql("update login set type='SERVICEWORK'")
        LogIn()
        fs.serviceform.JobEntryToolStripMenuItem.PerformClick()
        Dim f = fs.newjobentry
        Job(f, "MOHAN LAL", "DELL", "1500", "500")
        f.ckhqrcode.Checked = True
        f.btnsave.PerformClick()
        Assert.True(fs.printshow.Visible)
        Assert.Equal("MOHAN LAL", data.Sql("select partyname from reporta where partybillno='1'"))
        Assert.Equal(1L, data.Sql("select count(*) from reporta where ro61 is not null and ro62 is not null and ro63 is not null"))
    End Sub

    ' From the setup screen's Change Password: a new user's rights shown to the admin, all locked
    ' at once, and shown again ticked; a wrong admin password shows nothing.
    <Fact>
    Public Sub AdminShowsAndLocksAUsersRightsAtOnce()
        fs.login.Show()
        fs.login.txtuserid.Text = "Admin"
        fs.login.Txtpassword.Text = "Admin"
        fs.updatesoftware.Button11.PerformClick()
        Dim f = fs.Change_Password
        f.TabControl1.SelectedTab = f.TabPage3
        f.txtnewuser.Text = "RAVI"
        f.txtnewpassword.Text = "ravi1"
        f.cmbtype.Text = "HOSPITAL"
        f.Button6.PerformClick()
        f.TabControl1.SelectedTab = f.TabPage4
        f.ComboBox2.Text = "RAVI"
        f.ComboBox4.Text = "Admin"
        f.TextBox4.Text = "wrong"
        f.Button11.PerformClick()
        Assert.Contains("User Id or Password is incorrect", data.Messages)
        Assert.Equal("--", f.Label15.Text)
        f.TextBox4.Text = "Admin"
        f.Button11.PerformClick()
        Assert.Equal("HOSPITAL", f.Label15.Text)
        Assert.False(f.chkregentry.Checked)
        f.Button15.PerformClick()
        Assert.Equal(42.0, data.Sql("select regn+regu+regd+moneyn+moneyu+moneyd+regreceivefeeamt+dischargeentry+dischargeupdate+dischargedel+testnamenew+testnameupdate+testnamedel+samplenew+sampleupdate+sampledel+ipdnew+ipdupdate+ipddel+feeentry+feeupdate+feedelete+diagnosisentry+diagnosisupdate+diagnosisdel+regdatelock+hospitalinmedicinelock+entrydatelock+saledelmed+saleupdatemed+purdelmed+purupdatemed+receiptdelmed+recupdatemed+voucherdelmed+vouupdatemed+dailycollectionhos+openinglock+lockdatesamplevourec+opticalbillupdate+opticalbilldelete+hosnamechangeold from userlock where username='RAVI'"))
        f.chkregentry.Checked = False
        f.Button11.PerformClick()
        Assert.True(f.chkregentry.Checked And f.chkoldpatientname.Checked)
    End Sub
End Class
