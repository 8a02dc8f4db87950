' Maintains a four-level list of countries, states, districts and areas in the headqtr table,
' where each name is paired with a numeric serial, using the shared cmd, reader and connection
' cnt. Loading fills the grid and the serial combo boxes from the table and proposes the next free
' serial for each level. Picking a serial looks up the matching name, and the save button inserts
' a row, raises the area serial and reloads the grid. Clicking a row's Edit cell copies it into
' the fields and deletes it from the table, so it comes back only when saved again. Each query
' closes the shared reader before the next command opens one, and cnt must already be open for
' ExecuteReader and ExecuteNonQuery to run.
Imports System.Data.OleDb

Public Class Hqt

    Private Sub Label5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label5.Click

    End Sub

    Private Sub Button13_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button13.Click
        Me.Close()
    End Sub

    Private Sub TextBox1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim TextName As TextBox
        TextName = DirectCast(sender, TextBox)
        TextName.BackColor = Color.YellowGreen
    End Sub
    Private Sub TextBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = 13 Then
            SendKeys.Send("{tab}")
        End If

    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' A focused field is painted YellowGreen. No handler here sets the colour back, so every field
    ''' that has had focus keeps the highlight.
    ''' </summary>
    Private Sub TextBox2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtcountry.GotFocus
        Dim TextName As TextBox
        TextName = DirectCast(sender, TextBox)
        TextName.BackColor = Color.YellowGreen
    End Sub
    Private Sub TextBox2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtcountry.KeyDown
        ' Key code 13 is Enter. Sending a Tab keystroke moves focus to the next control in tab
        ' order, so Enter steps through the fields the same way Tab does.
        If e.KeyCode = 13 Then
            SendKeys.Send("{tab}")
        End If

    End Sub

    Private Sub TextBox2_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtcountry.TextChanged

    End Sub

    Private Sub Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim TextName As Button
        TextName = DirectCast(sender, Button)
        TextName.BackColor = Color.YellowGreen
    End Sub
    Private Sub Button1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = 13 Then
            SendKeys.Send("{tab}")
        End If

    End Sub

   
    Private Sub TextBox4_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim TextName As TextBox
        TextName = DirectCast(sender, TextBox)
        TextName.BackColor = Color.YellowGreen
    End Sub
    Private Sub TextBox4_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = 13 Then
            SendKeys.Send("{tab}")
        End If

    End Sub

    Private Sub TextBox4_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TextBox3_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtstate.GotFocus
        Dim TextName As TextBox
        TextName = DirectCast(sender, TextBox)
        TextName.BackColor = Color.YellowGreen
    End Sub
    Private Sub TextBox3_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtstate.KeyDown
        If e.KeyCode = 13 Then
            SendKeys.Send("{tab}")
        End If

    End Sub

    Private Sub TextBox3_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtstate.TextChanged

    End Sub

    Private Sub Button6_Click(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button6_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim TextName As Button
        TextName = DirectCast(sender, Button)
        TextName.BackColor = Color.YellowGreen
    End Sub
    Private Sub Button6_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = 13 Then
            SendKeys.Send("{tab}")
        End If

    End Sub

    Private Sub TextBox6_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim TextName As TextBox
        TextName = DirectCast(sender, TextBox)
        TextName.BackColor = Color.YellowGreen
    End Sub
    Private Sub TextBox6_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = 13 Then
            SendKeys.Send("{tab}")
        End If

    End Sub

    Private Sub TextBox6_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub


    Private Sub TextBox5_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtdistric.GotFocus
        Dim TextName As TextBox
        TextName = DirectCast(sender, TextBox)
        TextName.BackColor = Color.YellowGreen
    End Sub
    Private Sub TextBox5_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtdistric.KeyDown
        If e.KeyCode = 13 Then
            SendKeys.Send("{tab}")
        End If

    End Sub

    Private Sub TextBox5_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtdistric.TextChanged

    End Sub

    Private Sub Button9_Click(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button9_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim TextName As Button
        TextName = DirectCast(sender, Button)
        TextName.BackColor = Color.YellowGreen
    End Sub
    Private Sub Button9_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = 13 Then
            SendKeys.Send("{tab}")
        End If

    End Sub


    Private Sub TextBox8_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim TextName As TextBox
        TextName = DirectCast(sender, TextBox)
        TextName.BackColor = Color.YellowGreen
    End Sub
    Private Sub TextBox8_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = 13 Then
            SendKeys.Send("{tab}")
        End If

    End Sub

    Private Sub TextBox8_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub


    Private Sub TextBox7_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtarea.GotFocus
        Dim TextName As TextBox
        TextName = DirectCast(sender, TextBox)
        TextName.BackColor = Color.YellowGreen
    End Sub
    Private Sub TextBox7_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtarea.KeyDown
        If e.KeyCode = 13 Then
            SendKeys.Send("{tab}")
        End If

    End Sub

    Private Sub TextBox7_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtarea.TextChanged

    End Sub

    Private Sub Button12_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnaddsave.Click
        ' The name fields are checked in hierarchy order. Only the first empty one is reported and
        ' focused, so the user fixes one level at a time. The serial combo boxes are not checked,
        ' because Load fills them in with proposed values.
        If txtcountry.Text = "" Then
            MsgBox("PLEASE FILL NAME OF COUNTRY")
            txtcountry.Focus()
        ElseIf txtstate.Text = "" Then
            MsgBox("PLEASE FILL NAME OF STATE")
            txtstate.Focus()
        ElseIf txtdistric.Text = "" Then
            MsgBox("PLEASE FILL NAME OF DISTRIC")
            txtdistric.Focus()
        ElseIf txtarea.Text = "" Then
            MsgBox("PLEASE FILL NAME OF AREA")
            txtarea.Focus()

        Else
            Try
                ' OleDb binds ? placeholders by position, not by the @ names. The eight
                ' AddWithValue calls must stay in this order, which must also match the table's
                ' column order, because the insert lists no column names.
                cmd = New OleDbCommand("insert into headqtr values(?,?,?,?,?,?,?,?)", cnt)
                cmd.Parameters.AddWithValue("@srcountry", cmbsrcountry.Text)
                cmd.Parameters.AddWithValue("@country", txtcountry.Text)
                cmd.Parameters.AddWithValue("@srstate", cmbsrstate.Text)
                cmd.Parameters.AddWithValue("@state", txtstate.Text)
                cmd.Parameters.AddWithValue("@srdistric", cmbsrdistric.Text)
                cmd.Parameters.AddWithValue("@distric", txtdistric.Text)
                cmd.Parameters.AddWithValue("@srarea", cmbsrarea.Text)
                cmd.Parameters.AddWithValue("@area", txtarea.Text)
                cmd.ExecuteNonQuery()
                ' The leading "Edit" fills the grid's first column, which the CellClick handler
                ' treats as the edit trigger. This row is short-lived, because gridfillHQT below
                ' clears the grid and rebuilds it from the table.
                DataGridView1hqtname.Rows.Add("Edit", cmbsrcountry.Text, txtcountry.Text, cmbsrstate.Text, txtstate.Text, cmbsrdistric.Text, txtdistric.Text, cmbsrarea.Text, txtarea.Text)
                ' Only the area serial advances, so the next save defaults to a new area under the
                ' same country, state and district. Val turns the text into a number: for example
                ' "4" becomes 4 + 1 = 5, and the result is assigned back as text. Text that does
                ' not start with a number gives 0, so the new value would be 1.
                cmbsrarea.Text = Val(cmbsrarea.Text) + Val(1)
                ' Adds the new area name to the cmbhqtname list on the ladzerentery form, so it
                ' can be picked there without reloading.
                ladzerentery.cmbhqtname.Items.Add(txtarea.Text)
                ' Only the area name is cleared. The country, state and district fields keep their
                ' values, so several areas can be entered under the same parents in a row.
                txtarea.Text = ""
                gridfillHQT()
                txtarea.Select()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If

    End Sub

    Private Sub Button12_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnaddsave.GotFocus
        Dim TextName As Button
        TextName = DirectCast(sender, Button)
        TextName.BackColor = Color.YellowGreen
    End Sub
    Private Sub Button12_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles btnaddsave.KeyDown
        If e.KeyCode = 13 Then
            SendKeys.Send("{tab}")
        End If

    End Sub

    Private Sub cmbsrstate_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbsrstate.SelectedIndexChanged
        Try
            ' Column 3 of headqtr holds the state name, as laid out by the insert. If several rows
            ' share this serial, the loop leaves the last row's name in the field. If no row
            ' matches, txtstate keeps whatever it already held.
            cmd = New OleDbCommand("select * from headqtr where srstate=?", cnt)
            cmd.Parameters.AddWithValue("@srstate", cmbsrstate.Text)
            reader = cmd.ExecuteReader
            While reader.Read
                txtstate.Text = reader.Item(3)
            End While
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Hqt_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' gridfillHQT fills the grid, and the lines below clear it and load the same query again.
        ' The second pass is needed because it also fills the serial combo boxes from the same
        ' reader.
        gridfillHQT()
        txtcountry.Select()
        DataGridView1hqtname.Rows.Clear()
        cmd = New OleDbCommand("select * from headqtr", cnt)
        reader = cmd.ExecuteReader
        While reader.Read
            DataGridView1hqtname.Rows.Add("Edit", reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4), reader.Item(5), reader.Item(6), reader.Item(7))
            ' Each row adds its four serials, so a serial shared by several rows appears more than
            ' once. For example, two areas under country 1 add "1" twice to cmbsrcountry.
            cmbsrcountry.Items.Add(reader.Item(0))
            cmbsrstate.Items.Add(reader.Item(2))
            cmbsrdistric.Items.Add(reader.Item(4))
            cmbsrarea.Items.Add(reader.Item(6))

        End While
        reader.Close()
        Try
            ' Each max+1 query runs over the whole table to propose the next unused serial. For
            ' example, srcountry values 1, 1 and 2 give 3. On an empty table MAX returns NULL, so
            ' the code falls back to 1. The four queries reuse cmd and reader one after another,
            ' each closing the reader first.
            cmd = New OleDbCommand("select max(srcountry)+1 from headqtr", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader.Item(0)) Then
                    cmbsrcountry.Text = 1
                Else
                    cmbsrcountry.Text = reader.Item(0)
                End If
            End While
            reader.Close()
            cmd = New OleDbCommand("select max(srstate)+1 from headqtr", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader.Item(0)) Then
                    cmbsrstate.Text = 1
                Else
                    cmbsrstate.Text = reader.Item(0)
                End If
            End While
            reader.Close()
            cmd = New OleDbCommand("select max(srdistric)+1 from headqtr", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader.Item(0)) Then
                    cmbsrdistric.Text = 1
                Else
                    cmbsrdistric.Text = reader.Item(0)
                End If
            End While
            reader.Close()
            cmd = New OleDbCommand("select max(srarea)+1 from headqtr", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader.Item(0)) Then
                    cmbsrarea.Text = 1
                Else
                    cmbsrarea.Text = reader.Item(0)
                End If
            End While
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub cmbsrcountry_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbsrcountry.KeyDown
      
    End Sub

    Private Sub cmbsrcountry_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbsrcountry.SelectedIndexChanged
        Try
            ' Works like the state lookup, but reads column 1, the country name. The last matching
            ' row wins, and an unmatched serial leaves txtcountry unchanged.
            cmd = New OleDbCommand("select * from headqtr where srcountry=?", cnt)
            cmd.Parameters.AddWithValue("@srcountry", cmbsrcountry.Text)
            reader = cmd.ExecuteReader
            While reader.Read
                txtcountry.Text = reader.Item(1)
            End While
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Rebuilds the grid from scratch, so every caller sees exactly the table's current rows. Grid
    ''' column 0 is the "Edit" label, and columns 1 to 8 are the table's columns 0 to 7 in order,
    ''' which the CellClick handler relies on when it copies cells back. The method is Public, so
    ''' other code can refresh this form's grid.
    ''' </summary>
    Public Sub gridfillHQT()
        DataGridView1hqtname.Rows.Clear()

        cmd = New OleDbCommand("select * from headqtr", cnt)
        reader = cmd.ExecuteReader
        While reader.Read
            DataGridView1hqtname.Rows.Add("Edit", reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4), reader.Item(5), reader.Item(6), reader.Item(7))

        End While
        reader.Close()
    End Sub

    Private Sub cmbsrdistric_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbsrdistric.SelectedIndexChanged
        Try
            cmd = New OleDbCommand("select * from headqtr where srdistric=?", cnt)
            cmd.Parameters.AddWithValue("@srdistric", cmbsrdistric.Text)
            reader = cmd.ExecuteReader
            While reader.Read
                ' Column 5 holds the district name. As with the other lookups, the last matching
                ' row wins.
                txtdistric.Text = reader.Item(5)
            End While
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub cmbsrarea_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbsrarea.SelectedIndexChanged
        Try
            cmd = New OleDbCommand("select * from headqtr where srarea=?", cnt)
            cmd.Parameters.AddWithValue("@srarea", cmbsrarea.Text)
            reader = cmd.ExecuteReader
            While reader.Read
                ' Column 7 holds the area name. This handler also runs when a selection in
                ' cmbsrarea changes its serial.
                txtarea.Text = reader.Item(7)
            End While
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
       
    End Sub

    Private Sub DataGridView1hqtname_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1hqtname.CellClick
        ' Only a click in the first column, the "Edit" cell, starts an edit. Clicks in other cells
        ' do nothing here.
        If DataGridView1hqtname.CurrentRow.Cells(0).Selected = True Then
            ' All eight fields are filled before the delete below, because the delete takes its
            ' four serial parameters from these combo boxes. Changing this order would delete
            ' using the old field values.
            cmbsrcountry.Text = DataGridView1hqtname.CurrentRow.Cells(1).Value
            txtcountry.Text = DataGridView1hqtname.CurrentRow.Cells(2).Value
            cmbsrstate.Text = DataGridView1hqtname.CurrentRow.Cells(3).Value
            txtstate.Text = DataGridView1hqtname.CurrentRow.Cells(4).Value
            cmbsrdistric.Text = DataGridView1hqtname.CurrentRow.Cells(5).Value
            txtdistric.Text = DataGridView1hqtname.CurrentRow.Cells(6).Value
            cmbsrarea.Text = DataGridView1hqtname.CurrentRow.Cells(7).Value
            txtarea.Text = DataGridView1hqtname.CurrentRow.Cells(8).Value
            ' Removing the row from the grid at once gives immediate feedback. The grid is rebuilt
            ' from the table after the delete anyway.
            DataGridView1hqtname.Rows.Remove(DataGridView1hqtname.CurrentRow)
            Try
                ' The delete matches on all four serials, so any rows sharing the same combination
                ' are removed together. The record now exists only in the form fields until the
                ' save button inserts it again. If the delete throws, the message box shows the
                ' error, but the grid row is already gone until the next reload.
                cmd = New OleDbCommand("delete from headqtr where srcountry=? and srstate=? and srdistric=? and srarea=?", cnt)
                cmd.Parameters.AddWithValue("@srcountry", cmbsrcountry.Text)
                cmd.Parameters.AddWithValue("@srstate", cmbsrstate.Text)
                cmd.Parameters.AddWithValue("@srdistric", cmbsrdistric.Text)
                cmd.Parameters.AddWithValue("@srarea", cmbsrarea.Text)
                cmd.ExecuteNonQuery()
                gridfillHQT()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Private Sub DataGridView1hqtname_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1hqtname.CellContentClick

    End Sub
End Class
