''' <summary>
''' Service names and their charge: the servicename rows that the IPD service, quotation and
''' date-wise screens, the money receipt and its report list and price by name. Clicking a listed
''' service takes it into the boxes for Update or Delete, as the room name entry edits a bed.
''' </summary>
Public Class servicenameentry
    Dim oldname As String

    Private Sub servicenameentry_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            servicenext()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ' Clears the boxes back to a new entry and lists the saved services.
    Sub servicenext()
        txtservicename.Text = ""
        txtcharge.Text = "0"
        btnsave.Show()
        btnupdate.Hide()
        btndelete.Hide()
        DataGridView1service.Rows.Clear()
        cmd = New OleDb.OleDbCommand("select servicename,charge from servicename order by servicename asc", cnt)
        reader = cmd.ExecuteReader
        While reader.Read
            DataGridView1service.Rows.Add(reader(0), reader(1))
        End While
        reader.Close()
        txtservicename.Select()
    End Sub

    Private Sub btnsave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsave.Click
        If txtservicename.Text = "" Then
            MsgBox("< Please Enter Name >")
            txtservicename.Select()
            Exit Sub
        End If
        If MsgBox("S U C C E S S - E N T R Y", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Try
                cmd = New OleDb.OleDbCommand("insert into servicename (servicename,charge) values (?,?)", cnt)
                cmd.Parameters.AddWithValue("?", txtservicename.Text)
                cmd.Parameters.AddWithValue("?", Val(txtcharge.Text))
                cmd.ExecuteNonQuery()
                servicenext()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Private Sub DataGridView1service_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1service.CellClick
        If DataGridView1service.CurrentRow Is Nothing Then
            Exit Sub
        End If
        oldname = DataGridView1service.CurrentRow.Cells(0).Value & ""
        txtservicename.Text = oldname
        txtcharge.Text = DataGridView1service.CurrentRow.Cells(1).Value & ""
        btnsave.Hide()
        btnupdate.Show()
        btndelete.Show()
    End Sub

    Private Sub btnupdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnupdate.Click
        If MsgBox("S U C C E S S - U P D A T E", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Try
                cmd = New OleDb.OleDbCommand("update servicename set servicename=?,charge=? where servicename=?", cnt)
                cmd.Parameters.AddWithValue("?", txtservicename.Text)
                cmd.Parameters.AddWithValue("?", Val(txtcharge.Text))
                cmd.Parameters.AddWithValue("?", oldname)
                cmd.ExecuteNonQuery()
                servicenext()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Private Sub btndelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btndelete.Click
        If MsgBox("S U C C E S S - D E L E T E", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Try
                cmd = New OleDb.OleDbCommand("delete from servicename where servicename=?", cnt)
                cmd.Parameters.AddWithValue("?", oldname)
                cmd.ExecuteNonQuery()
                servicenext()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub
End Class
