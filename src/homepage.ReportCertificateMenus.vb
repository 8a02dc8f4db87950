' Handles the main window's menu items and a few of its buttons. Each one opens another form of
' the program, sometimes after presetting that form's fields, buttons or labels, and a few also
' run database commands directly. Almost every handler first calls AddOwnedForm, so the opened
' form stays in front of the main window and is minimized and closed along with it, and then calls
' Show. Each form is reached through one shared name, so settings made by one menu stay on that
' form object until another menu sets them again or the form is closed. Database work goes through
' the shared cmd, reader and cnt: three handlers read the next free number with select max(...)+1,
' one recomputes a paid amount on every sample row, and one removes duplicate registration rows.
Imports System.Data.OleDb
Partial Public Class homepage
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the purchase entry form's invoice number with the next entry number, then shows the
    ''' form. The aggregate query always returns exactly one row, so the loop body runs once. If the
    ''' highest entryno is 41, the box gets 42. On an empty purchaseentry table max is null, null
    ''' plus one is still null, and the IsDBNull branch writes 1 instead.
    ''' </summary>
    Private Sub NewToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewToolStripMenuItem2.Click
        cmd = New OleDbCommand("select max(entryno)+1 from purchaseentry", cnt)
        reader = cmd.ExecuteReader
        While reader.Read
            If IsDBNull(reader.Item(0)) = True Then
                purchaseentry.txtinvnoauoto.Text = 1
            Else
                purchaseentry.txtinvnoauoto.Text = reader.Item(0)
            End If
        End While
        ' The reader is closed before the form opens because an open reader keeps the connection
        ' busy, and the shared command and connection are used again by other handlers.
        reader.Close()
        Me.AddOwnedForm(purchaseentry)
        purchaseentry.Show()
    End Sub

    ''' <summary>
    ''' The main window's own Button1 is hidden and disabled and Button2 is shown and enabled before
    ''' the purchase update form opens. The credit note report and purchase return update menus do
    ''' exactly the same, and no handler in this file switches the two buttons back.
    ''' </summary>
    Private Sub PurReportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PurReportToolStripMenuItem.Click
        Button1.Hide()
        Button1.Enabled = False
        Button2.Show()
        Button2.Enabled = True
        Me.AddOwnedForm(purupdate)
        purupdate.Show()
    End Sub

    Private Sub NewToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewToolStripMenuItem3.Click
        ' Opening for a new commission disables the grid and hides Button3 and Button5. The update
        ' menu hides Button4 instead, so it is shown again here.
        commissionentry.DataGridView1.Enabled = False
        commissionentry.Button4.Show()
        commissionentry.Button3.Hide()
        commissionentry.Button5.Hide()
        Me.AddOwnedForm(commissionentry)
        commissionentry.Show()
    End Sub

    Private Sub UpdateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpdateToolStripMenuItem.Click
        ' Update mode is the exact reverse of new mode: Button4 hidden, the grid enabled, Button3
        ' and Button5 shown. Both menus open the same form object, so each sets all four controls;
        ' otherwise the form would keep whatever the previous menu left.
        commissionentry.Button4.Hide()
        commissionentry.DataGridView1.Enabled = True
        commissionentry.Button3.Show()
        commissionentry.Button5.Show()
        Me.AddOwnedForm(commissionentry)
        commissionentry.Show()
    End Sub

    Private Sub SingleDoctorWilseAsPrDoctorNameToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SingleDoctorWilseAsPrDoctorNameToolStripMenuItem.Click
        Me.AddOwnedForm(Commissionreport)
        Commissionreport.Show()
    End Sub

    ''' <summary>
    ''' Opens the test-wise commission report with GroupBox3 as the visible panel. The person-wise
    ''' menu opens the same form with the two group boxes swapped, so each handler sets both boxes
    ''' to undo the other's layout.
    ''' </summary>
    Private Sub CommissionEntryDoctorAndTestWiseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CommissionEntryDoctorAndTestWiseToolStripMenuItem.Click
        Me.AddOwnedForm(commissionreporttestwise)
        commissionreporttestwise.Show()
        ' These are set after Show, so the chosen layout is applied to the visible form every time
        ' it is opened from this menu, including when it was already open.
        commissionreporttestwise.GroupBox4.Hide()
        commissionreporttestwise.GroupBox3.Show()
    End Sub

    Private Sub DayBookToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DayBookToolStripMenuItem1.Click
        Me.AddOwnedForm(daybookreportwindow)
        daybookreportwindow.Show()
    End Sub

    Private Sub SaleReportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaleReportToolStripMenuItem.Click

    End Sub

    ''' <summary>
    ''' The bill-wise purchase and sale menus open the report forms directly. The sale report is
    ''' also reached from the modify menu further down.
    ''' </summary>
    Private Sub BillWiseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BillWiseToolStripMenuItem.Click
        Me.AddOwnedForm(purreport)
        purreport.Show()
    End Sub

    Private Sub BillWiseToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BillWiseToolStripMenuItem1.Click
        Me.AddOwnedForm(salereport)
        salereport.Show()
    End Sub

    Private Sub NewToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewToolStripMenuItem4.Click
        Me.AddOwnedForm(creditnoteentry)
        creditnoteentry.Show()
    End Sub

    ''' <summary>
    ''' Same main-window button switch as the purchase report menu, here before opening the credit
    ''' note update form.
    ''' </summary>
    Private Sub CreditNoteReportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CreditNoteReportToolStripMenuItem.Click
        Button1.Hide()
        Button1.Enabled = False
        Button2.Show()
        Button2.Enabled = True
        Me.AddOwnedForm(creditnoteupdate)
        creditnoteupdate.Show()

    End Sub

    Private Sub PaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PaToolStripMenuItem.Click

    End Sub

    Private Sub ReceiptsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReceiptsToolStripMenuItem.Click

    End Sub

    Private Sub PatientDuesDetailsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PatientDuesDetailsToolStripMenuItem.Click

    End Sub

    Private Sub ProductHistoryToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProductHistoryToolStripMenuItem.Click
        Me.AddOwnedForm(producthistory)
        producthistory.Show()
    End Sub

    Private Sub NewToolStripMenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewToolStripMenuItem5.Click
        Me.AddOwnedForm(debitnoteentry)
        debitnoteentry.Show()

    End Sub

    ''' <summary>
    ''' Same main-window button switch again, here for the purchase return report.
    ''' </summary>
    Private Sub UpdateToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpdateToolStripMenuItem1.Click
        Button1.Hide()
        Button1.Enabled = False
        Button2.Show()
        Button2.Enabled = True
        Me.AddOwnedForm(purchasereturnreport)
        purchasereturnreport.Show()
    End Sub

    Private Sub LedzerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LedzerToolStripMenuItem.Click
        Me.AddOwnedForm(ladgeraccount)
        ladgeraccount.Show()

    End Sub

    Private Sub AdviceMedicineToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AdviceMedicineToolStripMenuItem.Click
        Me.AddOwnedForm(advicemedicine)
        advicemedicine.Show()
    End Sub

    ''' <summary>
    ''' Opens the appointment report; the appointment report menu further down opens the same form.
    ''' </summary>
    Private Sub ReportAndUpdateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReportAndUpdateToolStripMenuItem.Click
        Me.AddOwnedForm(appoimentreport)
        appoimentreport.Show()
    End Sub

    Private Sub DoctorPrecribeReportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DoctorPrecribeReportToolStripMenuItem.Click
        Me.AddOwnedForm(opdreport)
        opdreport.Show()
    End Sub

    Private Sub NewToolStripMenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewToolStripMenuItem6.Click
        Me.AddOwnedForm(regornobooking)
        regornobooking.Show()
    End Sub

    Private Sub ReportUpdateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReportUpdateToolStripMenuItem.Click
        Me.AddOwnedForm(numberbookingreport)
        numberbookingreport.Show()
    End Sub

    ''' <summary>
    ''' The discharge summary report is reachable from two menus, this one and
    ''' DischargeSummaryReportToolStripMenuItem1.
    ''' </summary>
    Private Sub DischargeSummaryReportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DischargeSummaryReportToolStripMenuItem.Click
        Me.AddOwnedForm(dischargesummaryreport)
        dischargesummaryreport.Show()
    End Sub

    Private Sub DischargeBillReportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DischargeBillReportToolStripMenuItem.Click
        Me.AddOwnedForm(dischargereport)
        dischargereport.Show()
    End Sub

    Private Sub OPDBIllReportAndUpdateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OPDBIllReportAndUpdateToolStripMenuItem.Click
        Me.AddOwnedForm(opdbillreport)
        opdbillreport.Show()
    End Sub
    ''' <summary>
    ''' Prepares sample entry for a new record: the registration combo is enabled and the update and
    ''' delete buttons are hidden. The id box then gets the next idno by the same max plus one query
    ''' used for purchases, so a highest idno of 250 gives 251, and an empty sampleentry table gives
    ''' 1.
    ''' </summary>
    Private Sub NewToolStripMenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        sampleentry.cmbregno.Enabled = True
        Me.AddOwnedForm(sampleentry)
        sampleentry.Show()
        sampleentry.btnupdate.Hide()
        sampleentry.btndel.Hide()
        ' The id is written after Show, and a form loads on its first Show, so this value replaces
        ' anything the form put in txtidno while loading.
        cmd = New OleDbCommand("select max(idno)+1 from sampleentry", cnt)
        reader = cmd.ExecuteReader
        While reader.Read
            If IsDBNull(reader.Item(0)) = True Then
                sampleentry.txtidno.Text = 1
            Else
                sampleentry.txtidno.Text = reader.Item(0)
            End If
        End While
        ' Closed for the same reason as in the purchase handler: the shared connection must be
        ' free for the next command.
        reader.Close()
    End Sub

    Private Sub SampleReportPatientWiseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SampleReportPatientWiseToolStripMenuItem.Click
        Me.AddOwnedForm(Testbookingreport)
        Testbookingreport.Show()
    End Sub

    ''' <summary>
    ''' The test-wise sample report menu and the receive-sample test-wise menu both open
    ''' samplereportpatientwise.
    ''' </summary>
    Private Sub SampleReportTestWiseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SampleReportTestWiseToolStripMenuItem.Click
        Me.AddOwnedForm(samplereportpatientwise)
        samplereportpatientwise.Show()
    End Sub

    Private Sub VoucherEntryToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VoucherEntryToolStripMenuItem.Click

    End Sub

    ''' <summary>
    ''' Opens the hospital expenses form as a voucher entry. The update button is hidden, and the
    ''' entry type is fixed to "Voucher" with its combo disabled so the user cannot change it from
    ''' this menu.
    ''' </summary>
    Private Sub NewToolStripMenuItem8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewToolStripMenuItem8.Click
        Me.AddOwnedForm(expensesentryhospital)
        expensesentryhospital.Show()
        expensesentryhospital.btnupdate.Hide()
        ' Set after Show, so these values are applied on top of whatever state the form had on
        ' loading or from an earlier opening.
        expensesentryhospital.cmbentrytype.Text = "Voucher"
        expensesentryhospital.cmbentrytype.Enabled = False

    End Sub

    Private Sub VoucherReportUpdateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VoucherReportUpdateToolStripMenuItem.Click
        Me.AddOwnedForm(expensesreporthospital)
        expensesreporthospital.Show()
    End Sub

    Private Sub SampleReportUpdateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SampleReportUpdateToolStripMenuItem.Click
        Me.AddOwnedForm(sampleentryreportupdate)
        sampleentryreportupdate.Show()
    End Sub

    Private Sub NewToolStripMenuItem9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewToolStripMenuItem9.Click
        Me.AddOwnedForm(Roombooking)
        Roombooking.Show()


    End Sub

    Private Sub UpdateDeleteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpdateDeleteToolStripMenuItem.Click
        Me.AddOwnedForm(roombookingreport)
        roombookingreport.Show()
    End Sub

    Private Sub NewToolStripMenuItem10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewToolStripMenuItem10.Click
        ' Every edit field of the registration form is blanked before either registration form is
        ' shown, so values left from an earlier edit do not appear in a new entry. The blanking
        ' always targets the registration form, even when the branch below opens
        ' registrationoldnouse instead.
        registration.CMBgroupedit.Text = ""
        registration.txtregidedit.Text = ""
        registration.cmbrefedit.Text = ""
        registration.cmbcategoryofpatientedit.Text = ""
        registration.cmbselectrelectionedit.Text = ""
        registration.txtnameofrelationedit.Text = ""
        registration.txtaddressedit2.Text = ""
        registration.txtcityedit.Text = ""
        registration.txtstateedit.Text = ""
        registration.txtmob1edit.Text = ""
        registration.Cmboccupationedit.Text = ""
        registration.txtageedit.Text = ""
        registration.cmbsexedit.Text = ""
        registration.txtheightedit.Text = ""
        registration.txtweightedit.Text = ""
        registration.txtremarksedit.Text = ""
        registration.txtpaidfeeedit.Text = ""
        registration.txtrefroomnoedit.Text = ""
        registration.cmbdiagnosisedit.Text = ""
        registration.cmbconsltantbyedit.Text = ""
        registration.cmbpatienttypeedit.Text = ""

        ' The label text is compared with the number 1, so it is converted to a number first. "1"
        ' or "1.0" opens registrationoldnouse, "0" or "2" opens registration, and text that is not
        ' numeric, including an empty label, makes the conversion throw.
        If lblregopentype.Text = 1 Then
            Me.AddOwnedForm(registrationoldnouse)
            registrationoldnouse.Show()
        Else
            Me.AddOwnedForm(registration)
            registration.Show()
        End If
    End Sub

    ''' <summary>
    ''' Editing an existing registration goes through the report form rather than the entry form
    ''' cleared above.
    ''' </summary>
    Private Sub UpdateToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpdateToolStripMenuItem2.Click
        Me.AddOwnedForm(registrationreport)
        registrationreport.Show()
    End Sub

    ''' <summary>
    ''' Removes repeated registration rows, keeping one row per regid. A temporary autoincrement
    ''' column sno gives every row a distinct number. The delete keeps only the lowest sno in each
    ''' regid group, and the column is then dropped again. For example, three rows with regid 7
    ''' numbered 3, 8 and 12 keep 3 and lose 8 and 12, while a regid that appears once keeps its
    ''' only row. Which copy survives depends on the order in which the database numbered the rows.
    ''' </summary>
    Private Sub DublicateRegNoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DublicateRegNoToolStripMenuItem.Click
        ' Tracks whether the temporary column currently exists. The error handler drops it only
        ' when the add succeeded and the final drop had not yet run; if the add itself failed,
        ' there is nothing to remove.
        Dim snoAdded As Boolean = False
        Try
            cmd = New OleDbCommand("alter table registration add  column sno autoincrement", cnt)
            cmd.ExecuteNonQuery()
            snoAdded = True
            ' Grouping puts all rows with a null regid into one group, so only one of those rows
            ' is kept as well.
            cmd = New OleDbCommand("delete from registration where sno not in( SELECT * FROM(select min(sno) from registration group by regid) AS temp_tab)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("alter table registration drop  column sno", cnt)
            cmd.ExecuteNonQuery()
            snoAdded = False
            MsgBox("<----- success ----->")
        Catch ex As Exception
            ' The error message is shown before the cleanup. A failure of the cleanup drop is
            ' swallowed, so it neither replaces that message nor escapes the handler.
            MsgBox(ex.Message)
            If snoAdded Then
                Try
                    cmd = New OleDbCommand("alter table registration drop  column sno", cnt)
                    cmd.ExecuteNonQuery()
                Catch
                End Try
            End If
        End Try
    End Sub

    Private Sub NewToolStripMenuItem11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Opens the receipt entry form and then writes "RECEIPT_PATHO" into its Label9. Because this
    ''' happens after Show, it overwrites whatever the form placed in that label while loading.
    ''' </summary>
    Private Sub NewToolStripMenuItem11_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewToolStripMenuItem11.Click

        Me.AddOwnedForm(receiptentrypathoerp)
        receiptentrypathoerp.Show()
        receiptentrypathoerp.Label9.Text = "RECEIPT_PATHO"
    End Sub

    ''' <summary>
    ''' The ledger entry and ledger update forms are also opened by NewToolStripMenuItem19 and
    ''' UpdateDeleteToolStripMenuItem2 further down.
    ''' </summary>
    Private Sub NewToolStripMenuItem12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewToolStripMenuItem12.Click
        Me.AddOwnedForm(ladzerentery)
        ladzerentery.Show()
    End Sub

    Private Sub UpdateAndDeleteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpdateAndDeleteToolStripMenuItem.Click
        Me.AddOwnedForm(ladzerenteryupdate)
        ladzerenteryupdate.Show()
    End Sub

    Private Sub AdviceMedicineTimeTableToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AdviceMedicineTimeTableToolStripMenuItem.Click
        Me.AddOwnedForm(advicemedicinetimetable)
        advicemedicinetimetable.Show()

    End Sub

    Private Sub DoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DoToolStripMenuItem.Click
        Me.AddOwnedForm(Doctorconstlantname)
        Doctorconstlantname.Show()
    End Sub

    Private Sub RegistrationWiseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub IPDPatientReportDateWiseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IPDPatientReportDateWiseToolStripMenuItem.Click
        Me.AddOwnedForm(patientidpdatewise)
        patientidpdatewise.Show()
    End Sub

    Private Sub IPDDUESSUMMARYToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IPDDUESSUMMARYToolStripMenuItem.Click
        ' Button4 of the dues form is hidden before Show. No handler in this file shows it again,
        ' so it stays hidden on this form object.
        patientduesamtpatho.Button4.Hide()
        Me.AddOwnedForm(patientduesamtpatho)
        patientduesamtpatho.Show()
    End Sub

    Private Sub NormalToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NormalToolStripMenuItem.Click
        Me.AddOwnedForm(moneyreceiptreport)
        moneyreceiptreport.Show()
    End Sub

    Private Sub ErpToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ErpToolStripMenuItem.Click
        Me.AddOwnedForm(receiptpropertiesreport)
        receiptpropertiesreport.Show()
    End Sub

    Private Sub BedTransferToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BedTransferToolStripMenuItem.Click
        Me.AddOwnedForm(bedtransfer)
        bedtransfer.Show()
    End Sub

    Private Sub DischargeBillNewPrintToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DischargeBillNewPrintToolStripMenuItem.Click
        Me.AddOwnedForm(dischargebillgroupwise)
        dischargebillgroupwise.Show()
    End Sub

    Private Sub NewToolStripMenuItem13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewToolStripMenuItem13.Click
        Me.AddOwnedForm(commissionentrymanual)
        commissionentrymanual.Show()

    End Sub

    Private Sub NewToolStripMenuItem14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewToolStripMenuItem14.Click
        ' A receipt screen still open in re-print mode is closed first, so that it opens afresh,
        ' set by its Load for a new receipt under the user's locks.
        If moneyreceipt.txtprinttype.Text = "RE-PRINT" Then moneyreceipt.Close()
        ' The party name combo is enabled, because the re-print menu below leaves it enabled too,
        ' and the other controls that menu disables are reset only by closing the form. The date
        ' picker is selected both before and after Show: the first call may run while the form is
        ' still hidden, and the second puts focus on the date picker once the form is on screen.
        moneyreceipt.cmbname.Enabled = True
        moneyreceipt.DateTimePicker1recdate.Select()
        Me.AddOwnedForm(moneyreceipt)
        moneyreceipt.Show()
        ' The caption is set to "RECEIPT" on every opening; the re-print menu writes the same
        ' text.
        moneyreceipt.Label3vou.Text = "RECEIPT"
        moneyreceipt.DateTimePicker1recdate.Select()
    End Sub

    Private Sub UpdateDeleteToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpdateDeleteToolStripMenuItem1.Click
        Me.AddOwnedForm(receiptreporthospital)
        receiptreporthospital.Show()
    End Sub

    Private Sub BirthToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.AddOwnedForm(birthcertificate)
        birthcertificate.Show()
    End Sub

    Private Sub DeathToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.AddOwnedForm(deathcertificate)
        deathcertificate.Show()
    End Sub

    Private Sub MedicalFitnessToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.AddOwnedForm(medicalfitnesshospital)
        medicalfitnesshospital.Show()
    End Sub

    Private Sub MedicalFitnessCertificateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Opens the medical fitness form; the birth and death certificate menus below open their forms
    ''' the same way.
    ''' </summary>
    Private Sub MedicalFitnessCertificateToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MedicalFitnessCertificateToolStripMenuItem1.Click
        Me.AddOwnedForm(medicalfitnesshospital)
        medicalfitnesshospital.Show()
    End Sub

    Private Sub BirthCertificateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BirthCertificateToolStripMenuItem.Click
        Me.AddOwnedForm(birthcertificate)
        birthcertificate.Show()
    End Sub

    Private Sub DeathCertificateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeathCertificateToolStripMenuItem.Click
        Me.AddOwnedForm(deathcertificate)
        deathcertificate.Show()
    End Sub

    Private Sub MedicalFitnessCertificateForm1AARMSToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MedicalFitnessCertificateForm1AARMSToolStripMenuItem.Click

    End Sub

    Private Sub MedicalCertificateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MedicalCertificateToolStripMenuItem.Click
        Me.AddOwnedForm(medicalcertificatehospital)
        medicalcertificatehospital.Show()
    End Sub

    Private Sub PrecrToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)



    End Sub

    Private Sub DoctorPrecribeWithHistoryToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DoctorPrecribeWithHistoryToolStripMenuItem.Click
        Me.AddOwnedForm(drprecribeentrydetail)
        drprecribeentrydetail.Show()
    End Sub

    Private Sub UltrasoundToolStripMenuItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltrasoundToolStripMenuItem.Click
        Me.AddOwnedForm(ultrasoundpage)
        ultrasoundpage.Show()

    End Sub

    ''' <summary>
    ''' The employee ledger reuses the ledger account form with GroupBox4 shown and the group name
    ''' preset to "EMPLOY". The plain ledger menu sets neither, so while this form object stays open
    ''' it keeps the employee preset.
    ''' </summary>
    Private Sub EmployLedzerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EmployLedzerToolStripMenuItem.Click
        ladgeraccount.GroupBox4.Show()
        ladgeraccount.cmbgroupname.Text = "EMPLOY"
        Me.AddOwnedForm(ladgeraccount)
        ladgeraccount.Show()
    End Sub

    Private Sub AttandanceSheetToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AttandanceSheetToolStripMenuItem.Click
        Me.AddOwnedForm(attandancesheetshow)
        attandancesheetshow.Show()
    End Sub

    Private Sub ReportingToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReportingToolStripMenuItem1.Click

    End Sub

    Private Sub PatientTestDrNameToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PatientTestDrNameToolStripMenuItem.Click
        Me.AddOwnedForm(salepartypropathology)
        salepartypropathology.Show()
    End Sub

    Private Sub ReceiveSampleTestWiseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReceiveSampleTestWiseToolStripMenuItem.Click
        Me.AddOwnedForm(samplereportpatientwise)
        samplereportpatientwise.Show()
    End Sub

    ''' <summary>
    ''' Adds a room with its status combo disabled, set after Show. Nothing in this file enables it
    ''' again, and room updates go through a separate form.
    ''' </summary>
    Private Sub NewToolStripMenuItem15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewToolStripMenuItem15.Click
        Me.AddOwnedForm(Roomname)
        Roomname.Show()
        Roomname.cmbroomstatus.Enabled = False
    End Sub

    Private Sub UpdateToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpdateToolStripMenuItem3.Click
        Me.AddOwnedForm(roomnameupdate)
        roomnameupdate.Show()
    End Sub

    Private Sub BToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BToolStripMenuItem.Click
        Me.AddOwnedForm(branchtestsaleentry)
        branchtestsaleentry.Show()
    End Sub

    Private Sub PathoErpToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.AddOwnedForm(testgrouplistpatho)
        testgrouplistpatho.Show()

    End Sub

    Private Sub HspitalToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.AddOwnedForm(testgrouplisthospital)
        testgrouplisthospital.Show()
    End Sub

    Private Sub ToolStripMenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Opens the same sample entry form with update and delete hidden. Unlike the handler above, it
    ''' neither enables cmbregno nor fills txtidno, so both keep whatever the form already holds.
    ''' </summary>
    Private Sub NewToolStripMenuItem7_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewToolStripMenuItem7.Click
        Me.AddOwnedForm(sampleentry)
        sampleentry.Show()
        sampleentry.btndel.Hide()
        sampleentry.btnupdate.Hide()
    End Sub

    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click

    End Sub

    ''' <summary>
    ''' Both group-wise sample report menus open the same form, as do the two group report setup
    ''' menus below.
    ''' </summary>
    Private Sub SampleReportGroupWiseToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SampleReportGroupWiseToolStripMenuItem1.Click
        Me.AddOwnedForm(samplereportgroupwise)
        samplereportgroupwise.Show()
    End Sub

    Private Sub SampleReportGroupWiseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SampleReportGroupWiseToolStripMenuItem.Click
        Me.AddOwnedForm(samplereportgroupwise)
        samplereportgroupwise.Show()
    End Sub

    Private Sub OldToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OldToolStripMenuItem.Click
        Me.AddOwnedForm(testname)
        testname.Show()
    End Sub

    Private Sub NewToolStripMenuItem16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewToolStripMenuItem16.Click
        Me.AddOwnedForm(testnamehospital)
        testnamehospital.Show()
    End Sub

    Private Sub UpdateToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpdateToolStripMenuItem4.Click
        Me.AddOwnedForm(testgrouplisthospital)
        testgrouplisthospital.Show()
    End Sub

    ''' <summary>
    ''' Recomputes paidamt on every row of sampleentry, since the statement has no where clause. A
    ''' row with cashpay 300 and otherpay 150 gets 450. A row where either column is null gets null,
    ''' because adding null in SQL yields null.
    ''' </summary>
    Private Sub SampleReportPaidAmtToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SampleReportPaidAmtToolStripMenuItem.Click
        cmd = New OleDbCommand("update sampleentry set paidamt=cashpay+otherpay ", cnt)
        ' An error from the update is not caught here, so the success message appears only after
        ' the statement ran.
        cmd.ExecuteNonQuery()
        MsgBox("<--- Success --->")

    End Sub

    Private Sub OutdoorToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OutdoorToolStripMenuItem1.Click

    End Sub

    Private Sub IndoorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IndoorToolStripMenuItem.Click

    End Sub

    Private Sub NewToolStripMenuItem17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewToolStripMenuItem17.Click
        Me.AddOwnedForm(ipdservice)
        ipdservice.Show()
    End Sub

    Private Sub IpdServiceViewGroupToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IpdServiceViewGroupToolStripMenuItem.Click
        Me.AddOwnedForm(ipdservicegroupwise)
        ipdservicegroupwise.Show()
    End Sub

    Private Sub GroupReportSetupToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupReportSetupToolStripMenuItem.Click
        Me.AddOwnedForm(groupreportbillsetup)
        groupreportbillsetup.Show()
    End Sub

    Private Sub GroupReportSetupToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupReportSetupToolStripMenuItem1.Click
        Me.AddOwnedForm(groupreportbillsetup)
        groupreportbillsetup.Show()
    End Sub

    ''' <summary>
    ''' Opens the same money receipt form as the new receipt menu, but in re-print mode.
    ''' txtprinttype becomes "RE-PRINT", and the entry button, date picker, registration combo and
    ''' TextBox1 are disabled after Show.
    ''' </summary>
    Private Sub RePrintToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RePrintToolStripMenuItem.Click
        moneyreceipt.cmbname.Enabled = True
        moneyreceipt.DateTimePicker1recdate.Select()
        Me.AddOwnedForm(moneyreceipt)
        moneyreceipt.Show()
        moneyreceipt.Label3vou.Text = "RECEIPT"
        ' The new receipt menu checks this marker. Since that menu re-enables only cmbname,
        ' closing the form there is what clears the four controls disabled below.
        moneyreceipt.txtprinttype.Text = "RE-PRINT"
        moneyreceipt.DateTimePicker1recdate.Select()
        moneyreceipt.receiptentry.Enabled = False
        moneyreceipt.DateTimePicker1recdate.Enabled = False
        moneyreceipt.cmbregno.Enabled = False
        moneyreceipt.TextBox1.Enabled = False
    End Sub

    Private Sub GroupNameUnderEntryToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupNameUnderEntryToolStripMenuItem.Click
        Me.AddOwnedForm(groupnameunderentry)
        groupnameunderentry.Show()
    End Sub

    Private Sub BarcodePrintingToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BarcodePrintingToolStripMenuItem.Click
        Me.AddOwnedForm(barcodesetdynemic)
        barcodesetdynemic.Show()

    End Sub

    ''' <summary>
    ''' The reverse of the doctor-and-test-wise menu: GroupBox3 is hidden and GroupBox4 shown on the
    ''' same report form, after Show.
    ''' </summary>
    Private Sub PersonWiseTestWiseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PersonWiseTestWiseToolStripMenuItem.Click
        Me.AddOwnedForm(commissionreporttestwise)
        commissionreporttestwise.Show()
        commissionreporttestwise.GroupBox3.Hide()
        commissionreporttestwise.GroupBox4.Show()

    End Sub
    Private Sub DoctorNameToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DoctorNameToolStripMenuItem1.Click
        Me.AddOwnedForm(Doctorname)
        Doctorname.Show()
    End Sub

    Private Sub EntryToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EntryToolStripMenuItem3.Click
        Me.AddOwnedForm(daysetup)
        daysetup.Show()
    End Sub

    Private Sub PackaeSeupToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PackaeSeupToolStripMenuItem.Click
        Me.AddOwnedForm(packagesetupentry)
        packagesetupentry.Show()
    End Sub

    Private Sub MedicineEntryToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MedicineEntryToolStripMenuItem.Click
        Me.AddOwnedForm(productnameentry)
        productnameentry.Show()
    End Sub

    ''' <summary>
    ''' Same ledger entry form as NewToolStripMenuItem12; the next handler likewise repeats
    ''' UpdateAndDeleteToolStripMenuItem.
    ''' </summary>
    Private Sub NewToolStripMenuItem19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewToolStripMenuItem19.Click
        Me.AddOwnedForm(ladzerentery)
        ladzerentery.Show()
    End Sub

    Private Sub UpdateDeleteToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpdateDeleteToolStripMenuItem2.Click
        Me.AddOwnedForm(ladzerenteryupdate)
        ladzerenteryupdate.Show()
    End Sub

    Private Sub OpeningStockToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpeningStockToolStripMenuItem.Click
        Me.AddOwnedForm(openingstockentry)
        openingstockentry.Show()
    End Sub

    Private Sub AdviceMedicineQtyMasterToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AdviceMedicineQtyMasterToolStripMenuItem.Click
        Me.AddOwnedForm(advicemedicineqtymaster)
        advicemedicineqtymaster.Show()
    End Sub

    Private Sub HsnAndGstUpdateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HsnAndGstUpdateToolStripMenuItem.Click
        Me.AddOwnedForm(gsthsnproduct)
        gsthsnproduct.Show()
    End Sub

    Private Sub SettingToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SettingToolStripMenuItem3.Click
        Me.AddOwnedForm(softwaresetup)
        softwaresetup.Show()
    End Sub

    Private Sub InvoiceBillFoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InvoiceBillFoToolStripMenuItem.Click
        Me.AddOwnedForm(invoicebillformat)
        invoicebillformat.Show()
    End Sub

    Private Sub NewToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewToolStripMenuItem.Click
        Me.AddOwnedForm(tax)
        tax.Show()
    End Sub

    Private Sub SaleOrderToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaleOrderToolStripMenuItem.Click
        Me.AddOwnedForm(opticalbill)
        opticalbill.Show()
    End Sub

    ''' <summary>
    ''' Same max plus one pattern for sales: a highest saleentry entryno of 99 puts 100 in txtinvno,
    ''' and an empty table puts 1. The reader is closed before the form is shown.
    ''' </summary>
    Private Sub NewToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewToolStripMenuItem1.Click
        cmd = New OleDbCommand("select max(entryno)+1 from saleentry", cnt)
        reader = cmd.ExecuteReader
        While reader.Read
            If IsDBNull(reader.Item(0)) = True Then
                saleentry.txtinvno.Text = 1
            Else
                saleentry.txtinvno.Text = reader.Item(0)
            End If
        End While
        reader.Close()
        Me.AddOwnedForm(saleentry)
        saleentry.Show()
    End Sub

    Private Sub ModiyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ModiyToolStripMenuItem.Click
        Me.AddOwnedForm(salereport)
        salereport.Show()
    End Sub

    Private Sub NewToolStripMenuItem22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewToolStripMenuItem22.Click
        Me.AddOwnedForm(saleentryretailest)
        saleentryretailest.Show()
    End Sub

    ''' <summary>
    ''' Receipt, voucher and contra all share the paymentreceipt form. Each menu sets both the entry
    ''' type and the heading before Show, so switching menus on an already open form changes both
    ''' values together; Receipt gives type "RECEIPT" with heading "Payment Receipt".
    ''' </summary>
    Private Sub ReceiptToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReceiptToolStripMenuItem1.Click
        paymentreceipt.cmbentrytype.Text = "RECEIPT"
        paymentreceipt.Label6.Text = "Payment Receipt"
        Me.AddOwnedForm(paymentreceipt)
        paymentreceipt.Show()
    End Sub

    ''' <summary>
    ''' Voucher gives type "VOUCHER" with heading "Payment Voucher".
    ''' </summary>
    Private Sub VoucherToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VoucherToolStripMenuItem1.Click
        paymentreceipt.cmbentrytype.Text = "VOUCHER"
        paymentreceipt.Label6.Text = "Payment Voucher"
        Me.AddOwnedForm(paymentreceipt)
        paymentreceipt.Show()
    End Sub

    ''' <summary>
    ''' Contra gives type "CONTRA" with heading "Payment Countra", text kept as written.
    ''' </summary>
    Private Sub CountraToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CountraToolStripMenuItem.Click
        paymentreceipt.cmbentrytype.Text = "CONTRA"
        paymentreceipt.Label6.Text = "Payment Countra"
        Me.AddOwnedForm(paymentreceipt)
        paymentreceipt.Show()
    End Sub

    Private Sub PaymentUpdateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PaymentUpdateToolStripMenuItem.Click
        Me.AddOwnedForm(paymentupdate)
        paymentupdate.Show()
    End Sub

    Private Sub BalanceToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BalanceToolStripMenuItem.Click
        Me.AddOwnedForm(verifybalancepartycom)
        verifybalancepartycom.Show()
    End Sub

    Private Sub CurrentStockToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CurrentStockToolStripMenuItem.Click
        Me.AddOwnedForm(stockreportretail)
        stockreportretail.Show()
    End Sub

    Private Sub StockReportBatchWise2023ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StockReportBatchWise2023ToolStripMenuItem.Click
        Me.AddOwnedForm(stockreportbatchwise)
        stockreportbatchwise.Show()
    End Sub

    Private Sub NewToolStripMenuItem20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewToolStripMenuItem20.Click
        Me.AddOwnedForm(journalreceipt)
        journalreceipt.Show()
    End Sub

    Private Sub UpdateDeleteToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpdateDeleteToolStripMenuItem3.Click
        Me.AddOwnedForm(journalupdate)
        journalupdate.Show()
    End Sub

    Private Sub QuatationEntryToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QuatationEntryToolStripMenuItem.Click
        Me.AddOwnedForm(quotationentry)
        quotationentry.Show()
    End Sub

    Private Sub NewOPDToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewOPDToolStripMenuItem.Click
        Me.AddOwnedForm(opd)
        opd.Show()
    End Sub

    Private Sub DoctorPrescribeEyeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DoctorPrescribeEyeToolStripMenuItem.Click
        Me.AddOwnedForm(opddrprescribeeye)
        opddrprescribeeye.Show()
    End Sub

    Private Sub BedInfoWithPatientToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BedInfoWithPatientToolStripMenuItem.Click
        Me.AddOwnedForm(patientbedinfo)
        patientbedinfo.Show()
    End Sub

    Private Sub EntryDateWiseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EntryDateWiseToolStripMenuItem.Click
        Me.AddOwnedForm(ipdserviceentrydatewise)
        ipdserviceentrydatewise.Show()
    End Sub

    Private Sub DailyProgressEntryToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DailyProgressEntryToolStripMenuItem.Click
        Me.AddOwnedForm(patientdailyprogressentry)
        patientdailyprogressentry.Show()
    End Sub

    Private Sub EntryToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EntryToolStripMenuItem2.Click
        Me.AddOwnedForm(treatmentchartentry)
        treatmentchartentry.Show()
    End Sub

    Private Sub Entry2023ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Entry2023ToolStripMenuItem.Click
        Me.AddOwnedForm(treatmentchartnew2023)
        treatmentchartnew2023.Show()
    End Sub

    Private Sub BloodRequestFormToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BloodRequestFormToolStripMenuItem.Click
        Me.AddOwnedForm(bloodrequestformat)
        bloodrequestformat.Show()
    End Sub

    Private Sub OTNotesEntryToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OTNotesEntryToolStripMenuItem.Click
        Me.AddOwnedForm(otnotesentry)
        otnotesentry.Show()
    End Sub

    Private Sub ConsolidatedSummaryBillToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConsolidatedSummaryBillToolStripMenuItem1.Click
        Me.AddOwnedForm(ipdconsolidatedbill)
        ipdconsolidatedbill.Show()
    End Sub

    Private Sub DischargeSummaryEyeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DischargeSummaryEyeToolStripMenuItem.Click
        Me.AddOwnedForm(dischargesummaryeye)
        dischargesummaryeye.Show()
    End Sub

    Private Sub PatientWiseTestReportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PatientWiseTestReportToolStripMenuItem.Click
        Me.AddOwnedForm(patientwisetest)
        patientwisetest.Show()
    End Sub

    Private Sub XRayReportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles XRayReportToolStripMenuItem.Click
        Me.AddOwnedForm(ultasoundxraypatientwise)
        ultasoundxraypatientwise.Show()
    End Sub

    Private Sub DamaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DamaToolStripMenuItem.Click
        Me.AddOwnedForm(damalamcertificate)
        damalamcertificate.Show()
    End Sub

    Private Sub VaccineCertificateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VaccineCertificateToolStripMenuItem.Click
        Me.AddOwnedForm(vaccinecertificatemenigitis)
        vaccinecertificatemenigitis.Show()
    End Sub

    ''' <summary>
    ''' The bill entry menu opens the OPD bill report form, the same form as
    ''' OPDBIllReportAndUpdateToolStripMenuItem; the OPD bill entry form itself is opened by
    ''' Button16.
    ''' </summary>
    Private Sub BillEntryToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BillEntryToolStripMenuItem.Click
        Me.AddOwnedForm(opdbillreport)
        opdbillreport.Show()
    End Sub

    Private Sub IPDSERVICEADMITREPORTToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IPDSERVICEADMITREPORTToolStripMenuItem.Click
        Me.AddOwnedForm(ipdadmitreport)
        ipdadmitreport.Show()
    End Sub

    ''' <summary>
    ''' Same appointment report form as ReportAndUpdateToolStripMenuItem.
    ''' </summary>
    Private Sub AppotimentReportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AppotimentReportToolStripMenuItem.Click
        Me.AddOwnedForm(appoimentreport)
        appoimentreport.Show()
    End Sub

    Private Sub UserReportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UserReportToolStripMenuItem.Click
        Me.AddOwnedForm(userworkreport)
        userworkreport.Show()
    End Sub

    Private Sub Gstr1ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Gstr1ToolStripMenuItem.Click
        Me.AddOwnedForm(gstr1hospital)
        gstr1hospital.Show()
    End Sub

    Private Sub VaccineCertificateToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VaccineCertificateToolStripMenuItem1.Click
        Me.AddOwnedForm(Vaccinecertificatereport)
        Vaccinecertificatereport.Show()
    End Sub

    ''' <summary>
    ''' Same discharge summary report form as DischargeSummaryReportToolStripMenuItem.
    ''' </summary>
    Private Sub DischargeSummaryReportToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DischargeSummaryReportToolStripMenuItem1.Click
        Me.AddOwnedForm(dischargesummaryreport)
        dischargesummaryreport.Show()
    End Sub

    Private Sub InsuranceInToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InsuranceInToolStripMenuItem.Click
        Me.AddOwnedForm(insuranceaayushmanreport)
        insuranceaayushmanreport.Show()
    End Sub

    Private Sub DailyCollectionAndExpenseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DailyCollectionAndExpenseToolStripMenuItem.Click
        Me.AddOwnedForm(dailycollection)
        dailycollection.Show()
    End Sub

    Private Sub SampleEssorSetupToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SampleEssorSetupToolStripMenuItem.Click
        Me.AddOwnedForm(sampleerrorsetup)
        sampleerrorsetup.Show()
    End Sub

    Private Sub MultiDeleteingToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MultiDeleteingToolStripMenuItem.Click
        Me.AddOwnedForm(multideleteting)
        multideleteting.Show()
    End Sub

    Private Sub ZeroRegNoErrorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZeroRegNoErrorToolStripMenuItem.Click
        Me.AddOwnedForm(zeroregnoerror)
        zeroregnoerror.Show()
    End Sub

    Private Sub ErrorAlertToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ErrorAlertToolStripMenuItem.Click
        Me.AddOwnedForm(erroralert)
        erroralert.Show()
    End Sub

    ''' <summary>
    ''' One handler serves two menu items, and both open the API setup form.
    ''' </summary>
    Private Sub SetUserPasswordSenderidToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SetUserPasswordSenderidToolStripMenuItem.Click, ApiToolStripMenuItem.Click
        Me.AddOwnedForm(apisetup)
        apisetup.Show()
    End Sub

    Private Sub BlockSmsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BlockSmsToolStripMenuItem.Click
        Me.AddOwnedForm(blockmsg)
        blockmsg.Show()
    End Sub

    Private Sub NewItemToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewItemToolStripMenuItem.Click
        Me.AddOwnedForm(whatsappnewitem)
        whatsappnewitem.Show()
    End Sub

    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        Me.AddOwnedForm(searchoption)
        searchoption.Show()
    End Sub

    ''' <summary>
    ''' The buttons and the link label below open forms in the same way as the menus.
    ''' </summary>
    Private Sub Button10_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        Me.AddOwnedForm(visitorpass)
        visitorpass.Show()
    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        Me.AddOwnedForm(gatepass)
        gatepass.Show()
    End Sub

    ''' <summary>
    ''' Button6 opens the same booking form as NewToolStripMenuItem6.
    ''' </summary>
    Private Sub Button6_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Me.AddOwnedForm(regornobooking)
        regornobooking.Show()
    End Sub

    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        Me.AddOwnedForm(opdbillentry)
        opdbillentry.Show()
    End Sub

    ''' <summary>
    ''' Unlike the sample entry menus, this button does not hide the update and delete buttons, so
    ''' they stay as the last opening left them.
    ''' </summary>
    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        Me.AddOwnedForm(sampleentry)
        sampleentry.Show()
    End Sub

    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        ' Only hides the main window's GroupBox3; no handler in this file shows it again.
        GroupBox3.Hide()
    End Sub

    Private Sub LinkLabel3_LinkClicked_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        Me.AddOwnedForm(adminwindow)
        adminwindow.Show()
    End Sub

End Class
