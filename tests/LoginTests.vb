Imports Xunit

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' The login job, through the program's own login form, on a data file made from the shipped
' schema and set up by the program's setup screen.
Public Class LoginTests
    Implements IDisposable

    Private ReadOnly data As New ProgramData(runSetup:=True)

    Public Sub New()
        data.Sql("insert into companyinfo (companyname, address1, address2) values ('TEST CLINIC', 'ADDRESS 1', 'ADDRESS 2')")
        data.Sql("update companyinfo set " & String.Join(", ", Enumerable.Range(3, 17).Select(Function(i) "[" & data.ColumnName("companyinfo", i) & "]=''")))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        data.Dispose()
    End Sub

    ' Opens the login form as the program does and presses OK with the given user and password.
    Private Function LogIn(user As String, password As String) As tortanix.login
        Dim f = tortanix.My.MyProject.Forms.login
        f.Show()
        f.txtuserid.Text = user
        f.Txtpassword.Text = password
        f.btnform1ok.PerformClick()
        Return f
    End Function

    <Fact>
    Public Sub RightUserOpensTheDashboardOfItsType()
        data.Sql("update login set type='HOSPITAL'")
        Dim f = LogIn("Admin", "Admin")
        Assert.False(f.Visible)
        Assert.True(tortanix.My.MyProject.Forms.homepage.Visible)
        Assert.False(tortanix.My.MyProject.Forms.homepage.PathlogyToolStripMenuItem.Visible)
        Assert.Empty(data.Messages)
        Assert.Equal(1L, data.Sql("select count(*) from userwork where entrytype='LOGIN' and " & data.ColumnName("userwork", 1) & "='OPEN'"))
    End Sub

    <Fact>
    Public Sub WrongPasswordIsRefusedLoggedAndCounted()
        Dim f = LogIn("Admin", "wrong")
        Assert.True(f.Visible)
        Assert.Equal("User Id or Password is incorrect", tortanix.My.MyProject.Forms.massagealert.lblalertname.Text)
        Assert.Equal("1", f.lblnoof.Text)
        Assert.Equal(1L, data.Sql("select count(*) from userwork where " & data.ColumnName("userwork", 1) & "='incorrect password'"))
        Assert.Equal(0L, data.Sql("select count(*) from staffattandance"))
        f.btnform1ok.PerformClick()
        f.btnform1ok.PerformClick()
        Assert.Equal("Sorry You Are No Authorised user", tortanix.My.MyProject.Forms.massagealert.lblalertname.Text)
        Assert.True(f.IsDisposed)
    End Sub

    <Fact>
    Public Sub AttendanceIsWrittenOnceADay()
        LogIn("Admin", "Admin")
        tortanix.My.MyProject.Forms.login = Nothing
        Threading.Thread.Sleep(1100) ' the backup copy is named to the second
        LogIn("Admin", "Admin")
        Assert.Equal(2L, data.Sql("select count(*) from userwork where entrytype='LOGIN'"))
        Assert.Equal(1L, data.Sql("select count(*) from staffattandance where staffname='Admin'"))
        Assert.Equal(Today, CDate(data.Sql("select attdate from staffattandance")).Date)
    End Sub

    <Fact>
    Public Sub UserNameMatchesWithoutRegardToCase()
        Dim f = LogIn("ADMIN", "Admin")
        Assert.False(f.Visible)
        Assert.True(tortanix.My.MyProject.Forms.ultrasoundpage.Visible)
    End Sub
End Class
