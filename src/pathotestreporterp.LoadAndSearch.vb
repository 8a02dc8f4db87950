' Sets up the pathology report entry form and looks up test group names as the user types. On load
' it hides the optional panels and the test-name dropdown grid, proposes the next report
' registration number, and fills the number and format combo boxes. It also sets the two option
' checkboxes from the settingoption table. Typing in the test-name box refills the dropdown grid;
' Enter copies the highlighted name into this form and into testreportquicknew, and Down moves
' focus into the grid. Every query uses the shared cmd, reader and cnt fields, so each reader is
' closed before the next command runs.
Imports System.Data.OleDb
Partial Public Class pathotestreporterp
    Inherits System.Windows.Forms.Form

    Private Sub pathotestreporterp_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        DataGridView2.Hide()
        GroupBox1.Hide()
        GroupBox6.Hide()
        GroupBox7.Hide()
        Button1.Hide()
        Button4.Hide()
        DataGridView1group.Hide()
        cmbformatname.Enabled = False
        chkadvanceprinton.Checked = True
        cmbsampleentryno.Enabled = False
        Button4.Hide()
        Try
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        Try
            ' The query returns one row holding the largest number plus one, so a maximum of 41
            ' proposes 42. On an empty table the maximum is NULL, so the number falls back to 1.
            cmd = New OleDbCommand("select max(reportregno)+1 from newtestdonereport", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read
                If IsDBNull(reader(0)) = True Then
                    cmbsampleentryno.Text = 1
                    cmbsampleentryno.Text = 1
                Else
                    cmbsampleentryno.Text = reader.Item(0)
                    cmbsampleentryno.Text = reader.Item(0)
                End If
            Loop
            reader.Close()


            cmd = New OleDbCommand("select distinct reportregno from newtestdonereport", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read
                cmbsampleentryno.Items.Add(reader(0))
            Loop
            reader.Close()

            cmd = New OleDbCommand("select rptname from invoicebillfortmat where billtype='PATHO'", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read
                cmbformatname.Items.Add(reader(0))
            Loop
            reader.Close()
            ' Repeats the previous query only to set the displayed text, and each row overwrites
            ' it, so the combo ends up showing the last format name returned.
            cmd = New OleDbCommand("select rptname from invoicebillfortmat where billtype='PATHO'", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read
                cmbformatname.Text = reader(0)
            Loop
            reader.Close()

            ' A column counts as on only when it is non-null and equals 1. If several rows come
            ' back, the last one wins, and the earlier default for advance printing survives only
            ' when the table is empty.
            cmd = New OleDbCommand("select pathoautocal,advanceprint from settingoption", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read
                If Not IsDBNull(reader.Item(0)) AndAlso reader.Item(0) = 1 Then
                    chkformulaon.Checked = True
                Else
                    chkformulaon.Checked = False
                End If
                If Not IsDBNull(reader.Item(1)) AndAlso reader.Item(1) = 1 Then
                    chkadvanceprinton.Checked = True
                Else
                    chkadvanceprinton.Checked = False
                End If
            Loop
            reader.Close()
            datetimepicker1estbooking.Select()
        Catch ex As Exception
            ' Closes a reader left open by the failing query so that later commands on the shared
            ' connection can still open their own.
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub TextBox3_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txttestname.KeyDown
        If e.KeyCode = Keys.Escape Then
            DataGridView1group.Hide()
        End If
        If e.KeyCode = Keys.Enter Then
            Button7.Show()
            DataGridView1group.Hide()
            ' An empty grid means nothing matched the typed text, so the user is warned and focus
            ' returns to the box.
            If DataGridView1group.Rows.Count > 0 Then
                txttestname.Text = DataGridView1group.CurrentRow.Cells(0).Value
                testreportquicknew.txttestname.Text = txttestname.Text
                Button3.Select()
            Else
                DataGridView1group.Hide()
                MsgBox("<-- Please Select Correct Test Name -->")
                txttestname.Select()
            End If
        Else
            If e.KeyCode = Keys.Down Then
                DataGridView1group.Select()
            End If
        End If
    End Sub

    Private Sub TextBox3_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txttestname.TextChanged
        DataGridView1group.Show()
        DataGridView1group.Rows.Clear()
        Button3.Show()
        cmd = New OleDbCommand("select groupname from testgroupname where groupname like ? order by groupname asc", cnt)
        ' The wildcards on both sides match any group name containing the typed text, so "cbc"
        ' matches names with cbc anywhere, and empty text lists every group.
        cmd.Parameters.AddWithValue("?", "%" & txttestname.Text & "%")
        reader = cmd.ExecuteReader
        While reader.Read
            With DataGridView1group.Rows
                .Add(New Object() {reader.Item(0)})
            End With
        End While
        reader.Close()

    End Sub

    Private Sub DataGridView1group_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1group.CellContentClick

    End Sub
    Private Sub cmbtitle_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbtitle.KeyDown, datetimepicker1estbooking.KeyDown, txtaddress.KeyDown, txtage.KeyDown, txtgender.KeyDown, _
            txtpateintmob.KeyDown, txtpatientname.KeyDown, txtrefby.KeyDown, txtreportdate.KeyDown, txtyearday.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Turns Enter into Tab, so pressing Enter in any of the listed patient fields moves
            ' focus to the next control in tab order.
            SendKeys.Send("{tab}")
        End If
    End Sub
End Class
