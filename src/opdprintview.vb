Public Class opdprintview

    ''' <summary>
    ''' Shows the rows the caller has just written to reporta.
    ''' </summary>
    Private Sub opdprintview_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Dim rpt As New CrystalDecisions.CrystalReports.Engine.ReportDocument
            Dim ds As New DataSet
            Dim adp As New OleDb.OleDbDataAdapter("select * from reporta", cnt)
            adp.Fill(ds, "reporta")
            ' The OPD slip layout shipped beside the program (opd.rpt), filled from reporta as the
            ' callers left it.
            rpt.Load(Application.StartupPath & "\opd.rpt")
            rpt.SetDataSource(ds)
            CrystalReportViewer1.ReportSource = rpt
            CrystalReportViewer1.Refresh()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
