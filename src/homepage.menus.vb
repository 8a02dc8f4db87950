' The dashboard's menu items and buttons, each opening the screen or running the routine its caption
' names, as the items of the same kind do.
Partial Public Class homepage

    Private Sub MedicineUpdateToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MedicineUpdateToolStripMenuItem.Click
        Dim shrtreport As New stockreportshort
        Me.AddOwnedForm(shrtreport)
        shrtreport.Show()
        shrtreport.DataGridView1productlist.DataSource = suggest.ds.Tables("stockentrycurrent")
        shrtreport.DataGridView1productlist.Columns(1).Width = 460
        shrtreport.DataGridView1productlist.CurrentCell = shrtreport.DataGridView1productlist.Rows(0).Cells(1)
        shrtreport.DataGridView1productlist.Select()
    End Sub

    Private Sub AllToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AllToolStripMenuItem.Click
        Me.AddOwnedForm(veryficitionaccountandstockcurrent)
        veryficitionaccountandstockcurrent.Show()
    End Sub

    Private Sub BranchNameToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BranchNameToolStripMenuItem.Click
        Me.AddOwnedForm(My.Forms.ladzerentery)
        My.Forms.ladzerentery.Show()
        My.Forms.ladzerentery.cmbgroup.Text = "BRANCH"
    End Sub

    Private Sub InsuranceAayushmanToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles InsuranceAayushmanToolStripMenuItem.Click
        Me.AddOwnedForm(My.Forms.ladzerentery)
        My.Forms.ladzerentery.Show()
        My.Forms.ladzerentery.cmbgroup.Text = "INSURANCE"
    End Sub

    Private Sub Button67_Click(sender As Object, e As EventArgs) Handles Button67.Click
        bedinfo()
    End Sub

    Private Sub DublicateTestNameToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DublicateTestNameToolStripMenuItem.Click
        Me.AddOwnedForm(sampleerrorsetup)
        sampleerrorsetup.Show()
        sampleerrorsetup.Button10.PerformClick()
    End Sub

    Private Sub XRayReportEntryToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles XRayReportEntryToolStripMenuItem.Click
        Me.AddOwnedForm(ultrasoundtestprint)
        ultrasoundtestprint.Show()
    End Sub

    Private Sub ListToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ListToolStripMenuItem.Click, SingleToolStripMenuItem.Click
        Me.AddOwnedForm(patientopbbillwise)
        patientopbbillwise.Show()
    End Sub

    Private Sub PatientDocumentToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PatientDocumentToolStripMenuItem.Click
        Me.AddOwnedForm(patienthistoryopd)
        patienthistoryopd.Show()
    End Sub

    Private Sub WhatssAppToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles WhatssAppToolStripMenuItem.Click
        Process.Start("https://web.whatsapp.com/send?phone=915550100000&text=Hello%20Sample User")
    End Sub

    Private Sub RegistrationToolStripMenuItem4_Click(sender As Object, e As EventArgs) Handles RegistrationToolStripMenuItem4.Click
        Me.AddOwnedForm(registration)
        registration.Show()
        registration.TabControl1.SelectedTab = registration.TabPage2
    End Sub

    Private Sub ReceiptSampleEntryToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles ReceiptSampleEntryToolStripMenuItem1.Click
        Me.AddOwnedForm(receiptentrypathoerp)
        receiptentrypathoerp.Show()
        receiptentrypathoerp.Label9.Text = "RECEIPT_PATHO"
    End Sub

    Private Sub SettingToolStripMenuItem4_Click(sender As Object, e As EventArgs) Handles SettingToolStripMenuItem4.Click
        Me.AddOwnedForm(softwaresetup)
        softwaresetup.Show()
    End Sub

    Private Sub UpdateDeleteToolStripMenuItem4_Click(sender As Object, e As EventArgs) Handles UpdateDeleteToolStripMenuItem4.Click
        Me.AddOwnedForm(estimateoutpointofsaleupdate)
        estimateoutpointofsaleupdate.Show()
    End Sub
End Class
