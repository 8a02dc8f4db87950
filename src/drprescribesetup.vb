' Lets the user choose the prescription layout, stored in the drprescribeon column of
' settingoption, where 1 goes with RadioButton1g and 2 with RadioButton2eye. On load, the saved
' value picks the matching radio button. When the user confirms, the choice is written back and
' drprescribewindow's buttons are shown or hidden to match. Both handlers share cmd, cnt and
' reader.
Imports System.Data.OleDb
Public Class drprescribesetup
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click


        If MsgBox("DO YOU WANT TO NEW SET-UP", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Try
                If RadioButton1g.Checked = True Then

                    ' The update has no WHERE clause, so it writes every row of settingoption.
                    cmd = New OleDbCommand("update settingoption set drprescribeon='" & 1 & "'", cnt)
                    cmd.ExecuteNonQuery()
                    drprescribewindow.Button2general.Show()

                    drprescribewindow.Button1eye.Hide()
                    drprescribewindow.Button4eye.Hide()
                Else
                    ' Any state other than RadioButton1g checked stores 2 and shows only the eye
                    ' buttons.
                    cmd = New OleDbCommand("update settingoption set drprescribeon='" & 2 & "'", cnt)
                    cmd.ExecuteNonQuery()
                    drprescribewindow.Button2general.Hide()
                    drprescribewindow.Button1eye.Show()
                    drprescribewindow.Button4eye.Show()

                End If
                MsgBox("<----- SUCCESS- SETUP ---->")
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

        End If

    End Sub

    Private Sub drprescribesetup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            cmd = New OleDbCommand("select drprescribeon from settingoption", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read
                ' The last row read decides the selection, and any value other than 1 selects
                ' RadioButton2eye. With no rows, this code sets neither button.
                If reader(0) = 1 Then
                    RadioButton1g.Checked = True
                Else
                    RadioButton2eye.Checked = True
                End If
            Loop
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' Closes the shared reader when an exception skipped the Close above.
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
        End Try
    End Sub
End Class
