' Maintains the testgroupname table (id, group name, title, rate, print format) through a grid and
' four text boxes, using the connection cnt and the cmd and reader variables that every handler
' reassigns. list loads all rows into DataGridView1 with the id moved last, so grid cells 0 to 3
' hold group name, title, rate and print format, and cell 4 holds the id. Selecting a row copies
' it into the text boxes and keeps its original group name in txtgroupnameselect. Enter in
' txtprintformatr then inserts or updates, depending on Label5's text. Each reader is closed
' before the next command runs on the same connection.
Imports System.Data.OleDb

Public Class testgroupname

    Private Sub testgroupname_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call list()
        ' The next id is max(id)+1: ids 1, 2 and 5 give 6, so gaps are never reused. An empty
        ' table makes max return NULL, which the IsDBNull branch turns into 1.
        cmd = New OleDbCommand("select max(id)+1 from testgroupname", cnt)
        reader = cmd.ExecuteReader

        While reader.Read
            If IsDBNull(reader(0)) Then
                txtidno.Text = 1
            Else
                txtidno.Text = reader(0)
            End If
        End While
        reader.Close()
    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click
    End Sub

    ''' <summary>
    ''' Enter moves focus to the next control by simulating Tab, and Escape closes the form without
    ''' a prompt.
    ''' </summary>
    Private Sub TextBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtgroupname.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
        If (e.KeyCode = Keys.Escape) Then
            Me.Close()
        End If
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtgroupname.TextChanged
        DataGridView1.Rows.Clear()
        ' OleDb binds ? placeholders by position, so the "@groupname" name is ignored and only the
        ' order of parameters matters.
        cmd = New OleDbCommand("select * from testgroupname where groupname like ?", cnt)
        ' The pattern wraps the typed text in wildcards, so "ha" becomes "%ha%". An empty box
        ' matches every row whose group name is not NULL.
        cmd.Parameters.AddWithValue("@groupname", "%" & txtgroupname.Text & "%")
        reader = cmd.ExecuteReader
        While reader.Read()
            ' Column 0 (id) is placed last, giving the grid layout that the row-selection and
            ' delete handlers index into.
            Dim datarow0 As Object() = {reader(1), reader(2), reader(3), reader(4), reader(0)}
            Dim rowId0 As Integer = DataGridView1.Rows.Add(datarow0)
        End While
        reader.Close()
    End Sub

    Private Sub TextBox2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txttitle.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txttitle.TextChanged
    End Sub

    Private Sub TextBox3_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtrate.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub TextBox3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtrate.TextChanged
    End Sub

    Private Sub TextBox4_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtprintformatr.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' The action depends only on Label5's exact text. Any text other than "New Group" or
            ' "Update Group" makes Enter do nothing here.
            If Me.Label5.Text = "New Group" Then
                ' Answering No skips the write, so the message box serves as the confirmation
                ' step.
                If MsgBox("S U C C E S S - E N T R Y", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    Try
                        ' The five positional values follow the table's column order, with the id
                        ' taken from txtidno as computed at load or after the last insert.
                        cmd = New OleDbCommand("insert into testgroupname values(?,?,?,?,?)", cnt)
                        cmd.Parameters.AddWithValue("@id", txtidno.Text)
                        cmd.Parameters.AddWithValue("@groupname", txtgroupname.Text)
                        cmd.Parameters.AddWithValue("@titlename", txttitle.Text)
                        cmd.Parameters.AddWithValue("@rateper", txtrate.Text)
                        cmd.Parameters.AddWithValue("@printfomatename", txtprintformatr.Text)
                        cmd.ExecuteNonQuery()
                        ' The grid is reloaded before the fields are cleared, so the new row
                        ' appears right away.
                        Call list()

                        txtgroupname.Text = ""
                        txttitle.Text = ""
                        ' Assigning the number 0.0 to Text converts it to the string "0".
                        txtrate.Text = 0.0
                        txtprintformatr.Text = "testprint"

                        ' The id is recomputed after the insert so the next entry gets the
                        ' following number.
                        cmd = New OleDbCommand("select max(id)+1 from testgroupname", cnt)
                        reader = cmd.ExecuteReader
                        While reader.Read
                            If IsDBNull(reader(0)) Then
                                txtidno.Text = 1
                            Else
                                txtidno.Text = reader(0)
                            End If
                        End While
                        reader.Close()

                        Me.txtgroupname.Select()

                    Catch ex As Exception
                        MsgBox(ex.Message)
                    End Try
                End If
            End If

            If Me.Label5.Text = "Update Group" Then
                If MsgBox("S U C C E S S - U P D A T E ", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    Try
                        ' The WHERE clause matches the original name kept in txtgroupnameselect,
                        ' so a renamed group is still found. Every row with that name is updated.
                        ' The sixth parameter must stay last to line up with the final ?.
                        cmd = New OleDbCommand("update testgroupname set id=?,groupname=?,titlename=?,rateper=?,printfomatename=? where groupname=?", cnt)
                        cmd.Parameters.AddWithValue("@id", txtidno.Text)
                        cmd.Parameters.AddWithValue("@groupname", txtgroupname.Text)
                        cmd.Parameters.AddWithValue("@titlename", txttitle.Text)
                        cmd.Parameters.AddWithValue("@rateper", txtrate.Text)
                        cmd.Parameters.AddWithValue("@printfomatename", txtprintformatr.Text)
                        cmd.Parameters.AddWithValue("@oldgroupname", txtgroupnameselect.Text)
                        cmd.ExecuteNonQuery()
                        ' Rows in testnameerp that refer to the old group name are given the new
                        ' one, keeping them linked to the renamed group.
                        cmd = New OleDbCommand("update testnameerp set testgroupname=? where testgroupname=?", cnt)
                        cmd.Parameters.AddWithValue("@testgroupname", txtgroupname.Text)
                        cmd.Parameters.AddWithValue("@oldtestgroupname", txtgroupnameselect.Text)
                        cmd.ExecuteNonQuery()
                        Call list()
                        Me.DataGridView1.Select()
                    Catch ex As Exception
                        MsgBox(ex.Message)
                    End Try
                End If
            End If
        End If
        If e.KeyCode = Keys.Escape Then
            If MsgBox("Do You Want To Back :-", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                Me.Close()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Clears and refills the grid with every row. Callers rely on this after each insert, update
    ''' and delete.
    ''' </summary>
    Public Sub list()
        DataGridView1.Rows.Clear()
        cmd = New OleDbCommand("select * from testgroupname", cnt)
        reader = cmd.ExecuteReader
        While reader.Read()
            Dim datarow As Object() = {reader(1), reader(2), reader(3), reader(4), reader(0)}
            Dim rowId As Integer = DataGridView1.Rows.Add(datarow)
        End While
        reader.Close()
    End Sub

    Private Sub TextBox4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtprintformatr.TextChanged
    End Sub

    Private Sub DataGridView1_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        ' Appending "" turns each cell value into a string for the text box.
        txttitle.Text = DataGridView1.CurrentRow.Cells(1).Value & ""
        txtrate.Text = DataGridView1.CurrentRow.Cells(2).Value & ""
        txtprintformatr.Text = DataGridView1.CurrentRow.Cells(3).Value & ""
        txtidno.Text = DataGridView1.CurrentRow.Cells(4).Value
        ' The selected group name is kept separately so that the update can still find the row
        ' after txtgroupname is edited.
        txtgroupnameselect.Text = DataGridView1.CurrentRow.Cells(0).Value
        ' Setting this text raises txtgroupname's TextChanged, which refilters the grid to names
        ' containing it. That is why all cells are read before this line.
        txtgroupname.Text = txtgroupnameselect.Text
        Me.txtgroupname.Select()
    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
    End Sub

    Private Sub DataGridView1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1.KeyDown
        If e.KeyCode = Keys.Enter Then
            txttitle.Text = DataGridView1.CurrentRow.Cells(1).Value & ""
            txtrate.Text = DataGridView1.CurrentRow.Cells(2).Value & ""
            txtprintformatr.Text = DataGridView1.CurrentRow.Cells(3).Value & ""
            txtidno.Text = DataGridView1.CurrentRow.Cells(4).Value
            txtgroupnameselect.Text = DataGridView1.CurrentRow.Cells(0).Value
            txtgroupname.Text = txtgroupnameselect.Text
            Me.txtgroupname.Select()
        ElseIf e.KeyCode = Keys.Delete Then
            If MsgBox("S U C C E S S - D E L E T E", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                Try
                    cmd = New OleDbCommand("delete from testgroupname where id=?", cnt)
                    cmd.Parameters.AddWithValue("@id", DataGridView1.CurrentRow.Cells(4).Value)
                    cmd.ExecuteNonQuery()
                    ' Reloading the grid drops the deleted row and shows the full unfiltered list.
                    Call list()
                    Me.DataGridView1.Select()
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            End If
        ElseIf e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        If MsgBox("Do You Want Delete :-[ Group + Test Details ]", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Try
                ' Test rows in testnameerp are deleted first, then the group itself. Both
                ' deletions use the current text of txtgroupname, not the stored selection.
                cmd = New OleDbCommand("delete from testnameerp where testgroupname=?", cnt)
                cmd.Parameters.AddWithValue("@testgroupname", txtgroupname.Text)
                cmd.ExecuteNonQuery()

                cmd = New OleDbCommand("delete from testgroupname where groupname=?", cnt)
                cmd.Parameters.AddWithValue("@groupname", txtgroupname.Text)
                cmd.ExecuteNonQuery()

                Call list()

                txtgroupname.Text = ""
                txttitle.Text = ""
                ' The fields are reset to the same defaults used after an insert, but txtidno
                ' keeps its last value.
                txtrate.Text = 0.0
                txtprintformatr.Text = "testprint"
                Me.DataGridView1.Select()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Same filtering as the txtgroupname handler, but driven by the separate TextBox1 search box,
    ''' so searching does not disturb the edit fields.
    ''' </summary>
    Private Sub TextBox1_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        DataGridView1.Rows.Clear()
        cmd = New OleDbCommand("select * from testgroupname where groupname like ?", cnt)
        cmd.Parameters.AddWithValue("@groupname", "%" & TextBox1.Text & "%")
        reader = cmd.ExecuteReader
        While reader.Read()
            Dim datarow0 As Object() = {reader(1), reader(2), reader(3), reader(4), reader(0)}
            Dim rowId0 As Integer = DataGridView1.Rows.Add(datarow0)
        End While
        reader.Close()
    End Sub
End Class
