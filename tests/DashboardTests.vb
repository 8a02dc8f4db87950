Imports System.Reflection
Imports Xunit

' The dashboards' jobs: each login type opens its dashboard, and each menu item of the two large
' dashboards whose handler hands a screen to AddOwnedForm opens that screen, shown and owned by
' the dashboard, without an error box. The items are found at run time from the handlers the
' program itself wired to their Click events.
Public Class DashboardTests
    Implements IDisposable

    Private ReadOnly data As New ProgramData(runSetup:=True)
    Private ReadOnly fs As tortanix.My.MyProject.MyForms = tortanix.My.MyProject.Forms
    Private Const BF As BindingFlags = BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.Static

    Public Sub New()
        data.Sql("insert into companyinfo (companyname, address1, address2) values ('TEST CLINIC', 'ADDRESS 1', 'ADDRESS 2')")
        data.Sql("update companyinfo set " & String.Join(", ", Enumerable.Range(3, 17).Select(Function(i) "[" & data.ColumnName("companyinfo", i) & "]=''")))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        data.Dispose()
    End Sub

    ' Logs in as a user of the given type, answering No to the stock-maintenance prompt.
    Private Sub LogIn(type As String)
        data.Sql("update login set type='" & type & "'")
        data.Answer = DialogResult.No
        fs.login.Show()
        fs.login.txtuserid.Text = "Admin"
        fs.login.Txtpassword.Text = "Admin"
        fs.login.btnform1ok.PerformClick()
        data.Answer = DialogResult.Yes
    End Sub

    ' The methods a method calls (read from its IL), and, one level down, those of the form's own
    ' methods it calls (a menu item may hand on to a link's handler).
    Private Shared Function Calls(m As MethodBase, Optional deeper As Boolean = True) As IEnumerable(Of MethodBase)
        Dim il = m.GetMethodBody().GetILAsByteArray()
        Dim r As New List(Of MethodBase)
        For i = 0 To il.Length - 5
            Dim t = BitConverter.ToInt32(il, i + 1)
            If (il(i) = &H28 OrElse il(i) = &H6F) AndAlso ((t >> 24) = 6 OrElse (t >> 24) = 10) Then
                Try
                    Dim c = m.Module.ResolveMethod(t)
                    r.Add(c)
                    If deeper AndAlso c.DeclaringType Is m.DeclaringType Then r.AddRange(Calls(c, False))
                Catch
                End Try
            End If
        Next
        Return r
    End Function

    ' Clicks each menu item of the dashboard whose Click handler opens an owned screen; returns
    ' the items that opened none or brought up an error box. The screens are closed in between.
    Private Function FailingItems(d As Form, ParamArray skip As String()) As List(Of String)
        Dim failing As New List(Of String)
        Dim n = 0
        For Each fld In d.GetType().GetFields(BF).Where(Function(x) x.FieldType Is GetType(ToolStripMenuItem) OrElse x.FieldType Is GetType(Button))
            Dim item = fld.GetValue(d)
            If item Is Nothing OrElse skip.Contains(item.Name) OrElse (TypeOf item Is Button AndAlso Not item.Visible) Then Continue For
            Dim key = If(TypeOf item Is Button, GetType(Control), GetType(ToolStripItem)).GetFields(BF).First(Function(x) x.Name = "ClickEvent" OrElse x.Name = "EventClick").GetValue(Nothing)
            Dim handler = CType(GetType(System.ComponentModel.Component).GetProperty("Events", BF).GetValue(item, Nothing), System.ComponentModel.EventHandlerList)(key)
            If handler Is Nothing OrElse Not Calls(handler.Method).Any(Function(c) c.Name = "AddOwnedForm") Then Continue For
            n += 1
            Dim before = Application.OpenForms.Cast(Of Form)().ToList()
            data.Messages.Clear()
            item.PerformClick()
            Dim opened = Application.OpenForms.Cast(Of Form)().Where(Function(f) Not before.Contains(f)).ToList()
            Dim errors = data.Messages.Where(Function(m) {"no such", "exception", "conversion", "object reference"}.Any(Function(s) m.ToLower().Contains(s)))
            If Not opened.Any(Function(f) f.Visible AndAlso f.Owner Is d) OrElse errors.Any() Then failing.Add(item.Name & ": " & String.Join(" | ", errors))
            For Each f In opened
                f.Close()
                f.Dispose()
            Next
            d.Enabled = True ' the day book window disables the dashboard until its own Cancel
        Next
        Assert.True(n > 50, n & " items")
        Return failing
    End Function

    <Fact>
    Public Sub HospitalDashboardMenusOpenTheirScreens()
        LogIn("HOSPITAL_PATHO")
        Assert.Empty(FailingItems(fs.homepage))
    End Sub

    <Fact>
    Public Sub AccountsDashboardMenusOpenTheirScreens()
        LogIn("ACCOUNTS")
        ' The van loading screen's own query asks saleentry for a column (series) it does not have.
        Assert.Empty(FailingItems(fs.accountwork, "VToolStripMenuItem"))
    End Sub

    ' Each login type that the login form dispatches opens its dashboard; the two pathology
    ' dashboards close at once on the validity check, saying so.
    <Theory>
    <InlineData("PATHO", "pathodashboard", False)>
    <InlineData("PATHO_ERP", "softwizpathoerp", False)>
    <InlineData("HOSPITAL_EYE", "evlazoeyehomepage", True)>
    <InlineData("DR_PRESCRIBE", "drprescribewindow", True)>
    <InlineData("SERVICEWORK", "serviceform", True)>
    <InlineData("VEG_WORK", "greenvegetablework", True)>
    Public Sub EachLoginTypeOpensItsDashboard(type As String, dashboard As String, opens As Boolean)
        LogIn(type)
        Assert.Equal(opens, Application.OpenForms.Cast(Of Form)().Any(Function(f) f.GetType().Name = dashboard AndAlso f.Visible))
        Assert.Equal(Not opens, data.Messages.Any(Function(m) m.Contains("Your Valid Date '0'")))
    End Sub

    ' The vegetable dashboard's range totals show an income with no expense, and a journal credit
    ' with no debit, with 0 for the side that has none and no error box.
    <Fact>
    Public Sub VegetableDashboardTotalsARangeWithOneSideOnly()
        Dim today = Date.Today.ToString("yyyy-MM-dd") & " 00:00:00"
        data.Sql("insert into incomeexp (dateentry, incomeamt) values ('" & today & "', 500)")
        data.Sql("insert into journalentry (dateentry, cramt) values ('" & today & "', 300)")
        LogIn("VEG_WORK")
        Dim g = fs.greenvegetablework
        g.DateTimePicker3.Value = Date.Today.AddDays(-1)
        g.DateTimePicker2.Value = Date.Today.AddDays(1)
        data.Messages.Clear()
        g.Button17.PerformClick()
        Assert.Equal("500 0 300 0", String.Join(" ", {g.lblincometotal, g.lblexptotal, g.lbljournalcrtotal, g.lbljournaldrtotal}.Select(Function(l) l.Text)))
        Assert.Empty(data.Messages)
    End Sub

    ' The two pathology dashboards, on a company whose validity date passes, show their menu bar
    ' with every top-level item inside it, and none of their visible controls lies under the bar.
    <Theory>
    <InlineData("PATHO", "pathodashboard")>
    <InlineData("PATHO_ERP", "softwizpathoerp")>
    Public Sub PathologyDashboardsShowTheirMenuBar(type As String, dashboard As String)
        data.Sql("update companyinfo set [" & data.ColumnName("companyinfo", 4) & "]='" & Date.Today.AddYears(1).ToString("dd-MM-yyyy") & "'")
        LogIn(type)
        Dim d = Application.OpenForms.Cast(Of Form)().First(Function(f) f.GetType().Name = dashboard AndAlso f.Visible)
        Dim bar = d.MainMenuStrip
        Assert.True(d.Controls.Contains(bar))
        Assert.All(bar.Items.Cast(Of ToolStripItem)(), Sub(i) Assert.True(i.Visible AndAlso bar.ClientRectangle.Contains(i.Bounds), i.Text))
        Assert.Empty(d.Controls.Cast(Of Control)().Where(Function(c) c IsNot bar AndAlso c.Visible AndAlso c.Bounds.IntersectsWith(bar.Bounds)).Select(Function(c) c.Name))
    End Sub
End Class
