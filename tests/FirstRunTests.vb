Imports System.IO
Imports Xunit

' The first run, on a data file made from the shipped schema and set up by the setup screen:
' the company entered in its own screen, the shipped financial year, users and their rights,
' the report export and the service dashboard.
Public Class FirstRunTests
    Implements IDisposable

    Private ReadOnly data As New ProgramData(runSetup:=True)
    Private ReadOnly fs As tortanix.My.MyProject.MyForms = tortanix.My.MyProject.Forms

    Public Sub Dispose() Implements IDisposable.Dispose
        data.Dispose()
    End Sub

    ' Enters the company in the screen the setup screen's Button3 opens.
    Private Sub SaveCompany()
        fs.updatesoftware.Show()
        fs.updatesoftware.Button3.PerformClick()
        Dim f = fs.Conpanyheadear
        f.txtcompanyname.Text = "SHANTI CLINIC"
        f.txtaddress1.Text = "MG ROAD"
        f.txtaddress2.Text = "NAGPUR"
        f.txtmobileno.Text = "9876500010"
        f.txtemailid.Text = "shanti@example.com"
        f.btnsave.PerformClick()
        fs.updatesoftware.Close()
    End Sub

    ' Logs in through a new login form, answering No to the stock-maintenance prompt.
    Private Function LogIn(user As String, password As String) As tortanix.login
        fs.login = Nothing
        data.Answer = DialogResult.No
        fs.login.Show()
        fs.login.txtuserid.Text = user
        fs.login.Txtpassword.Text = password
        fs.login.btnform1ok.PerformClick()
        data.Answer = DialogResult.Yes
        Return fs.login
    End Function

    ' Prints the hospital's test list, whose report carries the company's name and address.
    Private Function PrintTestList() As tortanix.printshow
        data.Sql("insert into testname (testid, testname, testgroup, nettestcost, testcharge, codeoftest) values (1, 'HAEMOGLOBIN', 'BLOOD', 80, 100, 'HB')")
        fs.homepage.UpdateToolStripMenuItem4.PerformClick()
        fs.testgrouplisthospital.Button2.PerformClick()
        fs.testgrouplisthospital.Button6.PerformClick()
        Return fs.printshow
    End Function

    <Fact>
    Public Sub CompanySavedInItsScreenIsListedAtLoginAndPrinted()
        SaveCompany()
        Assert.Contains("<---- Success ---->", data.Messages)
        Assert.Equal(DBNull.Value, data.Sql("select todate from companyinfo"))
        data.Sql("update login set type='HOSPITAL'")
        Dim lg = LogIn("Admin", "Admin")
        Assert.Contains("SHANTI CLINIC", lg.ComboBox1.Items.Cast(Of Object)().Select(Function(x) CStr(x)))
        Assert.True(PrintTestList().Visible)
        Assert.Equal(1L, data.Sql("select count(*) from reporta where r1='SHANTI CLINIC' and r2='MG ROAD' and r3='NAGPUR' and r6='9876500010' and r8='1'"))
    End Sub

    <Fact>
    Public Sub SaleBillIsDatedTodayWithNoYearWarning()
        SaveCompany()
        data.Sql("update login set type='ACCOUNTS'")
        LogIn("Admin", "Admin")
        data.Messages.Clear()
        fs.accountwork.SaleToolStripMenuItem2.PerformClick()
        fs.salepointofsaleupdate.Button8.PerformClick()
        Assert.True(fs.salewhosalepos.Visible)
        Assert.Equal(Today, fs.salewhosalepos.DateTimePicker3entry.Value.Date)
        Assert.DoesNotContain(data.Messages, Function(m) m.Contains("Financial Year"))
    End Sub

    <Fact>
    Public Sub NewUserLogsInWithItsRightsAndChangedPassword()
        LogIn("Admin", "Admin")
        fs.ultrasoundpage.SettingToolStripMenuItem.PerformClick()
        fs.softwaresetup.Button8.PerformClick()
        Dim f = fs.Change_Password
        f.TabControl1.SelectedTab = f.TabPage3
        f.txtnewuser.Text = "RAVI"
        f.txtnewpassword.Text = "ravi1"
        f.cmbtype.Text = "HOSPITAL"
        f.Button6.PerformClick()
        f.TabControl1.SelectedTab = f.TabPage4
        f.ComboBox2.Text = "RAVI"
        f.chkfeeentry.Checked = True
        f.Button8.PerformClick()
        f.TabControl1.SelectedTab = f.TabPage1
        f.cmbcurrentuser.Text = "RAVI"
        f.txtcurrentpass.Text = "ravi1"
        f.txtnewpass.Text = "ravi2"
        f.txtreenterpass.Text = "ravi2"
        f.Button1.PerformClick()
        Assert.Contains("<---- Password Changed ---->", data.Messages)

        Assert.True(LogIn("RAVI", "ravi1").Visible)
        fs.homepage = Nothing
        Assert.False(LogIn("RAVI", "ravi2").Visible)
        Assert.True(fs.homepage.Visible)
        fs.homepage.FeeSetupToolStripMenuItem.PerformClick()
        Assert.False(fs.feesetup.Button5.Enabled)
    End Sub

    ' A user whose fee delete is locked, its update not: the fee list, whose one action is
    ' Delete, is shut.
    <Fact>
    Public Sub FeeDeleteLockShutsTheFeeList()
        data.Sql("update login set type='HOSPITAL'")
        data.Sql("update userlock set feeupdate=0, feedelete=1 where username='Admin'")
        LogIn("Admin", "Admin")
        fs.homepage.FeeSetupToolStripMenuItem.PerformClick()
        Assert.False(fs.feesetup.DataGridView2.Enabled)
    End Sub

    <Fact>
    Public Sub MessageSettingsAreReadBackAsSaved()
        data.Sql("update login set type='HOSPITAL'")
        LogIn("Admin", "Admin")
        fs.homepage.BlockSmsToolStripMenuItem.PerformClick()
        fs.blockmsg.CheckBox2reg.Checked = True
        fs.blockmsg.Btnsave.PerformClick()
        fs.blockmsg.Close()
        fs.homepage.BlockSmsToolStripMenuItem.PerformClick()
        Assert.True(fs.blockmsg.CheckBox2reg.Checked)
        fs.homepage.SetupToolStripMenuItem1.PerformClick()
        fs.emailsetup.txtowneremailid.Text = "owner@example.com"
        fs.emailsetup.txtemailidpassword.Text = "secret"
        fs.emailsetup.btnsave.PerformClick()
        Assert.Equal(1L, data.Sql("select count(*) from emailsetup where owneremailid='owner@example.com' and emailidpassword='secret'"))
    End Sub

    ' Home Page Setup (Setting > Software Setup) saved twice on the fresh data file, whose table
    ' has no row yet: one row of flags is stored, with the flag changed.
    <Fact>
    Public Sub HomePageSetupSavedTwiceKeepsOneRow()
        LogIn("Admin", "Admin")
        fs.ultrasoundpage.SettingToolStripMenuItem.PerformClick()
        fs.softwaresetup.Button6.PerformClick()
        Dim f = fs.homepagesetup
        f.cmbopd.Text = "N"
        f.Button7.PerformClick()
        f.Button7.PerformClick()
        Assert.Equal("1 N", data.Sql("select count(*) || ' ' || max(opd) from homepagesetup"))
    End Sub

    <Fact>
    Public Sub ExportPdfWritesItsFile()
        data.Sql("update login set type='HOSPITAL'")
        LogIn("Admin", "Admin")
        Dim show = PrintTestList()
        Dim pdf = Path.Combine(Application.StartupPath, "EXPORT_FILE", show.lblentryno.Text & "-testgrouplist.pdf")
        If File.Exists(pdf) Then File.Delete(pdf)
        Try
            show.Button4.PerformClick()
            Assert.Contains("< - - Success PDF [Please Check Your Path ] - - >", data.Messages)
            Assert.True(File.Exists(pdf))
        Finally
            File.Delete(pdf)
        End Try
    End Sub

    <Fact>
    Public Sub ServiceWorkDashboardOpensTheJobCard()
        data.Sql("update login set type='SERVICEWORK'")
        LogIn("Admin", "Admin")
        fs.serviceform.JobEntryToolStripMenuItem.PerformClick()
        Assert.True(fs.newjobentry.Visible)
    End Sub

    <Theory>
    <InlineData("PATHO", "pathodashboard")>
    <InlineData("PATHO_ERP", "softwizpathoerp")>
    Public Sub PathologyDashboardsStillCloseOnTheirValidityCheck(type As String, dashboard As String)
        SaveCompany()
        data.Sql("update login set type='" & type & "'")
        LogIn("Admin", "Admin")
        Assert.Contains(data.Messages, Function(m) m.Contains("Your Valid Date '0'"))
        Assert.False(Application.OpenForms.Cast(Of Form)().Any(Function(x) x.GetType().Name = dashboard AndAlso x.Visible))
    End Sub

    ' The first run gives the built-in Admin its userlock row, every right open, so the screens
    ' that need the user's row (a bill's update) do not send Admin to User Control.
    <Fact>
    Public Sub FirstRunGivesAdminItsUserRights()
        Assert.Equal(1L, data.Sql("select count(*) from userlock where username='Admin'"))
        Assert.Equal(1L, data.Sql("select count(*) from userlock where username='Admin' and usertype='admin' and saledelmed=0 and dailycollectionhos=1"))
    End Sub
End Class
