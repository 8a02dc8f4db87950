' Shows a Crystal report over all rows of the reporta table. On load the rows fill
' Tortanix1DataSet, the .rpt named by ipdservice.Label13dis.Text is loaded from the startup folder
' and bound to the viewer, and on close the report document is released.
Imports System
Imports System.DateTime
Imports System.Data.OleDb
Public Class ipdserviceviewdatewise
    Private crystal As CrystalDecisions.CrystalReports.Engine.ReportDocument

    Private Sub ReportaBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Validate()
        ' Validate and EndEdit commit any pending edit to the binding source so that UpdateAll
        ' writes it.
        Me.ReportaBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.Tortanix1DataSet)

    End Sub
   
    Private Sub ipdserviceview_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            crystal = New CrystalDecisions.CrystalReports.Engine.ReportDocument
            Dim sqlstring As String = ""
            sqlstring = "select * from reporta"
            Dim adp As New OleDb.OleDbDataAdapter(sqlstring, cnt)
            Dim cb As New OleDb.OleDbCommandBuilder(adp)

            adp.Fill(Tortanix1DataSet.reporta)
            ' The report file name is read from the label's text, so that label must already hold
            ' a report name when this form loads.
            crystal.Load(Application.StartupPath & "\" & ipdservice.Label13dis.Text & ".rpt")
            crystal.SetDatabaseLogon("admin", "<DATABASE_PASSWORD>")
            crystal.SetDataSource(Tortanix1DataSet)
            CrystalReportViewer1.ReportSource = crystal
            CrystalReportViewer1.Refresh()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub ipdserviceview_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        If crystal IsNot Nothing Then
            crystal.Close()
            crystal.Dispose()
            crystal = Nothing
        End If
    End Sub

End Class
