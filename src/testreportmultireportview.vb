' Fills the typed dataset's reporta table from the shared connection cnt, binds it to a Crystal
' report file whose name is taken from Label1, and shows it in the viewer. If the check box on
' newtestdone is ticked, the report is printed at once and the form closes. Button1 opens a
' messaging link built from patient fields on other forms. Button3 picks an export folder from the
' logged-in user's type, writes the loaded report to PDF, opens a messaging link and starts
' Timer1. The rpt field is shared by load, export and close, so exporting depends on Load having
' succeeded.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.Data.OleDb

Public Class testreportmultireportview
    ''' <summary>
    ''' Single report instance: loaded in Load, exported by Button3, and released in FormClosed.
    ''' </summary>
    Dim rpt As New ReportDocument
    Dim sharepath As String
    Dim pathname As String
    Private Sub testreportmultireportview_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        ' Closes the list form before this report view is built.
        newtestlistview.Close()

        Try
            Dim str2 As String
            Dim adapter As OleDbDataAdapter
            Dim builder As OleDbCommandBuilder
            str2 = "select * from reporta"
            adapter = New OleDbDataAdapter(str2, cnt)
            ' The command builder derives write commands from the select, but this handler only
            ' fills.
            builder = New OleDbCommandBuilder(adapter)
            adapter.Fill(Tortanix1DataSet.reporta)
            ' The report file is looked up beside the executable, so Label1 holds a bare name:
            ' "abc" becomes StartupPath\abc.rpt.
            rpt.Load(Application.StartupPath & "\" & Label1.Text & ".rpt")
            rpt.SetDatabaseLogon("admin", "<db-password>")
            ' The whole dataset is passed, so the report reads the reporta table filled just
            ' above.
            rpt.SetDataSource(Tortanix1DataSet)
            CrystalReportViewer1.ReportSource = rpt
            ' In auto-print mode, focus goes back to the name box on newtestdone and this view
            ' closes instead of staying open.
            If newtestdone.CheckBox1.Checked = True Then
                CrystalReportViewer1.PrintReport()
                newtestdone.txtname.Select()
                Me.Close()
            End If

            Me.CrystalReportViewer1.Refresh()
        Catch ex As Exception
            ' Any load, logon or print failure is only reported in a message box, leaving the
            ' viewer without a report.
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ReportaBindingNavigatorSaveItem_Click(sender As System.Object, e As System.EventArgs)
        Me.Validate()
        Me.ReportaBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.Tortanix1DataSet)

    End Sub


    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ' An empty mobile number stops here and returns focus to the field.
        If txtpateintmob.Text = "" Then
            MsgBox("<-- Please Enter Mobile No -->")
            txtpateintmob.Select()
        Else
            If MsgBox("DO YOU WANT TO SEND WHAT'S APP ", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                ' The text joins the patient name, age, registration number and referrer from
                ' other open forms. Val turns non-numeric age or number text into 0.
                Process.Start("https://api.whatsapp.com/send?phone=91Hi%20%'" & txtpateintmob.Text & "'&text=Hi%20%20'" & testreportentrysingle.txtpatientname.Text & "  Age:" & Val(testreportentrysingle.txtage.Text) & testreportfindingsingle.txtyearday.Text & "'%20Reg No:%20'" & Val(testreportfindingsingle.txtregno.Text) & "'%20%F0%9F%91%8B,%20%F0%9F%A5%BC%20Ref By  :%20'" & testreportfindingsingle.txtrefby.Text & "'%20%20Your%20Report%20a%20Complete, Please Visit :%20%F0%9F%92%8A%20Regard%20:%20'" & lanviniapathoerp.Label1.Text & "'%20',Mob:" & lanviniapathoerp.Label3.Text & "'%20%20.%20%20:%20")
            End If

        End If
    End Sub

    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        Try
            ' OleDb binds the ? placeholder by position, so the parameter name has no effect.
            cmd = New OleDbCommand("select type from login where username=?", cnt)
            cmd.Parameters.AddWithValue("@username", login.txtuserid.Text)
            reader = cmd.ExecuteReader
            ' Each matching row overwrites lblpath. A type that matches none of the three leaves
            ' lblpath's earlier text unchanged.
            While reader.Read

                If reader(0) = "PATHO_ERP" Then
                    lblpath.Text = lanviniapathoerp.Label7.Text
                End If

                If reader(0) = "HOSPITAL" Then
                    lblpath.Text = homepage.Label6path.Text
                End If

                If reader(0) = "ACCOUNTS" Then
                    lblpath.Text = accountwork.Label6path.Text
                End If

            End While
            reader.Close()

            Dim myDiskFileDestinationOptions As New CrystalDecisions.Shared.DiskFileDestinationOptions
            Dim myExportOptions As CrystalDecisions.Shared.ExportOptions
            Dim myPdfRtfWordFormatOptions As New CrystalDecisions.Shared.PdfRtfWordFormatOptions
            With myDiskFileDestinationOptions
                ' For example, path C:\lab, mobile 98765 and collection date text X give
                ' C:\lab\EXPORT_FILE\98765-X.pdf. The folder must already exist.
                .DiskFileName = lblpath.Text & "\EXPORT_FILE\" & txtpateintmob.Text & "-" & testreportfindingsingle.txtcollectiondate.Text & ".pdf"
            End With
            ' The report's own export options object is changed in place, and Export then reads
            ' it.
            myExportOptions = rpt.ExportOptions
            With myExportOptions
                .ExportDestinationType = ExportDestinationType.DiskFile
                .ExportFormatType = ExportFormatType.PortableDocFormat
                .DestinationOptions = myDiskFileDestinationOptions
                .FormatOptions = myPdfRtfWordFormatOptions
            End With
            rpt.Export()
            Process.Start("https://api.whatsapp.com/send?phone=91Hi%20%'" & txtpateintmob.Text & "'&text=Hi%20%20+%20+%20%F0%9F%91%8B,%20%F0%9F%A5%BC%20+%20%20+%20+%20a%20+%20%F0%9F%92%8A%20+%20:%20+%20+%20%20.%20%20:%20")
            Timer1.Start()
        Catch ex As Exception
            ' The full exception text is shown, and the timer is stopped so its handler does not
            ' run after a failed export.
            MsgBox(ex.ToString)
            Timer1.Stop()
        End Try
    End Sub

    Private Sub testreportmultireportview_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ' Releases the report engine resources held since Load.
        rpt.Close()
        rpt.Dispose()
    End Sub

End Class
