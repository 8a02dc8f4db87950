' Looks up sale entries in saleentrywhoest by the entry number typed into TextBox1, fills the grid
' with one row per match and totals their net amounts into txtnetamt. The lookup button and a grid
' cell click both repaint every row, so a row with any of its first five cells selected shows
' white on gray and the rest black on white. The query uses the shared connection object's command
' and reader.
Imports System.Data.OleDb

Partial Public Class estimateoutpointofsaleupdate
    Inherits System.Windows.Forms.Form

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim i As Integer
        Try

            ' Reset the total so each search sums only its own rows.
            txtnetamt.Text = 0

            Me.DataGridView1registrationrpt.Rows.Clear()
            ' The literal 0 fills a grid column with zero. Address1 and address2 are later joined
            ' into one cell, so 13 columns become 12 grid cells.
            connection.cmd = New OleDbCommand("select invdate,invno,netamt,accountname,entryno,mobileno,address1,address2,0,invmode,cashreceiveamt,otherreceiveamt,otherrectype from saleentrywhoest where entryno=?", connection.cnt)
            ' OleDb binds parameters by position, so the name "?" is ignored and the text fills
            ' the single placeholder.
            connection.cmd.Parameters.AddWithValue("?", TextBox1.Text)
            connection.reader = connection.cmd.ExecuteReader

            Do While connection.reader.Read
                Me.DataGridView1registrationrpt.Rows.Add(connection.reader(0), connection.reader(1), connection.reader(2), connection.reader(3), connection.reader(4), connection.reader(5), connection.reader(6) & " , " & connection.reader(7), connection.reader(8), connection.reader(9), connection.reader(10), connection.reader(11), connection.reader(12))
                ' The total so far is read back from the textbox with Val and rounded to two
                ' places after each row. For example, net amounts 12.5 and 7.25 give 19.75.
                txtnetamt.Text = Math.Round(Val(txtnetamt.Text) + connection.reader(2), 2)
            Loop

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' Closing the shared reader here, even after an error, lets the next command on the
            ' connection run.
            If connection.reader IsNot Nothing AndAlso Not connection.reader.IsClosed Then
                connection.reader.Close()
            End If
        End Try
        For i = 0 To DataGridView1registrationrpt.Rows.Count - 1
            ' Only the first five cells are checked, so a selection in a later column leaves the
            ' row white.
            If DataGridView1registrationrpt.Rows(i).Cells(0).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells(1).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells(2).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells(3).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells(4).Selected = True Then
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.BackColor = Color.Gray
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.ForeColor = Color.White
            Else
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.BackColor = Color.White
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.ForeColor = Color.Black
            End If
        Next
        DataGridView1registrationrpt.Select()
    End Sub

    ''' <summary>
    ''' Repeats the lookup's shading so row colours follow each click.
    ''' </summary>
    Private Sub DataGridView1registrationrpt_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1registrationrpt.CellClick
        Dim i As Integer
        For i = 0 To DataGridView1registrationrpt.Rows.Count - 1
            If DataGridView1registrationrpt.Rows(i).Cells(0).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells(1).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells(2).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells(3).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells(4).Selected = True Then
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.BackColor = Color.Gray
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.ForeColor = Color.White
            Else
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.BackColor = Color.White
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.ForeColor = Color.Black
            End If
        Next
    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1registrationrpt.CellContentClick

    End Sub
End Class
