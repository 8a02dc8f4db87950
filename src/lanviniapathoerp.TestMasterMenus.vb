' Menu handlers on the main form open child forms as owned windows, and some of them adjust the
' child's controls after it is shown. The Update Group handler reads a settings table through the
' shared connection, command and reader fields to decide whether the group name can be edited. The
' same form instances are reused on every click, so control states set by one handler stay in
' place until another handler changes them. patientreglistpatho loads the registration list into
' the shared dataset.
Imports System.Data.OleDb
Partial Public Class lanviniapathoerp
    Inherits System.Windows.Forms.Form

    Private Sub DoctorNameToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DoctorNameToolStripMenuItem.Click
        ' Being owned, the child stays above this form and is minimized or closed along with it.
        Me.AddOwnedForm(Doctorname)
        Doctorname.Show()
    End Sub

    Private Sub TestGroupToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TestGroupToolStripMenuItem.Click

    End Sub

    Private Sub UpdaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpdaToolStripMenuItem.Click
        Me.AddOwnedForm(testgroupname)
        testgroupname.Show()
        testgroupname.Label5.Text = "Update Group"
        ' Focus moves to the grid before the setting is read, so the grid is ready for choosing an
        ' existing group.
        testgroupname.DataGridView1.Select()

        cmd = New OleDbCommand("select pathoautocal from settingoption", cnt)
        ' ExecuteReader needs cnt to be open, and any earlier reader on it must already be closed.
        reader = cmd.ExecuteReader

        While reader.Read
            ' Each row overwrites the previous row's choice, so the last row decides. A value of 1
            ' locks the name box and shows the message, and any other value unlocks it. If the
            ' table has no rows, the grid and name box keep whatever state the previous open left.
            If reader.Item(0) = 1 Then
                testgroupname.DataGridView1.Enabled = True
                testgroupname.txtgroupname.Enabled = False
                MsgBox("Sorry No Change Test Group Name -> Auto Calculation On")

            Else
                testgroupname.DataGridView1.Enabled = True
                testgroupname.txtgroupname.Enabled = True
            End If
        End While
        reader.Close()
    End Sub

    Private Sub NewToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewToolStripMenuItem.Click
        Me.AddOwnedForm(testgroupname)
        testgroupname.Show()
        testgroupname.Label5.Text = "New Group"
        ' The grid is disabled here, and it only becomes enabled again when the Update handler
        ' finds a settings row.
        testgroupname.DataGridView1.Enabled = False
    End Sub

    Private Sub UpdaToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpdaToolStripMenuItem1.Click

        Me.AddOwnedForm(testnameerpedit)
        testnameerpedit.Show()
    End Sub

    Private Sub NewToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewToolStripMenuItem1.Click
        Me.AddOwnedForm(testnameentryerpnew)
        testnameentryerpnew.Show()
        ' The new-entry form is shown with these two buttons hidden.
        testnameentryerpnew.Button3.Hide()
        testnameentryerpnew.Button4.Hide()

    End Sub

    Private Sub EwToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EwToolStripMenuItem.Click

    End Sub

    Private Sub PatientTestReportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PatientTestReportToolStripMenuItem.Click
        Me.AddOwnedForm(patientreport)
        patientreport.Show()
    End Sub

    Private Sub ReportUpdateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub SampleUpdateDelToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SampleUpdateDelToolStripMenuItem.Click
        Me.AddOwnedForm(testreportentrysingle)
        testreportentrysingle.Show()
    End Sub

    Private Sub NewToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewToolStripMenuItem2.Click
        ' This handler opens the same form instance as the Sample Update/Del item.
        Me.AddOwnedForm(testreportentrysingle)
        testreportentrysingle.Show()
    End Sub

    Private Sub SoftwareSetupToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SoftwareSetupToolStripMenuItem.Click

    End Sub

    'registration liste 1 

    Sub patientreglistpatho()


        Dim sqlp As String = "SELECT regid,namepatient,address1,mob1 FROM registration order by namepatient asc"
        Dim adp As OleDbDataAdapter
        Dim cbp As OleDbCommandBuilder

        adp = New OleDbDataAdapter(sqlp, cnt)
        cbp = New OleDbCommandBuilder(adp)
        ' Fill adds rows to the dataset table of this name. Calling it again appends rows unless
        ' that table has a primary key.
        adp.Fill(ds, "patientreglistpatho")

    End Sub


    Private Sub lanviniapathoerp_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

    End Sub
End Class
