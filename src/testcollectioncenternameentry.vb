' A data-entry form whose name combo lists account names from accountnameentry, with PERSON names
' first and BRANCH names after. Enter moves focus along TextBox1, the combo, txtremarks and
' Button4. F5 in the combo reloads the list, and F3 opens ladzerentery. The shared cmd, reader and
' cnt are reused by every query, so cnt must be open before the form loads.
Imports System.Data
Imports System.Data.OleDb
Public Class testcollectioncenternameentry
    Private Sub cmbdoctortname_KeyDown(sender As Object, e As KeyEventArgs) Handles cmbdoctortname.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtremarks.Select()


        ElseIf e.KeyCode = Keys.F5 Then


            ' Clearing first keeps F5 from adding every name a second time; the two queries then
            ' run in the same order as on load.
            cmbdoctortname.Items.Clear()
            cmd = New OleDbCommand("select accname from accountnameentry where accgroup='PERSON'", cnt)
            reader = cmd.ExecuteReader
            While reader.Read = True
                cmbdoctortname.Items.Add(reader(0))
            End While
            ' The reader is closed before the next ExecuteReader because an OleDb connection
            ' allows only one open reader.
            reader.Close()


            cmd = New OleDbCommand("select accname from accountnameentry where accgroup='BRANCH'", cnt)
            reader = cmd.ExecuteReader
            While reader.Read = True
                cmbdoctortname.Items.Add(reader(0))
            End While
            reader.Close()

        ElseIf e.KeyCode = Keys.F3 Then
            ' The group is set after Show, so it is applied once the form has loaded.
            Me.AddOwnedForm(ladzerentery)
            Call ladzerentery.Show()
            ladzerentery.cmbgroup.Text = "BRANCH"

        End If
    End Sub
    Private Sub cmbdoctortname_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbdoctortname.SelectedIndexChanged


    End Sub
    Private Sub testcollectioncenternameentry_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Names are added without clearing, relying on the combo starting empty.
        cmd = New OleDbCommand("select accname from accountnameentry where accgroup='PERSON'", cnt)
        reader = cmd.ExecuteReader
        While reader.Read = True
            cmbdoctortname.Items.Add(reader(0))
        End While
        reader.Close()


        cmd = New OleDbCommand("select accname from accountnameentry where accgroup='BRANCH'", cnt)
        reader = cmd.ExecuteReader
        While reader.Read = True
            cmbdoctortname.Items.Add(reader(0))
        End While
        reader.Close()

        TextBox1.Select()
    End Sub

    Private Sub TextBox1_KeyDown(sender As Object, e As KeyEventArgs) Handles TextBox1.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' An empty find box stops focus from moving on to the combo.
            If TextBox1.Text = "" Then
                MsgBox("<-- Please Enter FIND   Details -->")
            Else
                cmbdoctortname.Select()
            End If
        End If
    End Sub

    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged

    End Sub

    Private Sub txtremarks_TextChanged(sender As Object, e As EventArgs) Handles txtremarks.TextChanged

    End Sub

    Private Sub txtremarks_KeyDown(sender As Object, e As KeyEventArgs) Handles txtremarks.KeyDown
        If e.KeyCode = Keys.Enter Then
            Button4.Select()

        Else

        End If
    End Sub
End Class
