' Shows a birth certificate report in a viewer on this form. On load it fills the reporta table,
' then loads a report file picked on the birthcertificate form and binds it to the filled dataset.
' It keeps the shown document in a field so that it can be disposed of when the form closes.
Imports System.Data.OleDb

Public Class birthcertificateprintview

    Private shownReport As CrystalDecisions.CrystalReports.Engine.ReportDocument

    Private Sub ReportaBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Validate()
        Me.ReportaBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.Tortanix1DataSet)

    End Sub


    Private Sub birthcertificateprintview_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim rp As New CrystalDecisions.CrystalReports.Engine.ReportDocument
        Try

            Dim cb As OleDbCommandBuilder
            Dim ad As OleDbDataAdapter
            Dim q As String

            q = "select * from reporta"
            ad = New OleDbDataAdapter(q, cnt)
            cb = New OleDbCommandBuilder(ad)

            ' Fills the reporta table before binding, so the report reads rows already held in
            ' memory.
            ad.Fill(Me.Tortanix1DataSet.reporta)

            ' Takes the file name from the birthcertificate form's birthcer text, with ".rpt"
            ' added, from the program folder.
            rp.Load(Application.StartupPath & "\" & birthcertificate.birthcer.Text & ".rpt")

            rp.SetDatabaseLogon("admin", "<DB_PASSWORD>")
            rp.SetDataSource(Me.Tortanix1DataSet)
            Me.CrystalReportViewer1.ReportSource = rp
            shownReport = rp
            Me.CrystalReportViewer1.Refresh()


        Catch ex As Exception
            MsgBox(ex.Message)
            ' Disposes of the document only if it never reached the viewer; one already shown is
            ' disposed of on close.
            If rp IsNot shownReport Then rp.Dispose()
        End Try

    End Sub

    ''' <summary>
    ''' Releases the document shown by the viewer once the form has closed.
    ''' </summary>
    Private Sub birthcertificateprintview_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        If shownReport IsNot Nothing Then
            shownReport.Dispose()
            shownReport = Nothing
        End If
    End Sub

End Class
