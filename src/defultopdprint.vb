' Shows an OPD slip in a Crystal Reports viewer, filling the report's parameters from the current
' text of controls on the homepage and registration forms. On load, the report file is read from
' the application folder. Patient values come from the new-registration fields, or from the edit
' fields when a registration number has been chosen for editing, and each one is passed as a named
' parameter before the viewer is bound. Closing the form detaches the viewer and closes the
' report, and the report is disposed with the form.
Imports CrystalDecisions.CrystalReports.Engine
Public Class defultopdprint
    ''' <summary>
    ''' One report instance is shared by Load, FormClosed and Disposed, and it lives as long as the
    ''' form.
    ''' </summary>
    Dim rpt As New ReportDocument
    Dim sharepath As String
    Dim pathname As String
    Private Sub defultopdprint_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then Me.Close()
    End Sub

    Private Sub defultopdprint_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Detaches the viewer so it no longer holds the report when the report is closed.
        CrystalReportViewer1.ReportSource = Nothing
        rpt.Close()
    End Sub

    Private Sub defultopdprint_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        ' Releases the report engine resources once the form itself is disposed.
        rpt.Dispose()
    End Sub


    Private Sub defultprintnew_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' The report file must sit beside the executable. If it cannot be loaded, the catch
            ' below shows the error and the viewer stays empty.
            rpt.Load(Application.StartupPath + "\opd2.rpt")
            Dim proname As String = ""
            Dim add1 As String = ""
            Dim add2 As String = ""
            Dim mob1 As String = ""
            Dim patientname As String = ""
            Dim patientage As String = ""
            Dim refby As String = ""
            Dim gender As String = ""
            Dim patientmob1 As String = ""
            Dim patientno As String = ""
            Dim address1 As String = ""
            Dim hhnumber As String = ""
            Dim regno As String = ""
            Dim relativename As String = ""
            Dim dateofbirth As String = ""
            Dim opdate As String = ""
            Dim weight As String = ""
            Dim height As String = ""
            Dim drconsltant As String = ""
            Dim time As String = ""

            ' Each value ends with CRLF, so every parameter carries a trailing line break, and an
            ' empty control yields only the line break.
            proname = proname + homepage.Label7.Text + vbCrLf
            add1 = add1 + homepage.Labeladd1.Text + vbCrLf
            add2 = add2 + homepage.Labeladd2.Text + vbCrLf
            mob1 = mob1 + homepage.lblmobileno1.Text + vbCrLf
            ' An empty edit search box means a new registration is being printed. Any text there
            ' switches every patient value to the edit controls.
            If registration.cmbsearchregnoedit.Text = "" Then
                patientname = patientname + registration.txtname.Text + vbCrLf
                patientage = patientage + registration.txtyear.Text + vbCrLf
                refby = refby + registration.cmbrefby.Text + vbCrLf
                gender = gender + registration.cmbgender.Text + vbCrLf
                patientmob1 = patientmob1 + registration.txtmob1.Text + vbCrLf
                ' The text is converted to a number and one is subtracted, so "124" prints as
                ' "123". Empty or non-numeric text makes the conversion throw, and the catch then
                ' reports it before any parameter is set.
                patientno = patientno + CStr(registration.txtno.Text - 1) + vbCrLf
                address1 = address1 + registration.txtaddress1.Text + vbCrLf
                ' The registration number gets the same minus-one arithmetic as the patient
                ' number.
                regno = regno + CStr(registration.txtregno.Text - 1) + vbCrLf
                relativename = relativename + registration.txtnameofrelation.Text + vbCrLf
                dateofbirth = dateofbirth + registration.datetimetxtdateofbirth.Text + vbCrLf
                opdate = opdate + registration.DATETIMEPIKERreg.Text + vbCrLf
                weight = weight + registration.txtweight.Text + vbCrLf
                height = height + registration.txtheight.Text + vbCrLf
                drconsltant = drconsltant + registration.cmbconsltantby.Text + vbCrLf
                time = time + homepage.lbltime.Text + vbCrLf


            Else
                patientname = patientname + registration.txtnameedit.Text + vbCrLf
                patientage = patientage + registration.txtageedit.Text + vbCrLf
                refby = refby + registration.cmbrefedit.Text + vbCrLf
                gender = gender + registration.cmbsexedit.Text + vbCrLf
                patientmob1 = patientmob1 + registration.txtmob1edit.Text + vbCrLf
                ' On the edit path, the number and the registration number are printed exactly as
                ' typed, with no adjustment.
                patientno = patientno + registration.txtnoed.Text + vbCrLf
                address1 = address1 + registration.txtaddressedit1.Text + vbCrLf
                regno = regno + registration.cmbsearchregnoedit.Text + vbCrLf
                relativename = relativename + registration.txtnameofrelationedit.Text + vbCrLf
                dateofbirth = dateofbirth + registration.dateofbirthedit.Text + vbCrLf
                opdate = opdate + registration.datetimepikeredit.Text + vbCrLf
                weight = weight + registration.txtweightedit.Text + vbCrLf
                height = height + registration.txtheightedit.Text + vbCrLf
                drconsltant = drconsltant + registration.cmbconsltantbyedit.Text + vbCrLf

                time = time + homepage.lbltime.Text + vbCrLf
            End If
            ' These names must match the parameter names defined in opd2.rpt.
            rpt.SetParameterValue("companyname", proname)
            rpt.SetParameterValue("companyadd1", add1)
            rpt.SetParameterValue("companyadd2", add2)
            rpt.SetParameterValue("companymob1", mob1)


            rpt.SetParameterValue("patientname", patientname)
            rpt.SetParameterValue("patientage", patientage)
            rpt.SetParameterValue("refby", refby)
            rpt.SetParameterValue("gender", gender)
            rpt.SetParameterValue("patientmob1", patientmob1)
            rpt.SetParameterValue("patientno", patientno)
            rpt.SetParameterValue("address1", address1)
            rpt.SetParameterValue("regno", regno)
            rpt.SetParameterValue("relativename", relativename)
            rpt.SetParameterValue("dateofbirth", dateofbirth)
            ' The local opdate feeds the parameter "opddate", and time feeds "opdtime".
            rpt.SetParameterValue("opddate", opdate)
            rpt.SetParameterValue("weight", weight)
            rpt.SetParameterValue("height", height)
            rpt.SetParameterValue("drconsltant", drconsltant)
            rpt.SetParameterValue("opdtime", time)

            ' The viewer is bound only after every parameter has a value, so the report renders
            ' with the values above.
            CrystalReportViewer1.ReportSource = rpt
            CrystalReportViewer1.Refresh()
            CrystalReportViewer1.Select()

        Catch ex As Exception
            ' Any failure while loading or filling the report ends in this message box, and the
            ' form stays open.
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ReportaBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Validate and EndEdit commit pending control edits into the dataset, so UpdateAll writes
        ' them through the table adapters.
        Me.Validate()
        Me.ReportaBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.Tortanix1DataSet2)
    End Sub
    Private Sub CrystalReportViewer1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles CrystalReportViewer1.KeyDown
        ' Select gives the viewer focus, so Escape is handled here as well as on the form.
        If e.KeyCode = Keys.Escape Then Me.Close()

    End Sub
    Private Sub CrystalReportViewer1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CrystalReportViewer1.Load

    End Sub
End Class
