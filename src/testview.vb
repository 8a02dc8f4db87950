Imports System.Data.OleDb
Public Class testview

    ''' <summary>
    ''' Order matters: Validate commits the focused control's pending value, EndEdit pushes the
    ''' current row into the dataset, and only then does UpdateAll write those changes back.
    ''' </summary>
    Private Sub ReportaBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Validate()
        Me.ReportaBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.Tortanix1DataSet)

    End Sub

    Private Sub testview_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim SQL As String
        Dim DataAdapter1 As OleDbDataAdapter
        Dim DataAdapter2 As OleDbCommandBuilder

        SQL = "select * from reporta"
        DataAdapter1 = New OleDbDataAdapter(SQL, cnt)
        DataAdapter2 = New OleDbCommandBuilder(DataAdapter1)
        ' Loads every reporta row into the dataset table that the report below reads.
        DataAdapter1.Fill(Tortanix1DataSet.reporta)
        Dim cryRpt As New testrpt
        cryRpt.SetDatabaseLogon("admin", "DB_PASSWORD_PLACEHOLDER")
        ' The report reads the already filled dataset, so the fill must come first.
        cryRpt.SetDataSource(Tortanix1DataSet)
        CrystalReportViewer1.ReportSource = cryRpt

    End Sub
End Class
