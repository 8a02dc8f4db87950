''' <summary>
''' A Windows form for maintaining the doctortype table of ids and type names, with separate areas
''' for adding, editing and deleting types. Every handler works through the shared cmd, reader and
''' cnt objects, and each query closes the reader before the next one opens. gridfill reloads
''' DataGridView1type from the table. The Load handler fills both combo boxes and proposes the next
''' id. After each insert, update or delete, the combo items are adjusted by hand so that they match
''' the table without a full reload.
''' </summary>
Public Class Doctortype

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    Private Sub Doctortype_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txtidno.Select()
        cmbtypeedit.Select()
        gridfill()
        Try
            cmbtypeedit.Items.Clear()
            cmbtypedelete.Items.Clear()
            cmd = New OleDb.OleDbCommand("select * from doctortype", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                cmbtypeedit.Items.Add(reader(1))
                cmbtypedelete.Items.Add(reader(1))

                ' Each row overwrites this box, so after the loop it holds the id of the last row
                ' read, or keeps its old text when the table is empty.
                txtidtypeno.Text = reader(0)
            End While
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        txtidtypeno.Select()
        Try
            ' The query returns a single row. On an empty table MAX is NULL and NULL+1 stays NULL,
            ' which the IsDBNull branch turns into 1. With ids 1, 2 and 5 it yields 6.
            cmd = New OleDb.OleDbCommand("select max(typeid)+1 from doctortype", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader(0)) Then
                    txtidno.Text = 1
                Else
                    txtidno.Text = reader(0)
                End If
            End While
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub txtidnodr_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtidno.KeyDown
        ' Enter behaves like Tab here, moving focus to the next control so entries can be made
        ' from the keyboard alone.
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtidnodr_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtidno.TextChanged

    End Sub

    Private Sub txtdoctortype_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtdoctortype.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtdoctortype_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtdoctortype.TextChanged

    End Sub

    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click

    End Sub

    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        gridfill()
        ' The insert runs only when the user answers Yes; on No nothing is written.
        If MsgBox("S U C C E S S - E N T R Y", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then


            Try
                ' OLE DB binds ? by position, not by name, so the id fills the first ? and the
                ' name fills the second.
                cmd = New OleDb.OleDbCommand("insert into doctortype values(?,? )", cnt)
                cmd.Parameters.AddWithValue("@typeid", txtidno.Text)
                cmd.Parameters.AddWithValue("@typename", txtdoctortype.Text)
                cmd.ExecuteNonQuery()
                ' The new name is also pushed into the two combo boxes on the Doctorname form, so
                ' that form lists it without reloading.
                Doctorname.cmbdoctortype.Items.Add(txtdoctortype.Text)
                Doctorname.cmbtypeedit.Items.Add(txtdoctortype.Text)
                txtdoctortype.Text = vbNullString
                ' With a numeric string, VB adds numerically here, so "6" becomes 7. The Load call
                ' below then recomputes the id from MAX+1 anyway.
                txtidno.Text = txtidno.Text + 1
                txtdoctortype.Focus()
                ' Rerunning Load clears and refills both combo boxes from the table and resets the
                ' proposed id.
                Doctortype_Load(sender, e)
                gridfill()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If

    End Sub

    Sub gridfill()
        ' Rows are cleared first so that repeated calls do not duplicate entries. Each record adds
        ' one grid row of id and name.
        DataGridView1type.Rows.Clear()
        cmd = New OleDb.OleDbCommand("select * from doctortype", cnt)
        reader = cmd.ExecuteReader
        While reader.Read
            DataGridView1type.Rows.Add(reader(0), reader(1))
        End While
        reader.Close()
    End Sub
    Private Sub cmbtypeedit_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbtypeedit.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub cmbtypeedit_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbtypeedit.SelectedIndexChanged
        gridfill()
        Try

            ' If several rows share the name, the loop leaves the values of the last one. If none
            ' match, the edit boxes keep their previous contents.
            cmd = New OleDb.OleDbCommand("select * from doctortype where typename=?", cnt)
            cmd.Parameters.AddWithValue("@typename", cmbtypeedit.Text)
            reader = cmd.ExecuteReader
            While reader.Read

                txtidnoedit.Text = reader(0)
                txttypeedit.Text = reader(1)


            End While
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        gridfill()
        If MsgBox("S U C C E S S - E N T R Y", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then


            Try
                ' The id found by the name lookup is placed in the SQL text, and only the new name
                ' binds to the single ? placeholder.
                cmd = New OleDb.OleDbCommand("update doctortype set typename=? where typeid=" & txtidnoedit.Text & "", cnt)
                cmd.Parameters.AddWithValue("@typename", txttypeedit.Text)
                cmd.ExecuteNonQuery()
                ' The combo text still holds the name chosen before editing, so the old entry can
                ' be removed and the new name appended at the end of both lists.
                Dim oldname As String = cmbtypeedit.Text
                cmbtypeedit.Items.Remove(oldname)
                cmbtypedelete.Items.Remove(oldname)
                cmbtypeedit.Items.Add(txttypeedit.Text)
                cmbtypedelete.Items.Add(txttypeedit.Text)
                gridfill()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If

    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        gridfill()
        If MsgBox("S U C C E S S - E N T R Y", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then


            Try
                Dim deletename As String = cmbtypedelete.Text
                ' Matching on name removes every row with that name. Items.Remove below removes
                ' only the first matching entry in each combo box.
                cmd = New OleDb.OleDbCommand("delete from  doctortype where typename=?", cnt)
                cmd.Parameters.AddWithValue("@typename", deletename)
                cmd.ExecuteNonQuery()
                cmbtypeedit.Items.Remove(deletename)
                cmbtypedelete.Items.Remove(deletename)
                gridfill()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If

    End Sub

    Private Sub cmbtypedelete_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbtypedelete.SelectedIndexChanged

    End Sub

    Private Sub txttypeedit_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txttypeedit.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txttypeedit_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txttypeedit.TextChanged

    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Me.Close()

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Button2, Button4 and Button5 all just close the form, which writes nothing further to
        ' the table.
        Me.Close()

    End Sub
End Class
