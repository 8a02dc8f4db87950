Imports System.Data.OleDb
Public Class advicemedicineqtymaster

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' OleDb binds "?" placeholders by position, so these three values must be added in the
        ' table's column order.
        cmd = New OleDbCommand("insert into advicemedicineqty values(?, ?, ?)", cnt)
        cmd.Parameters.AddWithValue("?", TextBox1.Text)
        cmd.Parameters.AddWithValue("?", txtpaidfee.Text)
        cmd.Parameters.AddWithValue("?", cmbpatienttype.Text)
        Try
            cmd.ExecuteNonQuery()
        Catch ex As Exception
            MsgBox(ex.Message)
            ' Returning here keeps the grid from showing a row that the database rejected.
            Exit Sub
        End Try
        ' The fourth cell holds the "Delete" text that the grid's click handler treats as a remove
        ' button.
        DataGridView2.Rows.Add(TextBox1.Text, txtpaidfee.Text, cmbpatienttype.Text, "Delete")
        TextBox1.Text = ""
        txtpaidfee.Text = "NO"
        cmbpatienttype.Text = "N"
        TextBox1.Select()
    End Sub

    Private Sub DataGridView2_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView2.CellContentClick
        ' Only a click on that fourth cell starts a removal.
        If DataGridView2.CurrentRow.Cells(3).Selected = True Then
            Dim DialgResult As MsgBoxResult
            DialgResult = MsgBox("DO YOU WANT TO REMOVE : " & DataGridView2.CurrentRow.Cells(0).Value & " ", MsgBoxStyle.Information + MsgBoxStyle.YesNo)
            If DialgResult = MsgBoxResult.Yes Then
                cmd = New OleDbCommand("delete from advicemedicineqty where qtyname=?", cnt)
                ' Appending "" turns a null cell value into an empty string before CStr.
                cmd.Parameters.AddWithValue("?", CStr(DataGridView2.CurrentRow.Cells(0).Value & ""))
                ' There is no Try here, so a failing delete throws and the grid row stays.
                cmd.ExecuteNonQuery()
                DataGridView2.Rows.Remove(DataGridView2.CurrentRow)
            End If
        End If

    End Sub

    Private Sub advicemedicineqtymaster_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The shared connection cnt must already be open for ExecuteReader to run.
        cmd = New OleDbCommand("select * from advicemedicineqty", cnt)
        reader = cmd.ExecuteReader
        While reader.Read
            DataGridView2.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), "Delete")
        End While
        reader.Close()
        TextBox1.Select()
    End Sub
End Class
