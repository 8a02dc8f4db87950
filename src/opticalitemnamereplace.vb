''' <summary>
''' Lets the user correct product names in the salewhosaledetail table against the productname
''' master table. Button1 lists the distinct names and colours red any name the master table lacks.
''' The Replace cell copies a name into txtitemnameerror. Typing in txtitemnamenew fills a
''' suggestion grid from the master table, and Button2 rewrites the old name to the new one. Every
''' query reuses the shared cmd and reader, so each reader is closed before the next command
''' executes.
''' </summary>
Public Class opticalitemnamereplace

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        DataGridView1.Rows.Clear()

        ' Distinct applies to all three columns, so the same name shows once for each distinct
        ' invdate and entryno pair; the fourth cell holds the "Replace" caption.
        cmd = New OleDb.OleDbCommand("select distinct productname,invdate,entryno from salewhosaledetail order by productname asc", cnt)

        reader = cmd.ExecuteReader
        While reader.Read
            DataGridView1.Rows.Add(reader(0), reader(1), reader(2), "Replace")

        End While
        reader.Close()

        ' A second pass runs one lookup per grid row; an exception on a row is shown in a message
        ' box and the loop goes on with the next row.
        For i As Integer = 0 To DataGridView1.Rows.Count - 1
            Try
                cmd = New OleDb.OleDbCommand("select * from productname where productname=?", cnt)
                ' Appending "" turns an empty cell value into an empty string, so the parameter
                ' gets a string rather than Nothing.
                cmd.Parameters.AddWithValue("?", DataGridView1.Rows(i).Cells(0).Value & "")
                reader = cmd.ExecuteReader
                If reader.HasRows Then

                Else
                    ' Only names with no exact match in the master table are recoloured, for
                    ' example a row whose name is absent becomes red on white; matched rows keep
                    ' the default style.
                    DataGridView1.Rows(i).DefaultCellStyle.BackColor = Color.White
                    DataGridView1.Rows(i).DefaultCellStyle.ForeColor = Color.Red
                End If
                reader.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        Next


    End Sub

    Private Sub DataGridView1_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
        ' Acts only when the clicked row's Replace column (index 3) is the selected cell.
        If (DataGridView1.CurrentRow.Cells(3).Selected = True) Then

            txtitemnameerror.Text = DataGridView1.CurrentRow.Cells(0).Value
            txtitemnamenew.Select()
        Else

        End If
    End Sub

    Private Sub txtitemnamenew_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txtitemnamenew.KeyDown
        If e.KeyCode = Keys.Down Then
            DataGridView3itemlist.Select()
        End If
    End Sub

    Private Sub txtitemnamenew_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtitemnamenew.KeyPress
        ' KeyPress runs before the typed character reaches the text box, so this search uses the
        ' old text; TextChanged repeats it with the new text.
        DataGridView3itemlist.Rows.Clear()
        DataGridView3itemlist.Show()
        cmd = New OleDb.OleDbCommand("select productname from productname where productname like ? order by productname asc", cnt)
        ' Wrapping in % matches names containing the text anywhere, so empty text lists every
        ' master name.
        cmd.Parameters.AddWithValue("?", "%" & Me.txtitemnamenew.Text & "%")

        reader = cmd.ExecuteReader
        While reader.Read
            DataGridView3itemlist.Rows.Add(reader(0))

        End While
        reader.Close()
    End Sub

    Private Sub txtitemnamenew_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtitemnamenew.TextChanged
        DataGridView3itemlist.Rows.Clear()
        DataGridView3itemlist.Show()
        cmd = New OleDb.OleDbCommand("select productname from productname where productname like ? order by productname asc", cnt)
        cmd.Parameters.AddWithValue("?", "%" & Me.txtitemnamenew.Text & "%")

        reader = cmd.ExecuteReader
        While reader.Read
            DataGridView3itemlist.Rows.Add(reader(0))

        End While
        reader.Close()
    End Sub

    Private Sub DataGridView3itemlist_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView3itemlist.CellContentClick

    End Sub

    Private Sub DataGridView3itemlist_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles DataGridView3itemlist.KeyDown
        If e.KeyCode = Keys.Escape Then
            DataGridView3itemlist.Hide()
        End If
        ' Enter takes the selected suggestion as the new name and closes the list; Escape only
        ' closes it.
        If e.KeyCode = Keys.Enter Then
            txtitemnamenew.Text = DataGridView3itemlist.CurrentRow.Cells(0).Value
            DataGridView3itemlist.Hide()
            txtitemnamenew.Select()
        Else

        End If
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        ' A blank new name returns without asking anything.
        If Me.txtitemnamenew.Text.Trim() = "" Then Exit Sub
        If MsgBox("S U C C E S S - E N T R Y", MsgBoxStyle.YesNo Or MsgBoxStyle.Information) = MsgBoxResult.Yes Then
            Try
                reader.Close()
                ' Every detail row with the old name is renamed, not just the clicked entry;
                ' DataGridView1 is not reloaded, so it shows the old names until Button1 runs
                ' again.
                cmd = New OleDb.OleDbCommand("update salewhosaledetail set productname=?  where productname=?", cnt)
                cmd.Parameters.AddWithValue("?", Me.txtitemnamenew.Text)
                cmd.Parameters.AddWithValue("?", Me.txtitemnameerror.Text)
                cmd.ExecuteNonQuery()
                txtitemnameerror.Text = ""
                txtitemnamenew.Text = ""
                DataGridView1.Select()

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try


        End If
    End Sub

    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        Me.Close()
    End Sub

    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        Me.AddOwnedForm(productnameentry)
        productnameentry.Show()

        ' The owned product entry form opens prefilled with the current row's name.
        productnameentry.cmbproductname.Text = DataGridView1.CurrentRow.Cells(0).Value
        productnameentry.cmbproductname.Select()
    End Sub
End Class
