' Fills the reporta table of the typed data set from the database when the form loads, then binds
' a testbookingprintrpt report to that data set and shows it in the viewer.
Imports System.Data.OleDb
Public Class testbookingpreview

    Private Sub ReportaBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Validate()
        Me.ReportaBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.Tortanix1DataSet)

    End Sub

    Private Sub testbookingpreview_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim str As String
        str = "select * from reporta"
        Dim da As New OleDbDataAdapter(str, cnt)
        Dim ds As New OleDbCommandBuilder(da)
        ' Fill must run before SetDataSource, so that the report reads the loaded rows rather than
        ' an empty table.
        da.Fill(Tortanix1DataSet.reporta)

        Dim rpt As New testbookingprintrpt
        rpt.SetDatabaseLogon("admin", "<db-password>")
        rpt.SetDataSource(Tortanix1DataSet)
        Me.CrystalReportViewer1.ReportSource = rpt

    End Sub
    Private Sub CrystalReportViewer1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CrystalReportViewer1.Load

    End Sub
End Class
