' Each handler opens a companion window from the main form's menu or buttons, mostly reports,
' setup screens and entry screens. It uses the project's shared default instance from My.Forms and
' makes the main form its owner through AddOwnedForm, so the window minimizes and closes with the
' main form and stays in front of it. A few handlers pass a mode value by setting a control on the
' opened form right after showing it. Some entries open the same form as another entry.
Imports System
Imports System.Drawing.Printing
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine
Imports System.Data.SqlClient
Imports System.Security.Cryptography
Imports System.Windows.Forms
Imports System.IO.Ports
Imports System.Net.Mail

Partial Public Class homepage
    Inherits System.Windows.Forms.Form

    Private Sub UpdateToolStripMenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpdateToolStripMenuItem6.Click
        ' Because My.Forms keeps one default instance per form, a repeat click reuses the window
        ' that is already open. If that window was closed, a fresh one is created on next access.
        Me.AddOwnedForm(My.Forms.saleopticalupdate)
        My.Forms.saleopticalupdate.Show()
    End Sub

    Private Sub DuesReportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DuesReportToolStripMenuItem.Click
        Me.AddOwnedForm(My.Forms.opticalladgershow)
        My.Forms.opticalladgershow.Show()
    End Sub


    Private Sub RegBillNoZeroListToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RegBillNoZeroListToolStripMenuItem.Click
        Me.AddOwnedForm(My.Forms.registarationbillnoerror)
        My.Forms.registarationbillnoerror.Show()
    End Sub

    Private Sub OpdAdviceMedicineAutoSetToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpdAdviceMedicineAutoSetToolStripMenuItem.Click
        Me.AddOwnedForm(My.Forms.opdadvicemedicineauto)
        My.Forms.opdadvicemedicineauto.Show()
        ' The text is set after Show, so it replaces any value the form assigned during its Load,
        ' which runs on first show. The medicine and test entries share one instance, so clicking
        ' either entry switches an open window to that mode.
        My.Forms.opdadvicemedicineauto.lblentrytype.Text = "MED"
    End Sub

    Private Sub OpdAdviceTestToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpdAdviceTestToolStripMenuItem.Click
        Me.AddOwnedForm(My.Forms.opdadvicemedicineauto)
        My.Forms.opdadvicemedicineauto.Show()
        ' Same form and instance as the medicine entry; only the "TEST" value tells the two modes
        ' apart, so the last entry clicked decides the mode.
        My.Forms.opdadvicemedicineauto.lblentrytype.Text = "TEST"
    End Sub

    Private Sub EmployeeNameListToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EmployeeNameListToolStripMenuItem.Click
        Me.AddOwnedForm(My.Forms.employeenamelist)
        My.Forms.employeenamelist.Show()
    End Sub

    Private Sub LabTestReportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabTestReportToolStripMenuItem.Click
        Me.AddOwnedForm(My.Forms.branchtestsaleentry)
        ' The lab test report entry and the lab test sale report entry below both open this same
        ' entry form.
        My.Forms.branchtestsaleentry.Show()
    End Sub

    Private Sub LabTestSaleReportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabTestSaleReportToolStripMenuItem.Click
        Me.AddOwnedForm(My.Forms.branchtestsaleentry)
        My.Forms.branchtestsaleentry.Show()
    End Sub

    Private Sub ProfitAndLossToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProfitAndLossToolStripMenuItem.Click
        Me.AddOwnedForm(My.Forms.profitandlossreporthospital)
        My.Forms.profitandlossreporthospital.Show()
    End Sub

    Private Sub SetupToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SetupToolStripMenuItem1.Click
        Me.AddOwnedForm(My.Forms.emailsetup)
        My.Forms.emailsetup.Show()
    End Sub

    Private Sub AllServToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AllServToolStripMenuItem.Click
        Me.AddOwnedForm(My.Forms.serviceallgroupandrateupdate)
        My.Forms.serviceallgroupandrateupdate.Show()
    End Sub

    Private Sub CheckLabSampleBillingErrorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckLabSampleBillingErrorToolStripMenuItem.Click
        Me.AddOwnedForm(My.Forms.sampleerrorsetup)
        My.Forms.sampleerrorsetup.Show()
    End Sub
    Private Sub IPDRegistrationDirectToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IPDRegistrationDirectToolStripMenuItem.Click
        Me.AddOwnedForm(My.Forms.ipdpatientdirect)
        My.Forms.ipdpatientdirect.Show()

    End Sub

    Private Sub PersonNameToolStripMenuItem1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PersonNameToolStripMenuItem1.Click
        Me.AddOwnedForm(My.Forms.ladzerentery)
        My.Forms.ladzerentery.Show()
        ' The group combo text is set after the form is shown, so it overrides whatever group the
        ' form chose while loading. This makes the ledger entry screen start on the "PERSON"
        ' group.
        My.Forms.ladzerentery.cmbgroup.Text = "PERSON"
    End Sub
    Private Sub btnregistrationwithopddigital_Click(sender As Object, e As EventArgs) Handles btnregistrationwithopddigital.Click
        Me.AddOwnedForm(My.Forms.regwithopddigital)
        My.Forms.regwithopddigital.Show()
    End Sub

    Private Sub DigitalDashBoardToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DigitalDashBoardToolStripMenuItem.Click
        ' The dashboard menu entry opens the same shared window as the digital registration button
        ' above, so using both reuses one instance.
        Me.AddOwnedForm(My.Forms.regwithopddigital)
        My.Forms.regwithopddigital.Show()
    End Sub

End Class
