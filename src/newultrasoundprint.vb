Public Class newultrasoundprint

    ''' <summary>
    ''' Shows the rows the caller has just written to reporta.
    ''' </summary>
    Private Sub newultrasoundprint_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Dim rpt As New CrystalDecisions.CrystalReports.Engine.ReportDocument
            Dim ds As New DataSet
            Dim adp As New OleDb.OleDbDataAdapter("select * from reporta", cnt)
            adp.Fill(ds, "reporta")
            ' The caller names the layout in Label1 before opening this view.
            rpt.Load(Application.StartupPath & "\" & Label1.Text & ".rpt")
            rpt.SetDataSource(ds)
            CrystalReportViewer1.ReportSource = rpt
            CrystalReportViewer1.Refresh()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
