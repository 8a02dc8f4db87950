' Looks up a contact value for the report's doctor or patient when ComboBox3 changes and shows it
' in Label18. It uses the class's shared cmd, reader and cnt connection, which must already be
' open before the handler runs. Each branch closes its reader, even on failure, so the connection
' can take the next query.
Imports System.Data.OleDb

Imports System.Drawing.Printing
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine
Partial Public Class testreportfindingsingle
    Inherits System.Windows.Forms.Form

    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents Label18 As System.Windows.Forms.Label

    Private Sub txttestname_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txttestname.TextChanged

    End Sub

    Private Sub ComboBox3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox3.SelectedIndexChanged
        ' Label18 is reset to "." first, so it stays "." when no row matches; when several rows
        ' match, the loop leaves the last one.
        If ComboBox3.Text = "Doctor" Then
            Try
                Label18.Text = "."
                cmd = New OleDbCommand("select mob2 from doctornameentry where doctorname=?", cnt)
                ' OleDb binds "?" placeholders by position, so the parameter name given here is
                ' not used for matching.
                cmd.Parameters.AddWithValue("?", txtrefby.Text)
                reader = cmd.ExecuteReader
                While reader.Read
                    ' A null column value cannot convert to text and lands in the Catch as a
                    ' message box.
                    Label18.Text = reader.Item(0)
                End While
                reader.Close()
            Catch ex As Exception
                ' A reader left open after a failure would block later readers on the shared
                ' connection.
                If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
                MsgBox(ex.Message)
            End Try
        End If
        If ComboBox3.Text = "Patient" Then
            Try
                Label18.Text = "."
                cmd = New OleDbCommand("select address2 from registration where regid=?", cnt)
                ' The patient is matched on the registration number box rather than a name.
                cmd.Parameters.AddWithValue("?", txtregno.Text)
                reader = cmd.ExecuteReader
                While reader.Read
                    Label18.Text = reader.Item(0)
                End While
                reader.Close()
            Catch ex As Exception
                If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
                MsgBox(ex.Message)
            End Try
        End If

    End Sub
    Private Sub chkupdate_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkupdate.CheckedChanged

    End Sub

End Class
