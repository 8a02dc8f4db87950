''' <summary>
''' Recomputes the tax split of sale detail lines for a date range and writes it back. The first
''' button fills the grid with each line between the two picker dates, splitting the discounted
''' amount into pre-tax and tax parts. The second button saves those grid values to the matching
''' rows, so loading must come first.
''' </summary>
Public Class saleentryretailerror

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        DataGridView1.Rows.Clear()
        ' Both dates are included, written month first between # signs.
        connection.cmd = New OleDb.OleDbCommand("select entryno,invdate,productname,ascno,amount,gstper,totaldis,gstamt from saleentrydetail where invdate between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "#", connection.cnt)
        connection.reader = connection.cmd.ExecuteReader
        Try
        Do While connection.reader.Read
            ' Tax is taken as included in amount less discount: tax = base*gstper/(gstper+100),
            ' pre-tax = base - tax; e.g. 118 at 18 percent gives 100 and 18.
            DataGridView1.Rows.Add(connection.reader(0), connection.reader(1), connection.reader(2), connection.reader(3), Math.Round(Val(connection.reader(4) - connection.reader(6)) - Val(connection.reader(4) - connection.reader(6)) * Val(connection.reader(5) / Val(Val(connection.reader(5) + 100))), 2), connection.reader(5), Math.Round(Val(connection.reader(4) - connection.reader(6)) * Val(connection.reader(5) / Val(Val(connection.reader(5) + 100))), 2))
        Loop
        Finally
            connection.reader.Close()
        End Try
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        For rowIndex = 0 To DataGridView1.Rows.Count - 1
            ' OleDb binds ? by position, so parameters must be added in this order.
            connection.cmd = New OleDb.OleDbCommand("update saleentrydetail set onamt=?,gstamt=?,netamt=?  where entryno=? and ascno=? and productname=?", connection.cnt)
            connection.cmd.Parameters.AddWithValue("@onamt", DataGridView1.Rows(rowIndex).Cells(4).Value)
            connection.cmd.Parameters.AddWithValue("@gstamt", DataGridView1.Rows(rowIndex).Cells(6).Value)
            connection.cmd.Parameters.AddWithValue("@netamt", Val(DataGridView1.Rows(rowIndex).Cells(4).Value) + Val(DataGridView1.Rows(rowIndex).Cells(6).Value))
            connection.cmd.Parameters.AddWithValue("@entryno", DataGridView1.Rows(rowIndex).Cells(0).Value)
            connection.cmd.Parameters.AddWithValue("@ascno", DataGridView1.Rows(rowIndex).Cells(3).Value)
            connection.cmd.Parameters.AddWithValue("@productname", DataGridView1.Rows(rowIndex).Cells(2).Value)
            connection.cmd.ExecuteNonQuery()
        Next
        MsgBox("<-- Success Tax Amt Update -->")
    End Sub
End Class
