''' <summary>
''' Fills the typed dataset from the reporta table, loads a Crystal report named by a label on the
''' sampleentry form, and shows it in the viewer. If settingoption reads Y, it prints at once,
''' refocuses the entry form's date picker and closes.
''' </summary>
Public Class sampleprintview
    ''' <summary>
    ''' Validate and EndEdit must run first so that pending edits reach the dataset before UpdateAll
    ''' saves them.
    ''' </summary>
    Private Sub ReportaBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Validate()
        Me.ReportaBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.Tortanix1DataSet)

    End Sub

    Private Sub sampleprintview_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try
            Dim report As New CrystalDecisions.CrystalReports.Engine.ReportDocument
            ' Releases the report when the form closes, including after an automatic print.
            AddHandler Me.FormClosed, Sub(s As Object, args As FormClosedEventArgs)
                                          report.Close()
                                          report.Dispose()
                                      End Sub
            Dim sql As String = "select * from reporta"
            Dim da As New OleDb.OleDbDataAdapter(sql, connection.cnt)
            Dim cb As New OleDb.OleDbCommandBuilder(da)
            da.Fill(Tortanix1DataSet.reporta)
            ' The path is the startup folder plus the label text plus .rpt.
            report.Load(Application.StartupPath + "\" + sampleentry.Label23.Text + ".rpt")
            report.SetDatabaseLogon("admin", "YOUR_DB_PASSWORD")
            report.SetDataSource(Tortanix1DataSet)
            CrystalReportViewer1.ReportSource = report
            Me.CrystalReportViewer1.Refresh()
            connection.cmd = New OleDb.OleDbCommand("select samplefastprint from settingoption", connection.cnt)
            connection.reader = connection.cmd.ExecuteReader
            Try
            While connection.reader.Read
                If connection.reader.Item(0) = "Y" Then
                    Me.CrystalReportViewer1.PrintReport()
                    sampleentry.DATETIMEPIKER1testbooking.Select()
                    Me.Close()
                End If
            End While
            Finally
            ' Closes the shared reader even when printing throws, before the outer Catch shows the
            ' message.
            connection.reader.Close()
            End Try

        Catch ex As Exception
            MsgBox(ex.Message())
        End Try
    End Sub
End Class
