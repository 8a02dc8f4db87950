Imports System.Text.RegularExpressions
Imports Xunit

' The screens' captions: on each screen as it opens, no visible control shows its own
' name ("Button2", "Label9", "GroupBox12" ...) instead of what it is for.
Public Class CaptionTests
    Implements IDisposable

    Private ReadOnly data As New ProgramData(runSetup:=True)
    Private ReadOnly fs As tortanix.My.MyProject.MyForms = tortanix.My.MyProject.Forms

    Public Sub New()
        data.Sql("insert into companyinfo (companyname, address1, address2) values ('TEST SHOP', 'ADDRESS 1', 'ADDRESS 2')")
        data.Sql("update companyinfo set " & String.Join(", ", Enumerable.Range(3, 17).Select(Function(i) "[" & data.ColumnName("companyinfo", i) & "]=''")))
        data.Sql("insert into financialyeardate (startdate, enddate) values ('2026-04-01 00:00:00', '2027-03-31 00:00:00')")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        data.Dispose()
    End Sub

    Private Shared Iterator Function Shown(c As Control) As IEnumerable(Of Control)
        For Each x As Control In c.Controls
            If x.Visible Then
                Yield x
                For Each y In Shown(x)
                    Yield y
                Next
            End If
        Next
    End Function

    <Fact>
    Public Sub NoVisibleControlShowsItsOwnName()
        data.Sql("update login set type='HOSPITAL_PATHO'")
        data.Answer = DialogResult.No
        fs.login.Show()
        fs.login.txtuserid.Text = "Admin"
        fs.login.Txtpassword.Text = "Admin"
        fs.login.btnform1ok.PerformClick()
        data.Answer = DialogResult.Yes
        Dim leftover As New List(Of String)
        For Each f As Form In {fs.testreportform, fs.testreportfindingsingle, fs.newtestdone, fs.testreportentrysingle, fs.registration, fs.opd, fs.ipdserviceentrydatewise,
                               fs.sampleentry, fs.testname, fs.drprecribeentrydetail, fs.opdbillentry, fs.qrcodepatient, fs.purchasevegetable, fs.quatationvegetable, fs.patientstatus}
            f.Show()
            leftover.AddRange(Shown(f).Where(Function(c) c.Text <> "" AndAlso (c.Text.ToLower() = c.Name.ToLower() OrElse
                Regex.IsMatch(c.Text, "^(Button|Label|TextBox|CheckBox|RadioButton|GroupBox|ComboBox|LinkLabel|TabPage)\d+$"))).Select(Function(c) f.Name & "." & c.Name))
            f.Close()
        Next
        Assert.Empty(leftover)
    End Sub
End Class
