''' <summary>
''' Lists registration rows whose regbillno is 0 in a grid, newest regid first, and lets the user
''' set a row's bill number from that grid. The load handler and Button3 run the same query and fill
''' the grid. The cell click handler, after a Yes confirmation, writes that row's regid into
''' regbillno. All three share the cmd, reader and cnt objects.
''' </summary>
Public Class registarationbillnoerror

    Private Sub registarationbillnoerror_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        DataGridView1registrationrpt.Rows.Clear()
        ' The selected columns fill grid cells 0 to 6 in this order, so cell 1 holds regid and
        ' cell 6 holds regbillno.
        cmd = New OleDb.OleDbCommand("select regdate,regid,namepatient,sex,mob1,address1,regbillno from registration where regbillno=" & 0 & " order by regid desc", cnt)
        reader = cmd.ExecuteReader
        While reader.Read = True
            ' The eighth value, "Update", fills cell 7, the only cell whose click leads to an
            ' update.
            DataGridView1registrationrpt.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), "Update")
        End While
        reader.Close()

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Me.Close()
    End Sub


    Private Sub DataGridView1registrationrpt_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1registrationrpt.CellContentClick

        If DataGridView1registrationrpt.CurrentRow.Cells(7).Selected Then
            If DataGridView1registrationrpt.CurrentRow.Cells(6).Value = "0" Then
                If MsgBox("DO YOU WANT TO BILL NO UPDATE", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = vbYes Then

                    Try
                        cmd = New OleDb.OleDbCommand("update registration set regbillno=? where regid=?", cnt)
                        ' OleDb binds the ? markers by position, and both get cell 1, so regbillno
                        ' becomes the regid itself; for example, regid 42 gets regbillno 42.
                        cmd.Parameters.AddWithValue("?", DataGridView1registrationrpt.CurrentRow.Cells(1).Value)
                        cmd.Parameters.AddWithValue("?", DataGridView1registrationrpt.CurrentRow.Cells(1).Value)
                        cmd.ExecuteNonQuery()
                        reader.Close()
                    Catch ex As Exception

                        MsgBox(ex.Message)
                    End Try
                End If
            End If
        End If

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        DataGridView1registrationrpt.Rows.Clear()
        ' Re-running the load query drops rows updated since, because the grid is not refreshed
        ' after an update.
        cmd = New OleDb.OleDbCommand("select regdate,regid,namepatient,sex,mob1,address1,regbillno from registration where regbillno=" & 0 & " order by regid desc", cnt)
        reader = cmd.ExecuteReader
        While reader.Read = True
            DataGridView1registrationrpt.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), "Update")
        End While
        reader.Close()

    End Sub
End Class
