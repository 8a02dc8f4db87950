Imports Xunit

' Start-up jobs, on a data file set up by the setup screen with the company saved through Company
' Header: the service job card's company, the first-start setup form and the financial year menu.
Public Class StartJobTests
    Implements IDisposable

    Private ReadOnly data As New ProgramData(runSetup:=True)
    Private ReadOnly fs As tortanix.My.MyProject.MyForms = tortanix.My.MyProject.Forms
    Private WithEvents typer As New Timer() With {.Interval = 50}
    Private ReadOnly typed As New Queue(Of String)

    Public Sub New()
        fs.updatesoftware.Show()
        fs.updatesoftware.Button3.PerformClick()
        Dim f = fs.Conpanyheadear
        f.txtcompanyname.Text = "SHANTI SERVICES"
        f.txtaddress1.Text = "MG ROAD"
        f.txtaddress2.Text = "NAGPUR"
        f.txtmobileno.Text = "9876500010"
        f.txtstatename.Text = "MAHARASHTRA"
        f.txtcompanygstno.Text = "27ABCDE1234F1Z5"
        f.btnsave.PerformClick()
        fs.Conpanyheadear.Close()
        data.Messages.Clear()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        typer.Stop()
        data.Dispose()
    End Sub

    ' A start of the program: a new login form, its message loop run for a second, then logged in
    ' when a type is given.
    Private Function Start(Optional type As String = Nothing) As tortanix.login
        fs.login = Nothing
        data.Answer = DialogResult.No
        Dim lg = fs.login
        lg.Show()
        Dim till = Now.AddSeconds(1)
        Do While Now < till
            Application.DoEvents()
        Loop
        If type IsNot Nothing Then
            data.Sql("update login set type='" & type & "'")
            lg.txtuserid.Text = "Admin"
            lg.Txtpassword.Text = "Admin"
            lg.btnform1ok.PerformClick()
        End If
        data.Answer = DialogResult.Yes
        Return lg
    End Function

    ' Types the next queued text into an open input box and presses its OK.
    Private Sub typer_Tick(sender As Object, e As EventArgs) Handles typer.Tick
        For Each f In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.Text = "Financial Year Date" AndAlso x.DialogResult = DialogResult.None).ToList()
            f.Controls.OfType(Of TextBox)().First().Text = typed.Dequeue()
            f.DialogResult = DialogResult.OK
        Next
    End Sub

    <Fact>
    Public Sub ServiceJobCardPrintsTheCompanyFromCompanyHeader()
        fs.updatesoftware.Close()
        Start("SERVICEWORK")
        fs.serviceform.JobEntryToolStripMenuItem.PerformClick()
        fs.newjobentry.txtaccountname.Text = "MOHAN LAL"
        fs.newjobentry.txtserviceamt.Text = "1500"
        fs.newjobentry.btnsave.PerformClick()
        Assert.True(fs.printshow.Visible)
        Assert.Equal(1L, data.Sql("select count(*) from reporta where partyname='MOHAN LAL' and companyname='SHANTI SERVICES' and companyadd1='MG ROAD, NAGPUR' and companyadd2='NAGPUR' and companygstin='27ABCDE1234F1Z5' and companyphone1='9876500010' and companystate='MAHARASHTRA'"))
    End Sub

    ' "Save Setting and Close", then a start that runs the setup once and one that opens the login alone.
    <Fact>
    Public Sub SetupSetToRunAtStartRunsOnceAtTheNextStart()
        fs.updatesoftware.Button15.PerformClick()
        Assert.Equal(1.0, CDbl(data.Sql("select runsetupauto from settingoption")))
        Assert.False(Start().Visible)
        Assert.Equal({"<---- SUCCESS UPDATE NEW VERSION ----> "}, data.Messages.Where(Function(m) m.StartsWith("<---- SUCCESS")))
        Assert.Equal(0.0, CDbl(data.Sql("select runsetupauto from settingoption")))
        Assert.True(Start().Visible)
        Assert.Single(data.Messages.Where(Function(m) m.StartsWith("<---- SUCCESS")))
        Assert.Equal({"login"}, Application.OpenForms.Cast(Of Form)().Where(Function(x) x.Visible).Select(Function(x) x.Name))
    End Sub

    <Fact>
    Public Sub FinancialYearSetThroughItsMenuIsShownAtTheNextLogin()
        fs.updatesoftware.Close()
        Start("ACCOUNTS")
        typed.Enqueue("01-04-2027")
        typed.Enqueue("31-03-2028")
        typer.Start()
        fs.accountwork.FinencialYearDateToolStripMenuItem.PerformClick()
        Assert.Contains("<---- Success ---->", data.Messages)
        fs.accountwork.Dispose()
        fs.accountwork = Nothing
        Start("ACCOUNTS")
        Assert.Equal("01-04-2027", fs.accountwork.DateTimePicker4startfinan.Text)
        Assert.Equal("31-03-2028", fs.accountwork.DateTimePicker1endfinan.Text)
    End Sub
End Class
