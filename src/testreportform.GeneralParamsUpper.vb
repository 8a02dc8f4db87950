' Loads report rows 44 to 48 of this test form from the testnameerp table and handles the button
' that sets up the report and its print format. Each datashow method queries the current group in
' lbltestname for one row position, copies that row's name, result and normal range into the
' numbered controls, and shows the group box. Every method shares the form's cmd, reader and cnt,
' and closes its reader before returning.
Imports System.Data.OleDb

Partial Public Class testreportform
    Inherits System.Windows.Forms.Form

    Public Sub datashow44()
        ' The group name binds to the positional ? marker, and the row number is concatenated in.
        ' If several rows match, the last one's values remain. If none match, the controls and
        ' group box are left unchanged. Item(3), Item(5) and Item(6) are taken by column position
        ' from select *, so they depend on the table's column order.
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 44 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        Do While reader.Read
            lblp44.Text = reader.Item(3)
            ' ToString turns a null column into an empty string.
            lblnormal44.Text = reader.Item(6).ToString()
            cmbrst44.Text = reader.Item(5).ToString()

            GroupBox44.Show()
        Loop
        reader.Close()
    End Sub
    Public Sub datashow45()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 45 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        Do While reader.Read
            lblp45.Text = reader.Item(3)
            lblnormal45.Text = reader.Item(6)
            cmbrst45.Text = reader.Item(5)

            GroupBox45.Show()
        Loop
        reader.Close()
    End Sub
    Public Sub datashow46()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 46 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        Do While reader.Read
            lblp46.Text = reader.Item(3)
            lblnormal46.Text = reader.Item(6)
            cmbrst46.Text = reader.Item(5)

            GroupBox46.Show()
        Loop
        reader.Close()
    End Sub
    Public Sub datashow47()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 47 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        Do While reader.Read
            lblp47.Text = reader.Item(3)
            lblnormal47.Text = reader.Item(6)
            cmbrst47.Text = reader.Item(5)

            GroupBox47.Show()
        Loop
        reader.Close()
    End Sub
    Public Sub datashow48()
        cmd = New OleDbCommand("select * from testnameerp where testgroupname=? and ascno=" & 48 & "  order by ascno asc", cnt)
        cmd.Parameters.AddWithValue("@testgroupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        Do While reader.Read
            lblp48.Text = reader.Item(3)
            lblnormal48.Text = reader.Item(6)
            cmbrst48.Text = reader.Item(5)

            GroupBox48.Show()
        Loop
        reader.Close()
    End Sub



    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ' The report window's formula option is cleared and its grid shown before testreportfill
        ' runs.
        testreportfindingsingle.chkformulaon.Checked = False
        testreportfindingsingle.DataGridView2.Show()
        testreportfindingsingle.GroupBox1.Show()
        testreportfill()
        cmd = New OleDbCommand("select printfomatename,titlename from testgroupname where groupname=?", cnt)
        cmd.Parameters.AddWithValue("@groupname", lbltestname.Text)
        reader = cmd.ExecuteReader
        Do While reader.Read
            ' Only these two spellings select the multi format. A value such as "TestPrintSpl"
            ' falls to the Else branch and uses "testreport".
            If reader.Item(0) = "TESTPRINTSPL" Or reader.Item(0) = "testprintspl" Then
                chkaskprintonebyone.Checked = True
                testreportfindingsingle.cmbformatname.Text = "testreportmulti"
            Else
                chkaskprintonebyone.Checked = False
                testreportfindingsingle.cmbformatname.Text = "testreport"
            End If
            ' When several rows match, the title comes from the last row read.
            lbltesttitlename.Text = "Test Title : " & reader.Item(1)
        Loop
        reader.Close()
    End Sub


    Private Sub cmbrst1_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs)


    End Sub

    Private Sub cmbrst1_SelectedIndexChanged(sender As System.Object, e As System.EventArgs)

    End Sub

    Private Sub cmbrst4_SelectedIndexChanged(sender As Object, e As System.EventArgs)

    End Sub
    Private Sub cmbrst5_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs)

        If lblp1.Text = "HAEMOGLOBIN" And lbltestname.Text = "HAEMOGRAM (CBC)" Then
            ' Sets cmbrst9 to whatever remains of 100. For example, 60, 30, 5 and 3 give 100 - 98
            ' = 2. Val reads a blank or non-numeric box as 0. KeyPress fires before the typed
            ' character reaches the text, so that key is not yet counted.
            cmbrst9.Text = 100.0 - Val(Val(cmbrst5.Text) + Val(cmbrst6.Text) + Val(cmbrst7.Text) + Val(cmbrst8.Text))
        End If

    End Sub

    Private Sub cmbrst5_SelectedIndexChanged(sender As Object, e As System.EventArgs)

    End Sub
End Class
