Partial Public Class sampleentry

    ''' <summary>
    ''' Shows or hides the optional boxes as samplesetup says ('N' hides): person, date of birth,
    ''' next date and report date.
    ''' </summary>
    Sub showhideoption()
        Try
            cmd = New OleDb.OleDbCommand("select personname,dateofbirth,nextdate,reportdate from samplesetup", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                If reader.Item(0) & "" = "N" Then cmbperson.Hide() Else cmbperson.Show()
                If reader.Item(1) & "" = "N" Then DateTimePicker3dob.Hide() Else DateTimePicker3dob.Show()
                If reader.Item(2) & "" = "N" Then
                    CheckBox5.Hide()
                    DateTimePicker2.Hide()
                Else
                    CheckBox5.Show()
                    DateTimePicker2.Show()
                End If
                If reader.Item(3) & "" = "N" Then DateTimePicker1.Hide() Else DateTimePicker1.Show()
            End While
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
