' Maintains lab test records in the testname table through the shared OleDb connection cnt. Every
' handler reuses the same cmd and reader fields, so each reader has to be closed before the next
' command runs. Adding, editing and deleting a test each check their inputs, ask for confirmation,
' write to testname and its related tables, and then copy or remove a picture file in the
' productpic folder. gridfill reloads this form's grids and a grid on pathodashboard after most
' changes. Other forms' combo boxes are updated in place so they show new names without reloading.
Imports System.Data
Imports System.Data.SqlClient
Imports System.Data.SqlClient.SqlConnection
Imports System.Data.SqlClient.SqlException
Imports System.Data.SqlClient.SqlDataAdapter
Imports System.Data.OleDb
Imports System.Data.OleDb.OleDbConnection
Imports System.Data.OleDb.OleDbException
Imports System.Data.OleDb.OleDbDataAdapter
Imports System.IO
Partial Public Class testname
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Filters the test grid while the user types by wrapping the text in % wildcards, so "hem"
    ''' matches any name containing it. The grid is cleared first so results do not pile up. OleDb
    ''' binds "?" parameters by position, not by name.
    ''' </summary>
    Private Sub txttextname_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txttestname.TextChanged
        Try
            DataGridView1testname.Rows.Clear()
            cmd = New OleDbCommand("select nettestcost,testname from testname where testname like ?", cnt)
            cmd.Parameters.AddWithValue("?", "%" & txttestname.Text & "%")
            reader = cmd.ExecuteReader
            While reader.Read
                DataGridView1testname.Rows.Add(reader(0), reader(1))
            End While
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Enter sends a Tab keystroke so the user moves to the next control in tab order. Most KeyDown
    ''' handlers below use the same pattern.
    ''' </summary>
    Private Sub txttestcode_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txttestcode.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub
    Private Sub txttestcode_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txttestcode.TextChanged
    End Sub
    Private Sub txttexscharge_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txttestcharge.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub
    Private Sub txttexscharge_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txttestcharge.TextChanged
    End Sub
    Private Sub cmbtesttax_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbtesttax.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub
    Private Sub cmbtesttax_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbtesttax.SelectedIndexChanged
    End Sub
    Private Sub txttestnet_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txttestnet.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub
    Private Sub txttestnet_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txttestnet.TextChanged
    End Sub
    ''' <summary>
    ''' Enter jumps straight to TextBox2 instead of following the tab order.
    ''' </summary>
    Private Sub txtedittestname_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txttestnameedit.KeyDown
        If e.KeyCode = Keys.Enter Then
            TextBox2.Select()
        End If
    End Sub
    Private Sub txtedittestname_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txttestnameedit.TextChanged
    End Sub
    ''' <summary>
    ''' F3 opens departmententry as an owned form, so it stays above this form and minimizes and
    ''' closes with it.
    ''' </summary>
    Private Sub cmbeditgroup_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbgroupedit.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        ElseIf e.KeyCode = Keys.F3 Then
            Me.AddOwnedForm(departmententry)
            departmententry.Show()
        End If
    End Sub
    Private Sub cmbeditgroup_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbgroupedit.SelectedIndexChanged
    End Sub
    Private Sub txteditcode_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtcodeedit.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub
    Private Sub txteditcode_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtcodeedit.TextChanged
    End Sub
    Private Sub txteditcharge_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txttestchargeedit.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub
    Private Sub txteditcharge_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txttestchargeedit.TextChanged
    End Sub
    Private Sub cmbedittax_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbtaxedit.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub
    Private Sub cmbedittax_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbtaxedit.SelectedIndexChanged
    End Sub
    Private Sub txteditnet_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtnetcostedit.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub
    Private Sub txteditnet_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtnetcostedit.TextChanged
    End Sub
    Private Sub txteditid_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txttestidedit.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub
    Private Sub txteditid_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txttestidedit.TextChanged
    End Sub
    ''' <summary>
    ''' Adds a new test. It fills defaults in the normal value grid, works out the net cost, checks
    ''' required fields, rejects a duplicate name, asks for confirmation, inserts into two tables,
    ''' stores the picture, updates other forms and resets the inputs for the next entry.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim dvec As Integer = 0
        ' In each grid row, an empty column 7 takes the value from column 0 of the same row.
        For dvec = 0 To DataGridView1normalvalueedit.Rows.Count - 1
            If DataGridView1normalvalueedit.Rows(dvec).Cells(7).Value = "" Then
                DataGridView1normalvalueedit.Rows(dvec).Cells(7).Value = DataGridView1normalvalueedit.Rows(dvec).Cells(0).Value
            End If
        Next
        ' Or and OrElse share precedence, so this reads as (blank Or single space) OrElse zero.
        ' The numeric comparison only runs when the text is not blank. Net = charge + charge × tax
        ' / 100; for example, charge 200 and tax 5 give 10, so net becomes 210. Val is used for
        ' the final sum.
        If txttestnet.Text = " " = True Or txttestnet.Text = "" = True OrElse txttestnet.Text = 0.0 = True Then
            Dim nettotal As Decimal = txttestcharge.Text * cmbtesttax.Text / 100
            txttestnet.Text = Val(txttestcharge.Text) + Val(nettotal)
        End If
        ' Required fields are checked in order: name, heading, then group. The first empty one
        ' gets focus and the save stops.
        If (txttestname.Text = "") Then
            MsgBox("PLEASE TYPE OF TEST NAME")
            txttestname.Select()
            Exit Sub
        End If
        If (cmbtestheading.Text = "") Then
            MsgBox(" PLEASE FILL NAME ")
            cmbtestheading.Select()
            Exit Sub
        End If
        If (cmbtestgroup.Text = "") Then
            MsgBox("PLEASE FILL TEST GROUP")
            cmbtestgroup.Select()
            Exit Sub
        End If
        ' END OF CHECK FIELDS
        'CHECK DUBLICATE ENTRY
        cmd = New OleDbCommand("select * from testname where testname=?", cnt)
        cmd.Parameters.AddWithValue("?", txttestname.Text)
        ' Any row with exactly this test name counts as a duplicate. The reader is closed before
        ' leaving so the shared reader is free for the next command.
        reader = cmd.ExecuteReader
        While reader.Read()
            MsgBox("DUBLICATE TEST NAME ENTRY")
            txttestname.Select()
            reader.Close()
            Exit Sub
        End While
        reader.Close() 'dublicate enrey
        ' The grids are refreshed here, before the confirmation, so they reload even if the user
        ' answers No.
        gridfill()
        '   =====================save process
        If (MsgBox("S U C C E S S - E N T R Y", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes) Then
            ' Any exception from the inserts, the file copy or the form updates ends up in the one
            ' message box below.
            Try
                ' There is no column list, so the ten values, followed by the literal
                ' 'testreport', must match the table's column order exactly. The AddWithValue
                ' calls below supply them in that order.
                cmd = New OleDbCommand("insert into testname values(?,?,?,?,?,?,?,?,?,?,'testreport')", cnt)
                cmd.Parameters.AddWithValue("?", txttestid.Text)
                cmd.Parameters.AddWithValue("?", txttestname.Text)
                cmd.Parameters.AddWithValue("?", txttestcode.Text)
                cmd.Parameters.AddWithValue("?", txttestcharge.Text)
                cmd.Parameters.AddWithValue("?", cmbtesttax.Text)
                cmd.Parameters.AddWithValue("?", txttestnet.Text)
                cmd.Parameters.AddWithValue("?", cmbtestgroup.Text)
                cmd.Parameters.AddWithValue("?", txtremarks.Text)
                cmd.Parameters.AddWithValue("?", cmbtestheading.Text)
                cmd.Parameters.AddWithValue("?", TextBox2.Text)
                cmd.ExecuteNonQuery()
                ' The second insert runs as a separate command, so if it fails the testname row
                ' added above stays in the table. The test id fills both the first and the third
                ' value.
                cmd = New OleDbCommand("insert into testgroupname values(?,?,?,?,'testprint')", cnt)
                cmd.Parameters.AddWithValue("?", txttestid.Text)
                cmd.Parameters.AddWithValue("?", txttestname.Text)
                cmd.Parameters.AddWithValue("?", txttestid.Text)
                cmd.Parameters.AddWithValue("?", txttestcharge.Text)
                cmd.ExecuteNonQuery()
                'move file to product pic folder
                If pathname <> "" Then
                    ' File.Copy throws if the target already exists, so any earlier picture for
                    ' this id is deleted first. File.Delete does not throw when the file is
                    ' missing.
                    File.Delete(Application.StartupPath + "\productpic\" + txttestid.Text + ".jpg")
                    File.Copy(pathname, Application.StartupPath + "\productpic\" + txttestid.Text + ".jpg")
                End If
                ' The preview goes back to the placeholder image once the picture is stored.
                productpic.Load(Application.StartupPath + "\productpic\noproduct.jpg")
                ' The new name is pushed into homepage, sampleentry and pathodashboard so those
                ' forms can select it without reloading their lists.
                homepage.ComboBox1.Text = txttestname.Text
                homepage.ComboBox1.Items.Add(txttestname.Text)
                sampleentry.cmbtestcode.Text = txttestcode.Text
                DataGridView1testnormalvalue.Rows.Clear()
                cmbtestheading.Items.Add(cmbtestheading.Text)
                ComboBox1.Items.Add(txttestname.Text)
                pathodashboard.cmbtestname.Items.Add(txttestname.Text)
                pathodashboard.cmbtestname.Text = txttestname.Text
                ' The inputs are reset to defaults ready for the next test.
                txttestname.Text = ""
                txttestcode.Text = "0.00"
                txttestcode.Text = "0.00"
                txttestcharge.Text = "0.00"
                cmbtesttax.Text = "0"
                txttestnet.Text = "0.00"
                cmbtestgroup.Text = "NO ANY"
                txtremarks.Text = "NO ANY"
                TextBox1.Text = 0
                ' With one numeric operand, VB's + converts the text and adds, so id "5" becomes
                ' 6. On the next line, & binds looser than +, giving testcode & 7, which puts the
                ' code one ahead of the new id.
                txttestid.Text = txttestid.Text + 1
                txttestcode.Text = testcode & txttestid.Text + 1
                ' testname_Load runs after the reset, so any values it sets replace the ones
                ' assigned above.
                testname_Load(sender, e)
                gridfill()
                txttestname.Focus()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub
    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)
    End Sub
    ''' <summary>
    ''' Saves edits to an existing test. The testname row is matched by id. Related rows in
    ''' testgroupname and testnameerp are matched by the old name held in cmbtestnameedit.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        If (cmbtestheadingedit.Text = "") Then
            MsgBox(" PLEASE FILL NAME ")
            cmbtestheadingedit.Select()
            Exit Sub
        End If
        If (cmbgroupedit.Text = "") Then
            MsgBox("PLEASE FILL TEST GROUP")
            cmbgroupedit.Select()
            Exit Sub
        End If
        ' As with adding, the grids reload before the confirmation, whatever the answer.
        gridfill()
        '   =====================save process
        If (MsgBox("S U C C E S S - E N T R Y", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes) Then
            Try
                ' The SET values are bound in the order written, and txttestidedit comes last for
                ' the WHERE testid. TextBox2 and ComboBox4 feed the last two SET columns.
                cmd = New OleDbCommand("update testname set testname=?,codeoftest=?,testcharge=?,tex=?,nettestcost=?,testgroup=?,remarks=?,nameofchech=?,hindiname=?,formatname=? where testid=?", cnt)
                cmd.Parameters.AddWithValue("?", txttestnameedit.Text)
                cmd.Parameters.AddWithValue("?", txtcodeedit.Text)
                cmd.Parameters.AddWithValue("?", txttestchargeedit.Text)
                cmd.Parameters.AddWithValue("?", cmbtaxedit.Text)
                cmd.Parameters.AddWithValue("?", txtnetcostedit.Text)
                cmd.Parameters.AddWithValue("?", cmbgroupedit.Text)
                cmd.Parameters.AddWithValue("?", txtremarksedit.Text)
                cmd.Parameters.AddWithValue("?", cmbtestheadingedit.Text)
                cmd.Parameters.AddWithValue("?", TextBox2.Text)
                cmd.Parameters.AddWithValue("?", ComboBox4.Text)
                cmd.Parameters.AddWithValue("?", txttestidedit.Text)
                cmd.ExecuteNonQuery()
                ' The row matched by the old name gets the new name, the edit id, the charge and
                ' the group as titlename. The old name is bound last for the WHERE clause.
                cmd = New OleDbCommand("update testgroupname set groupname=?,id=?,rateper=?,titlename=? where groupname=?", cnt)
                cmd.Parameters.AddWithValue("?", txttestnameedit.Text)
                cmd.Parameters.AddWithValue("?", txttestidedit.Text)
                cmd.Parameters.AddWithValue("?", txttestchargeedit.Text)
                cmd.Parameters.AddWithValue("?", cmbgroupedit.Text)
                cmd.Parameters.AddWithValue("?", cmbtestnameedit.Text)
                cmd.ExecuteNonQuery()
                ' testnameerp rows whose testgroupname equals the old test name are renamed to the
                ' new name.
                cmd = New OleDbCommand("update testnameerp set testgroupname=? where testgroupname=?", cnt)
                cmd.Parameters.AddWithValue("?", txttestnameedit.Text)
                cmd.Parameters.AddWithValue("?", cmbtestnameedit.Text)
                cmd.ExecuteNonQuery()
                ' The edited name is appended to the edit and delete lists so it can be picked at
                ' once.
                cmbtestnameedit.Items.Add(txttestnameedit.Text)
                cmbtestnamedelete.Items.Add(txttestnameedit.Text)
                gridfill()
                ' The picture is stored under the edit id, replacing any earlier file in the same
                ' way as when adding.
                If pathname <> "" Then
                    File.Delete(Application.StartupPath + "\productpic\" + txttestidedit.Text + ".jpg")
                    File.Copy(pathname, Application.StartupPath + "\productpic\" + txttestidedit.Text + ".jpg")
                End If
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Deletes a test. It first refuses if any sampledetails row uses the name, and shows the idno
    ''' of the first match. If that lookup fails, the delete is abandoned.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Try
            cmd = New OleDbCommand("select idno from sampledetails where testname=?", cnt)
            cmd.Parameters.AddWithValue("?", cmbtestnamedelete.Text)
            reader = cmd.ExecuteReader
            While reader.Read()
                MsgBox(" NO DELETE TEST NAME BESOUSE [ SAMPLE BILL -" & reader(0) & " ]-PLEASE CHECK")
                reader.Close()
                Exit Sub
            End While
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try


        ' Only after confirmation are the detail rows removed, by the id held in txtidnodelete,
        ' and then the testname row by name. txtidnodelete is filled by
        ' cmbtestnamedelete_SelectedIndexChanged.
        If (MsgBox("DO YOU WANT TO DELETE", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes) Then
            Try
                cmd = New OleDbCommand("delete from testnamedetail where testid=?", cnt)
                cmd.Parameters.AddWithValue("?", txtidnodelete.Text)
                cmd.ExecuteNonQuery()
                cmd = New OleDbCommand("delete from testname where testname=?", cnt)
                cmd.Parameters.AddWithValue("?", cmbtestnamedelete.Text)
                cmd.ExecuteNonQuery()
                cmbtestnameedit.Items.Remove(cmbtestnamedelete.Text)
                cmbtestnamedelete.Items.Remove(cmbtestnamedelete.Text)
                cmbtestnamedelete.Text = ""
                gridfill()
            Catch ex As Exception
                MsgBox(ex.Message)
                Exit Sub
            End Try
            ' The Catch above exits, so the picture is removed only when both deletes succeed.
            File.Delete(Application.StartupPath + "\productpic\" + txtidnodelete.Text + ".jpg")

            productpic.Load(Application.StartupPath + "\productpic\noproduct.jpg")
        End If
    End Sub
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Me.Close()
    End Sub
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Close()
    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Reloads three grids in sequence: test names with net cost, the first three columns of
    ''' testnamezeropara, and the distinct test groups on pathodashboard. Each reader is closed
    ''' before the next query because cmd and reader are shared. The method has no error handling of
    ''' its own, so an exception reaches the caller.
    ''' </summary>
    Public Sub gridfill()
        DataGridView1testname.Rows.Clear()
        cmd = New OleDbCommand("select nettestcost,testname from testname", cnt)
        reader = cmd.ExecuteReader
        While reader.Read
            DataGridView1testname.Rows.Add(reader(0), reader(1))
        End While
        reader.Close()
        DataGridView1.Rows.Clear()
        cmd = New OleDbCommand("select * from testnamezeropara", cnt)
        reader = cmd.ExecuteReader
        While reader.Read
            DataGridView1.Rows.Add(reader(0), reader(1), reader(2))
        End While
        reader.Close()
        pathodashboard.DataGridView1testgroup.Rows.Clear()
        cmd = New OleDbCommand("select distinct testgroup from testname", cnt)
        reader = cmd.ExecuteReader
        While reader.Read
            pathodashboard.DataGridView1testgroup.Rows.Add(reader(0))
        End While
        reader.Close()

    End Sub
    Private Sub cmbtestnamedelete_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbtestnamedelete.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    ''' <summary>
    ''' Copies column 0 of the row matching the selected name into txtidnodelete for the delete. If
    ''' several rows match, the last one wins. If none match, the box keeps its previous value.
    ''' </summary>
    Private Sub cmbtestnamedelete_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbtestnamedelete.SelectedIndexChanged
        Try
            cmd = New OleDbCommand("select * from testname where testname=?", cnt)
            cmd.Parameters.AddWithValue("?", cmbtestnamedelete.Text)

            reader = cmd.ExecuteReader
            While reader.Read
                txtidnodelete.Text = reader(0)
            End While
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub TextBox7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub
    Private Sub TextBox22aa_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub
    Private Sub TextBox76_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    ''' <summary>
    ''' Opens settingoption as a form owned by this one.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.AddOwnedForm(settingoption)
        settingoption.Show()
    End Sub

    Private Sub Label28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label28.Click
    End Sub

    ''' <summary>
    ''' On every click, each row is restyled. A row with any selected cell in columns 0 to 10 turns
    ''' hot pink with white text, and every other row goes back to white with black text. Column 2
    ''' keeps its wheat background and blue text in both cases. For example, clicking a cell in row
    ''' 3 highlights only row 3.
    ''' </summary>
    Private Sub DataGridView1normalvalueedit_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1normalvalueedit.CellClick
        Dim p As Integer = 0

        For p = 0 To DataGridView1normalvalueedit.Rows.Count - 1
            If DataGridView1normalvalueedit.Rows(p).Cells(0).Selected = True Or DataGridView1normalvalueedit.Rows(p).Cells(1).Selected = True Or DataGridView1normalvalueedit.Rows(p).Cells(2).Selected = True Or DataGridView1normalvalueedit.Rows(p).Cells(3).Selected = True Or DataGridView1normalvalueedit.Rows(p).Cells(4).Selected = True Or DataGridView1normalvalueedit.Rows(p).Cells(5).Selected = True Or DataGridView1normalvalueedit.Rows(p).Cells(6).Selected = True Or DataGridView1normalvalueedit.Rows(p).Cells(7).Selected = True Or DataGridView1normalvalueedit.Rows(p).Cells(8).Selected = True Or DataGridView1normalvalueedit.Rows(p).Cells(9).Selected = True Or DataGridView1normalvalueedit.Rows(p).Cells(10).Selected = True Then
                DataGridView1normalvalueedit.Rows(p).DefaultCellStyle.BackColor = Color.HotPink

                DataGridView1normalvalueedit.Rows(p).DefaultCellStyle.ForeColor = Color.White
                DataGridView1normalvalueedit.Rows(p).Cells(2).Style.BackColor = Color.Wheat
                DataGridView1normalvalueedit.Rows(p).Cells(2).Style.ForeColor = Color.Blue
            Else
                DataGridView1normalvalueedit.Rows(p).DefaultCellStyle.BackColor = Color.White
                DataGridView1normalvalueedit.Rows(p).DefaultCellStyle.ForeColor = Color.Black
                DataGridView1normalvalueedit.Rows(p).Cells(2).Style.BackColor = Color.Wheat
                DataGridView1normalvalueedit.Rows(p).Cells(2).Style.ForeColor = Color.Blue
            End If

        Next
    End Sub

    Private Sub DataGridView1normalvalueedit_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1normalvalueedit.CellContentClick

    End Sub

    ''' <summary>
    ''' Only column 6 is checked, and only when the cell was actually edited. A non-numeric value
    ''' such as "abc" sets Cancel, which keeps the user in the cell; "12.5" passes.
    ''' </summary>
    Private Sub DataGridView1normalvalueedit_CellValidating(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles DataGridView1normalvalueedit.CellValidating
        If e.ColumnIndex = 6 Then
            If DataGridView1normalvalueedit.IsCurrentCellDirty Then
                If IsNumeric(e.FormattedValue) = False Then
                    e.Cancel = True
                    MsgBox("SORRY ALLOW NUMBER ONLY")
                End If
            End If
        End If

    End Sub
End Class
