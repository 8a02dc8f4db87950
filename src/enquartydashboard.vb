' Windows Forms dashboard that lists sale entries from the saleentrywho table in a grid and sums
' their net amounts into txtnetamt. On load the filter group box is hidden; Button10 shows it, and
' Button8 opens enquaryentry as an owned form. Button2 picks its query from the cmbshowtype text:
' "ALL" loads every row, "NO" loads only rows whose invdate falls between the two date pickers.
' Both paths rely on cmd, reader and the connection cnt, which are declared outside this class.
Imports System.Data.OleDb

Public Class enquartydashboard
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        ' As an owned form, enquaryentry stays above this dashboard and closes with it.
        Me.AddOwnedForm(enquaryentry)
        enquaryentry.Show()
    End Sub

    Private Sub enquartydashboard_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        GroupBox1.Hide()
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        GroupBox1.Show()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Any text other than "ALL" or "NO" leaves the grid and total unchanged.
        If cmbshowtype.Text = "ALL" Then
            Try
                ' The total and grid are reset first so that repeated clicks do not add up.
                txtnetamt.Text = 0
                DataGridView1registrationrpt.Rows.Clear()
                cmd = New OleDbCommand("select invdate,entryno,netamt,accountname,entryno,mobileno,address1,address2,0,invmode,cashreceiveamt,otherreceiveamt,otherrectype from saleentrywho order by entryno desc", cnt)

                reader = cmd.ExecuteReader
                While reader.Read
                    ' Address1 and address2 share one cell, so the 13 selected columns fill 12
                    ' grid cells.
                    DataGridView1registrationrpt.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6) & " , " & reader(7), reader(8), reader(9), reader(10), reader(11), reader(12))
                    ' Running total: for example, 10.5 followed by 4.25 gives 14.75.
                    txtnetamt.Text = Math.Round(Val(txtnetamt.Text) + reader(2), 2)

                End While
                reader.Close()


            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                ' Closes a reader left open by an exception, so later commands on cnt are not
                ' blocked.
                If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
            End Try
        End If
        If cmbshowtype.Text = "NO" Then
            Try
                txtnetamt.Text = 0
                DataGridView1registrationrpt.Rows.Clear()
                cmd = New OleDbCommand("select invdate,entryno,netamt,accountname,entryno,mobileno,address1,address2,0,invmode,cashreceiveamt,otherreceiveamt,otherrectype from saleentrywho where invdate between ? and ? order by entryno desc", cnt)
                ' OleDb binds "?" parameters by position, so the start date must be added before
                ' the end date.
                cmd.Parameters.Add("?", OleDbType.Date).Value = DateTimePicker1start.Value.Date
                cmd.Parameters.Add("?", OleDbType.Date).Value = DateTimePicker1end.Value.Date

                reader = cmd.ExecuteReader
                While reader.Read
                    DataGridView1registrationrpt.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6) & " , " & reader(7), reader(8), reader(9), reader(10), reader(11), reader(12))
                    txtnetamt.Text = Math.Round(Val(txtnetamt.Text) + reader(2), 2)

                End While
                reader.Close()


            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
            End Try
        End If
    End Sub
End Class
