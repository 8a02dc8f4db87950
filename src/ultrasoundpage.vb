' Serves as the ultrasound section's hub form, opening the report, registration, receipt, setup
' and print forms as forms owned by this page. On load it fills the report-name grid, reads
' company details into the labels, and shows or hides GroupBox4 from a settings flag, all through
' the shared connection cnt and the shared cmd and reader objects. Several handlers set controls
' on the target form before showing it, so that form opens already set up.
Imports System.Data.OleDb
Imports System.Drawing.Printing
Public Class ultrasoundpage
    ''' <summary>
    ''' AddOwnedForm keeps the opened form above this page and minimizes or closes it along with
    ''' this page; the other button and menu handlers follow the same pattern.
    ''' </summary>
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click

        Me.AddOwnedForm(wholeabdomen)
        wholeabdomen.Show()

    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        Me.AddOwnedForm(wholeabdomnewithpregnancy)
        wholeabdomnewithpregnancy.Show()

    End Sub

    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        Me.AddOwnedForm(lowerabdomenreport)
        lowerabdomenreport.Show()

    End Sub

    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        Me.AddOwnedForm(fetalstudyreport)
        fetalstudyreport.Show()


    End Sub

    Private Sub altrasoundpage_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' These three names are the cell values that the grid click handler later copies into
        ' simpleultrasoundreport.
        DataGridView1.Rows.Add("WHOLE_ABDOMENT_REPORT")
        DataGridView1.Rows.Add("LOWER_ABDOMENT_REPORT")
        DataGridView1.Rows.Add("FETAL_STUDY_REPORT")

        ' The positional ? parameter is bound by order, not by the @companyname name, so this
        ' query needs exactly one parameter added; cnt must already be open for ExecuteReader to
        ' succeed.
        cmd = New OleDbCommand("select * from companyinfo where companyname=?", cnt)
        cmd.Parameters.AddWithValue("@companyname", login.ComboBox1.Text)
        reader = cmd.ExecuteReader()
        Try
            While reader.Read()
                Label1.Text = login.ComboBox1.Text
                ' Columns are read by index, so Label2 and Label3 depend on the column order of
                ' companyinfo; if several rows match, the last row read wins, and if none match
                ' the labels keep their previous text.
                Label2.Text = reader(1)
                Label3.Text = reader(10)
            End While
        Finally
            reader.Close()
        End Try

        cmd = New OleDbCommand("select versionon from settingoption", cnt)
        reader = cmd.ExecuteReader()
        While reader.Read()

            ' Each row overwrites the previous decision, so only the last row's value counts; with
            ' no rows GroupBox4 keeps its designer visibility.
            If reader(0) = 1 Then
                GroupBox4.Show()
            Else

                GroupBox4.Hide()
            End If
        End While
        reader.Close()
    End Sub

    Private Sub DataGridView1_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

        ' CurrentRow is the row of the clicked cell, so clicking the third row copies
        ' "FETAL_STUDY_REPORT" into TextBox1.
        simpleultrasoundreport.TextBox1.Text = DataGridView1.CurrentRow.Cells(0).Value
        simpleultrasoundreport.Show()


    End Sub

    Private Sub DoctorNameToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles DoctorNameToolStripMenuItem.Click


        Me.AddOwnedForm(Doctorname)
        Doctorname.Show()
    End Sub

    Private Sub PatientNameRegistrationToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles PatientNameRegistrationToolStripMenuItem.Click
        Me.AddOwnedForm(registration)
        registration.Show()
    End Sub

    Private Sub UltraSoundReportToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs)

    End Sub

    Private Sub NewReportNameToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles NewReportNameToolStripMenuItem.Click

    End Sub

    Private Sub PrintReportToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles PrintReportToolStripMenuItem.Click
        Me.AddOwnedForm(ultrasoundtestprint)
        ultrasoundtestprint.Show()
    End Sub

    Private Sub UltrasoundTestNameToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles UltrasoundTestNameToolStripMenuItem.Click
        ' The group is preset before Show so testname opens already filtered to ULTRASOUND.
        testname.cmbtestgroup.Text = "ULTRASOUND"

        Me.AddOwnedForm(testname)

        testname.Show()
    End Sub

    Private Sub ReceiptToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ReceiptToolStripMenuItem.Click
        ' These values are set before Show so moneyreceipt opens in receipt mode with
        ' registration-number selection enabled.
        moneyreceipt.TextBox1t.Text = "ULTRASOUND"
        moneyreceipt.txtadjusttype.Text = "RECEIPT"
        moneyreceipt.Label3vou.Text = "RECEIPT"
        moneyreceipt.cmbregno.Enabled = True
        Me.AddOwnedForm(moneyreceipt)
        moneyreceipt.Show()
    End Sub

    Private Sub ReceiptReportToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs)

    End Sub

    Private Sub VoucherToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles VoucherToolStripMenuItem.Click

        ' This handler sets only the register, name and caption controls, so TextBox1t and
        ' txtadjusttype keep any values left by an earlier Receipt click.
        moneyreceipt.cmbregno.Enabled = False
        moneyreceipt.cmbname.Enabled = True
        moneyreceipt.DateTimePicker1recdate.Select()

        Me.AddOwnedForm(moneyreceipt)
        moneyreceipt.Show()

        moneyreceipt.Label3vou.Text = "Voucher"
        ' Selecting again after Show gives focus to the date picker once the form is visible.
        moneyreceipt.DateTimePicker1recdate.Select()
    End Sub

    Private Sub DToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles DToolStripMenuItem.Click
        Me.AddOwnedForm(ultrasoundreport)
        ultrasoundreport.Show()
    End Sub

    Private Sub ReceiptReportToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles ReceiptReportToolStripMenuItem1.Click
        Me.AddOwnedForm(moneyreceiptreport)
        moneyreceiptreport.Show()
    End Sub

    Private Sub SettingToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles SettingToolStripMenuItem.Click
        Me.AddOwnedForm(softwaresetup)
        softwaresetup.Show()
    End Sub

    Private Sub Button5_Click(sender As System.Object, e As System.EventArgs) Handles Button5.Click
        Me.AddOwnedForm(sampleentry)
        sampleentry.Show()
    End Sub

    Private Sub PatientDuesReportToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles PatientDuesReportToolStripMenuItem.Click
        ' Both buttons are hidden before showing, so the dues form opens without those actions
        ' when reached from this page.
        patientduesamtpatho.Button2.Hide()
        patientduesamtpatho.Button6.Hide()
        Me.AddOwnedForm(patientduesamtpatho)
        patientduesamtpatho.Show()
    End Sub

    Private Sub NewToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles NewToolStripMenuItem.Click
        Me.AddOwnedForm(newultrasound)
        newultrasound.Show()
    End Sub

    Private Sub ReportToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles ReportToolStripMenuItem1.Click
        Me.AddOwnedForm(ultrasoundreport)
        ultrasoundreport.Show()
        ' This targets this page's own Button2, making it visible again whenever the report is
        ' opened from this menu.
        Button2.Show()
    End Sub
End Class
