' Part of the ladgeraccountsingleveg form that attaches a handler with an empty body to the form's
' KeyDown event.
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine
Imports System.Data.SqlClient
Partial Public Class ladgeraccountsingleveg
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Key presses reaching the form are handled here, but with no body they change nothing.
    ''' </summary>
    Private Sub ladgeraccountsingle_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
    End Sub


End Class
