' Opens the main window's data-entry, booking, attendance, settings and report forms from its menu
' items. Each bound handler that has a body does the same two steps in the same order: it makes
' the target form owned by this window, then shows it modelessly, so the main window stays usable
' while the child stays above it. The handlers share no state of their own; the only state that
' lasts between clicks is each default form instance, which persists until that form is disposed.
' The handlers bound to MasterEntryToolStripMenuItem and ReportingToolStripMenuItem have empty
' bodies, so clicks on those two items open nothing from here.
Partial Public Class homepage
    Inherits System.Windows.Forms.Form

    Private Sub MasterEntryToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MasterEntryToolStripMenuItem.Click

    End Sub

    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Each menu handler below makes the form owned by the main window, then shows it. The form
    ''' names refer to the Visual Basic default instance of each form. Repeated clicks therefore
    ''' reuse one window instead of opening copies. After that window is closed and disposed, the
    ''' next use of the name yields a fresh instance.
    ''' </summary>
    Private Sub DoctorNameToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DoctorNameToolStripMenuItem.Click
        ' Owning the form keeps it above the main window, and it is minimized and closed together
        ' with the main window. AddOwnedForm does nothing more when the form is already owned by
        ' this window, so clicking again adds no duplicate ownership.
        Me.AddOwnedForm(Doctorname)
        ' Ownership is set before Show, so the form is already owned when it first appears. Show,
        ' unlike ShowDialog, returns at once and does not block the main window.
        Doctorname.Show()
    End Sub

    Private Sub DoctorTypeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DoctorTypeToolStripMenuItem.Click
        ' Doctortype is a separate default instance from Doctorname, so opening both menu items
        ' leaves two child windows open at the same time, both owned by this window.
        Me.AddOwnedForm(Doctortype)
        Doctortype.Show()
    End Sub

    Private Sub TestNameToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TestNameToolStripMenuItem.Click
        Me.AddOwnedForm(testname)
        testname.Show()
    End Sub

    Private Sub RegistrationToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RegistrationToolStripMenuItem1.Click
        ' RegistrationToolStripMenuItem1 opens the registration entry form, while
        ' RegistrationToolStripMenuItem2 further down opens registrationreport. The two item names
        ' differ only by their numeric suffix, so check which one a menu entry is bound to before
        ' editing either handler.
        Me.AddOwnedForm(registration)
        registration.Show()
    End Sub

    Private Sub PersonNameToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PersonNameToolStripMenuItem.Click
        Me.AddOwnedForm(personEntry)
        personEntry.Show()
    End Sub

    Private Sub DriverNameToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DriverNameToolStripMenuItem.Click
        Me.AddOwnedForm(drivername)
        drivername.Show()
    End Sub

    Private Sub RoomNameToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RoomNameToolStripMenuItem.Click
        Me.AddOwnedForm(Roomname)
        Roomname.Show()
    End Sub

    Private Sub RoomTypeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RoomTypeToolStripMenuItem.Click
        Me.AddOwnedForm(Roomtype)
        Roomtype.Show()
    End Sub

    Private Sub MoneyReceiptToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MoneyReceiptToolStripMenuItem.Click
        Me.AddOwnedForm(moneyreceipt)
        moneyreceipt.Show()
    End Sub

    Private Sub TestBookingToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TestBookingToolStripMenuItem.Click
        ' TestBookingToolStripMenuItem opens the booking entry form, while
        ' TestBookingToolStripMenuItem1 further down opens Testbookingreport.
        Me.AddOwnedForm(testbooking)
        testbooking.Show()
    End Sub

    Private Sub OpdToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpdToolStripMenuItem.Click
        Me.AddOwnedForm(opd)
        opd.Show()
    End Sub

    Private Sub DiagnosticNameToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DiagnosticNameToolStripMenuItem.Click
        Me.AddOwnedForm(diagnosticname)
        diagnosticname.Show()
    End Sub

    Private Sub AttenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AttenToolStripMenuItem.Click
        Me.AddOwnedForm(attendance)
        attendance.Show()
    End Sub

    Private Sub RommBookingToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RommBookingToolStripMenuItem.Click
        ' The menu item name is spelled RommBooking, and the Handles clause must keep that exact
        ' spelling to stay bound to the item.
        Me.AddOwnedForm(Roombooking)
        Roombooking.Show()
    End Sub

    Private Sub SettingOptionToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SettingOptionToolStripMenuItem.Click
        Me.AddOwnedForm(settingoption)
        settingoption.Show()
    End Sub

    Private Sub TestDoneReportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' This handler, rather than the similarly named one above without a Handles clause, is the one
    ''' bound to TestDoneReportToolStripMenuItem.
    ''' </summary>
    Private Sub TestDoneReportToolStripMenuItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TestDoneReportToolStripMenuItem.Click
        ' testdonereport is a different form from testdonereportprint, which
        ' TestReportDoneToolStripMenuItem opens, even though the two menu captions are alike.
        Me.AddOwnedForm(testdonereport)
        testdonereport.Show()
    End Sub

    Private Sub RegistrationToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RegistrationToolStripMenuItem2.Click
        ' The report form gets its own default instance, so it can be open at the same time as the
        ' registration entry form.
        Me.AddOwnedForm(registrationreport)
        registrationreport.Show()
    End Sub

    Private Sub TestBookingToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TestBookingToolStripMenuItem1.Click
        ' Testbookingreport and testbooking are different names, so they are different default
        ' instances.
        Me.AddOwnedForm(Testbookingreport)
        Testbookingreport.Show()
    End Sub

    Private Sub ReportingToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReportingToolStripMenuItem.Click

    End Sub

    Private Sub TestReportDoneToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TestReportDoneToolStripMenuItem.Click
        Me.AddOwnedForm(testdonereportprint)
        testdonereportprint.Show()
    End Sub

    Private Sub TestReporDoneTNameWiseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TestReporDoneTNameWiseToolStripMenuItem.Click
        Me.AddOwnedForm(testreportdoneproduct)
        testreportdoneproduct.Show()
    End Sub

    Private Sub TestListToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TestListToolStripMenuItem.Click
        Me.AddOwnedForm(testgrouplistpatho)
        testgrouplistpatho.Show()
    End Sub

    Private Sub CommissionReportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CommissionReportToolStripMenuItem.Click
        ' Like every other target here, Commissionreport is reused across clicks and is recreated
        ' only after it has been disposed.
        Me.AddOwnedForm(Commissionreport)
        Commissionreport.Show()
    End Sub

    Private Sub TestDoneReportShortToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TestDoneReportShortToolStripMenuItem.Click
        ' Because shorttest is a separate form from testdonereport, the short and full test-done
        ' reports can be open side by side.
        Me.AddOwnedForm(shorttest)
        shorttest.Show()
    End Sub
End Class
