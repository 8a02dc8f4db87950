' Handles the group search box of a test entry form and the two radio buttons that choose between
' registration-number and sample-entry-number entry. Typing filters DataGridView1group from the
' testgroupname table, or from testnameerp by test name when checkbox2 is checked. Pressing Enter
' adds the current group's id, name and rate as a row of DataGridView1username, or opens the
' package entry form for groups whose print format is PKG. All queries share the form-level cmd,
' reader and cnt, and each reader is closed before the next command is built.
Imports System.Data
Imports System.Data.OleDb
Imports System.Drawing.Text
Imports System.Text.RegularExpressions
Partial Public Class testreportentrysingle
    Inherits System.Windows.Forms.Form

    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents txtmobileno As System.Windows.Forms.TextBox
    Friend WithEvents txtage As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Button5 As System.Windows.Forms.Button

    ''' <summary>
    ''' F3 opens the testgroupname form in "New Group" mode with its grid disabled, Down moves focus
    ''' into the group grid, and Enter runs the add flow. Any other key reloads
    ''' DataGridView2parameter with the name and id of the group under the cursor.
    ''' </summary>
    Private Sub TextBox2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox2.KeyDown
        If e.KeyCode = Keys.F3 Then
            Me.AddOwnedForm(testgroupname)
            testgroupname.Show()
            testgroupname.Label5.Text = "New Group"
            testgroupname.DataGridView1.Enabled = False
        End If
        If e.KeyCode = Keys.Down Then
            DataGridView1group.Select()
        End If
        If e.KeyCode = Keys.Enter Then
            Dim i As Integer
            GroupBox5.Show()
            ' The entry number counts as missing when it is empty, "0" or a single space, so all
            ' three stop the add and return focus to cmbsampleentryno.
            If cmbsampleentryno.Text = "" Or cmbsampleentryno.Text = "0" Or cmbsampleentryno.Text = " " Then
                Me.AddOwnedForm(massagealert)
                massagealert.Show()
                massagealert.lblalertname.Text = "Please Check Entry No"
                cmbsampleentryno.Select()

            ElseIf DataGridView1group.Rows.Count = 0 Then
                TextBox2.Select()

            Else

                If DataGridView1group.CurrentRow.Cells(0).Selected = True Then
                    TextBox3.Text = "Test Under Of " & DataGridView1group.CurrentRow.Cells(0).Value
                End If

                ' Column 2 of each added row holds the group name (see the Rows.Add below), so a
                ' group that is already listed is rejected and the handler exits before anything
                ' is added.
                For i = 0 To DataGridView1username.Rows.Count - 1 Step +1
                    If DataGridView1group.CurrentRow.Cells(0).Value = DataGridView1username.Rows(i).Cells(2).Value Then
                        Me.AddOwnedForm(massagealert)
                        massagealert.Show()
                        massagealert.lblalertname.Text = "Dublicate Test > " & DataGridView1group.CurrentRow.Cells(0).Value
                        Exit Sub
                    End If

                Next

                ' An empty search box with tests already listed means the user may be finished, so
                ' a Yes moves focus to Button5 and nothing is added.
                If TextBox2.Text = "" And DataGridView1username.Rows.Count > 0 Then
                    If MsgBox("Do You Want Find Report", MsgBoxStyle.YesNo + MsgBoxStyle.Information) = MsgBoxResult.Yes Then
                        Button5.Select()
                        Exit Sub
                    End If
                End If
                DataGridView1username.Show()
                GroupBox6.Show()
                If DataGridView1group.CurrentRow.Cells(0).Selected = True Then
                    ' The loop leaves the last returned print format in txtpkg. If no row matches,
                    ' txtpkg keeps whatever text it held before, which then decides the PKG
                    ' branch.
                    cmd = New OleDb.OleDbCommand("select printfomatename from testgroupname where groupname=?", cnt)
                    cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1group.CurrentRow.Cells(0).Value))
                    reader = cmd.ExecuteReader
                    While reader.Read
                        txtpkg.Text = reader(0)
                    End While
                    reader.Close()
                    ' PKG groups pass their name to packegepathologyentry and to
                    ' testreportfindingsingle.TextBox3 instead of adding a row here, and testcalu
                    ' is not called on this path.
                    If txtpkg.Text = "PKG" Then
                        packegepathologyentry.txttestname.Text = DataGridView1group.CurrentRow.Cells(0).Value
                        testreportfindingsingle.TextBox3.Text = DataGridView1group.CurrentRow.Cells(0).Value
                        Me.AddOwnedForm(packegepathologyentry)
                        packegepathologyentry.Show()
                    Else
                        If MsgBox("Do You Want To Add Test", MsgBoxStyle.YesNo + MsgBoxStyle.Information) = MsgBoxResult.Yes Then
                            cmd = New OleDb.OleDbCommand("select id,groupname,rateper from testgroupname where groupname=?", cnt)
                            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1group.CurrentRow.Cells(0).Value))
                            reader = cmd.ExecuteReader
                            While reader.Read
                                ' Row layout is "Del", id, groupname, rateper twice, entry no,
                                ' collection date, patient name, reg no. For example, a group with
                                ' rateper 150 gets 150 in both columns 3 and 4.
                                DataGridView1username.Rows.Add("Del", reader(0), reader(1), reader(2), reader(2), cmbsampleentryno.Text, datetimepicker1collectiondate.Text, txtpatientname.Text, cmbregno.Text)
                            End While
                            reader.Close()
                            ' After the add, the group grid is refilled with every group. Clearing
                            ' TextBox2 then raises TextChanged if it held text, which re-queries
                            ' with the pattern "%%".
                            DataGridView1group.Rows.Clear()
                            cmd = New OleDb.OleDbCommand("select groupname from testgroupname order by groupname asc", cnt)
                            reader = cmd.ExecuteReader()
                            While reader.Read()
                                DataGridView1group.Rows.Add(reader(0))
                            End While
                            reader.Close()
                            TextBox2.Text = ""
                        End If
                        ' testcalu runs whether the user answered Yes or No.
                        testcalu()
                        TextBox2.Select()
                    End If

                End If
            End If

        Else

            Try
                ' Without this row-count check, an empty grid would leave CurrentRow unusable. Any
                ' error in the lookup is shown in a message box instead of being thrown.
                If DataGridView1group.Rows.Count > 0 Then
                    DataGridView2parameter.Rows.Clear()
                    cmd = New OleDb.OleDbCommand("select groupname,id from testgroupname where groupname=? order by groupname asc", cnt)
                    cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1group.CurrentRow.Cells(0).Value))
                    reader = cmd.ExecuteReader
                    While reader.Read
                        DataGridView2parameter.Rows.Add("Add", reader(0), reader(1))
                    End While
                    reader.Close()
                End If
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Private Sub TextBox2_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox2.KeyUp

    End Sub

    ''' <summary>
    ''' The search text is wrapped as "%text%", so typing "hb" matches any name containing hb. In
    ''' test-name mode the group grid is not distinct, so a group appears once for each matching
    ''' test.
    ''' </summary>
    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged
        If checkbox2.Checked = True Then
            DataGridView2parameter.Rows.Clear()
            cmd = New OleDb.OleDbCommand("select distinct testname,testgroupname from testnameerp where testname like ? order by testname asc", cnt)
            cmd.Parameters.AddWithValue("?", "%" & TextBox2.Text & "%")
            reader = cmd.ExecuteReader
            While reader.Read
                DataGridView2parameter.Rows.Add("Add", reader(0), reader(1))
            End While
            reader.Close()
            DataGridView1group.Rows.Clear()
            cmd = New OleDb.OleDbCommand("select testgroupname from testnameerp where testname like ? order by testname asc", cnt)
            cmd.Parameters.AddWithValue("?", "%" & TextBox2.Text & "%")
            reader = cmd.ExecuteReader()
            While reader.Read()
                DataGridView1group.Rows.Add(reader(0))
            End While
            reader.Close()
        Else
            DataGridView1group.Rows.Clear()
            cmd = New OleDb.OleDbCommand("select groupname from testgroupname where groupname like ? order by groupname asc", cnt)
            cmd.Parameters.AddWithValue("?", "%" & TextBox2.Text & "%")
            reader = cmd.ExecuteReader()
            While reader.Read()
                DataGridView1group.Rows.Add(reader(0))
            End While
            reader.Close()
        End If

    End Sub

    ''' <summary>
    ''' checkbox2 switches the search between test names and group names, enabling TextBox2 and
    ''' showing the parameter grid only while it is checked.
    ''' </summary>
    Private Sub RadioButton3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If checkbox2.Checked = True Then
            TextBox2.Enabled = True
            DataGridView2parameter.Show()
        Else
            TextBox2.Enabled = False
            DataGridView2parameter.Hide()
        End If
    End Sub

    ''' <summary>
    ''' RadioButton1 and RadioButton2 are kept opposite: each handler sets the other to the inverse
    ''' of its own state. Registration mode enables cmbregno and shows Label21 and ComboBox1.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        If RadioButton1.Checked = True Then
            RadioButton2.Checked = False
            cmbregno.Enabled = True
            Label21.Show()
            ComboBox1.Show()
            cmbregno.Select()
        Else
            RadioButton2.Checked = True
            cmbregno.Enabled = False
        End If
    End Sub

    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        If RadioButton2.Checked = True Then
            ' Sample-entry mode resets the registration number to 0 and the patient fields to a
            ' single space before focusing cmbsampleentryno.
            cmbregno.Text = 0
            txtmobileno.Text = " "
            txtpatientname.Text = " "
            txtage.Text = " "
            txtaddress1.Text = " "
            cmbgender.Text = " "
            cmbrefby.Text = " "
            RadioButton1.Checked = False
            cmbsampleentryno.Enabled = True
            cmbsampleentryno.Select()
        Else
            RadioButton1.Checked = True
            cmbsampleentryno.Enabled = False

        End If
    End Sub

End Class
