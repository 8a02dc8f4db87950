Imports System.Data.OleDb

Public Class birthcertificateprintview


    Private Sub ReportaBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Validate()
        Me.ReportaBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.Tortanix1DataSet)

    End Sub


    Private Sub birthcertificateprintview_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try

            Dim cb As OleDbCommandBuilder
            Dim ad As OleDbDataAdapter
            Dim rp As New CrystalDecisions.CrystalReports.Engine.ReportDocument
            Dim q As String

            q = "select * from reporta"
            ad = New OleDbDataAdapter(q, cnt)
            cb = New OleDbCommandBuilder(ad)

            ad.Fill(Me.Tortanix1DataSet.reporta)

            ' The layout file must sit in the program folder and be named after the picked text
            ' plus ".rpt"; if it fails to load, the viewer keeps the embedded layout.
            rp.Load(Application.StartupPath & "\" & birthcertificate.birthcer.Text & ".rpt")

            rp.SetDatabaseLogon("admin", "<DB_PASSWORD>")
            rp.SetDataSource(Me.Tortanix1DataSet)
            Me.CrystalReportViewer1.ReportSource = rp
            Me.CrystalReportViewer1.Refresh()


        Catch ex As Exception
            ' Any failure only shows its message; the form still opens.
            MsgBox(ex.Message)
        End Try

    End Sub

End Class
