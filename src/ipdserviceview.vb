' Fills the reporta table of the typed dataset, loads a Crystal report file named after the format
' picked on the ipdservice form, and shows it in the viewer. The ReportDocument in cr stays open
' until the form closes or loading fails. In either case CloseReport releases it.
Imports System.Data.OleDb

Public Class ipdserviceview

    Private Sub ReportaBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Validate and EndEdit commit pending edits to the dataset before UpdateAll writes them to
        ' the database.
        Me.Validate()
        Me.ReportaBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.Tortanix1DataSet)

    End Sub

    Private cr As CrystalDecisions.CrystalReports.Engine.ReportDocument

    Private Sub ipdserviceview_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            cr = New CrystalDecisions.CrystalReports.Engine.ReportDocument
            Dim SQLstring = "select * from reporta"
            Dim MyCommand As New OleDbDataAdapter(SQLstring, cnt)
            Dim MyBuilder As New OleDbCommandBuilder(MyCommand) ' สร้าง Command
            ' The table is filled before SetDataSource, so the report is bound to rows that are
            ' already loaded.
            MyCommand.Fill(Me.Tortanix1DataSet.reporta)
            ' For example, the format name Bill gives the file Bill.rpt in the startup folder.
            cr.Load(Application.StartupPath & "\" & ipdservice.cmbformatname.Text & ".rpt")
            cr.SetDatabaseLogon("admin", "YOUR_DB_PASSWORD")
            cr.SetDataSource(Tortanix1DataSet)
            CrystalReportViewer1.ReportSource = cr
            CrystalReportViewer1.Refresh()
        Catch ex As Exception
            MsgBox(ex.Message)
            ' The viewer is detached before CloseReport disposes the document it shows.
            CrystalReportViewer1.ReportSource = Nothing
            CloseReport()

        End Try
    End Sub

    Private Sub ipdserviceview_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        CrystalReportViewer1.ReportSource = Nothing
        CloseReport()
    End Sub

    Private Sub CloseReport()
        If cr IsNot Nothing Then
            cr.Close()
            cr.Dispose()
            ' Clearing cr makes a second call do nothing, such as FormClosed running after a
            ' failed load.
            cr = Nothing
        End If
    End Sub
End Class
