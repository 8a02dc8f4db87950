' Loads the report layout named by Label1 from the startup folder and fills its parameters from
' labels on homepage and lanviniapathoerp and from fields and the result grid on
' testreportfindingsingle. Before that, it looks up the remarks for the current test and writes
' them into testreportfindingsingle.RichTextBox2, which is later read back as a report parameter.
' Each parameter is a string ending in vbCrLf. The grid columns become one line per row, so the
' parameter, value, unit and range columns line up row by row. The ReportDocument field is used by
' both the load and close handlers.
Imports CrystalDecisions.CrystalReports.Engine

''' <summary>
''' Fills and shows one test's report from the values on testreportfindingsingle, homepage and
''' lanviniapathoerp, so those forms must already hold the patient, test and result data.
''' </summary>
Public Class pathoprinterp
    ''' <summary>
    ''' Created with the form and released in FormClosed, so one form instance drives exactly one
    ''' report.
    ''' </summary>
    Dim rpt As New ReportDocument
    Dim sharepath As String 'unused
    Dim remarksprint As String
    Dim pathname As String
    Private Sub defultprintnew_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.GroupBox1.Hide()
        Try
            Dim iii As Integer
            ' OleDb binds "?" placeholders by position, so the "@testgroup" name is only a label
            ' and the order of AddWithValue calls is what counts.
            cmd = New OleDb.OleDbCommand("select testremarks from testremarks where testgroup=?", cnt)
            cmd.Parameters.AddWithValue("@testgroup", testreportfindingsingle.txttestname.Text)
            reader = cmd.ExecuteReader
            ' Each matching row overwrites RichTextBox2, so the last row wins. A database null
            ' becomes "-". With no matching row the box keeps whatever text it already held.
            While reader.Read
                If IsDBNull(reader.Item(0)) = True Then
                    testreportfindingsingle.RichTextBox2.Text = "-"
                Else
                    testreportfindingsingle.RichTextBox2.Text = reader.Item(0)
                End If
            End While
            reader.Close()
            ' The file name comes from Label1.Text, so it must be set before the form loads. For
            ' example, "CBC" loads StartupPath\CBC.rpt. A missing file throws and is reported by
            ' the Catch below.
            rpt.Load(Application.StartupPath & "\" & Label1.Text & ".rpt")

            Dim rpt2companyname As String = ""
            Dim rpt2companyadd1 As String = ""
            Dim rpt2companyadd2 As String = ""
            Dim rpt2companymob1 As String = ""
            Dim rpt2patientname As String = ""
            Dim rpt12patientage As String = ""
            Dim rpt12refby As String = ""
            Dim rpt12gender As String = ""
            Dim rpt12address1 As String = ""
            Dim rpt12address2 As String = ""
            Dim rpt12entryedate As String = ""
            Dim rpt12reportdate As String = ""
            Dim rpt12testname As String = ""
            Dim rpt12testparameter As String = ""
            Dim rpt12resultvalue As String = ""
            Dim rpt12unitname As String = ""
            Dim rpt12normalrange As String = ""
            Dim rpt12patientregno As String = ""
            Dim rpt12testremarks As String = ""
            Dim rpt12testgroupname As String = ""
            Dim rpt12resultvaluedesign As String = ""
            Dim rpt12resultvaluearrow As String = ""

            ' Every value is appended to an empty string and then followed by vbCrLf, so each
            ' single-value parameter ends with a line break.
            rpt2companyname = rpt2companyname & homepage.Label7.Text & vbCrLf
            rpt2companyadd1 = rpt2companyadd1 & lanviniapathoerp.Label2.Text & vbCrLf

            rpt2companyadd2 = rpt2companyadd2 & homepage.Labeladd2.Text & vbCrLf
            rpt2companymob1 = rpt2companymob1 & lanviniapathoerp.Label3.Text & vbCrLf
            rpt2patientname = rpt2patientname & testreportfindingsingle.txtpatient.Text & vbCrLf
            rpt12address1 = rpt12address1 & testreportfindingsingle.txtaddress.Text & vbCrLf

            rpt12address2 = rpt12address2 & testreportfindingsingle.txtaddress.Text & vbCrLf
            rpt12refby = rpt12refby & testreportfindingsingle.txtrefby.Text & vbCrLf

            rpt12entryedate = rpt12entryedate & testreportfindingsingle.txtcollectiondate.Text & vbCrLf
            rpt12reportdate = rpt12reportdate & testreportfindingsingle.txtreportdate.Text & vbCrLf
            rpt12patientage = rpt12patientage & testreportfindingsingle.txtage.Text & vbCrLf
            rpt12gender = rpt12gender & testreportfindingsingle.txtgender.Text & vbCrLf
            rpt12testname = rpt12testname & testreportfindingsingle.txttestname.Text & vbCrLf
            rpt12patientregno = rpt12patientregno & testreportfindingsingle.txtregno.Text & vbCrLf
            rpt12testgroupname = rpt12testgroupname & testreportfindingsingle.txtgroupname.Text & vbCrLf
            ' This must follow the remarks query above, because that query is what fills
            ' RichTextBox2.
            rpt12testremarks = rpt12testremarks & testreportfindingsingle.RichTextBox2.Text & vbCrLf


            ' Cells are read by fixed column index (0, 2, 8, 1, 14, 11), so reordering the grid's
            ' columns changes what the report shows. For example, rows Hb/13.5 and WBC/7000 give
            ' testparameter "Hb" & vbCrLf & "WBC" & vbCrLf and resultvalue "13.5" & vbCrLf &
            ' "7000" & vbCrLf. An empty cell concatenates as an empty line, which keeps the rows
            ' aligned.
            For iii = 0 To testreportfindingsingle.DataGridView1result.Rows.Count - 1
                rpt12testparameter = rpt12testparameter & testreportfindingsingle.DataGridView1result.Rows(iii).Cells(0).Value & vbCrLf
                rpt12resultvalue = rpt12resultvalue & testreportfindingsingle.DataGridView1result.Rows(iii).Cells(2).Value & vbCrLf
                rpt12unitname = rpt12unitname & testreportfindingsingle.DataGridView1result.Rows(iii).Cells(8).Value & vbCrLf
                rpt12normalrange = rpt12normalrange & testreportfindingsingle.DataGridView1result.Rows(iii).Cells(1).Value & vbCrLf
                rpt12resultvaluedesign = rpt12resultvaluedesign & testreportfindingsingle.DataGridView1result.Rows(iii).Cells(14).Value & vbCrLf
                rpt12resultvaluearrow = rpt12resultvaluearrow & testreportfindingsingle.DataGridView1result.Rows(iii).Cells(11).Value & vbCrLf

            Next

            ' Each name must match a parameter defined in the loaded .rpt; an unknown name throws
            ' and the remaining steps are skipped.
            rpt.SetParameterValue("companyname", rpt2companyname)
            rpt.SetParameterValue("companyadd1", rpt2companyadd1)
            rpt.SetParameterValue("companyadd2", rpt2companyadd2)
            rpt.SetParameterValue("companymob1", rpt2companymob1)
            rpt.SetParameterValue("patientname", rpt2patientname)
            rpt.SetParameterValue("patientage", rpt12patientage)
            rpt.SetParameterValue("refby", rpt12refby)
            rpt.SetParameterValue("gender", rpt12gender)
            rpt.SetParameterValue("address1", rpt12address1)
            rpt.SetParameterValue("address2", rpt12address2)
            rpt.SetParameterValue("entryedate", rpt12entryedate)
            rpt.SetParameterValue("reportdate", rpt12reportdate)
            rpt.SetParameterValue("testname", rpt12testname)
            rpt.SetParameterValue("testparameter", rpt12testparameter)
            rpt.SetParameterValue("resultvalue", rpt12resultvalue)
            rpt.SetParameterValue("unitname", rpt12unitname)
            rpt.SetParameterValue("normalrange", rpt12normalrange)
            rpt.SetParameterValue("patientregno", rpt12patientregno)
            rpt.SetParameterValue("testremarks", rpt12testremarks)
            rpt.SetParameterValue("testgroupname", rpt12testgroupname)
            rpt.SetParameterValue("resultvaluedesign", rpt12resultvaluedesign)
            rpt.SetParameterValue("resultvaluearrow", rpt12resultvaluearrow)


            ' The viewer is given the report only after all parameters are set, so it does not
            ' prompt for missing values.
            Me.CrystalReportViewer1.ReportSource = rpt
            Me.CrystalReportViewer1.Refresh()

        Catch ex As Exception
            ' Any failure above only shows its message, and the form stays open.
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ReportaBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Validate commits the focused control's value and EndEdit pushes pending binding edits,
        ' so UpdateAll writes the latest changes.
        Me.Validate()
        Me.ReportaBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.Tortanix1DataSet2)

    End Sub

    Private Sub pathoprinterp_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles MyBase.FormClosed
        ' Close releases the loaded report and Dispose frees the document, so reopening the form
        ' starts from a fresh ReportDocument.
        rpt.Close()
        rpt.Dispose()
    End Sub
End Class
