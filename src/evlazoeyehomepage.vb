' Main window of the application: on load it disables two date pickers and shows a picture chosen
' by the company label's text. Two timers run on their own, one swapping which of two labels is
' visible on each tick and the other showing the clock. Each menu handler opens another form as a
' form owned by this window, and some of them preset that form's controls after showing it.
Imports System.Data.Sql
Imports System.Data.SqlClient
Imports System.IO
Imports System.Data
Imports System.Security.Permissions
Imports CrystalDecisions.Shared
Public Class evlazoeyehomepage
    Dim pathname As String
    ''' <summary>
    ''' Holds "0" or "1" as text, and Timer1_Tick compares it numerically to choose the branch.
    ''' </summary>
    Dim h As String
    Dim ippcname As String
    Dim activesw As String
    Private Sub evlazoeyehomepage_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed

    End Sub

    Private Sub evlazoeyehomepage_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing

    End Sub
    Private Sub evlazoeyehomepage_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        DateTimePicker3to.Enabled = False
        DATETIMEPIKER1today.Enabled = False
        ' The image path is the startup folder plus productpic\ plus the label text plus .jpg. For
        ' a label reading "ABC", that is productpic\ABC.jpg. Because the label is read when the
        ' form first loads, any caller must set it before that.
        If File.Exists(Application.StartupPath + "\" & "productpic\" & Labelcompany.Text & ".jpg") Then
            PictureBox1.Load(System.Windows.Forms.Application.StartupPath + "\" & "productpic\" & Labelcompany.Text & ".jpg")
        Else
            ' PictureBox.Load throws if this fallback image is also missing.
            PictureBox1.Load(System.Windows.Forms.Application.StartupPath + "\" & "productpic\homepic1.jpg")
        End If
    End Sub


    Private Sub evlazoeyehomepage_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.LostFocus

    End Sub
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Each tick flips h, so Label2 and Label7 take turns being visible.
        If h = 0 Then
            Label2.Visible = True
            Label7.Visible = False
            Label2.Visible = True

            h = 1
        Else
            Label2.Visible = False
            Label7.Visible = True
            Label2.Visible = False

            h = 0
        End If
    End Sub


    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        ' TimeOfDay carries no date part, so converting it to text gives only the time.
        lbltime.Text = TimeOfDay
    End Sub
    Public Sub setupread()

    End Sub
    Private Sub OPDRegistrationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OPDRegistrationToolStripMenuItem.Click
        ' An owned form stays above this window and is minimized and closed along with it.
        Me.AddOwnedForm(registrationreporteye)
        registrationreporteye.Show()

    End Sub


    Private Sub Label14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label14.Click

    End Sub


    Private Sub OperationDateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OperationDateToolStripMenuItem.Click
        Me.AddOwnedForm(operationdatereport)
        operationdatereport.Show()
    End Sub

    Private Sub DoctorNameToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DoctorNameToolStripMenuItem.Click
        Me.AddOwnedForm(Doctorname)
        Doctorname.Show()
    End Sub

    Private Sub DiagnosisNameToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DiagnosisNameToolStripMenuItem.Click
        Me.AddOwnedForm(diagnosticname)
        diagnosticname.Show()

    End Sub

    Private Sub ClinicNameToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClinicNameToolStripMenuItem.Click
        Me.AddOwnedForm(feesetup)
        feesetup.Show()

    End Sub

    Private Sub NewToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewToolStripMenuItem.Click

        Me.AddOwnedForm(Roomname)
        Roomname.Show()
        ' This is set after Show so that it applies after the Roomname form's Load handler has
        ' run.
        Roomname.cmbroomstatus.Enabled = False

    End Sub

    Private Sub UpdateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpdateToolStripMenuItem.Click
        Me.AddOwnedForm(roomnameupdate)
        roomnameupdate.Show()
    End Sub

    Private Sub ReceiptToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReceiptToolStripMenuItem.Click

    End Sub

    Private Sub NewToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewToolStripMenuItem1.Click
        Me.AddOwnedForm(expensesentryhospital)
        expensesentryhospital.Show()
        ' The update button is hidden and the entry type is locked to Voucher after Show, so this
        ' path only creates new voucher entries.
        expensesentryhospital.btnupdate.Hide()
        expensesentryhospital.cmbentrytype.Text = "Voucher"
        expensesentryhospital.cmbentrytype.Enabled = False
    End Sub

    Private Sub UpdateToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpdateToolStripMenuItem1.Click
        Me.AddOwnedForm(expensesreporthospital)
        expensesreporthospital.Show()
    End Sub

    Private Sub NewToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewToolStripMenuItem2.Click
        moneyreceipt.cmbname.Enabled = True

        ' Select has no effect until the form is visible, so the call is repeated after Show.
        moneyreceipt.DateTimePicker1recdate.Select()
        Me.AddOwnedForm(moneyreceipt)
        moneyreceipt.Show()
        moneyreceipt.Label3vou.Text = "RECEIPT"
        moneyreceipt.DateTimePicker1recdate.Select()
    End Sub

    Private Sub IncomeAndExpensesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IncomeAndExpensesToolStripMenuItem.Click
        Me.AddOwnedForm(dailycollection)
        dailycollection.Show()
    End Sub
End Class
