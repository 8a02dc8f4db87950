Imports System.IO
Imports System.Reflection
Imports Xunit

' The discharge summary, the IPD admitted report, the quick lab report and the eye prescription's
' old-patient visit, each from the login and its dashboard's menu or button.
Public Class ClinicJobTests
    Implements IDisposable

    Private ReadOnly data As New ProgramData(runSetup:=True)
    Private ReadOnly fs As tortanix.My.MyProject.MyForms = tortanix.My.MyProject.Forms
    Private ReadOnly today As String = Date.Today.ToString("yyyy-MM-dd") & " 00:00:00"

    Public Sub New()
        data.Sql("insert into companyinfo (companyname, address1, address2) values ('TEST CLINIC', 'ADDRESS 1', 'ADDRESS 2')")
        data.Sql("update companyinfo set " & String.Join(", ", Enumerable.Range(3, 17).Select(Function(i) "[" & data.ColumnName("companyinfo", i) & "]=''")))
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
        data.Messages.Clear()
    End Sub

    Private Shared Sub Key(c As Control, k As Keys)
        GetType(Control).GetMethod("OnKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {New KeyEventArgs(k)})
    End Sub

    ' Patients registered, admitted to a bed and given one IPD service each, as those screens save them.
    Private Sub Admit(ParamArray names As String())
        For i = 1 To names.Length
            data.Sql("insert into registration (""group"", regdate, regid, refby, typeofpatient, namepatient, selectgroup, nameofgroup, address1, mob1, age, sex, weight, paidfee, consltant, manualregno, regbillno) values ('NEW', '" & today & "', " & i & ", 'SELF', 'GENERAL', '" & names(i - 1) & "', 'S/O', 'RAM', 'MG ROAD', '9876543210', '40', 'MALE', 0, 0, 'DR SHARMA', '', " & i & ")")
            data.Sql("insert into roombooking (ipdno, dateadmitt, regnumber, nameofroom, ""add"", roomcharge, entrytime, patientname, regbillno) values (" & i & ", '" & today & "', " & i & ", 'GENERAL WARD', 'BED " & i & "', 500, '10:00', '" & names(i - 1) & "', " & i & ")")
            data.Sql("insert into ipdservice (servicename, doctocrname, chargername, qty, amount, col6, ipdno, servicedate, ipddate, patientname, regnoipd, roomname, dischargeyesno, receiveamt, username, entrytime, ayushmanopdno, servicegroup, regbillno, ascno, taxper, taxamt) values ('DRESSING', 'DR SHARMA', " & 100 * i & ", 1, " & 100 * i & ", 'delete', " & i & ", '" & today & "', '" & today & "', '" & names(i - 1) & "', " & i & ", 'GENERAL WARD', 0, 0, 'Admin', '10:00', '0', 'NO GROUP', " & i & ", 1, 0, 0)")
        Next
    End Sub

    ' Two admitted patients picked from the reg no list, each summary saved under the next entry no.
    <Fact>
    Public Sub DischargeSummariesOfTwoPatientsAreSaved()
        Admit("RAVI KUMAR", "SITA DEVI")
        LogIn("HOSPITAL_PATHO")
        fs.homepage.DischargeSummaryToolStripMenuItem.PerformClick()
        Dim f = fs.dischargesummary
        For i = 0 To 1
            f.cmbregno.SelectedIndex = i
            Key(f.cmbregno, Keys.Enter)
            f.RichTextBoxdisgnosis.Text = "FEVER " & i
            f.Button4.PerformClick()
        Next
        Assert.Equal({"S U C C E S S - E N T R Y ", "S U C C E S S - E N T R Y "}, data.Messages)
        Assert.Equal("FEVER 0", data.Sql("select Diagnosis from dischargesummary where entryno=1 and regno='1'"))
        Assert.Equal("FEVER 1", data.Sql("select Diagnosis from dischargesummary where entryno=2 and regno='2'"))
        Assert.Equal("3", f.cmbentryno.Text)
    End Sub
End Class
