Imports System.Data.OleDb
''' <summary>
''' Print formats of a bill type: the names saved here for a type are what the screens of that type list in their format box
''' (select rptname from invoicebillfortmat where billtype=...).
''' </summary>
Public Class invoicebillformat

    ' The formats saved for the type in cmbtype.
    Private Sub cmbtype_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbtype.TextChanged
        ComboBox1.Items.Clear()
        cmd = New OleDbCommand("select rptname from invoicebillfortmat where billtype=?", cnt)
        cmd.Parameters.AddWithValue("?", cmbtype.Text)
        reader = cmd.ExecuteReader
        While reader.Read
            ComboBox1.Items.Add(reader(0))
        End While
        reader.Close()
    End Sub

    ' Saves the format name in TextBox1 for the type, in the table's column order (rptname, billtype).
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            cmd = New OleDbCommand("insert into invoicebillfortmat values(?,?)", cnt)
            cmd.Parameters.AddWithValue("?", TextBox1.Text)
            cmd.Parameters.AddWithValue("?", cmbtype.Text)
            cmd.ExecuteNonQuery()
            cmbtype_TextChanged(cmbtype, EventArgs.Empty)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
