' Loads account records into the grid and fills the headquarters and group combo boxes when the
' form opens, then shades grid rows to mark the clicked selection. The three queries run in turn
' through the shared command, reader and connection fields, and any exception stops loading and
' shows its message.
Imports System.Data.OleDb
Partial Public Class ladzerenteryupdate
    Inherits System.Windows.Forms.Form

    Private Sub ladzerenteryupdate_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        GroupBox4.Hide()
        GroupBox1.Hide()

        Try
            DataGridView1.Rows.Clear()

            cmd = New OleDbCommand("select idno,accname,accgroup,add1,gstin,dlno,mob1,printingname from accountnameentry order by accname asc", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read
                ' Reader fields go to grid columns by position, so reordering the select list
                ' reorders the grid's columns.
                DataGridView1.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7))

                ' Rewritten on every row so it ends as the number of rows loaded; with no rows it
                ' keeps its earlier text.
                txtnetamt.Text = DataGridView1.Rows.Count
            Loop
            ' Closed before the next command so the connection has no open reader when it executes
            ' again.
            reader.Close()
            cmd = New OleDbCommand("select areaname from headqtr ", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read
                cmbhqtname.Items.Add(reader(0))
            Loop
            reader.Close()

            cmd = New OleDbCommand("select distinct accgroup from accountnameentry ", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read
                cmbgroupname.Items.Add(reader(0))
            Loop
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub DataGridView1registrationrpt_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick


        For i As Integer = 0 To (DataGridView1.Rows.Count - 1)
            ' Only cells 0 to 5 are checked, so a row whose only selected cell is in column 6 or 7
            ' is painted white.
            If (DataGridView1.Rows(i).Cells(0).Selected Or DataGridView1.Rows(i).Cells(1).Selected Or DataGridView1.Rows(i).Cells(2).Selected Or DataGridView1.Rows(i).Cells(3).Selected Or DataGridView1.Rows(i).Cells(4).Selected Or DataGridView1.Rows(i).Cells(5).Selected) Then
                DataGridView1.Rows(i).DefaultCellStyle.BackColor = Color.Gray
                DataGridView1.Rows(i).DefaultCellStyle.ForeColor = Color.White
            Else
                DataGridView1.Rows(i).DefaultCellStyle.BackColor = Color.White
                DataGridView1.Rows(i).DefaultCellStyle.ForeColor = Color.Black
            End If
        Next


    End Sub

    Private Sub DataGridView1registrationrpt_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub
End Class
