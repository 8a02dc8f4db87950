' Builds a printable discharge summary by loading a Crystal Reports template and filling its
' parameters with text read directly from controls on the homepage and dischargesummary forms.
' Clinic details come from homepage and patient details from dischargesummary, and each value is
' passed to the template under its own named parameter. The medication grid is folded into one
' newline-separated string per column, so each parameter carries one line per grid row. Label1
' must already hold the template name when Load runs, and the report document stays open until the
' form closes.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports System.Data.SqlClient
Public Class defultdischargesummaryprint
    ''' <summary>
    ''' Shared by Load, which loads and fills it, and FormClosed, which closes and disposes it, so
    ''' it lives exactly as long as the form.
    ''' </summary>
    Dim rpt As New ReportDocument
    Dim sharepath, pathname As String

    Private Sub defultprintnew_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Both controls start hidden; RichTextBox1 only becomes visible through CheckBox1.
        RichTextBox1.Hide()
        GroupBox1.Hide()
        Try
            ' The template is resolved by file name beside the executable; for example, a Label1
            ' text of "summary" loads StartupPath\summary.rpt. A missing or unreadable file
            ' throws, the Catch block shows the message, and the viewer stays empty.
            rpt.Load(Application.StartupPath & "\" & Label1.Text & ".rpt")
            ' Every accumulator starts empty, so appending gives just the control's text followed
            ' by a line break.
            Dim cnametxt As String = ""
            Dim cadd1txt As String = ""
            Dim cadd2txt As String = ""
            Dim cmobile1txt As String = ""
            Dim nametxt As String = ""
            Dim agetxt As String = ""
            Dim consultanttxt As String = ""
            Dim gendertxt As String = ""
            Dim admitdatetxt As String = ""
            Dim addresseditxt As String = ""
            Dim uhidtxt As String = ""
            Dim roomtxt As String = ""
            Dim dischargedatetxt As String = ""
            Dim admittimetxt As String = ""
            Dim dischargetimetxt As String = ""
            Dim disgnosistxt As String = ""
            Dim historytxt As String = ""
            Dim ceremarkstxt As String = ""
            Dim investigationtxt As String = ""
            Dim treatmentgiventxt As String = ""
            Dim conditionofdisctxt As String = ""
            Dim furtheradvicetxt As String = ""
            Dim anesthesiatxt As String = ""
            Dim surgerytxt As String = ""
            Dim hospitalcoursetxt As String = ""
            Dim medicinenametxt As String = ""
            Dim daystxt As String = ""
            Dim txtusemedicineet As String = ""
            Dim txtusemedicinehindiet As String = ""
            Dim doseetxt As String = ""
            Dim fathernameet As String = ""
            Dim patientmob1et As String = ""
            Dim dischargestatusetx As String = ""
            ' Each single-value parameter therefore ends with a trailing vbNewLine, so a name
            ' typed as "ABC" reaches the report as "ABC" plus a line break.
            cnametxt = cnametxt & homepage.Label7.Text & vbNewLine
            cadd1txt = cadd1txt & homepage.Labeladd1.Text & vbNewLine
            cadd2txt = cadd2txt & homepage.Labeladd2.Text & vbNewLine
            cmobile1txt = cmobile1txt & homepage.lblmobileno1.Text & vbNewLine
            nametxt = nametxt & dischargesummary.txtname.Text & vbNewLine
            agetxt = agetxt & dischargesummary.txtage.Text & vbNewLine
            consultanttxt = consultanttxt & dischargesummary.cmbconsultant.Text & vbNewLine
            gendertxt = gendertxt & dischargesummary.txtgender.Text & vbNewLine
            admitdatetxt = admitdatetxt & dischargesummary.txtadmitdate.Text & vbNewLine
            addresseditxt = addresseditxt & dischargesummary.txtaddress.Text & vbNewLine
            uhidtxt = uhidtxt & dischargesummary.txtregno.Text & vbNewLine
            roomtxt = roomtxt & dischargesummary.txtroomname.Text & vbNewLine
            dischargedatetxt = dischargedatetxt & dischargesummary.DateTimePicker1disch.Text & vbNewLine
            admittimetxt = admittimetxt & dischargesummary.txtadmittime.Text & vbNewLine
            dischargetimetxt = dischargetimetxt & dischargesummary.txtdischargetime.Text & vbNewLine
            disgnosistxt = disgnosistxt & dischargesummary.RichTextBoxdisgnosis.Text & vbNewLine
            historytxt = historytxt & dischargesummary.RichTextBoxhistory.Text & vbNewLine
            ceremarkstxt = ceremarkstxt & dischargesummary.RichTextBoxce.Text & vbNewLine
            investigationtxt = investigationtxt & dischargesummary.RichTextBox1casetype.Text & vbNewLine
            treatmentgiventxt = treatmentgiventxt & dischargesummary.RichTextBox1treatmentgiven.Text & vbNewLine
            conditionofdisctxt = conditionofdisctxt & dischargesummary.RichTextBox2conditiondisc.Text & vbNewLine
            furtheradvicetxt = furtheradvicetxt & dischargesummary.RichTextBox3furtheradvice.Text & vbNewLine
            anesthesiatxt = anesthesiatxt & dischargesummary.RichTextBox1anesthesia.Text & vbNewLine
            surgerytxt = surgerytxt & dischargesummary.RichTextBox1surgery.Text & vbNewLine
            hospitalcoursetxt = hospitalcoursetxt & dischargesummary.RichTextBox1hospitalcourse.Text & vbNewLine
            fathernameet = fathernameet & dischargesummary.txtparentname.Text & vbNewLine
            patientmob1et = patientmob1et & dischargesummary.txtpatientmob.Text & vbNewLine
            dischargestatusetx = dischargestatusetx & dischargesummary.txtdischargestatus.Text & vbNewLine
            If dischargesummary.DataGridView1diagnocis.Rows.Count > 0 Then
                For i As Integer = 0 To dischargesummary.DataGridView1diagnocis.Rows.Count - 1

                    ' A cell whose Value is Nothing concatenates as an empty string in VB, so the
                    ' row still contributes a blank line and alignment with the other columns is
                    ' kept.
                    medicinenametxt = medicinenametxt & dischargesummary.DataGridView1diagnocis.Rows(i).Cells(1).Value & vbNewLine
                    daystxt = daystxt & dischargesummary.DataGridView1diagnocis.Rows(i).Cells(2).Value & vbNewLine
                    txtusemedicineet = txtusemedicineet & dischargesummary.DataGridView1diagnocis.Rows(i).Cells(3).Value & vbNewLine
                    doseetxt = doseetxt & dischargesummary.DataGridView1diagnocis.Rows(i).Cells(4).Value & vbNewLine
                    txtusemedicinehindiet = txtusemedicinehindiet & dischargesummary.DataGridView1diagnocis.Rows(i).Cells(10).Value & vbNewLine

                Next
            End If


            ' Parameter names must match the ones defined in the template. A name the template
            ' does not define raises an exception, which ends the remaining assignments and is
            ' reported by the Catch block.
            rpt.SetParameterValue("companyname", cnametxt)
            rpt.SetParameterValue("companyadd1", cadd1txt)
            rpt.SetParameterValue("companyadd2", cadd2txt)
            rpt.SetParameterValue("companymob1", cmobile1txt)
            rpt.SetParameterValue("patientname", nametxt)
            rpt.SetParameterValue("patientage", agetxt)
            rpt.SetParameterValue("refby", consultanttxt)
            rpt.SetParameterValue("gender", gendertxt)
            rpt.SetParameterValue("admitdate", admitdatetxt)
            rpt.SetParameterValue("address1", addresseditxt)
            rpt.SetParameterValue("uhidno", uhidtxt)
            rpt.SetParameterValue("roomno", roomtxt)
            rpt.SetParameterValue("discdate", dischargedatetxt)
            rpt.SetParameterValue("admittime", admittimetxt)
            rpt.SetParameterValue("disctime", dischargetimetxt)
            rpt.SetParameterValue("diagnosis", disgnosistxt)
            rpt.SetParameterValue("patienthistory", historytxt)
            rpt.SetParameterValue("ceremarks", ceremarkstxt)
            rpt.SetParameterValue("INVESTIGATION", investigationtxt)
            rpt.SetParameterValue("treatmentgiven", treatmentgiventxt)
            rpt.SetParameterValue("condictionofdisc", conditionofdisctxt)
            rpt.SetParameterValue("furtheradvice", furtheradvicetxt)
            rpt.SetParameterValue("surgery", surgerytxt)
            rpt.SetParameterValue("anesthesia", anesthesiatxt)
            rpt.SetParameterValue("hospitalcourse", hospitalcoursetxt)
            ' The five grid-derived strings are passed as whole multi-line values rather than as
            ' separate records, so the template shows them as stacked lines.
            rpt.SetParameterValue("medicinename", medicinenametxt)
            rpt.SetParameterValue("daystotal", daystxt)
            rpt.SetParameterValue("usemedicine", txtusemedicineet)
            rpt.SetParameterValue("usemedicinehindi", txtusemedicinehindiet)
            rpt.SetParameterValue("dosetotal", doseetxt)
            rpt.SetParameterValue("parentname", fathernameet)
            rpt.SetParameterValue("patientmob1", patientmob1et)
            rpt.SetParameterValue("dischargestatus", dischargestatusetx)

            ' The source is assigned only after every parameter is set, so the viewer renders with
            ' the filled values instead of prompting for them.
            CrystalReportViewer1.ReportSource = rpt
            CrystalReportViewer1.Refresh()
        Catch ex As Exception
            ' Any failure while loading, reading controls or setting parameters ends up here; the
            ' form stays open with whatever the viewer already showed.
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ReportaBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Validate()
        Me.ReportaBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.Tortanix1DataSet2)

    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        ' Toggles the extra text box so that it is visible exactly while the box is checked.
        If CheckBox1.Checked = True Then
            RichTextBox1.Show()
        Else
            RichTextBox1.Hide()
        End If
    End Sub

    Private Sub defultdischargesummaryprint_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles Me.FormClosed
        ' Close releases the loaded template before Dispose frees the document; rpt cannot be
        ' reused afterwards, so the form is not meant to show a report again after closing.
        rpt.Close()
        rpt.Dispose()
    End Sub
End Class
