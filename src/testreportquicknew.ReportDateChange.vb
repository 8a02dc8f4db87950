' Part of the testreportquicknew form; it attaches a handler to the txtreportdate control's
' ValueChanged event through Handles.
Imports System.Data.SqlClient
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared

Partial Public Class testreportquicknew
    Inherits System.Windows.Forms.Form

    Private Sub txtreportdate_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txtreportdate.ValueChanged

    End Sub


End Class
