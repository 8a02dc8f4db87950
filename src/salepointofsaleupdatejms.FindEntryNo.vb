' Looks up sale records by the entry number typed into TextBox1, lists each match as a grid row
' and totals their net amounts in txtnetamt. Button1_Click runs the query and fills the grid, then
' colours the rows. The CellClick handler repeats the same colouring rule each time a cell is
' clicked. The rule marks a row gray on white when any of its first five cells is selected, and
' resets every other row to black on white. The command, reader and connection are fields shared
' with the rest of the class.
Imports System.Security
Imports System.Security.Cryptography
Imports softwizserialno

Partial Public Class salepointofsaleupdatejms
    Inherits System.Windows.Forms.Form

    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents DataGridView1registrationrpt As System.Windows.Forms.DataGridView
    Friend WithEvents txtnetamt As System.Windows.Forms.TextBox

    Private Sub Button2_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles Button2.KeyDown


    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Try
            ' The total restarts at zero so that each search adds up only its own rows.
            txtnetamt.Text = 0

            DataGridView1registrationrpt.Rows.Clear()
            ' OleDb matches the ? placeholder by position, so the parameter name below has no
            ' effect. The literal 0 fills result column 8.
            cmd = New OleDb.OleDbCommand("select invdate,invno,netamt,accountname,entryno,mobileno,address1,address2,0,invmode,cashreceiveamt,otherreceiveamt,otherrectype from saleentrywho where entryno=?", cnt)
            cmd.Parameters.AddWithValue("@entryno", TextBox1.Text)

            reader = cmd.ExecuteReader
            While reader.Read
                ' address1 and address2 are joined into one cell with " , " between them, so the
                ' 13 query columns become 12 grid values.
                DataGridView1registrationrpt.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4), reader.Item(5), reader.Item(6) & " , " & reader.Item(7), reader.Item(8), reader.Item(9), reader.Item(10), reader.Item(11), reader.Item(12))
                ' Keeps a running sum rounded to two decimals, so rows with 100 and 25.5 leave
                ' 125.5.
                txtnetamt.Text = System.Math.Round(Val(txtnetamt.Text) + reader.Item(2), 2)
            End While
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' Closes the reader when an exception skipped the Close call inside the Try.
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
        End Try

        ' Colours the newly loaded rows with the same selection rule used on a cell click.
        For i As Integer = 0 To DataGridView1registrationrpt.Rows.Count - 1
            If (DataGridView1registrationrpt.Rows(i).Cells(0).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells(1).Selected = True _
                    Or DataGridView1registrationrpt.Rows(i).Cells(2).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells(3).Selected = True _
                    Or DataGridView1registrationrpt.Rows(i).Cells(4).Selected = True) Then
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.BackColor = Color.Gray
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.ForeColor = Color.White
            Else
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.BackColor = Color.White
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.ForeColor = Color.Black
            End If
        Next

        ' Moves focus to the grid so it can be navigated by keyboard straight away.
        DataGridView1registrationrpt.Select()
    End Sub

    Private Sub DataGridView1registrationrpt_CellClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1registrationrpt.CellClick
        ' Only cells 0 to 4 are checked, so a selection in a later column leaves its row white.
        For i As Integer = 0 To DataGridView1registrationrpt.Rows.Count - 1
            If (DataGridView1registrationrpt.Rows(i).Cells(0).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells(1).Selected = True _
                    Or DataGridView1registrationrpt.Rows(i).Cells(2).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells(3).Selected = True _
                    Or DataGridView1registrationrpt.Rows(i).Cells(4).Selected = True) Then
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.BackColor = Color.Gray
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.ForeColor = Color.White
            Else
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.BackColor = Color.White
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.ForeColor = Color.Black
            End If
        Next
    End Sub

    Private Sub DataGridView1_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1registrationrpt.CellContentClick

    End Sub
End Class
