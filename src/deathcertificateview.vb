' The form fills the reporta table over the shared OLE DB connection and loads a .rpt file named
' by another form's text box. It then binds that report to the dataset and shows it in the viewer.
Imports System.Data.OleDb
Imports System
Imports system.Drawing
Public Class deathcertificateview
    ''' <summary>
    ''' Validate, then EndEdit, so the current row's edits reach the dataset before UpdateAll writes
    ''' them.
    ''' </summary>
    Private Sub ReportaBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Validate()
        Me.ReportaBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.Tortanix1DataSet)

    End Sub


    Private Sub deathcertificateview_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try
            Dim cmd As OleDbCommandBuilder
            Dim da As OleDbDataAdapter
            Dim report As New CrystalDecisions.CrystalReports.Engine.ReportDocument
            Dim str As String
            str = "select * from reporta"
            da = New OleDbDataAdapter(str, connection.cnt)
            ' The builder derives insert, update and delete commands from the select text.
            cmd = New OleDbCommandBuilder(da)
            da.Fill(Tortanix1DataSet.reporta)
            ' A name of "cert1" loads StartupPath\cert1.rpt.
            report.Load(Application.StartupPath & "\" & deathcertificate.deathcer.Text & ".rpt")
            report.SetDatabaseLogon("admin", "YOUR_DB_PASSWORD")
            report.SetDataSource(Tortanix1DataSet)
            CrystalReportViewer1.ReportSource = report
            CrystalReportViewer1.Refresh()
        Catch ex As Exception
            ' Any load or fill failure is only shown as a message.
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
