' Loads two yes/no settings from the ipdservicesetup table into two checkboxes and writes them
' back when the save button is clicked. Loading first turns a null ipdautoincdays into 0, then
' reads every row, and the last row read sets the checkboxes. Saving stores 1 for checked and 0
' for unchecked in every row of the table.
Imports System.Data.OleDb
Public Class ipdservicesetup

    Private Sub ipdservicesetup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            cmd = New OleDbCommand("update ipdservicesetup set ipdautoincdays=" & 0 & " where ipdautoincdays is null", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("select ipdautoincdays,ipdservicedatewise from ipdservicesetup", cnt)
            reader = cmd.ExecuteReader

            While reader.Read
                If reader(0) = 1 Then
                    CheckBox1.Checked = True
                Else
                    CheckBox1.Checked = False
                End If

                If Not IsDBNull(reader(1)) AndAlso reader(1) = 1 Then
                    chkipdservice.Checked = True
                Else
                    chkipdservice.Checked = False
                End If

            End While
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' The reader is closed whether or not the read failed.
            If reader IsNot Nothing Then reader.Close()
        End Try
    End Sub

    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        Me.Close()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        If CheckBox1.Checked = True Then
            ' There is no WHERE clause, so every row of ipdservicesetup gets the same value.
            cmd = New OleDbCommand("update ipdservicesetup set ipdautoincdays=" & 1 & "", cnt)
            cmd.ExecuteNonQuery()
        Else
            cmd = New OleDbCommand("update ipdservicesetup set ipdautoincdays=" & 0 & "", cnt)
            cmd.ExecuteNonQuery()
        End If
        If chkipdservice.Checked = True Then
            cmd = New OleDbCommand("update ipdservicesetup set ipdservicedatewise=" & 1 & "", cnt)
            cmd.ExecuteNonQuery()
        Else
            cmd = New OleDbCommand("update ipdservicesetup set ipdservicedatewise=" & 0 & "", cnt)
            cmd.ExecuteNonQuery()
        End If
        MsgBox("<-- Success [ IPD SERVICE ] Setup -->")
    End Sub
End Class
