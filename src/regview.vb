Public Class regview

    ''' <summary>
    ''' Shows the rows the caller has just written to reporta, in the layout the caller names:
    ''' registrationnewerp's format (its Label28) for "REGERP", else registration's (its Label28,
    ''' where the IPD room booking puts "roombooking"). The callers set lblprintsetup after Show,
    ''' so the report is loaded again when it changes.
    ''' </summary>
    Private Sub regview_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load, lblprintsetup.TextChanged
        Try
            Dim rpt As New CrystalDecisions.CrystalReports.Engine.ReportDocument
            Dim ds As New DataSet
            Dim adp As New OleDb.OleDbDataAdapter("select * from reporta", cnt)
            adp.Fill(ds, "reporta")
            If lblprintsetup.Text = "REGERP" Then
                rpt.Load(Application.StartupPath & "\" & registrationnewerp.Label28.Text & ".rpt")
            Else
                rpt.Load(Application.StartupPath & "\" & registration.Label28.Text & ".rpt")
            End If
            rpt.SetDataSource(ds)
            CrystalReportViewer1.ReportSource = rpt
            CrystalReportViewer1.Refresh()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
