''' <summary>
''' A form that lists sale and estimate-sale records for a chosen date range in one grid. On load
''' the grid and three group boxes are hidden. Button1 fills the grid from one or both tables,
''' depending on two checkboxes, then swaps the date-selection box GroupBox1 for the results. Escape
''' in the grid reverses that swap so a new range can be picked. Both queries reuse the single
''' command and reader held on the connection object, so each reader is closed before the next
''' command replaces it.
''' </summary>
Public Class vanloadingreporterp
    Private Sub Button9_Click(sender As Object, e As EventArgs)
        Me.Close()
    End Sub

    Private Sub vanloadingreporterp_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        DataGridView1registrationrpt.Hide()
        GroupBox4.Hide()
        GroupBox2.Hide()
        GroupBox3.Hide()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs)
        GroupBox4.Show()
        GroupBox2.Show()
        GroupBox3.Show()
    End Sub

    Private Sub DataGridView1registrationrpt_CellContentClick(sender As Object, e As DataGridViewCellEventArgs)

    End Sub

    Private Sub Button9_Click_1(sender As Object, e As EventArgs) Handles Button9.Click
        Me.Close()
    End Sub

    Private Sub Button1_Click_1(sender As Object, e As EventArgs) Handles Button1.Click
        ' Clearing first makes each click replace the grid rather than append to it. When both
        ' boxes are ticked, sale rows come before estimate rows.
        DataGridView1registrationrpt.Rows.Clear()
        If chksale.Checked = True Then

            ' OleDb placeholders are positional, so the from date must be added before the to
            ' date. The parameter names do not matter. The seventh column is netamt plus
            ' roundedamt.
            connection.cmd = New OleDb.OleDbCommand("select invdate,invno,accountname,address1,address2,mobileno,netamt+roundedamt,invnotes,drname,entryno,previesnetamt,invmode,invtime,personname from saleentrywho where invdate between ? and ? order by entryno asc", connection.cnt)
            connection.cmd.Parameters.Add("@fromdate", OleDb.OleDbType.Date).Value = DateTimePicker1from.Value.Date
            connection.cmd.Parameters.Add("@todate", OleDb.OleDbType.Date).Value = DateTimePicker1to.Value.Date
            connection.reader = connection.cmd.ExecuteReader
            While connection.reader.Read

                ' The twelve values must match the grid's column order. The address joins address1
                ' and address2, the mobile number is followed by invmode in brackets, and
                ' previesnetamt is joined to invnotes. The fixed tag SALE-W marks the source
                ' table.
                DataGridView1registrationrpt.Rows.Add(connection.reader.Item(0), connection.reader.Item(1), connection.reader.Item(2), connection.reader.Item(3) & ", " & connection.reader.Item(4), connection.reader.Item(5) & " [ " & connection.reader.Item(11) & " ] ", connection.reader.Item(6), connection.reader.Item(10) & "," & connection.reader.Item(7), connection.reader.Item(8), connection.reader.Item(9), ("SALE-W"), connection.reader.Item(12), connection.reader.Item(13))
            End While
            connection.reader.Close()
        End If
        If chkestimatesale.Checked = True Then

            ' The estimate query reads netamt without adding roundedamt.
            connection.cmd = New OleDb.OleDbCommand("select invdate,invno,accountname,address1,address2,mobileno,netamt,invnotes,drname,entryno,previesnetamt,invmode,invtime,personname from saleentrywhoest where invdate between ? and ? order by entryno asc", connection.cnt)
            connection.cmd.Parameters.Add("@fromdate", OleDb.OleDbType.Date).Value = DateTimePicker1from.Value.Date
            connection.cmd.Parameters.Add("@todate", OleDb.OleDbType.Date).Value = DateTimePicker1to.Value.Date
            connection.reader = connection.cmd.ExecuteReader
            While connection.reader.Read

                ' This row follows the same layout as the sale rows, but uses a spaced comma
                ' separator and the tag EST-SALE-W.
                DataGridView1registrationrpt.Rows.Add(connection.reader.Item(0), connection.reader.Item(1), connection.reader.Item(2), connection.reader.Item(3) & ", " & connection.reader.Item(4), connection.reader.Item(5) & " [ " & connection.reader.Item(11) & " ] ", connection.reader.Item(6), connection.reader.Item(10) & " , " & connection.reader.Item(7), connection.reader.Item(8), connection.reader.Item(9), ("EST-SALE-W"), connection.reader.Item(12), connection.reader.Item(13))
            End While
            connection.reader.Close()
        End If
        DataGridView1registrationrpt.Show()
        GroupBox4.Show()
        GroupBox2.Show()
        GroupBox3.Show()
        GroupBox1.Hide()
    End Sub

    Private Sub DataGridView1registrationrpt_CellContentClick_1(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1registrationrpt.CellContentClick

    End Sub

    ''' <summary>
    ''' F3 only reopens GroupBox4. Escape leaves GroupBox4 as it was and puts focus back on the
    ''' from-date picker, ready for a new search.
    ''' </summary>
    Private Sub DataGridView1registrationrpt_KeyDown1(sender As Object, e As KeyEventArgs) Handles DataGridView1registrationrpt.KeyDown
        If e.KeyCode = Keys.F3 Then
            GroupBox4.Show()
        End If
        If e.KeyCode = Keys.Escape Then
            GroupBox2.Hide()
            GroupBox3.Hide()
            DataGridView1registrationrpt.Hide()
            GroupBox1.Show()
            DateTimePicker1from.Select()
        End If
    End Sub
End Class
