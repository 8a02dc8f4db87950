Partial Public Class testname
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the entry and edit lists from the database, proposes the next test id and code,
    ''' applies the current user's entry, update and delete locks, and copies label texts from the
    ''' settings table. Each query reuses the shared connection.cmd and connection.reader, so each
    ''' reader is closed before the next command runs.
    ''' </summary>
    Private Sub testname_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        GroupBox2.Hide()

        cmbtestheading.Enabled = False

        txttestname.Select()


        gridfill()

        Button15.Hide()
        Button16.Hide()


        ' Both pictures start on the placeholder image from the productpic folder under the
        ' startup path. The edit picture is replaced later when a test is chosen.
        productpic.Load(Application.StartupPath & "\productpic\noproduct.jpg")
        PictureBox1.Load(Application.StartupPath & "\productpic\noproduct.jpg")


        cmbtestnameedit.Select()

        Try


            ' Only the edit list is cleared here; the delete list and ComboBox1 receive the same
            ' names without being cleared first.
            cmbtestnameedit.Items.Clear()
            ' Only column 1, the test name, is read from each row; nettestcost is selected but
            ' unused.
            connection.cmd = New OleDb.OleDbCommand("select nettestcost,testname from testname", connection.cnt)
            connection.reader = connection.cmd.ExecuteReader


            While connection.reader.Read = True
                cmbtestnameedit.Items.Add(connection.reader.Item(1))
                cmbtestnamedelete.Items.Add(connection.reader.Item(1))
                ComboBox1.Items.Add(connection.reader.Item(1))

            End While
            connection.reader.Close()


            ' The heading lists get column 1 of every row here. Department names are appended to
            ' the same lists further down, so they hold both sets.
            connection.cmd = New OleDb.OleDbCommand("select * from testheadingbame", connection.cnt)
            connection.reader = connection.cmd.ExecuteReader

            While connection.reader.Read = True
                cmbtestheading.Items.Add(connection.reader.Item(1))
                cmbtestheadingedit.Items.Add(connection.reader.Item(1))
            End While
            connection.reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        txttestid.Select()
        Try

            ' The proposed code is this prefix joined to max(testid)+1. For example, a highest id
            ' of 41 gives id 42 and code "000042". An empty table makes max null, so both fields
            ' become a bare 1 with no prefix.
            testcode = "0000"
            connection.cmd = New OleDb.OleDbCommand("select max(testid)+1 from testname", connection.cnt)
            connection.reader = connection.cmd.ExecuteReader

            While connection.reader.Read = True
                If IsDBNull(connection.reader.Item(0)) = True Then
                    txttestid.Text = 1
                    txttestcode.Text = 1

                Else
                    txttestid.Text = connection.reader.Item(0)
                    txttestcode.Text = testcode & connection.reader.Item(0)
                End If
            End While
            connection.reader.Close()


            ' Column 1 of each department row feeds the entry group list, both heading lists and
            ' the edit group list.
            connection.cmd = New OleDb.OleDbCommand("select * from departmententry", connection.cnt)
            connection.reader = connection.cmd.ExecuteReader

            While connection.reader.Read = True
                cmbtestgroup.Items.Add(connection.reader.Item(1))
                cmbtestheading.Items.Add(connection.reader.Item(1))
                cmbtestheadingedit.Items.Add(connection.reader.Item(1))
                cmbgroupedit.Items.Add(connection.reader.Item(1))
            End While
            connection.reader.Close()


            ' The lock row is looked up by the user name shown on the homepage. A flag equal to 1
            ' disables the matching save, update or delete button and shows its lock text; any
            ' other value enables it. With no row, the buttons keep their designer state.
            connection.cmd = New OleDb.OleDbCommand("select testnamenew,testnameupdate,testnamedel from userlock where username=?", connection.cnt)
            connection.cmd.Parameters.AddWithValue("@username", homepage.Label2user.Text)
            connection.reader = connection.cmd.ExecuteReader

            While connection.reader.Read = True
                If connection.reader.Item(0) = 1 Then
                    Button1.Enabled = False
                    Label31.Text = "[  Entry Lock  ]"
                Else
                    Button1.Enabled = True
                    Label31.Text = "-"
                End If

                If connection.reader.Item(1) = 1 Then
                    Button4.Enabled = False
                    Label30.Text = "[  Update Lock  ]"
                Else
                    Button4.Enabled = True
                    Label30.Text = "-"
                End If

                If connection.reader.Item(2) = 1 Then
                    Button6.Enabled = False
                    Label29.Text = "[  Delete Lock  ]"
                Else
                    Button6.Enabled = True
                    Label29.Text = "-"
                End If

            End While
            connection.reader.Close()

            ' Each of the three setting columns is copied into a pair of labels, one pair per
            ' column. If several rows exist, the last row read wins.
            connection.cmd = New OleDb.OleDbCommand("select testnamehositalrt1,testnamehositalrt2,testnamehositalrt3 from settingoption", connection.cnt)
            connection.reader = connection.cmd.ExecuteReader

            While connection.reader.Read = True
                Label7.Text = connection.reader.Item(0)
                Label8.Text = connection.reader.Item(0)
                Label20.Text = connection.reader.Item(1)
                Label5.Text = connection.reader.Item(1)
                Label4.Text = connection.reader.Item(2)
                Label21.Text = connection.reader.Item(2)

            End While
            connection.reader.Close()

        Catch ex As Exception
            ' A reader left open by the failed step is closed so later commands on the shared
            ' connection can open their own.
            If connection.reader IsNot Nothing AndAlso Not connection.reader.IsClosed Then connection.reader.Close()
            MsgBox(ex.Message)
        End Try


        GroupBox1.Hide()
    End Sub

    Private Sub cmbedittestname_DropDown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbtestnameedit.DropDown

    End Sub

    ''' <summary>
    ''' Enter is turned into a Tab keystroke, so focus moves to the next control in tab order.
    ''' </summary>
    Private Sub cmbedittestname_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbtestnameedit.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    ''' <summary>
    ''' Loads the chosen test into the edit fields by column position 0 to 10. Reordering the
    ''' table's columns would put values in the wrong boxes. If several rows share the name, the
    ''' last one read fills the fields.
    ''' </summary>
    Private Sub cmbedittestname_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbtestnameedit.SelectedIndexChanged
        gridfill()

        Try
            connection.cmd = New OleDb.OleDbCommand("select * from testname where testname=?", connection.cnt)
            connection.cmd.Parameters.AddWithValue("@testname", cmbtestnameedit.Text)
            connection.reader = connection.cmd.ExecuteReader

            While connection.reader.Read = True
                txttestidedit.Text = connection.reader.Item(0)
                txttestnameedit.Text = connection.reader.Item(1)
                txtcodeedit.Text = connection.reader.Item(2)
                txttestchargeedit.Text = connection.reader.Item(3)
                cmbtaxedit.Text = connection.reader.Item(4)
                txtnetcostedit.Text = connection.reader.Item(5)
                cmbgroupedit.Text = connection.reader.Item(6)
                txtremarksedit.Text = connection.reader.Item(7)
                cmbtestheadingedit.Text = connection.reader.Item(8)
                TextBox2.Text = connection.reader.Item(9)
                ComboBox4.Text = connection.reader.Item(10)
                cmbtestnameedit.Select()

            End While
            connection.reader.Close()


        Catch ex As Exception
            If connection.reader IsNot Nothing AndAlso Not connection.reader.IsClosed Then connection.reader.Close()
            MsgBox(ex.Message)
        End Try


        ' The picture file is named after the test id, so id 42 loads productpic\42.jpg. If no row
        ' matched, the id box keeps its previous value and that value's picture is looked up.
        If System.IO.File.Exists(Application.StartupPath & "\productpic\" & txttestidedit.Text & ".jpg") = True Then
            PictureBox1.Load(Application.StartupPath & "\productpic\" & txttestidedit.Text & ".jpg")
        Else
            PictureBox1.Load(Application.StartupPath & "\productpic\noproduct.jpg")

        End If

    End Sub

    Private Sub txttestid_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txttestid.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txttestid_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txttestid.TextChanged

    End Sub

    Private Sub cmbtestgroup_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbtestgroup.GotFocus
        cmbtestgroup.DroppedDown = True
        ' The heading, locked at load, opens with the choice of the test's group.
        cmbtestheading.Enabled = True
    End Sub

    ''' <summary>
    ''' Enter skips straight to the save button. F3 opens the department form as a form owned by
    ''' this one.
    ''' </summary>
    Private Sub cmbtestgroup_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbtestgroup.KeyDown
        If e.KeyCode = Keys.Enter Then
            Button1.Select()
        End If

        If e.KeyCode = Keys.F3 Then
            Me.AddOwnedForm(departmententry)
            departmententry.Show()
        End If

    End Sub

    Private Sub cmbtestgroup_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbtestgroup.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Enter moves focus directly to TextBox1 instead of following the tab order.
    ''' </summary>
    Private Sub txttextname_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txttestname.KeyDown
        If e.KeyCode = Keys.Enter Then
            TextBox1.Select()

        End If
    End Sub
End Class
