Imports System.IO
Imports System.Reflection
Imports Mono.Data.Sqlite

' Test helpers: a data file made from the shipped schema in a temporary folder, the program's
' folder prepared as the build prepares it, and the program's message boxes answered and recorded
' (a box left open would stop the run).
Public Class ProgramData
    Implements IDisposable

    Public ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), "tortanix-test-" & Guid.NewGuid().ToString("N"))
    Public ReadOnly DataFile As String = Path.Combine(Folder, "tortanix1.mdb")
    Public ReadOnly Messages As New List(Of String)
    Private WithEvents answerer As New Timer() With {.Interval = 50}
    Public Answer As DialogResult = DialogResult.Yes
    ' The file the next open-file dialog is answered with.
    Public PickFile As String
    ' The data file as the setup screen left it, kept from the run's first setup: setup makes the
    ' same tables in each new file, and running it again took most of each test's time.
    Private Shared setUpFile As String

    ' Makes the data file; with runSetup, the setup screen's Button1 then builds the tables it makes.
    Public Sub New(Optional runSetup As Boolean = False)
        Directory.CreateDirectory(Folder)
        Dim p = Process.Start(New ProcessStartInfo("sqlite3", """" & DataFile & """") With {.RedirectStandardInput = True, .UseShellExecute = False})
        p.StandardInput.Write(File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "tortanix1.sql")))
        p.StandardInput.Close()
        p.WaitForExit()
        Dim backup = Path.Combine(Application.StartupPath, "BACKUP")
        If Directory.Exists(backup) Then Directory.Delete(backup, True)
        Directory.CreateDirectory(backup)
        File.Copy(DataFile, Path.Combine(Application.StartupPath, "tortanix1.mdb"), True)
        AppDomain.CurrentDomain.SetData("DataDirectory", Folder)
        If runSetup AndAlso setUpFile IsNot Nothing Then File.Copy(setUpFile, DataFile, True)
        answerer.Start()
        tortanix.connect()
        If runSetup AndAlso setUpFile Is Nothing Then
            Dim setup = tortanix.My.MyProject.Forms.updatesoftware
            setup.Show()
            setup.Button1.PerformClick()
            Messages.Clear()
            tortanix.connect()
            Dim made = Path.Combine(Path.GetTempPath(), "tortanix-setup-" & Guid.NewGuid().ToString("N") & ".mdb")
            File.Copy(DataFile, made)
            setUpFile = made
            AddHandler AppDomain.CurrentDomain.ProcessExit, Sub() File.Delete(made)
        End If
    End Sub

    ' Closes each message box the program opens, with Answer, and keeps its text; answers an
    ' open-file dialog (Mono's own form) by typing PickFile and pressing Open.
    Private Sub answerer_Tick(sender As Object, e As EventArgs) Handles answerer.Tick
        For Each f In Application.OpenForms.Cast(Of Form)().ToList()
            If f.GetType().Name = "MessageBoxForm" Then
                Messages.Add(CStr(f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)))
                f.DialogResult = Answer
            ElseIf PickFile IsNot Nothing Then
                Dim name = All(f).OfType(Of ComboBox)().FirstOrDefault(Function(c) c.Parent Is f AndAlso c.DropDownStyle = ComboBoxStyle.DropDown)
                Dim open = All(f).OfType(Of Button)().FirstOrDefault(Function(b) b.Text.Replace("&", "") = "Open")
                If name IsNot Nothing AndAlso open IsNot Nothing Then
                    name.Text = PickFile
                    PickFile = Nothing
                    open.PerformClick()
                End If
            End If
        Next
    End Sub

    Public Shared Iterator Function All(c As Control) As IEnumerable(Of Control)
        For Each x As Control In c.Controls
            Yield x
            For Each y In All(x)
                Yield y
            Next
        Next
    End Function

    Public Function Sql(text As String) As Object
        Using c As New SqliteConnection("Data Source=" & DataFile)
            c.Open()
            Using cmd As New SqliteCommand(text, c)
                Return cmd.ExecuteScalar()
            End Using
        End Using
    End Function

    Public Function ColumnName(table As String, index As Integer) As String
        Using c As New SqliteConnection("Data Source=" & DataFile)
            c.Open()
            Using cmd As New SqliteCommand("select * from " & table & " limit 0", c)
                Using r = cmd.ExecuteReader()
                    Return r.GetName(index)
                End Using
            End Using
        End Using
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        answerer.Stop()
        For Each f In Application.OpenForms.Cast(Of Form)().ToList()
            f.Dispose()
        Next
        For Each p In GetType(tortanix.My.MyProject.MyForms).GetFields(BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance)
            If GetType(Form).IsAssignableFrom(p.FieldType) Then
                CType(p.GetValue(tortanix.My.MyProject.Forms), Form)?.Dispose()
                p.SetValue(tortanix.My.MyProject.Forms, Nothing)
            End If
        Next
        ' Mono keeps the drop-down menus, calendars and tool tips of disposed forms, and the records
        ' of their destroyed windows, so that each test ran slower than the one before: they go too.
        Dim hwnd = GetType(Form).Assembly.GetType("System.Windows.Forms.Hwnd")
        Dim windows = CType(hwnd.GetField("windows", BindingFlags.NonPublic Or BindingFlags.Static).GetValue(Nothing), Hashtable)
        For Each popup In windows.Values.Cast(Of Object)().Select(Function(w) Control.FromHandle(CType(hwnd.GetProperty("Handle").GetValue(w), IntPtr))).Where(Function(c) TypeOf c Is ToolStripDropDown OrElse TypeOf c Is MonthCalendar OrElse c IsNot Nothing AndAlso c.GetType().Name = "ToolTipWindow").ToList()
            popup.Dispose()
        Next
        Dim zombie = hwnd.GetField("zombie", BindingFlags.NonPublic Or BindingFlags.Instance)
        For Each w In windows.Values.Cast(Of Object)().Where(Function(x) CBool(zombie.GetValue(x))).Distinct().ToList()
            CType(w, IDisposable).Dispose()
        Next
        ' A new start of the program: its shared look-up data and flags begin empty.
        tortanix.suggest.ds = New DataSet()
        tortanix.suggest.sign = 0
        tortanix.connection.incharge = Nothing
        SqliteConnection.ClearAllPools()
        ' The disposed forms' fonts are finalized here, while no form draws: libgdiplus was seen to
        ' abort, freeing a font family twice, when they were finalized while the next test drew.
        GC.Collect()
        GC.WaitForPendingFinalizers()
        Try
            Directory.Delete(Folder, True)
        Catch
        End Try
    End Sub
End Class
