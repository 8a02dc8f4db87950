''' <summary>
''' Maintains the settingoption table, whose rows hold a test name, a test id and one parameter
''' each. In entry mode a test is picked from the testname table, and the first grid column is
''' inserted as one row per grid row. In edit mode an existing test's rows are loaded into the grid
''' and later replaced by a delete followed by fresh inserts. The Load handler fills both combo
''' boxes and hides the edit controls, and Button6 switches the form to edit mode. Every handler
''' reuses the shared cmd, reader and cnt objects, so each reader is closed before the next command
''' runs.
''' </summary>
Public Class settingoption
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btndone1.Click
        If MsgBox("S U C C E S S - U P D T E", MsgBoxStyle.YesNo + MsgBoxStyle.Information) = MsgBoxResult.Yes Then
            Try
                cmd = New OleDb.OleDbCommand("delete from settingoption where testid=?", cnt)
                ' CLng throws on a blank or non-numeric id, and the Catch then reports it before
                ' anything is deleted.
                cmd.Parameters.AddWithValue("@testid", CLng(txttestidedit.Text))
                ' The test's stored rows are removed first, so the grid's rows replace the old set
                ' instead of being added to it.
                cmd.ExecuteNonQuery()

                Dim rowcounter As Integer = 0
                For rowcounter = 0 To DataGridView1parammeterdetail.Rows.Count - 1 Step +1

                    cmd = New OleDb.OleDbCommand("insert into settingoption values(?,?,?)", cnt)
                    cmd.Parameters.AddWithValue("@testname", cmbtestnameedit.Text)
                    cmd.Parameters.AddWithValue("@testid", CLng(txttestidedit.Text))
                    ' Appending "" turns an empty cell's Nothing into an empty string, so the
                    ' parameter value is never null.
                    cmd.Parameters.AddWithValue("@parameter", DataGridView1parammeterdetail.Rows(rowcounter).Cells(0).Value & "")

                    cmd.ExecuteNonQuery()
                Next
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

        End If
    End Sub

    Private Sub settingoption_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Starts from the name and id currently shown in the testname form's text boxes.
        cmbtestname.Text = testname.txttestname.Text
        txtidno.Text = testname.txttestid.Text

        ' Edit-mode controls start hidden, and only Button6 reveals them.
        nameoftest.Hide()
        cmbtestnameedit.Hide()
        txttestidedit.Hide()
        idno.Hide()
        Btndone1.Hide()


        cmbtestname.Select()
        Try
            cmbtestnameedit.Items.Clear()
            cmd = New OleDb.OleDbCommand("select * from testname", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                cmbtestname.Items.Add(reader(1))
            End While
            reader.Close()
            ' Distinct is needed because each test has one settingoption row per parameter, and
            ' the edit list should show each name once.
            cmd = New OleDb.OleDbCommand("select distinct testname from settingoption", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                cmbtestnameedit.Items.Add(reader(0))
            End While
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub cmbtestnameedit_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbtestnameedit.GotFocus
        ' Opens the list as soon as the box takes focus, so a test can be chosen straight away.
        cmbtestnameedit.DroppedDown = True
    End Sub

    Private Sub cmbtestnameedit_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbtestnameedit.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Enter acts like Tab and moves focus to the next control.
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub cmbtestnameedit_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbtestnameedit.SelectedIndexChanged
        Try
            ' The grid is cleared first so that rows from a previously chosen test do not build
            ' up.
            Me.DataGridView1parammeterdetail.Rows.Clear()
            cmd = New OleDb.OleDbCommand("select * from settingoption where testname=?", cnt)
            cmd.Parameters.AddWithValue("@testname", cmbtestnameedit.Text)
            reader = cmd.ExecuteReader
            While reader.Read
                ' Every row overwrites the id, so it ends up holding the last row's id (all rows
                ' for one name normally share an id).
                txttestidedit.Text = reader(1)
                Me.DataGridView1parammeterdetail.Rows.Add(reader(2))
            End While
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        nameoftest.Show()
        cmbtestnameedit.Show()
        txttestidedit.Show()
        idno.Show()
        Btndone1.Show()
        btnsave.Hide()
        cmbtestname.Hide()
        txtidno.Hide()
        Label3.Hide()
        Label2.Hide()
        cmbtestnameedit.Select()
    End Sub

    Private Sub txttestidedit_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txttestidedit.TextChanged

    End Sub

    Private Sub idno_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles idno.Click

    End Sub

    Private Sub nameoftest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nameoftest.Click

    End Sub

    Private Sub cmbtestname_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbtestname.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub cmbtestname_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbtestname.SelectedIndexChanged
        Try
            cmd = New OleDb.OleDbCommand("select * from testname where testname=?", cnt)
            cmd.Parameters.AddWithValue("@testname", cmbtestname.Text)
            reader = cmd.ExecuteReader
            While reader.Read
                ' If no testname row matches, txtidno keeps its earlier value, and the check below
                ' then runs against that id.
                txtidno.Text = reader(0)
            End While
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        Try
            cmd = New OleDb.OleDbCommand("select * from settingoption where testid=?", cnt)
            cmd.Parameters.AddWithValue("@testid", CLng(txtidno.Text))
            reader = cmd.ExecuteReader
            While reader.Read
                ' Any existing row for this id means its parameters are already saved, so the user
                ' is warned once. The reader is closed before Exit Sub because the next command
                ' needs the shared reader free.
                MsgBox(" SORRY APPLY NAME")
                reader.Close()
                Exit Sub
            End While
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnsave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsave.Click
        If MsgBox("S U C C E S S - E N T R Y", MsgBoxStyle.YesNo + MsgBoxStyle.Information) = MsgBoxResult.Yes Then


            Try
                Dim rowcounter As Integer = 0
                For rowcounter = 0 To DataGridView1parammeterdetail.Rows.Count - 1 Step +1

                    cmd = New OleDb.OleDbCommand("insert into settingoption values(?,?,?)", cnt)
                    cmd.Parameters.AddWithValue("@testname", cmbtestname.Text)
                    ' The id comes from txtidno, which the selection handler filled from the
                    ' testname table.
                    cmd.Parameters.AddWithValue("@testid", CLng(txtidno.Text))
                    cmd.Parameters.AddWithValue("@parameter", DataGridView1parammeterdetail.Rows(rowcounter).Cells(0).Value & "")

                    cmd.ExecuteNonQuery()
                Next
                ' The grid is cleared only after every row has been written.
                DataGridView1parammeterdetail.Rows.Clear()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Private Sub txtidno_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtidno.TextChanged

    End Sub

    Private Sub txt1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub GroupBox1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox1.Enter

    End Sub

End Class
