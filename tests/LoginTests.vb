Imports System.IO
Imports Mono.Data.Sqlite
Imports Xunit

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' The login job, through the program's own login form, on a data file made from the shipped
' schema in a temporary folder.
Public Class LoginTests
    Implements IDisposable

    Private ReadOnly folder As String = Path.Combine(Path.GetTempPath(), "tortanix-test-" & Guid.NewGuid().ToString("N"))
    Private ReadOnly dataFile As String = Path.Combine(folder, "tortanix1.mdb")

    Public Sub New()
        Directory.CreateDirectory(folder)
        Dim p = Process.Start(New ProcessStartInfo("sqlite3", """" & dataFile & """") With {.RedirectStandardInput = True, .UseShellExecute = False})
        p.StandardInput.Write(File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "tortanix1.sql")))
        p.StandardInput.Close()
        p.WaitForExit()
        ' The program's folder holds the data file that login copies to BACKUP (named to the second) before it checks the user.
        Dim backup = Path.Combine(Application.StartupPath, "BACKUP")
        If Directory.Exists(backup) Then Directory.Delete(backup, True)
        Directory.CreateDirectory(backup)
        File.Copy(dataFile, Path.Combine(Application.StartupPath, "tortanix1.mdb"), True)
        AppDomain.CurrentDomain.SetData("DataDirectory", folder)
        Sql("insert into companyinfo (companyname, address1, address2) values ('TEST CLINIC', 'ADDRESS 1', 'ADDRESS 2')")
        Sql("update companyinfo set " & String.Join(", ", Enumerable.Range(3, 17).Select(Function(i) "[" & ColumnName("companyinfo", i) & "]=''")))
        ' The tables that login writes and the setup screen creates, made by the setup screen's own routines.
        tortanix.connect()
        Dim setup As New tortanix.updatesoftware()
        setup.userworksetup()
        setup.blocksmssetup()
        setup.Dispose()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f In Application.OpenForms.Cast(Of Form)().ToList()
            f.Dispose()
        Next
        tortanix.My.MyProject.Forms.login = Nothing
        tortanix.My.MyProject.Forms.ultrasoundpage = Nothing
        tortanix.My.MyProject.Forms.massagealert = Nothing
        SqliteConnection.ClearAllPools()
        Try
            Directory.Delete(folder, True)
        Catch
        End Try
    End Sub

    Private Function Sql(text As String) As Object
        Using c As New SqliteConnection("Data Source=" & dataFile)
            c.Open()
            Using cmd As New SqliteCommand(text, c)
                Return cmd.ExecuteScalar()
            End Using
        End Using
    End Function

    Private Function ColumnName(table As String, index As Integer) As String
        Using c As New SqliteConnection("Data Source=" & dataFile)
            c.Open()
            Using cmd As New SqliteCommand("select * from " & table & " limit 0", c)
                Using r = cmd.ExecuteReader()
                    Return r.GetName(index)
                End Using
            End Using
        End Using
    End Function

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
        Dim f = LogIn("Admin", "Admin")
        Assert.False(f.Visible)
        Assert.True(tortanix.My.MyProject.Forms.ultrasoundpage.Visible)
        Assert.Equal(1L, Sql("select count(*) from userwork where entrytype='LOGIN' and entrydetails='OPEN'".Replace("entrydetails", ColumnName("userwork", 1))))
    End Sub

    <Fact>
    Public Sub WrongPasswordIsRefusedLoggedAndCounted()
        Dim f = LogIn("Admin", "wrong")
        Assert.True(f.Visible)
        Assert.Equal("User Id or Password is incorrect", tortanix.My.MyProject.Forms.massagealert.lblalertname.Text)
        Assert.Equal("1", f.lblnoof.Text)
        Assert.Equal(1L, Sql("select count(*) from userwork where " & ColumnName("userwork", 1) & "='incorrect password'"))
        Assert.Equal(0L, Sql("select count(*) from staffattandance"))
    End Sub

    <Fact>
    Public Sub AttendanceIsWrittenOnceADay()
        LogIn("Admin", "Admin")
        tortanix.My.MyProject.Forms.login = Nothing
        Threading.Thread.Sleep(1100) ' the backup copy is named to the second
        LogIn("Admin", "Admin")
        Assert.Equal(2L, Sql("select count(*) from userwork where entrytype='LOGIN'"))
        Assert.Equal(1L, Sql("select count(*) from staffattandance where staffname='Admin'"))
    End Sub

    <Fact>
    Public Sub UserNameMatchesWithoutRegardToCase()
        Dim f = LogIn("ADMIN", "Admin")
        Assert.False(f.Visible)
        Assert.True(tortanix.My.MyProject.Forms.ultrasoundpage.Visible)
    End Sub
End Class
