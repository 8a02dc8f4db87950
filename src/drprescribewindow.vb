' Main window of the prescription part of the program. It opens other forms as owned windows from
' menu items, links and buttons. On load it reads the settingoption table through the shared cmd,
' reader and cnt objects to decide which controls to show. It then calls
' homepage.stockreportcurrent, and the stock report opened from the Update menu binds to
' ds.Tables("stockentrycurrent").
Imports System.Data
Imports System.Data.OleDb
Public Class drprescribewindow

    Private Sub DoctorNameRefToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DoctorNameRefToolStripMenuItem.Click
        ' AddOwnedForm keeps the child above this window and makes it minimize and close with it.
        ' The shared default instance is reused, so a second click shows the same form again.
        Me.AddOwnedForm(Doctorname)
        Doctorname.Show()
    End Sub

    Private Sub FeeSetupToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FeeSetupToolStripMenuItem.Click
        Me.AddOwnedForm(feesetup)
        feesetup.Show()
    End Sub

    Private Sub CloseSoftwareToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseSoftwareToolStripMenuItem.Click
        ' Closes homepage before this window, so using Close Software here shuts down both forms.
        homepage.Close()
        Me.Close()
    End Sub

    Private Sub Linkdailyreg_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Linkdailyreg.LinkClicked
        Me.AddOwnedForm(dailycollection)
        dailycollection.Show()
    End Sub

    Private Sub Linkregreport_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Linkregreport.LinkClicked

        Me.AddOwnedForm(registrationreport)
        registrationreport.Show()
    End Sub

    Private Sub SettingToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SettingToolStripMenuItem1.Click
        Me.AddOwnedForm(softwaresetup)
        softwaresetup.Show()
    End Sub

    Private Sub SettingToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SettingToolStripMenuItem.Click
        
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2general.Click
        Me.AddOwnedForm(drprecribeentrydetail)
        drprecribeentrydetail.Show()

    End Sub

    Private Sub drprescribewindow_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' ExecuteReader needs cnt to be open already. The reader stays open until it is closed
        ' below, so no other command can use it on that connection in between.
        cmd = New OleDbCommand("select versionon,drprescribeon from settingoption", cnt)
        reader = cmd.ExecuteReader

        ' Every row is processed, and a later row overrides what an earlier row set.
        While reader.Read
            ' versionon is compared with 1. For example, 1 shows GroupBox4 and PictureBox7 and
            ' hides PictureBox3, and any other value does the opposite.
            If reader.Item(0) = 1 Then
                GroupBox4.Show()
                PictureBox7.Show()
                PictureBox3.Hide()
            Else
                GroupBox4.Hide()
                PictureBox7.Hide()
                PictureBox3.Show()
            End If

            ' drprescribeon is compared with text. "1" shows only the general button, "2" shows
            ' the two eye buttons, and "0" opens the setup form. Any other value leaves the
            ' buttons as they were.
            If reader.Item(1) = "1" Then
                Button2general.Show()
                Button1eye.Hide()
                Button4eye.Hide()
            End If
            If reader.Item(1) = "2" Then
                Button2general.Hide()
                Button1eye.Show()
                Button4eye.Show()
            End If
            If reader.Item(1) = "0" Then
                Me.AddOwnedForm(drprescribesetup)
                drprescribesetup.Show()
            End If
        End While
        reader.Close()
        ' Runs after reader.Close, so that call is not blocked by the open reader.
        homepage.stockreportcurrent()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1eye.Click


        Me.AddOwnedForm(drprescriptioneye)
        drprescriptioneye.Show()
    End Sub

    Private Sub NewUpdateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewUpdateToolStripMenuItem.Click
        Me.AddOwnedForm(registration)
        registration.Show()
    End Sub

    Private Sub NewToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewToolStripMenuItem.Click

        Me.AddOwnedForm(productnameentry)
        productnameentry.Show()
    End Sub

    Private Sub UpdateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpdateToolStripMenuItem.Click
        ' A new instance is created on every click, unlike the default instances used by the other
        ' handlers.
        Dim shrtreport As New stockreportshort
        Me.AddOwnedForm(shrtreport)
        shrtreport.Show()
        ' The data source is set after Show, which means the table must already be filled.
        shrtreport.DataGridView1productlist.DataSource = ds.Tables("stockentrycurrent")
        shrtreport.DataGridView1productlist.Columns(1).Width = 460
        ' Rows(0) requires at least one row in the table.
        shrtreport.DataGridView1productlist.CurrentCell = shrtreport.DataGridView1productlist.Rows(0).Cells(1)
        shrtreport.DataGridView1productlist.Select()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        Me.AddOwnedForm(drpriscribereport)
        drpriscribereport.Show()
    End Sub

    Private Sub AdviceMedicineTimeTableToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AdviceMedicineTimeTableToolStripMenuItem.Click
        Me.AddOwnedForm(advicemedicinetimetable)
        advicemedicinetimetable.Show()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4eye.Click
        'risk bond eye
        Me.AddOwnedForm(riskbondeye)
        riskbondeye.Show()
    End Sub
End Class
