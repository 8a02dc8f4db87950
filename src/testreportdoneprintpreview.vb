Public Class testreportdoneprintpreview

    ''' <summary>
    ''' Shows the rows the caller has just written to reporta.
    ''' </summary>
    Private Sub testreportdoneprintpreview_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Dim rpt As New testreportdoneprintrpt1
            Dim ds As New DataSet
            Dim adp As New OleDb.OleDbDataAdapter("select * from reporta", cnt)
            adp.Fill(ds, "reporta")
            rpt.SetDataSource(ds)
            CrystalReportViewer1.ReportSource = rpt
            CrystalReportViewer1.Refresh()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
