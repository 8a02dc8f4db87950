' Form whose load handler hides PictureBox1, so the picture box starts out invisible whenever the
' form loads.
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Public Class gstr1retail

    Private Sub gstr1retail_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        PictureBox1.Hide()
    End Sub
End Class
