' Lets the user pick a test group from a grid and edit the 21 remark texts stored for it in the
' testremarks table. The grid is filled from testgroupname on load and refiltered as TextBox1
' changes. Selecting a row by click or key calls testremarksshow, which loads that group's remarks
' and offers Save when no row is stored or Update when one is found. Save inserts a new row and
' Update rewrites the existing one, both keyed on the grid's current first cell in testgroup. All
' queries share the cmd, reader and cnt fields, and nothing here opens cnt, so it must already be
' open when the form loads.
Imports System.Data.OleDb
Public Class testnameremarkssetup


    Private Sub testformulasetup_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Both action buttons start hidden because testremarksshow decides which one applies, and
        ' it only runs once a group is selected.
        btnsave.Hide()
        btnupdate.Hide()
        ' Groups are listed in id order, and only the name is put into the grid's first cell,
        ' which the later queries read back as the group key.
        cmd = New OleDbCommand("select groupname from testgroupname order by id asc", cnt)
        reader = cmd.ExecuteReader()


        While reader.Read
            DataGridView1.Rows.Add(New Object() {reader(0)})

        End While
        ' Closing the reader before returning means the next query on cnt does not start while
        ' this reader is still open.
        reader.Close()

    End Sub

    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged
        ' Clearing first leaves the grid holding only the matches for the current text, rather
        ' than adding them after the earlier rows.
        DataGridView1.Rows.Clear()


        cmd = New OleDbCommand("select groupname from testgroupname where groupname like ?", cnt)
        ' The text is wrapped in % wildcards, so typing "ab" searches "%ab%" and lists every group
        ' whose name contains ab, while an empty box gives "%%" and lists all groups. A quote
        ' typed in the box goes in as a parameter value, so it does not end the SQL string. Unlike
        ' the load query, this one has no order by.
        cmd.Parameters.AddWithValue("?", "%" & TextBox1.Text & "%")
        reader = cmd.ExecuteReader()


        While reader.Read
            DataGridView1.Rows.Add(New Object() {reader(0)})

        End While
        reader.Close()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Clicking a cell's content raises both CellClick and CellContentClick, so one click can load
    ''' the same group's remarks twice, with the same result each time.
    ''' </summary>
    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        testremarksshow()

    End Sub

    Private Sub DataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
        testremarksshow()
    End Sub


    ''' <summary>
    ''' Sets every box to "-" first, so a group with no testremarks row shows dashes and keeps Save
    ''' visible for an insert. A matching row fills the boxes in column order and swaps Save for
    ''' Update. If several rows share the group, the last row read is what stays in the boxes.
    ''' </summary>
    Sub testremarksshow()
        Try
            btnupdate.Hide()
            btnsave.Show()
            txtrem1.Text = "-"
            txtrem2.Text = "-"
            txtrem3.Text = "-"
            txtrem4.Text = "-"
            txtrem5.Text = "-"
            txtrem6.Text = "-"
            txtrem7.Text = "-"
            txtrem8.Text = "-"
            txtrem9.Text = "-"
            txtrem10.Text = "-"
            txtrem11.Text = "-"
            txtrem12.Text = "-"
            txtrem13.Text = "-"
            txtrem14.Text = "-"
            txtrem15.Text = "-"
            txtrem16.Text = "-"
            txtrem17.Text = "-"
            txtrem18.Text = "-"
            txtrem19.Text = "-"
            txtrem20.Text = "-"
            txtrem21.Text = "-"

            cmd = New OleDbCommand("select testremarks1,testremarks2,testremarks3,testremarks4,testremarks5,testremarks6,testremarks7,testremarks8,testremarks9,testremarks10,testremarks11,testremarks12,testremarks13,testremarks14,testremarks15,testremarks16,testremarks17,testremarks18,testremarks19,testremarks20,testremarks21 from testremarks where testgroup=?", cnt)
            ' The key is the first cell of CurrentRow, which follows clicks and arrow keys. When
            ' there is no current row, this line throws and the catch below handles it.
            cmd.Parameters.AddWithValue("?", DataGridView1.CurrentRow.Cells(0).Value)
            reader = cmd.ExecuteReader()

            While reader.Read
                ' A DBNull column cannot be converted to String, so a null remark throws here. The
                ' boxes before it are filled, the later ones keep "-", and because the button swap
                ' comes after, Save stays offered even though the group already has a row.
                txtrem1.Text = reader(0)
                txtrem2.Text = reader(1)
                txtrem3.Text = reader(2)
                txtrem4.Text = reader(3)
                txtrem5.Text = reader(4)
                txtrem6.Text = reader(5)
                txtrem7.Text = reader(6)
                txtrem8.Text = reader(7)
                txtrem9.Text = reader(8)
                txtrem10.Text = reader(9)
                txtrem11.Text = reader(10)
                txtrem12.Text = reader(11)
                txtrem13.Text = reader(12)
                txtrem14.Text = reader(13)
                txtrem15.Text = reader(14)
                txtrem16.Text = reader(15)
                txtrem17.Text = reader(16)
                txtrem18.Text = reader(17)
                txtrem19.Text = reader(18)
                txtrem20.Text = reader(19)
                txtrem21.Text = reader(20)

                btnupdate.Show()
                btnsave.Hide()

            End While
            reader.Close()
        Catch ex As Exception
            ' Any failure, including an empty grid with no current row, ends here with a message
            ' and the reader closed, and the fields keep whatever was set before it.
            MsgBox(ex.Message)
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Rewrites all 21 remarks of the selected group. OleDb binds ? markers by position, not by
    ''' name, so the 21 texts must be added in column order with the group key last to match the
    ''' where clause. Adding them in any other order writes remarks into the wrong columns.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles btnupdate.Click


        ' The update runs only when the answer is Yes. No leaves both the table and the boxes
        ' unchanged.
        If MsgBox("S U C C E S S - U P D A T E", MsgBoxStyle.Information + vbYesNo) = vbYes Then
            Try


                cmd = New OleDbCommand("update testremarks set testremarks1=?,testremarks2=?,testremarks3=?,testremarks4=?,testremarks5=?,testremarks6=?,testremarks7=?,testremarks8=?,testremarks9=?,testremarks10=?,testremarks11=?,testremarks12=?,testremarks13=?,testremarks14=?,testremarks15=?,testremarks16=?,testremarks17=?,testremarks18=?,testremarks19=?,testremarks20=?,testremarks21=? where testgroup=?", cnt)
                cmd.Parameters.AddWithValue("?", txtrem1.Text)
                cmd.Parameters.AddWithValue("?", txtrem2.Text)
                cmd.Parameters.AddWithValue("?", txtrem3.Text)
                cmd.Parameters.AddWithValue("?", txtrem4.Text)
                cmd.Parameters.AddWithValue("?", txtrem5.Text)
                cmd.Parameters.AddWithValue("?", txtrem6.Text)
                cmd.Parameters.AddWithValue("?", txtrem7.Text)
                cmd.Parameters.AddWithValue("?", txtrem8.Text)
                cmd.Parameters.AddWithValue("?", txtrem9.Text)
                cmd.Parameters.AddWithValue("?", txtrem10.Text)
                cmd.Parameters.AddWithValue("?", txtrem11.Text)
                cmd.Parameters.AddWithValue("?", txtrem12.Text)
                cmd.Parameters.AddWithValue("?", txtrem13.Text)
                cmd.Parameters.AddWithValue("?", txtrem14.Text)
                cmd.Parameters.AddWithValue("?", txtrem15.Text)
                cmd.Parameters.AddWithValue("?", txtrem16.Text)
                cmd.Parameters.AddWithValue("?", txtrem17.Text)
                cmd.Parameters.AddWithValue("?", txtrem18.Text)
                cmd.Parameters.AddWithValue("?", txtrem19.Text)
                cmd.Parameters.AddWithValue("?", txtrem20.Text)
                cmd.Parameters.AddWithValue("?", txtrem21.Text)
                ' If no row is current, reading CurrentRow throws before anything is written, and
                ' the message box shows the error.
                cmd.Parameters.AddWithValue("?", DataGridView1.CurrentRow.Cells(0).Value)
                ' Every row whose testgroup equals the key is changed. If none matches, nothing is
                ' written and no error is raised, yet the boxes are still cleared below.
                cmd.ExecuteNonQuery()

                btnupdate.Hide()
                ' Fields reset to a single space, not "-", and Update is hidden until a group is
                ' picked again, so the spaces are not written back to the same group.
                txtrem1.Text = " "
                txtrem2.Text = " "
                txtrem3.Text = " "
                txtrem4.Text = " "
                txtrem5.Text = " "
                txtrem6.Text = " "
                txtrem7.Text = " "
                txtrem8.Text = " "
                txtrem9.Text = " "
                txtrem10.Text = " "
                txtrem11.Text = " "
                txtrem12.Text = " "
                txtrem13.Text = " "
                txtrem14.Text = " "
                txtrem15.Text = " "
                txtrem16.Text = " "
                txtrem17.Text = " "
                txtrem18.Text = " "
                txtrem19.Text = " "
                txtrem20.Text = " "
                txtrem21.Text = " "
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

        End If
    End Sub

    ''' <summary>
    ''' Label23 shows the length of the box's text; for example, "Normal" gives 6. Count is the
    ''' character count, and it is turned into text on assignment. Every remark box has a
    ''' TextChanged handler like the next one, and some boxes also refresh the label on Enter or
    ''' KeyDown, so the label reflects whichever box was last touched.
    ''' </summary>
    Private Sub txtrem1_TextChanged(sender As Object, e As EventArgs) Handles txtrem1.Enter
        Label23.Text = txtrem1.Text.Count
    End Sub

    Private Sub txtrem1_TextChanged_1(sender As Object, e As EventArgs) Handles txtrem1.TextChanged
        Label23.Text = txtrem1.Text.Count
    End Sub

    Private Sub txtrem2_Enter(sender As Object, e As EventArgs) Handles txtrem2.Enter
        Label23.Text = txtrem2.Text.Count
    End Sub

    Private Sub txtrem2_TextChanged(sender As Object, e As EventArgs) Handles txtrem2.TextChanged
        Label23.Text = txtrem2.Text.Count
    End Sub

    Private Sub txtrem3_Enter(sender As Object, e As EventArgs) Handles txtrem3.Enter
        Label23.Text = txtrem3.Text.Count
    End Sub

    Private Sub txtrem3_TextChanged(sender As Object, e As EventArgs) Handles txtrem3.TextChanged
        Label23.Text = txtrem3.Text.Count
    End Sub

    ''' <summary>
    ''' KeyDown fires before the key changes the text, so this shows the length from before the
    ''' keystroke, and the TextChanged handler below then brings it up to date.
    ''' </summary>
    Private Sub txtrem4_KeyDown(sender As Object, e As KeyEventArgs) Handles txtrem4.KeyDown
        Label23.Text = txtrem4.Text.Count
    End Sub

    Private Sub txtrem4_TextChanged(sender As Object, e As EventArgs) Handles txtrem4.TextChanged
        Label23.Text = txtrem4.Text.Count
    End Sub

    Private Sub txtrem5_KeyDown(sender As Object, e As KeyEventArgs) Handles txtrem5.KeyDown
        Label23.Text = txtrem5.Text.Count
    End Sub

    Private Sub txtrem5_TextChanged(sender As Object, e As EventArgs) Handles txtrem5.TextChanged
        Label23.Text = txtrem5.Text.Count
    End Sub

    Private Sub txtrem6_Enter(sender As Object, e As EventArgs) Handles txtrem6.Enter
        Label23.Text = txtrem6.Text.Count
    End Sub

    Private Sub txtrem6_KeyDown(sender As Object, e As KeyEventArgs) Handles txtrem6.KeyDown
        Label23.Text = txtrem6.Text.Count
    End Sub

    Private Sub txtrem6_TextChanged(sender As Object, e As EventArgs) Handles txtrem6.TextChanged
        Label23.Text = txtrem6.Text.Count
    End Sub

    Private Sub txtrem7_KeyDown(sender As Object, e As KeyEventArgs) Handles txtrem7.KeyDown
        Label23.Text = txtrem7.Text.Count
    End Sub

    Private Sub txtrem7_TextChanged(sender As Object, e As EventArgs) Handles txtrem7.TextChanged
        Label23.Text = txtrem7.Text.Count
    End Sub

    Private Sub txtrem8_KeyDown(sender As Object, e As KeyEventArgs) Handles txtrem8.KeyDown
        Label23.Text = txtrem8.Text.Count
    End Sub

    Private Sub txtrem8_TextChanged(sender As Object, e As EventArgs) Handles txtrem8.TextChanged
        Label23.Text = txtrem8.Text.Count
    End Sub

    Private Sub txtrem9_KeyDown(sender As Object, e As KeyEventArgs) Handles txtrem9.KeyDown
        Label23.Text = txtrem9.Text.Count
    End Sub

    Private Sub txtrem9_TextChanged(sender As Object, e As EventArgs) Handles txtrem9.TextChanged
        Label23.Text = txtrem9.Text.Count
    End Sub

    Private Sub txtrem10_KeyDown(sender As Object, e As KeyEventArgs) Handles txtrem10.KeyDown
        Label23.Text = txtrem10.Text.Count
    End Sub

    Private Sub txtrem10_TextChanged(sender As Object, e As EventArgs) Handles txtrem10.TextChanged
        Label23.Text = txtrem10.Text.Count
    End Sub

    Private Sub txtrem11_KeyDown(sender As Object, e As KeyEventArgs) Handles txtrem11.KeyDown
        Label23.Text = txtrem11.Text.Count
    End Sub

    Private Sub txtrem11_TextChanged(sender As Object, e As EventArgs) Handles txtrem11.TextChanged
        Label23.Text = txtrem11.Text.Count
    End Sub

    Private Sub txtrem12_Enter(sender As Object, e As EventArgs) Handles txtrem12.Enter
        Label23.Text = txtrem12.Text.Count
    End Sub

    ''' <summary>
    ''' This handler has an empty body, so a key pressed in txtrem12 does not update the label until
    ''' its TextChanged handler runs.
    ''' </summary>
    Private Sub txtrem12_KeyDown(sender As Object, e As KeyEventArgs) Handles txtrem12.KeyDown
    End Sub

    Private Sub txtrem12_TextChanged(sender As Object, e As EventArgs) Handles txtrem12.TextChanged
        Label23.Text = txtrem12.Text.Count
    End Sub

    Private Sub txtrem13_Enter(sender As Object, e As EventArgs) Handles txtrem13.Enter
        Label23.Text = txtrem13.Text.Count
    End Sub

    Private Sub txtrem13_TextChanged(sender As Object, e As EventArgs) Handles txtrem13.TextChanged
        Label23.Text = txtrem13.Text.Count
    End Sub

    Private Sub txtrem14_Enter(sender As Object, e As EventArgs) Handles txtrem14.Enter
        Label23.Text = txtrem14.Text.Count
    End Sub

    Private Sub txtrem14_TextChanged(sender As Object, e As EventArgs) Handles txtrem14.TextChanged
        Label23.Text = txtrem14.Text.Count
    End Sub

    Private Sub txtrem15_Enter(sender As Object, e As EventArgs) Handles txtrem15.Enter
        Label23.Text = txtrem15.Text.Count
    End Sub

    Private Sub txtrem15_TextChanged(sender As Object, e As EventArgs) Handles txtrem15.TextChanged
        Label23.Text = txtrem15.Text.Count
    End Sub

    Private Sub txtrem16_Enter(sender As Object, e As EventArgs) Handles txtrem16.Enter
        Label23.Text = txtrem16.Text.Count
    End Sub

    Private Sub txtrem16_TextChanged(sender As Object, e As EventArgs) Handles txtrem16.TextChanged
        Label23.Text = txtrem16.Text.Count
    End Sub

    Private Sub txtrem17_Enter(sender As Object, e As EventArgs) Handles txtrem17.Enter
        Label23.Text = txtrem17.Text.Count
    End Sub

    Private Sub txtrem17_TextChanged(sender As Object, e As EventArgs) Handles txtrem17.TextChanged
        Label23.Text = txtrem17.Text.Count
    End Sub

    Private Sub txtrem18_Enter(sender As Object, e As EventArgs) Handles txtrem18.Enter
        Label23.Text = txtrem18.Text.Count
    End Sub

    Private Sub txtrem18_TextChanged(sender As Object, e As EventArgs) Handles txtrem18.TextChanged
        Label23.Text = txtrem18.Text.Count
    End Sub

    Private Sub txtrem19_Enter(sender As Object, e As EventArgs) Handles txtrem19.Enter
        Label23.Text = txtrem19.Text.Count
    End Sub

    Private Sub txtrem19_TextChanged(sender As Object, e As EventArgs) Handles txtrem19.TextChanged
        Label23.Text = txtrem19.Text.Count
    End Sub

    Private Sub txtrem20_Enter(sender As Object, e As EventArgs) Handles txtrem20.Enter
        Label23.Text = txtrem20.Text.Count
    End Sub

    Private Sub txtrem20_TextChanged(sender As Object, e As EventArgs) Handles txtrem20.TextChanged
        Label23.Text = txtrem20.Text.Count
    End Sub

    Private Sub txtrem21_Enter(sender As Object, e As EventArgs) Handles txtrem21.Enter
        Label23.Text = txtrem21.Text.Count
    End Sub

    Private Sub txtrem21_TextChanged(sender As Object, e As EventArgs) Handles txtrem21.TextChanged
        Label23.Text = txtrem21.Text.Count
    End Sub

    Private Sub btnsave_Click(sender As Object, e As EventArgs) Handles btnsave.Click
        ' The insert runs only on Yes. Afterwards the fields are not cleared and Update replaces
        ' Save, so another click changes the saved row instead of inserting another.
        If MsgBox("S U C C E S S - S A V E", MsgBoxStyle.Information + vbYesNo) = vbYes Then
            Try


                ' The insert names no columns, so its 25 values fill the table's columns in order:
                ' a constant 1, the group key, a fixed text, remarks 1 to 10, a second fixed text,
                ' then remarks 11 to 21. The parameters bind by position, so the group key must be
                ' added first and the remarks in number order after it.
                cmd = New OleDbCommand("insert into testremarks values(1,?,'Test full',?,?,?,?,?,?,?,?,?,?,'test para',?,?,?,?,?,?,?,?,?,?,?)", cnt)
                ' With no current row, this line throws before the insert runs, the catch shows
                ' the message, and Save stays visible.
                cmd.Parameters.AddWithValue("?", DataGridView1.CurrentRow.Cells(0).Value)
                cmd.Parameters.AddWithValue("?", txtrem1.Text)
                cmd.Parameters.AddWithValue("?", txtrem2.Text)
                cmd.Parameters.AddWithValue("?", txtrem3.Text)
                cmd.Parameters.AddWithValue("?", txtrem4.Text)
                cmd.Parameters.AddWithValue("?", txtrem5.Text)
                cmd.Parameters.AddWithValue("?", txtrem6.Text)
                cmd.Parameters.AddWithValue("?", txtrem7.Text)
                cmd.Parameters.AddWithValue("?", txtrem8.Text)
                cmd.Parameters.AddWithValue("?", txtrem9.Text)
                cmd.Parameters.AddWithValue("?", txtrem10.Text)
                cmd.Parameters.AddWithValue("?", txtrem11.Text)
                cmd.Parameters.AddWithValue("?", txtrem12.Text)
                cmd.Parameters.AddWithValue("?", txtrem13.Text)
                cmd.Parameters.AddWithValue("?", txtrem14.Text)
                cmd.Parameters.AddWithValue("?", txtrem15.Text)
                cmd.Parameters.AddWithValue("?", txtrem16.Text)
                cmd.Parameters.AddWithValue("?", txtrem17.Text)
                cmd.Parameters.AddWithValue("?", txtrem18.Text)
                cmd.Parameters.AddWithValue("?", txtrem19.Text)
                cmd.Parameters.AddWithValue("?", txtrem20.Text)
                cmd.Parameters.AddWithValue("?", txtrem21.Text)
                ' Nothing checks for an existing row for the group, so the insert relies on
                ' testremarksshow having found none. Whether a second row for the same group is
                ' rejected depends on the table's keys.
                cmd.ExecuteNonQuery()
                btnsave.Hide()
                btnupdate.Show()


            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

        End If
    End Sub

    ''' <summary>
    ''' Reloading on KeyUp lets arrow and page keys that move the current row show the new row's
    ''' group. Any other key released in the grid reloads the same group and replaces unsaved edits
    ''' in the boxes with the stored values.
    ''' </summary>
    Private Sub DataGridView1_KeyUp(sender As Object, e As KeyEventArgs) Handles DataGridView1.KeyUp
        testremarksshow()
    End Sub

End Class
