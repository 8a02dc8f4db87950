Imports System.Data.OleDb
Partial Class salepointofsaleupdate

    Public Sub paymentdetailstotal()
        Try
            DataGridView1.Show()
            DataGridView1.Rows.Clear()
            Label6.Text = "0.00"
            connection.cmd = New OleDbCommand("select distinct otherrectype from saleentrywho where invdate between #" & DateTimePicker1start.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1end.Value.ToString("MM-dd-yyyy") & "#", connection.cnt)
            connection.reader = connection.cmd.ExecuteReader
            Do While connection.reader.Read = True
                DataGridView1.Rows.Add(connection.reader(0), 0)
            Loop
            connection.reader.Close()
            Dim i As Integer
            For i = 0 To DataGridView1.Rows.Count - 1
                connection.cmd = New OleDbCommand("select count(entryno) from saleentrywho where otherrectype=? and  invdate between #" & DateTimePicker1start.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1end.Value.ToString("MM-dd-yyyy") & "#", connection.cnt)
                connection.cmd.Parameters.AddWithValue("?", DataGridView1.Rows(i).Cells(0).Value & "")
                connection.reader = connection.cmd.ExecuteReader
                Do While connection.reader.Read = True
                    If IsDBNull(connection.reader(0)) = True Then
                        DataGridView1.Rows(i).Cells(2).Value = 0
                    Else
                        DataGridView1.Rows(i).Cells(2).Value = connection.reader(0)
                    End If
                Loop
                connection.reader.Close()
            Next
            connection.cmd = New OleDbCommand("select sum(cashreceiveamt),count(cashreceiveamt) from saleentrywho where invdate between #" & DateTimePicker1start.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1end.Value.ToString("MM-dd-yyyy") & "# and cashreceiveamt>0", connection.cnt)
            connection.reader = connection.cmd.ExecuteReader
            Do While connection.reader.Read = True
                If IsDBNull(connection.reader(0)) = True Then
                    DataGridView1.Rows.Add("CASH-IN-HAND", 0, 0)
                Else
                    DataGridView1.Rows.Add("CASH-IN-HAND", connection.reader(0), connection.reader(1))
                End If
            Loop
            connection.reader.Close()
            connection.cmd = New OleDbCommand("select sum(receiveamt) from saleentrywho where invdate between #" & DateTimePicker1start.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1end.Value.ToString("MM-dd-yyyy") & "#", connection.cnt)
            connection.reader = connection.cmd.ExecuteReader
            Do While connection.reader.Read = True
                If IsDBNull(connection.reader(0)) = True Then
                    Label6.Text = "0.00"
                Else
                    Label6.Text = connection.reader(0)
                End If
            Loop
            connection.reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        Dim j As Integer
        For j = 0 To DataGridView1registrationrpt.Rows.Count - 1
            connection.cmd = New OleDbCommand("select count(productname) from salewhosaledetail where entryno=? and invdate between #" & DateTimePicker1start.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1end.Value.ToString("MM-dd-yyyy") & "#", connection.cnt)
            connection.cmd.Parameters.AddWithValue("?", DataGridView1registrationrpt.Rows(j).Cells(1).Value)
            connection.reader = connection.cmd.ExecuteReader
            Do While connection.reader.Read = True
                If IsDBNull(connection.reader(0)) = True Then
                    DataGridView1registrationrpt.Rows(j).Cells(7).Value = 0
                Else
                    DataGridView1registrationrpt.Rows(j).Cells(7).Value = connection.reader(0)
                End If
            Loop
            connection.reader.Close()
        Next
    End Sub

    Public Sub invmodeamtshow()
        ' This form has no invoice-mode grid (DataGridView1 holds the payment details filled just
        ' before), so there is nothing to show the invoice-mode totals in.
    End Sub

End Class
