' Keeps a list of godowns (name, stock, remarks) in step between the godownname table and
' DataGridView2. Load fills the grid, Button5 inserts the typed values and then appends them, and
' clicking a row's Delete cell removes that name from both. All database work goes through the
' shared cmd, reader and cnt, so cnt must be open before the form loads.
Imports System.Data.OleDb
Public Class godownbranchname

    Private Sub feesetup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' The select order sets the grid's first three cells, and cell 0 (the name) is the key
            ' the delete handler matches on.
            cmd = New OleDbCommand("select godownname,godownstock,remarksdetails from godownname", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                With DataGridView2.Rows
                    .Add(reader(0), reader(1), reader(2), "Delete")
                End With
            End While
            ' The reader is closed here so later commands can run on the shared cnt.
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Try
            ' With no column list, values fill the table's columns in order: a literal 0 first,
            ' then the three parameters. OleDb binds "?" placeholders by position, so the
            ' AddWithValue calls must stay in this order.
            cmd = New OleDbCommand("insert into godownname values(" & 0 & ",?, ?,?)", cnt)
            cmd.Parameters.AddWithValue("?", cmbpatienttype.Text)
            cmd.Parameters.AddWithValue("?", txtselfstock.Text)
            cmd.Parameters.AddWithValue("?", TextBox1.Text)
            cmd.ExecuteNonQuery()
            ' The grid row is added only after the insert succeeds.
            With DataGridView2.Rows
                .Add(cmbpatienttype.Text, txtselfstock.Text, TextBox1.Text, "Delete")
            End With
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub DataGridView2_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView2.CellContentClick
        ' Only a click that leaves the Delete cell (index 3) selected acts. Clicks on other cells
        ' do nothing.
        If DataGridView2.CurrentRow.Cells(3).Selected Then
            If MsgBox("DO YOU WANT TO REMOVE : " & DataGridView2.CurrentRow.Cells(0).Value & " ", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                ' The delete matches on name alone, so every stored row with that name is removed.
                cmd = New OleDbCommand("delete from godownname where godownname=?", cnt)
                Dim godown As Object = DataGridView2.CurrentRow.Cells(0).Value
                cmd.Parameters.AddWithValue("?", godown)
                cmd.ExecuteNonQuery()
                ' Every grid row with that name is removed too, so the grid matches the table.
                For i As Integer = DataGridView2.Rows.Count - 1 To 0 Step -1
                    If Not DataGridView2.Rows(i).IsNewRow AndAlso String.Compare(Convert.ToString(DataGridView2.Rows(i).Cells(0).Value), Convert.ToString(godown), True) = 0 Then
                        DataGridView2.Rows.RemoveAt(i)
                    End If
                Next
            End If
        End If
    End Sub

    Private Sub cmbpatienttype_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then SendKeys.Send("{tab}")
    End Sub

    Private Sub cmbpatienttype_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub txtpaidfee_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtselfstock.KeyDown
        If e.KeyCode = Keys.Enter Then SendKeys.Send("{tab}")
    End Sub

    Private Sub txtpaidfee_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtselfstock.KeyPress
        ' Digits (codes 48 to 57), backspace (8) and the period (46) pass, and any other key is
        ' dropped.
        If Asc(e.KeyChar) > 47 And Asc(e.KeyChar) < 58 Then
        Else
            If Asc(e.KeyChar) <> 8 And Asc(e.KeyChar) <> 46 Then
                e.Handled = True
            End If
        End If
        ' Only one period is allowed: with "12.5" already typed, a further "." is rejected.
        If Asc(e.KeyChar) = 46 And txtselfstock.Text.Contains(".") Then
            e.Handled = True
        End If
    End Sub

    Private Sub txtpaidfee_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtselfstock.TextChanged

    End Sub

    Private Sub cmbpatienttype_KeyDown1(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbpatienttype.KeyDown
        If e.KeyCode = Keys.Enter Then SendKeys.Send("{tab}")
    End Sub

    Private Sub cmbpatienttype_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbpatienttype.TextChanged

    End Sub

    Private Sub TextBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox1.KeyDown
        If e.KeyCode = Keys.Enter Then SendKeys.Send("{tab}")
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged

    End Sub
End Class
